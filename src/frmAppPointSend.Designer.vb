<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppPointSend
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppPointSend))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkAutoPointTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtCreditPerPoint = New System.Windows.Forms.Label()
        Me.txtCashPerPoint = New System.Windows.Forms.Label()
        Me.txtPayCredit = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPayCash = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkTopMostTF = New RiverControl.rcCheckBox()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRegPoint = New RiverControl.RiverTextBox()
        Me.lblPoint = New System.Windows.Forms.Label()
        Me.txtPointDepositTitle = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLog = New RiverControl.RiverTextBox()
        Me.btnMinimize = New RiverControl.RiverButton()
        Me.pnlTouchKeypad = New RiverControl.RiverPanel()
        Me.btnMoney100 = New RiverControl.RiverButton()
        Me.btnMoney1000 = New RiverControl.RiverButton()
        Me.btnMoney10000 = New RiverControl.RiverButton()
        Me.RcDottedLine4 = New RiverControl.rcDottedLine()
        Me.btnNumClear = New RiverControl.RiverButton()
        Me.btnNumRemove = New RiverControl.RiverButton()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.btnRegPoint = New RiverControl.RiverButton()
        Me.btnPayCredit = New RiverControl.RiverButton()
        Me.btnPayCash = New RiverControl.RiverButton()
        Me.btnNum6 = New RiverControl.RiverButton()
        Me.btnNum0 = New RiverControl.RiverButton()
        Me.btnNum9 = New RiverControl.RiverButton()
        Me.btnNum8 = New RiverControl.RiverButton()
        Me.btnNum7 = New RiverControl.RiverButton()
        Me.btnNum1 = New RiverControl.RiverButton()
        Me.btnNum5 = New RiverControl.RiverButton()
        Me.btnNum4 = New RiverControl.RiverButton()
        Me.btnNum3 = New RiverControl.RiverButton()
        Me.btnNum2 = New RiverControl.RiverButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtInputPoint = New System.Windows.Forms.Label()
        Me.txtInputCash = New System.Windows.Forms.Label()
        Me.txtInputCredit = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTouchKeypad.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(976, 584)
        Me.btnCancel.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(704, 584)
        Me.btnOk.Size = New System.Drawing.Size(152, 32)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "포인트적립 발송"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtInputPoint)
        Me.pnlMain.Controls.Add(Me.txtInputCash)
        Me.pnlMain.Controls.Add(Me.txtInputCredit)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.chkAutoPointTF)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label34)
        Me.pnlMain.Controls.Add(Me.txtCreditPerPoint)
        Me.pnlMain.Controls.Add(Me.txtCashPerPoint)
        Me.pnlMain.Controls.Add(Me.txtPayCredit)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPayCash)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtRegPoint)
        Me.pnlMain.Controls.Add(Me.lblPoint)
        Me.pnlMain.Controls.Add(Me.txtPointDepositTitle)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 568)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(560, 175)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = " "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAutoPointTF
        '
        Me.chkAutoPointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoPointTF.Checked = True
        Me.chkAutoPointTF.EventEnabled = True
        Me.chkAutoPointTF.fnGetText = "자동 계산"
        Me.chkAutoPointTF.Location = New System.Drawing.Point(424, 425)
        Me.chkAutoPointTF.Name = "chkAutoPointTF"
        Me.chkAutoPointTF.Size = New System.Drawing.Size(144, 23)
        Me.chkAutoPointTF.TabIndex = 18
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 3
        Me.RcDottedLine1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(368, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 40)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "원"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.Label34.ForeColor = System.Drawing.Color.DimGray
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(368, 336)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 40)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "원"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCreditPerPoint
        '
        Me.txtCreditPerPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtCreditPerPoint.ForeColor = System.Drawing.Color.DimGray
        Me.txtCreditPerPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCreditPerPoint.Location = New System.Drawing.Point(424, 288)
        Me.txtCreditPerPoint.Name = "txtCreditPerPoint"
        Me.txtCreditPerPoint.Size = New System.Drawing.Size(104, 24)
        Me.txtCreditPerPoint.TabIndex = 8
        Me.txtCreditPerPoint.Text = "카드 적립률"
        Me.txtCreditPerPoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCashPerPoint
        '
        Me.txtCashPerPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtCashPerPoint.ForeColor = System.Drawing.Color.DimGray
        Me.txtCashPerPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCashPerPoint.Location = New System.Drawing.Point(424, 344)
        Me.txtCashPerPoint.Name = "txtCashPerPoint"
        Me.txtCashPerPoint.Size = New System.Drawing.Size(104, 24)
        Me.txtCashPerPoint.TabIndex = 13
        Me.txtCashPerPoint.Text = "현금 적립률"
        Me.txtCashPerPoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPayCredit
        '
        Me.txtPayCredit.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayCredit.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtPayCredit.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayCredit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayCredit.Location = New System.Drawing.Point(224, 281)
        Me.txtPayCredit.MaxLength = 10
        Me.txtPayCredit.Name = "txtPayCredit"
        Me.txtPayCredit.SetBackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayCredit.SetBackColorChange = False
        Me.txtPayCredit.SetEnterToTabTF = False
        Me.txtPayCredit.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayCredit.SetInputAutoComma = True
        Me.txtPayCredit.SetInputDecimalPoint = False
        Me.txtPayCredit.SetInputMinus = False
        Me.txtPayCredit.SetInputNumber = True
        Me.txtPayCredit.SetInputPlus = False
        Me.txtPayCredit.Size = New System.Drawing.Size(144, 39)
        Me.txtPayCredit.TabIndex = 6
        Me.txtPayCredit.Text = "0"
        Me.txtPayCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPayCredit.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(96, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 40)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "카드"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayCash
        '
        Me.txtPayCash.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayCash.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtPayCash.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayCash.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayCash.Location = New System.Drawing.Point(224, 337)
        Me.txtPayCash.MaxLength = 10
        Me.txtPayCash.Name = "txtPayCash"
        Me.txtPayCash.SetBackColor = System.Drawing.Color.LavenderBlush
        Me.txtPayCash.SetBackColorChange = False
        Me.txtPayCash.SetEnterToTabTF = False
        Me.txtPayCash.SetForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayCash.SetInputAutoComma = True
        Me.txtPayCash.SetInputDecimalPoint = False
        Me.txtPayCash.SetInputMinus = False
        Me.txtPayCash.SetInputNumber = True
        Me.txtPayCash.SetInputPlus = False
        Me.txtPayCash.Size = New System.Drawing.Size(144, 39)
        Me.txtPayCash.TabIndex = 11
        Me.txtPayCash.Text = "0"
        Me.txtPayCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPayCash.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(96, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 40)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "현금"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTopMostTF
        '
        Me.chkTopMostTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTopMostTF.Checked = True
        Me.chkTopMostTF.EventEnabled = True
        Me.chkTopMostTF.fnGetText = "이 창을 항상 위에 표시"
        Me.chkTopMostTF.Location = New System.Drawing.Point(8, 589)
        Me.chkTopMostTF.Name = "chkTopMostTF"
        Me.chkTopMostTF.Size = New System.Drawing.Size(184, 23)
        Me.chkTopMostTF.TabIndex = 5
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 536)
        Me.txtEtcMemo.MaxLength = 200
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = True
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(448, 25)
        Me.txtEtcMemo.TabIndex = 23
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 536)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "기타 메모"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegPoint
        '
        Me.txtRegPoint.BackColor = System.Drawing.Color.AliceBlue
        Me.txtRegPoint.Enabled = False
        Me.txtRegPoint.Font = New System.Drawing.Font("맑은 고딕", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtRegPoint.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtRegPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRegPoint.Location = New System.Drawing.Point(224, 417)
        Me.txtRegPoint.MaxLength = 10
        Me.txtRegPoint.Name = "txtRegPoint"
        Me.txtRegPoint.SetBackColor = System.Drawing.Color.AliceBlue
        Me.txtRegPoint.SetBackColorChange = True
        Me.txtRegPoint.SetEnterToTabTF = False
        Me.txtRegPoint.SetForeColor = System.Drawing.Color.DodgerBlue
        Me.txtRegPoint.SetInputAutoComma = True
        Me.txtRegPoint.SetInputDecimalPoint = False
        Me.txtRegPoint.SetInputMinus = False
        Me.txtRegPoint.SetInputNumber = True
        Me.txtRegPoint.SetInputPlus = False
        Me.txtRegPoint.Size = New System.Drawing.Size(144, 39)
        Me.txtRegPoint.TabIndex = 16
        Me.txtRegPoint.Text = "0"
        Me.txtRegPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRegPoint.TextDefault = ""
        '
        'lblPoint
        '
        Me.lblPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPoint.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.lblPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPoint.Location = New System.Drawing.Point(96, 416)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(120, 40)
        Me.lblPoint.TabIndex = 15
        Me.lblPoint.Text = "포인트"
        Me.lblPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPointDepositTitle
        '
        Me.txtPointDepositTitle.BackColor = System.Drawing.Color.White
        Me.txtPointDepositTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointDepositTitle.ForeColor = System.Drawing.Color.Black
        Me.txtPointDepositTitle.Location = New System.Drawing.Point(120, 504)
        Me.txtPointDepositTitle.MaxLength = 40
        Me.txtPointDepositTitle.Name = "txtPointDepositTitle"
        Me.txtPointDepositTitle.SetBackColor = System.Drawing.Color.White
        Me.txtPointDepositTitle.SetBackColorChange = True
        Me.txtPointDepositTitle.SetEnterToTabTF = False
        Me.txtPointDepositTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtPointDepositTitle.SetInputAutoComma = True
        Me.txtPointDepositTitle.SetInputDecimalPoint = False
        Me.txtPointDepositTitle.SetInputMinus = False
        Me.txtPointDepositTitle.SetInputNumber = False
        Me.txtPointDepositTitle.SetInputPlus = False
        Me.txtPointDepositTitle.Size = New System.Drawing.Size(448, 25)
        Me.txtPointDepositTitle.TabIndex = 21
        Me.txtPointDepositTitle.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 504)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "내역"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Location = New System.Drawing.Point(8, 32)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(560, 24)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "적립할 포인트를 입력하고, 발송하면 비타민CRM 포인트 앱에서 포인트를 적립할 수 " &
    "있습니다."
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "포인트적립 앱발송"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLog
        '
        Me.txtLog.BackColor = System.Drawing.Color.White
        Me.txtLog.ForeColor = System.Drawing.Color.Black
        Me.txtLog.Location = New System.Drawing.Point(1136, 80)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.SetBackColor = System.Drawing.Color.White
        Me.txtLog.SetBackColorChange = True
        Me.txtLog.SetEnterToTabTF = False
        Me.txtLog.SetForeColor = System.Drawing.Color.Black
        Me.txtLog.SetInputAutoComma = False
        Me.txtLog.SetInputDecimalPoint = False
        Me.txtLog.SetInputMinus = False
        Me.txtLog.SetInputNumber = False
        Me.txtLog.SetInputPlus = False
        Me.txtLog.Size = New System.Drawing.Size(512, 432)
        Me.txtLog.TabIndex = 7
        Me.txtLog.TextDefault = ""
        Me.txtLog.Visible = False
        '
        'btnMinimize
        '
        Me.btnMinimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinimize.ForeColor = System.Drawing.Color.White
        Me.btnMinimize.Location = New System.Drawing.Point(864, 584)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue_2
        Me.btnMinimize.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMinimize.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMinimize.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMinimize.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMinimize.SetFocusMark = True
        Me.btnMinimize.SetImageXGap = 0
        Me.btnMinimize.SetImageYGap = 0
        Me.btnMinimize.SetLeftRounding = True
        Me.btnMinimize.SetOnOff = True
        Me.btnMinimize.SetRightRounding = True
        Me.btnMinimize.SetSubTextMode = False
        Me.btnMinimize.SetXGap = 0
        Me.btnMinimize.SetYGap = 0
        Me.btnMinimize.Size = New System.Drawing.Size(104, 32)
        Me.btnMinimize.TabIndex = 3
        Me.btnMinimize.Text = "최소화"
        Me.btnMinimize.UseVisualStyleBackColor = True
        '
        'pnlTouchKeypad
        '
        Me.pnlTouchKeypad.Controls.Add(Me.btnMoney100)
        Me.pnlTouchKeypad.Controls.Add(Me.btnMoney1000)
        Me.pnlTouchKeypad.Controls.Add(Me.btnMoney10000)
        Me.pnlTouchKeypad.Controls.Add(Me.RcDottedLine4)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNumClear)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNumRemove)
        Me.pnlTouchKeypad.Controls.Add(Me.RcDottedLine2)
        Me.pnlTouchKeypad.Controls.Add(Me.btnRegPoint)
        Me.pnlTouchKeypad.Controls.Add(Me.btnPayCredit)
        Me.pnlTouchKeypad.Controls.Add(Me.btnPayCash)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum6)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum0)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum9)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum8)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum7)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum1)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum5)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum4)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum3)
        Me.pnlTouchKeypad.Controls.Add(Me.btnNum2)
        Me.pnlTouchKeypad.Controls.Add(Me.Label13)
        Me.pnlTouchKeypad.Controls.Add(Me.Label12)
        Me.pnlTouchKeypad.fnSetDiameter = 0
        Me.pnlTouchKeypad.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTouchKeypad.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlTouchKeypad.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlTouchKeypad.Location = New System.Drawing.Point(592, 8)
        Me.pnlTouchKeypad.Name = "pnlTouchKeypad"
        Me.pnlTouchKeypad.Size = New System.Drawing.Size(488, 568)
        Me.pnlTouchKeypad.TabIndex = 1
        '
        'btnMoney100
        '
        Me.btnMoney100.BackColor = System.Drawing.Color.White
        Me.btnMoney100.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMoney100.ForeColor = System.Drawing.Color.Black
        Me.btnMoney100.Location = New System.Drawing.Point(328, 152)
        Me.btnMoney100.Name = "btnMoney100"
        Me.btnMoney100.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnMoney100.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMoney100.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMoney100.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMoney100.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMoney100.SetFocusMark = True
        Me.btnMoney100.SetImageXGap = 0
        Me.btnMoney100.SetImageYGap = 0
        Me.btnMoney100.SetLeftRounding = True
        Me.btnMoney100.SetOnOff = True
        Me.btnMoney100.SetRightRounding = True
        Me.btnMoney100.SetSubTextMode = False
        Me.btnMoney100.SetXGap = 0
        Me.btnMoney100.SetYGap = 0
        Me.btnMoney100.Size = New System.Drawing.Size(152, 72)
        Me.btnMoney100.TabIndex = 21
        Me.btnMoney100.Text = "100"
        Me.btnMoney100.UseVisualStyleBackColor = False
        '
        'btnMoney1000
        '
        Me.btnMoney1000.BackColor = System.Drawing.Color.White
        Me.btnMoney1000.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMoney1000.ForeColor = System.Drawing.Color.Black
        Me.btnMoney1000.Location = New System.Drawing.Point(168, 152)
        Me.btnMoney1000.Name = "btnMoney1000"
        Me.btnMoney1000.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnMoney1000.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMoney1000.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMoney1000.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMoney1000.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMoney1000.SetFocusMark = True
        Me.btnMoney1000.SetImageXGap = 0
        Me.btnMoney1000.SetImageYGap = 0
        Me.btnMoney1000.SetLeftRounding = True
        Me.btnMoney1000.SetOnOff = True
        Me.btnMoney1000.SetRightRounding = True
        Me.btnMoney1000.SetSubTextMode = False
        Me.btnMoney1000.SetXGap = 0
        Me.btnMoney1000.SetYGap = 0
        Me.btnMoney1000.Size = New System.Drawing.Size(152, 72)
        Me.btnMoney1000.TabIndex = 20
        Me.btnMoney1000.Text = "1,000"
        Me.btnMoney1000.UseVisualStyleBackColor = False
        '
        'btnMoney10000
        '
        Me.btnMoney10000.BackColor = System.Drawing.Color.White
        Me.btnMoney10000.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMoney10000.ForeColor = System.Drawing.Color.Black
        Me.btnMoney10000.Location = New System.Drawing.Point(8, 152)
        Me.btnMoney10000.Name = "btnMoney10000"
        Me.btnMoney10000.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnMoney10000.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMoney10000.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMoney10000.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMoney10000.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMoney10000.SetFocusMark = True
        Me.btnMoney10000.SetImageXGap = 0
        Me.btnMoney10000.SetImageYGap = 0
        Me.btnMoney10000.SetLeftRounding = True
        Me.btnMoney10000.SetOnOff = True
        Me.btnMoney10000.SetRightRounding = True
        Me.btnMoney10000.SetSubTextMode = False
        Me.btnMoney10000.SetXGap = 0
        Me.btnMoney10000.SetYGap = 0
        Me.btnMoney10000.Size = New System.Drawing.Size(152, 72)
        Me.btnMoney10000.TabIndex = 19
        Me.btnMoney10000.Text = "10,000"
        Me.btnMoney10000.UseVisualStyleBackColor = False
        '
        'RcDottedLine4
        '
        Me.RcDottedLine4.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine4.BackgroundImage = CType(resources.GetObject("RcDottedLine4.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine4.Location = New System.Drawing.Point(8, 232)
        Me.RcDottedLine4.Name = "RcDottedLine4"
        Me.RcDottedLine4.Size = New System.Drawing.Size(472, 9)
        Me.RcDottedLine4.TabIndex = 18
        Me.RcDottedLine4.TabStop = False
        '
        'btnNumClear
        '
        Me.btnNumClear.BackColor = System.Drawing.Color.White
        Me.btnNumClear.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumClear.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnNumClear.Location = New System.Drawing.Point(328, 488)
        Me.btnNumClear.Name = "btnNumClear"
        Me.btnNumClear.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNumClear.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNumClear.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNumClear.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNumClear.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNumClear.SetFocusMark = True
        Me.btnNumClear.SetImageXGap = 0
        Me.btnNumClear.SetImageYGap = 0
        Me.btnNumClear.SetLeftRounding = True
        Me.btnNumClear.SetOnOff = True
        Me.btnNumClear.SetRightRounding = True
        Me.btnNumClear.SetSubTextMode = False
        Me.btnNumClear.SetXGap = 0
        Me.btnNumClear.SetYGap = 0
        Me.btnNumClear.Size = New System.Drawing.Size(152, 72)
        Me.btnNumClear.TabIndex = 17
        Me.btnNumClear.Text = "Clear"
        Me.btnNumClear.UseVisualStyleBackColor = False
        '
        'btnNumRemove
        '
        Me.btnNumRemove.BackColor = System.Drawing.Color.White
        Me.btnNumRemove.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNumRemove.ForeColor = System.Drawing.Color.Orange
        Me.btnNumRemove.Location = New System.Drawing.Point(168, 488)
        Me.btnNumRemove.Name = "btnNumRemove"
        Me.btnNumRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNumRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNumRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNumRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNumRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNumRemove.SetFocusMark = True
        Me.btnNumRemove.SetImageXGap = 0
        Me.btnNumRemove.SetImageYGap = 0
        Me.btnNumRemove.SetLeftRounding = True
        Me.btnNumRemove.SetOnOff = True
        Me.btnNumRemove.SetRightRounding = True
        Me.btnNumRemove.SetSubTextMode = False
        Me.btnNumRemove.SetXGap = 0
        Me.btnNumRemove.SetYGap = -2
        Me.btnNumRemove.Size = New System.Drawing.Size(152, 72)
        Me.btnNumRemove.TabIndex = 16
        Me.btnNumRemove.Text = "◀"
        Me.btnNumRemove.UseVisualStyleBackColor = False
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(472, 9)
        Me.RcDottedLine2.TabIndex = 5
        Me.RcDottedLine2.TabStop = False
        '
        'btnRegPoint
        '
        Me.btnRegPoint.BackColor = System.Drawing.Color.White
        Me.btnRegPoint.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnRegPoint.ForeColor = System.Drawing.Color.Black
        Me.btnRegPoint.Location = New System.Drawing.Point(328, 64)
        Me.btnRegPoint.Name = "btnRegPoint"
        Me.btnRegPoint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnRegPoint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRegPoint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRegPoint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRegPoint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegPoint.SetFocusMark = True
        Me.btnRegPoint.SetImageXGap = 0
        Me.btnRegPoint.SetImageYGap = 0
        Me.btnRegPoint.SetLeftRounding = True
        Me.btnRegPoint.SetOnOff = True
        Me.btnRegPoint.SetRightRounding = True
        Me.btnRegPoint.SetSubTextMode = False
        Me.btnRegPoint.SetXGap = 0
        Me.btnRegPoint.SetYGap = 0
        Me.btnRegPoint.Size = New System.Drawing.Size(152, 64)
        Me.btnRegPoint.TabIndex = 4
        Me.btnRegPoint.Text = "포인트"
        Me.btnRegPoint.UseVisualStyleBackColor = False
        '
        'btnPayCredit
        '
        Me.btnPayCredit.BackColor = System.Drawing.Color.White
        Me.btnPayCredit.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayCredit.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.btnPayCredit.Location = New System.Drawing.Point(8, 64)
        Me.btnPayCredit.Name = "btnPayCredit"
        Me.btnPayCredit.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnPayCredit.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayCredit.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayCredit.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayCredit.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayCredit.SetFocusMark = True
        Me.btnPayCredit.SetImageXGap = 0
        Me.btnPayCredit.SetImageYGap = 0
        Me.btnPayCredit.SetLeftRounding = True
        Me.btnPayCredit.SetOnOff = True
        Me.btnPayCredit.SetRightRounding = True
        Me.btnPayCredit.SetSubTextMode = False
        Me.btnPayCredit.SetXGap = 0
        Me.btnPayCredit.SetYGap = 0
        Me.btnPayCredit.Size = New System.Drawing.Size(152, 64)
        Me.btnPayCredit.TabIndex = 2
        Me.btnPayCredit.Text = "카드"
        Me.btnPayCredit.UseVisualStyleBackColor = False
        '
        'btnPayCash
        '
        Me.btnPayCash.BackColor = System.Drawing.Color.White
        Me.btnPayCash.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPayCash.ForeColor = System.Drawing.Color.Black
        Me.btnPayCash.Location = New System.Drawing.Point(168, 64)
        Me.btnPayCash.Name = "btnPayCash"
        Me.btnPayCash.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnPayCash.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayCash.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayCash.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayCash.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayCash.SetFocusMark = True
        Me.btnPayCash.SetImageXGap = 0
        Me.btnPayCash.SetImageYGap = 0
        Me.btnPayCash.SetLeftRounding = True
        Me.btnPayCash.SetOnOff = True
        Me.btnPayCash.SetRightRounding = True
        Me.btnPayCash.SetSubTextMode = False
        Me.btnPayCash.SetXGap = 0
        Me.btnPayCash.SetYGap = 0
        Me.btnPayCash.Size = New System.Drawing.Size(152, 64)
        Me.btnPayCash.TabIndex = 3
        Me.btnPayCash.Text = "현금"
        Me.btnPayCash.UseVisualStyleBackColor = False
        '
        'btnNum6
        '
        Me.btnNum6.BackColor = System.Drawing.Color.White
        Me.btnNum6.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum6.ForeColor = System.Drawing.Color.Black
        Me.btnNum6.Location = New System.Drawing.Point(328, 328)
        Me.btnNum6.Name = "btnNum6"
        Me.btnNum6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum6.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum6.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum6.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum6.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum6.SetFocusMark = True
        Me.btnNum6.SetImageXGap = 0
        Me.btnNum6.SetImageYGap = 0
        Me.btnNum6.SetLeftRounding = True
        Me.btnNum6.SetOnOff = True
        Me.btnNum6.SetRightRounding = True
        Me.btnNum6.SetSubTextMode = False
        Me.btnNum6.SetXGap = 0
        Me.btnNum6.SetYGap = 0
        Me.btnNum6.Size = New System.Drawing.Size(152, 72)
        Me.btnNum6.TabIndex = 11
        Me.btnNum6.Text = "6"
        Me.btnNum6.UseVisualStyleBackColor = False
        '
        'btnNum0
        '
        Me.btnNum0.BackColor = System.Drawing.Color.White
        Me.btnNum0.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum0.ForeColor = System.Drawing.Color.Black
        Me.btnNum0.Location = New System.Drawing.Point(8, 488)
        Me.btnNum0.Name = "btnNum0"
        Me.btnNum0.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum0.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum0.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum0.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum0.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum0.SetFocusMark = True
        Me.btnNum0.SetImageXGap = 0
        Me.btnNum0.SetImageYGap = 0
        Me.btnNum0.SetLeftRounding = True
        Me.btnNum0.SetOnOff = True
        Me.btnNum0.SetRightRounding = True
        Me.btnNum0.SetSubTextMode = False
        Me.btnNum0.SetXGap = 0
        Me.btnNum0.SetYGap = 0
        Me.btnNum0.Size = New System.Drawing.Size(152, 72)
        Me.btnNum0.TabIndex = 15
        Me.btnNum0.Text = "0"
        Me.btnNum0.UseVisualStyleBackColor = False
        '
        'btnNum9
        '
        Me.btnNum9.BackColor = System.Drawing.Color.White
        Me.btnNum9.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum9.ForeColor = System.Drawing.Color.Black
        Me.btnNum9.Location = New System.Drawing.Point(328, 248)
        Me.btnNum9.Name = "btnNum9"
        Me.btnNum9.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum9.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum9.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum9.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum9.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum9.SetFocusMark = True
        Me.btnNum9.SetImageXGap = 0
        Me.btnNum9.SetImageYGap = 0
        Me.btnNum9.SetLeftRounding = True
        Me.btnNum9.SetOnOff = True
        Me.btnNum9.SetRightRounding = True
        Me.btnNum9.SetSubTextMode = False
        Me.btnNum9.SetXGap = 0
        Me.btnNum9.SetYGap = 0
        Me.btnNum9.Size = New System.Drawing.Size(152, 72)
        Me.btnNum9.TabIndex = 8
        Me.btnNum9.Text = "9"
        Me.btnNum9.UseVisualStyleBackColor = False
        '
        'btnNum8
        '
        Me.btnNum8.BackColor = System.Drawing.Color.White
        Me.btnNum8.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum8.ForeColor = System.Drawing.Color.Black
        Me.btnNum8.Location = New System.Drawing.Point(168, 248)
        Me.btnNum8.Name = "btnNum8"
        Me.btnNum8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum8.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum8.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum8.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum8.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum8.SetFocusMark = True
        Me.btnNum8.SetImageXGap = 0
        Me.btnNum8.SetImageYGap = 0
        Me.btnNum8.SetLeftRounding = True
        Me.btnNum8.SetOnOff = True
        Me.btnNum8.SetRightRounding = True
        Me.btnNum8.SetSubTextMode = False
        Me.btnNum8.SetXGap = 0
        Me.btnNum8.SetYGap = 0
        Me.btnNum8.Size = New System.Drawing.Size(152, 72)
        Me.btnNum8.TabIndex = 7
        Me.btnNum8.Text = "8"
        Me.btnNum8.UseVisualStyleBackColor = False
        '
        'btnNum7
        '
        Me.btnNum7.BackColor = System.Drawing.Color.White
        Me.btnNum7.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum7.ForeColor = System.Drawing.Color.Black
        Me.btnNum7.Location = New System.Drawing.Point(8, 248)
        Me.btnNum7.Name = "btnNum7"
        Me.btnNum7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum7.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum7.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum7.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum7.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum7.SetFocusMark = True
        Me.btnNum7.SetImageXGap = 0
        Me.btnNum7.SetImageYGap = 0
        Me.btnNum7.SetLeftRounding = True
        Me.btnNum7.SetOnOff = True
        Me.btnNum7.SetRightRounding = True
        Me.btnNum7.SetSubTextMode = False
        Me.btnNum7.SetXGap = 0
        Me.btnNum7.SetYGap = 0
        Me.btnNum7.Size = New System.Drawing.Size(152, 72)
        Me.btnNum7.TabIndex = 6
        Me.btnNum7.Text = "7"
        Me.btnNum7.UseVisualStyleBackColor = False
        '
        'btnNum1
        '
        Me.btnNum1.BackColor = System.Drawing.Color.White
        Me.btnNum1.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum1.ForeColor = System.Drawing.Color.Black
        Me.btnNum1.Location = New System.Drawing.Point(8, 408)
        Me.btnNum1.Name = "btnNum1"
        Me.btnNum1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum1.SetFocusMark = True
        Me.btnNum1.SetImageXGap = 0
        Me.btnNum1.SetImageYGap = 0
        Me.btnNum1.SetLeftRounding = True
        Me.btnNum1.SetOnOff = True
        Me.btnNum1.SetRightRounding = True
        Me.btnNum1.SetSubTextMode = False
        Me.btnNum1.SetXGap = 0
        Me.btnNum1.SetYGap = 0
        Me.btnNum1.Size = New System.Drawing.Size(152, 72)
        Me.btnNum1.TabIndex = 12
        Me.btnNum1.Text = "1"
        Me.btnNum1.UseVisualStyleBackColor = False
        '
        'btnNum5
        '
        Me.btnNum5.BackColor = System.Drawing.Color.White
        Me.btnNum5.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum5.ForeColor = System.Drawing.Color.Black
        Me.btnNum5.Location = New System.Drawing.Point(168, 328)
        Me.btnNum5.Name = "btnNum5"
        Me.btnNum5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum5.SetFocusMark = True
        Me.btnNum5.SetImageXGap = 0
        Me.btnNum5.SetImageYGap = 0
        Me.btnNum5.SetLeftRounding = True
        Me.btnNum5.SetOnOff = True
        Me.btnNum5.SetRightRounding = True
        Me.btnNum5.SetSubTextMode = False
        Me.btnNum5.SetXGap = 0
        Me.btnNum5.SetYGap = 0
        Me.btnNum5.Size = New System.Drawing.Size(152, 72)
        Me.btnNum5.TabIndex = 10
        Me.btnNum5.Text = "5"
        Me.btnNum5.UseVisualStyleBackColor = False
        '
        'btnNum4
        '
        Me.btnNum4.BackColor = System.Drawing.Color.White
        Me.btnNum4.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum4.ForeColor = System.Drawing.Color.Black
        Me.btnNum4.Location = New System.Drawing.Point(8, 328)
        Me.btnNum4.Name = "btnNum4"
        Me.btnNum4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum4.SetFocusMark = True
        Me.btnNum4.SetImageXGap = 0
        Me.btnNum4.SetImageYGap = 0
        Me.btnNum4.SetLeftRounding = True
        Me.btnNum4.SetOnOff = True
        Me.btnNum4.SetRightRounding = True
        Me.btnNum4.SetSubTextMode = False
        Me.btnNum4.SetXGap = 0
        Me.btnNum4.SetYGap = 0
        Me.btnNum4.Size = New System.Drawing.Size(152, 72)
        Me.btnNum4.TabIndex = 9
        Me.btnNum4.Text = "4"
        Me.btnNum4.UseVisualStyleBackColor = False
        '
        'btnNum3
        '
        Me.btnNum3.BackColor = System.Drawing.Color.White
        Me.btnNum3.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum3.ForeColor = System.Drawing.Color.Black
        Me.btnNum3.Location = New System.Drawing.Point(328, 408)
        Me.btnNum3.Name = "btnNum3"
        Me.btnNum3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum3.SetFocusMark = True
        Me.btnNum3.SetImageXGap = 0
        Me.btnNum3.SetImageYGap = 0
        Me.btnNum3.SetLeftRounding = True
        Me.btnNum3.SetOnOff = True
        Me.btnNum3.SetRightRounding = True
        Me.btnNum3.SetSubTextMode = False
        Me.btnNum3.SetXGap = 0
        Me.btnNum3.SetYGap = 0
        Me.btnNum3.Size = New System.Drawing.Size(152, 72)
        Me.btnNum3.TabIndex = 14
        Me.btnNum3.Text = "3"
        Me.btnNum3.UseVisualStyleBackColor = False
        '
        'btnNum2
        '
        Me.btnNum2.BackColor = System.Drawing.Color.White
        Me.btnNum2.Font = New System.Drawing.Font("맑은 고딕", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNum2.ForeColor = System.Drawing.Color.Black
        Me.btnNum2.Location = New System.Drawing.Point(168, 408)
        Me.btnNum2.Name = "btnNum2"
        Me.btnNum2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Purple_3
        Me.btnNum2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnNum2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnNum2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnNum2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNum2.SetFocusMark = True
        Me.btnNum2.SetImageXGap = 0
        Me.btnNum2.SetImageYGap = 0
        Me.btnNum2.SetLeftRounding = True
        Me.btnNum2.SetOnOff = True
        Me.btnNum2.SetRightRounding = True
        Me.btnNum2.SetSubTextMode = False
        Me.btnNum2.SetXGap = 0
        Me.btnNum2.SetYGap = 0
        Me.btnNum2.Size = New System.Drawing.Size(152, 72)
        Me.btnNum2.TabIndex = 13
        Me.btnNum2.Text = "2"
        Me.btnNum2.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(472, 24)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "키보드를 사용하기 어려운 환경에서 마우스, 터치 등으로 입력할 수 있습니다."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(472, 23)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "입력"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 488)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine3.TabIndex = 19
        Me.RcDottedLine3.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 20.25!)
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(368, 416)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 40)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "P"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInputPoint
        '
        Me.txtInputPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtInputPoint.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInputPoint.ForeColor = System.Drawing.Color.DimGray
        Me.txtInputPoint.Image = CType(resources.GetObject("txtInputPoint.Image"), System.Drawing.Image)
        Me.txtInputPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtInputPoint.Location = New System.Drawing.Point(32, 416)
        Me.txtInputPoint.Name = "txtInputPoint"
        Me.txtInputPoint.Size = New System.Drawing.Size(56, 41)
        Me.txtInputPoint.TabIndex = 14
        Me.txtInputPoint.Text = " "
        Me.txtInputPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInputPoint.Visible = False
        '
        'txtInputCash
        '
        Me.txtInputCash.BackColor = System.Drawing.Color.Transparent
        Me.txtInputCash.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInputCash.ForeColor = System.Drawing.Color.DimGray
        Me.txtInputCash.Image = CType(resources.GetObject("txtInputCash.Image"), System.Drawing.Image)
        Me.txtInputCash.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtInputCash.Location = New System.Drawing.Point(32, 336)
        Me.txtInputCash.Name = "txtInputCash"
        Me.txtInputCash.Size = New System.Drawing.Size(56, 41)
        Me.txtInputCash.TabIndex = 9
        Me.txtInputCash.Text = " "
        Me.txtInputCash.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInputCash.Visible = False
        '
        'txtInputCredit
        '
        Me.txtInputCredit.BackColor = System.Drawing.Color.Transparent
        Me.txtInputCredit.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInputCredit.ForeColor = System.Drawing.Color.DimGray
        Me.txtInputCredit.Image = CType(resources.GetObject("txtInputCredit.Image"), System.Drawing.Image)
        Me.txtInputCredit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtInputCredit.Location = New System.Drawing.Point(32, 280)
        Me.txtInputCredit.Name = "txtInputCredit"
        Me.txtInputCredit.Size = New System.Drawing.Size(56, 41)
        Me.txtInputCredit.TabIndex = 4
        Me.txtInputCredit.Text = " "
        Me.txtInputCredit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAppPointSend
        '
        Me.ClientSize = New System.Drawing.Size(1088, 624)
        Me.Controls.Add(Me.pnlTouchKeypad)
        Me.Controls.Add(Me.btnMinimize)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.chkTopMostTF)
        Me.Name = "frmAppPointSend"
        Me.Text = "포인트적립 앱발송"
        Me.Controls.SetChildIndex(Me.chkTopMostTF, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtLog, 0)
        Me.Controls.SetChildIndex(Me.btnMinimize, 0)
        Me.Controls.SetChildIndex(Me.pnlTouchKeypad, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTouchKeypad.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As Label
    Friend WithEvents chkAutoPointTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label8 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents txtCreditPerPoint As Label
    Friend WithEvents txtCashPerPoint As Label
    Friend WithEvents txtPayCredit As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPayCash As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents chkTopMostTF As RiverControl.rcCheckBox
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtRegPoint As RiverControl.RiverTextBox
    Friend WithEvents lblPoint As Label
    Friend WithEvents txtPointDepositTitle As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtMessage As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtLog As RiverControl.RiverTextBox
    Friend WithEvents btnMinimize As RiverControl.RiverButton
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents pnlTouchKeypad As RiverControl.RiverPanel
    Friend WithEvents btnNumClear As RiverControl.RiverButton
    Friend WithEvents btnNumRemove As RiverControl.RiverButton
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents btnRegPoint As RiverControl.RiverButton
    Friend WithEvents btnPayCredit As RiverControl.RiverButton
    Friend WithEvents btnPayCash As RiverControl.RiverButton
    Friend WithEvents btnNum6 As RiverControl.RiverButton
    Friend WithEvents btnNum0 As RiverControl.RiverButton
    Friend WithEvents btnNum9 As RiverControl.RiverButton
    Friend WithEvents btnNum8 As RiverControl.RiverButton
    Friend WithEvents btnNum7 As RiverControl.RiverButton
    Friend WithEvents btnNum1 As RiverControl.RiverButton
    Friend WithEvents btnNum5 As RiverControl.RiverButton
    Friend WithEvents btnNum4 As RiverControl.RiverButton
    Friend WithEvents btnNum3 As RiverControl.RiverButton
    Friend WithEvents btnNum2 As RiverControl.RiverButton
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtInputPoint As Label
    Friend WithEvents txtInputCash As Label
    Friend WithEvents txtInputCredit As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btnMoney100 As RiverControl.RiverButton
    Friend WithEvents btnMoney1000 As RiverControl.RiverButton
    Friend WithEvents btnMoney10000 As RiverControl.RiverButton
    Friend WithEvents RcDottedLine4 As RiverControl.rcDottedLine
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPointAdd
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

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Windows Form 디자이너에서는 이 프로시저를 사용하여 수정하지 마십시오. 
    'Windows Form Designer support - This is a special procedure required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Don't modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPointAdd))
        Me.dtpRegDate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtRegPoint = New RiverControl.RiverTextBox
        Me.lblPoint = New System.Windows.Forms.Label
        Me.txtPointDepositTitle = New RiverControl.RiverTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.chkSmsSendTF = New RiverControl.rcCheckBox
        Me.chkPointModifyTF = New RiverControl.rcCheckBox
        Me.txtEtcMemo = New RiverControl.RiverTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMemberMobile = New System.Windows.Forms.Label
        Me.lblMobile1 = New System.Windows.Forms.Label
        Me.txtMemberName = New System.Windows.Forms.Label
        Me.txtMemberPoint = New System.Windows.Forms.Label
        Me.lblMemberName = New System.Windows.Forms.Label
        Me.lblMemberPoint = New System.Windows.Forms.Label
        Me.RcDottedLine2 = New RiverControl.rcDottedLine
        Me.Label8 = New System.Windows.Forms.Label
        Me.rsPointDiv = New RiverControl.rcSwitch
        Me.txtMinus = New System.Windows.Forms.Label
        Me.txtMemberPointAfter = New System.Windows.Forms.Label
        Me.lblMemberPointAfter = New System.Windows.Forms.Label
        Me.chkMobileAuthTF = New RiverControl.rcCheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPointBalance = New RiverControl.RiverTextBox
        Me.cboExpireDate = New RiverControl.RiverCombo
        Me.Label31 = New System.Windows.Forms.Label
        Me.RcCommentLabel11 = New RiverControl.rcCommentLabel
        Me.btnGiftSend = New RiverControl.RiverButton
        Me.dtpRegTime = New System.Windows.Forms.DateTimePicker
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 520)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 520)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpRegTime)
        Me.pnlMain.Controls.Add(Me.btnGiftSend)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel11)
        Me.pnlMain.Controls.Add(Me.cboExpireDate)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtPointBalance)
        Me.pnlMain.Controls.Add(Me.chkMobileAuthTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtPointDepositTitle)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.lblPoint)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.dtpRegDate)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.chkPointModifyTF)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtMemberPoint)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.rsPointDiv)
        Me.pnlMain.Controls.Add(Me.lblMemberPoint)
        Me.pnlMain.Controls.Add(Me.txtMemberPointAfter)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtMinus)
        Me.pnlMain.Controls.Add(Me.txtRegPoint)
        Me.pnlMain.Controls.Add(Me.lblMemberPointAfter)
        Me.pnlMain.Size = New System.Drawing.Size(472, 504)
        '
        'dtpRegDate
        '
        Me.dtpRegDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpRegDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRegDate.Location = New System.Drawing.Point(120, 408)
        Me.dtpRegDate.Name = "dtpRegDate"
        Me.dtpRegDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpRegDate.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 408)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "등록 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegPoint
        '
        Me.txtRegPoint.BackColor = System.Drawing.Color.White
        Me.txtRegPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRegPoint.ForeColor = System.Drawing.Color.Black
        Me.txtRegPoint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRegPoint.Location = New System.Drawing.Point(120, 216)
        Me.txtRegPoint.MaxLength = 10
        Me.txtRegPoint.Name = "txtRegPoint"
        Me.txtRegPoint.SetBackColor = System.Drawing.Color.White
        Me.txtRegPoint.SetBackColorChange = True
        Me.txtRegPoint.SetEnterToTabTF = False
        Me.txtRegPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtRegPoint.SetInputAutoComma = True
        Me.txtRegPoint.SetInputDecimalPoint = False
        Me.txtRegPoint.SetInputMinus = False
        Me.txtRegPoint.SetInputNumber = True
        Me.txtRegPoint.SetInputPlus = False
        Me.txtRegPoint.Size = New System.Drawing.Size(144, 25)
        Me.txtRegPoint.TabIndex = 13
        Me.txtRegPoint.Text = "0"
        Me.txtRegPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRegPoint.TextDefault = ""
        '
        'lblPoint
        '
        Me.lblPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPoint.Location = New System.Drawing.Point(8, 216)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(104, 24)
        Me.lblPoint.TabIndex = 12
        Me.lblPoint.Text = "포인트"
        Me.lblPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPointDepositTitle
        '
        Me.txtPointDepositTitle.BackColor = System.Drawing.Color.White
        Me.txtPointDepositTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointDepositTitle.ForeColor = System.Drawing.Color.Black
        Me.txtPointDepositTitle.Location = New System.Drawing.Point(120, 184)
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
        Me.txtPointDepositTitle.Size = New System.Drawing.Size(144, 25)
        Me.txtPointDepositTitle.TabIndex = 11
        Me.txtPointDepositTitle.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "내역"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "포인트 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "포인트 적립(또는 사용) 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(120, 472)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(344, 24)
        Me.chkSmsSendTF.TabIndex = 29
        '
        'chkPointModifyTF
        '
        Me.chkPointModifyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPointModifyTF.Checked = True
        Me.chkPointModifyTF.EventEnabled = True
        Me.chkPointModifyTF.fnGetText = "현재 포인트 변경 적용"
        Me.chkPointModifyTF.Location = New System.Drawing.Point(272, 216)
        Me.chkPointModifyTF.Name = "chkPointModifyTF"
        Me.chkPointModifyTF.Size = New System.Drawing.Size(184, 24)
        Me.chkPointModifyTF.TabIndex = 15
        Me.chkPointModifyTF.Visible = False
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 376)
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(344, 25)
        Me.txtEtcMemo.TabIndex = 24
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "기타 메모"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberMobile.TabIndex = 4
        Me.txtMemberMobile.Text = "[휴대폰]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 72)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 3
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPoint.Location = New System.Drawing.Point(120, 104)
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberPoint.TabIndex = 6
        Me.txtMemberPoint.Text = "[포인트]"
        Me.txtMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(8, 104)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberPoint.TabIndex = 5
        Me.lblMemberPoint.Text = "현재 포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(456, 9)
        Me.RcDottedLine2.TabIndex = 7
        Me.RcDottedLine2.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "구분"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsPointDiv
        '
        Me.rsPointDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsPointDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsPointDiv.Checked = True
        Me.rsPointDiv.fn3rdStatus = False
        Me.rsPointDiv.fnChecked = True
        Me.rsPointDiv.fnSelected = 0
        Me.rsPointDiv.fnSet3rdText = "Center"
        Me.rsPointDiv.fnSet3rdValue = "1"
        Me.rsPointDiv.fnSetOffText = "사용"
        Me.rsPointDiv.fnSetOffValue = "2"
        Me.rsPointDiv.fnSetOnText = "적립"
        Me.rsPointDiv.fnSetOnValue = "0"
        Me.rsPointDiv.Location = New System.Drawing.Point(120, 152)
        Me.rsPointDiv.Name = "rsPointDiv"
        Me.rsPointDiv.Selected = 0
        Me.rsPointDiv.Size = New System.Drawing.Size(144, 24)
        Me.rsPointDiv.TabIndex = 9
        '
        'txtMinus
        '
        Me.txtMinus.BackColor = System.Drawing.Color.Transparent
        Me.txtMinus.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtMinus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtMinus.Image = CType(resources.GetObject("txtMinus.Image"), System.Drawing.Image)
        Me.txtMinus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMinus.Location = New System.Drawing.Point(124, 221)
        Me.txtMinus.Name = "txtMinus"
        Me.txtMinus.Size = New System.Drawing.Size(32, 15)
        Me.txtMinus.TabIndex = 14
        Me.txtMinus.Text = " "
        Me.txtMinus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMinus.Visible = False
        '
        'txtMemberPointAfter
        '
        Me.txtMemberPointAfter.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPointAfter.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPointAfter.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPointAfter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPointAfter.Location = New System.Drawing.Point(120, 248)
        Me.txtMemberPointAfter.Name = "txtMemberPointAfter"
        Me.txtMemberPointAfter.Size = New System.Drawing.Size(144, 24)
        Me.txtMemberPointAfter.TabIndex = 17
        Me.txtMemberPointAfter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMemberPointAfter
        '
        Me.lblMemberPointAfter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPointAfter.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPointAfter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPointAfter.Location = New System.Drawing.Point(8, 248)
        Me.lblMemberPointAfter.Name = "lblMemberPointAfter"
        Me.lblMemberPointAfter.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberPointAfter.TabIndex = 16
        Me.lblMemberPointAfter.Text = "적립후 포인트"
        Me.lblMemberPointAfter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMobileAuthTF
        '
        Me.chkMobileAuthTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMobileAuthTF.Checked = True
        Me.chkMobileAuthTF.EventEnabled = True
        Me.chkMobileAuthTF.fnGetText = "본인 확인을 위한 휴대폰 인증 후 등록"
        Me.chkMobileAuthTF.Location = New System.Drawing.Point(120, 440)
        Me.chkMobileAuthTF.Name = "chkMobileAuthTF"
        Me.chkMobileAuthTF.Size = New System.Drawing.Size(344, 24)
        Me.chkMobileAuthTF.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 440)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "옵션"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "포인트 잔액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPointBalance
        '
        Me.txtPointBalance.BackColor = System.Drawing.Color.White
        Me.txtPointBalance.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointBalance.ForeColor = System.Drawing.Color.Black
        Me.txtPointBalance.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPointBalance.Location = New System.Drawing.Point(120, 312)
        Me.txtPointBalance.MaxLength = 10
        Me.txtPointBalance.Name = "txtPointBalance"
        Me.txtPointBalance.SetBackColor = System.Drawing.Color.White
        Me.txtPointBalance.SetBackColorChange = True
        Me.txtPointBalance.SetEnterToTabTF = False
        Me.txtPointBalance.SetForeColor = System.Drawing.Color.Black
        Me.txtPointBalance.SetInputAutoComma = True
        Me.txtPointBalance.SetInputDecimalPoint = False
        Me.txtPointBalance.SetInputMinus = False
        Me.txtPointBalance.SetInputNumber = True
        Me.txtPointBalance.SetInputPlus = False
        Me.txtPointBalance.Size = New System.Drawing.Size(144, 25)
        Me.txtPointBalance.TabIndex = 21
        Me.txtPointBalance.Text = "0"
        Me.txtPointBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPointBalance.TextDefault = ""
        '
        'cboExpireDate
        '
        Me.cboExpireDate.BackColor = System.Drawing.SystemColors.Window
        Me.cboExpireDate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboExpireDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpireDate.fnSetDefaultTextColor = True
        Me.cboExpireDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboExpireDate.ItemHeight = 19
        Me.cboExpireDate.Location = New System.Drawing.Point(120, 280)
        Me.cboExpireDate.Name = "cboExpireDate"
        Me.cboExpireDate.Size = New System.Drawing.Size(144, 25)
        Me.cboExpireDate.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 280)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "유효기간"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel11
        '
        Me.RcCommentLabel11.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel11.fnSetText = "유효기간내 미사용 포인트 잔액은 자동 소멸됩니다."
        Me.RcCommentLabel11.Location = New System.Drawing.Point(120, 344)
        Me.RcCommentLabel11.Name = "RcCommentLabel11"
        Me.RcCommentLabel11.Size = New System.Drawing.Size(344, 24)
        Me.RcCommentLabel11.TabIndex = 22
        '
        'btnGiftSend
        '
        Me.btnGiftSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGiftSend.BackColor = System.Drawing.Color.White
        Me.btnGiftSend.Enabled = False
        Me.btnGiftSend.ForeColor = System.Drawing.Color.Black
        Me.btnGiftSend.Image = CType(resources.GetObject("btnGiftSend.Image"), System.Drawing.Image)
        Me.btnGiftSend.Location = New System.Drawing.Point(272, 152)
        Me.btnGiftSend.Name = "btnGiftSend"
        Me.btnGiftSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Line
        Me.btnGiftSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGiftSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGiftSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGiftSend.SetFocusMark = True
        Me.btnGiftSend.SetImageXGap = 0
        Me.btnGiftSend.SetImageYGap = 0
        Me.btnGiftSend.SetLeftRounding = True
        Me.btnGiftSend.SetOnOff = True
        Me.btnGiftSend.SetRightRounding = True
        Me.btnGiftSend.SetSubTextMode = False
        Me.btnGiftSend.SetXGap = 0
        Me.btnGiftSend.SetYGap = 0
        Me.btnGiftSend.Size = New System.Drawing.Size(192, 24)
        Me.btnGiftSend.TabIndex = 71
        Me.btnGiftSend.Text = "모바일쿠폰으로 전송"
        Me.btnGiftSend.UseVisualStyleBackColor = False
        '
        'dtpRegTime
        '
        Me.dtpRegTime.CustomFormat = "HH:mm"
        Me.dtpRegTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRegTime.Location = New System.Drawing.Point(272, 408)
        Me.dtpRegTime.Name = "dtpRegTime"
        Me.dtpRegTime.ShowUpDown = True
        Me.dtpRegTime.Size = New System.Drawing.Size(88, 25)
        Me.dtpRegTime.TabIndex = 72
        '
        'frmMemberPointAdd
        '
        Me.ClientSize = New System.Drawing.Size(488, 560)
        Me.Name = "frmMemberPointAdd"
        Me.Text = "포인트 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpRegDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRegPoint As RiverControl.RiverTextBox
    Friend WithEvents lblPoint As System.Windows.Forms.Label
    Friend WithEvents txtPointDepositTitle As RiverControl.RiverTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkPointModifyTF As RiverControl.rcCheckBox
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMemberMobile As System.Windows.Forms.Label
    Friend WithEvents lblMobile1 As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents txtMemberPoint As System.Windows.Forms.Label
    Friend WithEvents lblMemberName As System.Windows.Forms.Label
    Friend WithEvents lblMemberPoint As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents rsPointDiv As RiverControl.rcSwitch
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMinus As System.Windows.Forms.Label
    Friend WithEvents txtMemberPointAfter As System.Windows.Forms.Label
    Friend WithEvents lblMemberPointAfter As System.Windows.Forms.Label
    Friend WithEvents chkMobileAuthTF As RiverControl.rcCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPointBalance As RiverControl.RiverTextBox
    Friend WithEvents cboExpireDate As RiverControl.RiverCombo
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel11 As RiverControl.rcCommentLabel
    Friend WithEvents btnGiftSend As RiverControl.RiverButton
    Friend WithEvents dtpRegTime As System.Windows.Forms.DateTimePicker

End Class

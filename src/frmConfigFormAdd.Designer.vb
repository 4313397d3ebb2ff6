<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigFormAdd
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
    '수정하려면 Windows 양식 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.txtFormName = New RiverControl.RiverTextBox()
        Me.lblCidId = New System.Windows.Forms.Label()
        Me.txtFontInfo = New RiverControl.RiverTextBox()
        Me.btnFontModify = New RiverControl.RiverButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rsFormLandscape = New RiverControl.rcSwitch()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.chkPaymentTF = New RiverControl.rcCheckBox()
        Me.chkCounselTF = New RiverControl.rcCheckBox()
        Me.chkShareTF = New RiverControl.rcCheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.chkReserveTF = New RiverControl.rcCheckBox()
        Me.pnlForm = New System.Windows.Forms.Panel()
        Me.pnlLabel = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFormHeight = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFormWidth = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.pnlLabel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 392)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 392)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkShareTF)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtFontInfo)
        Me.pnlMain.Controls.Add(Me.btnFontModify)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtFormName)
        Me.pnlMain.Controls.Add(Me.lblCidId)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Controls.Add(Me.pnlLabel)
        Me.pnlMain.Controls.Add(Me.pnlForm)
        Me.pnlMain.Size = New System.Drawing.Size(576, 376)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "폼은 출력할 양식을 직접 설정하여 회원카드, 영수증, 보증서, 계약서 등으로 활용할 수 있" &
    "습니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(560, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "폼 등록"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFormName
        '
        Me.txtFormName.BackColor = System.Drawing.Color.White
        Me.txtFormName.ForeColor = System.Drawing.Color.Black
        Me.txtFormName.Location = New System.Drawing.Point(120, 63)
        Me.txtFormName.MaxLength = 40
        Me.txtFormName.Name = "txtFormName"
        Me.txtFormName.SetBackColor = System.Drawing.Color.White
        Me.txtFormName.SetBackColorChange = True
        Me.txtFormName.SetEnterToTabTF = False
        Me.txtFormName.SetForeColor = System.Drawing.Color.Black
        Me.txtFormName.SetInputAutoComma = False
        Me.txtFormName.SetInputDecimalPoint = False
        Me.txtFormName.SetInputMinus = False
        Me.txtFormName.SetInputNumber = False
        Me.txtFormName.SetInputPlus = False
        Me.txtFormName.Size = New System.Drawing.Size(152, 25)
        Me.txtFormName.TabIndex = 3
        Me.txtFormName.TextDefault = ""
        '
        'lblCidId
        '
        Me.lblCidId.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCidId.ForeColor = System.Drawing.Color.DimGray
        Me.lblCidId.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCidId.Location = New System.Drawing.Point(8, 64)
        Me.lblCidId.Name = "lblCidId"
        Me.lblCidId.Size = New System.Drawing.Size(104, 24)
        Me.lblCidId.TabIndex = 2
        Me.lblCidId.Text = "이름"
        Me.lblCidId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFontInfo
        '
        Me.txtFontInfo.BackColor = System.Drawing.Color.White
        Me.txtFontInfo.Enabled = False
        Me.txtFontInfo.ForeColor = System.Drawing.Color.Black
        Me.txtFontInfo.Location = New System.Drawing.Point(120, 215)
        Me.txtFontInfo.MaxLength = 20
        Me.txtFontInfo.Name = "txtFontInfo"
        Me.txtFontInfo.ReadOnly = True
        Me.txtFontInfo.SetBackColor = System.Drawing.Color.White
        Me.txtFontInfo.SetBackColorChange = True
        Me.txtFontInfo.SetEnterToTabTF = False
        Me.txtFontInfo.SetForeColor = System.Drawing.Color.Black
        Me.txtFontInfo.SetInputAutoComma = False
        Me.txtFontInfo.SetInputDecimalPoint = False
        Me.txtFontInfo.SetInputMinus = False
        Me.txtFontInfo.SetInputNumber = False
        Me.txtFontInfo.SetInputPlus = False
        Me.txtFontInfo.Size = New System.Drawing.Size(152, 25)
        Me.txtFontInfo.TabIndex = 11
        Me.txtFontInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFontInfo.TextDefault = ""
        '
        'btnFontModify
        '
        Me.btnFontModify.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnFontModify.ForeColor = System.Drawing.Color.Black
        Me.btnFontModify.Location = New System.Drawing.Point(280, 215)
        Me.btnFontModify.Name = "btnFontModify"
        Me.btnFontModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.OutLine_DarkGray
        Me.btnFontModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFontModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFontModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFontModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFontModify.SetFocusMark = True
        Me.btnFontModify.SetImageXGap = 0
        Me.btnFontModify.SetImageYGap = 0
        Me.btnFontModify.SetLeftRounding = True
        Me.btnFontModify.SetOnOff = True
        Me.btnFontModify.SetRightRounding = True
        Me.btnFontModify.SetSubTextMode = False
        Me.btnFontModify.SetXGap = 0
        Me.btnFontModify.SetYGap = 0
        Me.btnFontModify.Size = New System.Drawing.Size(96, 24)
        Me.btnFontModify.TabIndex = 12
        Me.btnFontModify.Text = "변경"
        Me.btnFontModify.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 215)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "기본 폰트"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 248)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(80, 23)
        Me.chkUseTF.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 247)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "사용 여부"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "출력 방향"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsFormLandscape
        '
        Me.rsFormLandscape.BackColor = System.Drawing.Color.Transparent
        Me.rsFormLandscape.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsFormLandscape.Checked = True
        Me.rsFormLandscape.fn3rdStatus = False
        Me.rsFormLandscape.fnChecked = True
        Me.rsFormLandscape.fnSelected = CType(0, Short)
        Me.rsFormLandscape.fnSet3rdText = "Center"
        Me.rsFormLandscape.fnSet3rdValue = "1"
        Me.rsFormLandscape.fnSetOffText = "가로"
        Me.rsFormLandscape.fnSetOffValue = "2"
        Me.rsFormLandscape.fnSetOnText = "세로"
        Me.rsFormLandscape.fnSetOnValue = "0"
        Me.rsFormLandscape.Location = New System.Drawing.Point(112, 0)
        Me.rsFormLandscape.Name = "rsFormLandscape"
        Me.rsFormLandscape.Selected = CType(0, Short)
        Me.rsFormLandscape.Size = New System.Drawing.Size(152, 24)
        Me.rsFormLandscape.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(0, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "연동 항목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtProdctTypeDesc)
        Me.Panel4.Location = New System.Drawing.Point(112, 64)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(448, 48)
        Me.Panel4.TabIndex = 21
        '
        'txtProdctTypeDesc
        '
        Me.txtProdctTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtProdctTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtProdctTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtProdctTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProdctTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtProdctTypeDesc.Name = "txtProdctTypeDesc"
        Me.txtProdctTypeDesc.Size = New System.Drawing.Size(432, 40)
        Me.txtProdctTypeDesc.TabIndex = 0
        Me.txtProdctTypeDesc.Text = "생성할 폼에 따라 연동할 회원 정보를 선택해 주세요. 판매 정보 연동시 판매 내역 선택 후 출력이 가" &
    "능한 폼이 됩니다."
        '
        'chkPaymentTF
        '
        Me.chkPaymentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPaymentTF.Checked = False
        Me.chkPaymentTF.EventEnabled = True
        Me.chkPaymentTF.fnGetText = "판매 정보"
        Me.chkPaymentTF.Location = New System.Drawing.Point(112, 33)
        Me.chkPaymentTF.Name = "chkPaymentTF"
        Me.chkPaymentTF.Size = New System.Drawing.Size(96, 23)
        Me.chkPaymentTF.TabIndex = 23
        '
        'chkCounselTF
        '
        Me.chkCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselTF.Checked = False
        Me.chkCounselTF.EventEnabled = True
        Me.chkCounselTF.fnGetText = "상담 정보"
        Me.chkCounselTF.Location = New System.Drawing.Point(216, 33)
        Me.chkCounselTF.Name = "chkCounselTF"
        Me.chkCounselTF.Size = New System.Drawing.Size(96, 23)
        Me.chkCounselTF.TabIndex = 24
        '
        'chkShareTF
        '
        Me.chkShareTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShareTF.Checked = True
        Me.chkShareTF.EventEnabled = True
        Me.chkShareTF.fnGetText = "공유"
        Me.chkShareTF.Location = New System.Drawing.Point(120, 281)
        Me.chkShareTF.Name = "chkShareTF"
        Me.chkShareTF.Size = New System.Drawing.Size(80, 23)
        Me.chkShareTF.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "공유 여부"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "공유시 타계정에서 등록하여 사용할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 312)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 27
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "공유후 해제할 수 없습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 344)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel2.TabIndex = 28
        '
        'chkReserveTF
        '
        Me.chkReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReserveTF.Checked = False
        Me.chkReserveTF.EventEnabled = True
        Me.chkReserveTF.fnGetText = "예약 정보"
        Me.chkReserveTF.Location = New System.Drawing.Point(320, 32)
        Me.chkReserveTF.Name = "chkReserveTF"
        Me.chkReserveTF.Size = New System.Drawing.Size(96, 23)
        Me.chkReserveTF.TabIndex = 29
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.Label1)
        Me.pnlForm.Controls.Add(Me.chkReserveTF)
        Me.pnlForm.Controls.Add(Me.rsFormLandscape)
        Me.pnlForm.Controls.Add(Me.Label2)
        Me.pnlForm.Controls.Add(Me.Panel4)
        Me.pnlForm.Controls.Add(Me.chkPaymentTF)
        Me.pnlForm.Controls.Add(Me.chkCounselTF)
        Me.pnlForm.Location = New System.Drawing.Point(8, 96)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(568, 112)
        Me.pnlForm.TabIndex = 30
        '
        'pnlLabel
        '
        Me.pnlLabel.Controls.Add(Me.Label5)
        Me.pnlLabel.Controls.Add(Me.Label4)
        Me.pnlLabel.Controls.Add(Me.Label6)
        Me.pnlLabel.Controls.Add(Me.txtFormHeight)
        Me.pnlLabel.Controls.Add(Me.Label8)
        Me.pnlLabel.Controls.Add(Me.txtFormWidth)
        Me.pnlLabel.Location = New System.Drawing.Point(8, 96)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(568, 112)
        Me.pnlLabel.TabIndex = 31
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(208, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(208, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(0, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "세로 크기"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFormHeight
        '
        Me.txtFormHeight.BackColor = System.Drawing.Color.White
        Me.txtFormHeight.ForeColor = System.Drawing.Color.Black
        Me.txtFormHeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFormHeight.Location = New System.Drawing.Point(112, 32)
        Me.txtFormHeight.MaxLength = 4
        Me.txtFormHeight.Name = "txtFormHeight"
        Me.txtFormHeight.SetBackColor = System.Drawing.Color.White
        Me.txtFormHeight.SetBackColorChange = True
        Me.txtFormHeight.SetEnterToTabTF = False
        Me.txtFormHeight.SetForeColor = System.Drawing.Color.Black
        Me.txtFormHeight.SetInputAutoComma = False
        Me.txtFormHeight.SetInputDecimalPoint = True
        Me.txtFormHeight.SetInputMinus = False
        Me.txtFormHeight.SetInputNumber = True
        Me.txtFormHeight.SetInputPlus = False
        Me.txtFormHeight.Size = New System.Drawing.Size(96, 25)
        Me.txtFormHeight.TabIndex = 13
        Me.txtFormHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFormHeight.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "가로 크기"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFormWidth
        '
        Me.txtFormWidth.BackColor = System.Drawing.Color.White
        Me.txtFormWidth.ForeColor = System.Drawing.Color.Black
        Me.txtFormWidth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFormWidth.Location = New System.Drawing.Point(112, 0)
        Me.txtFormWidth.MaxLength = 4
        Me.txtFormWidth.Name = "txtFormWidth"
        Me.txtFormWidth.SetBackColor = System.Drawing.Color.White
        Me.txtFormWidth.SetBackColorChange = True
        Me.txtFormWidth.SetEnterToTabTF = False
        Me.txtFormWidth.SetForeColor = System.Drawing.Color.Black
        Me.txtFormWidth.SetInputAutoComma = False
        Me.txtFormWidth.SetInputDecimalPoint = True
        Me.txtFormWidth.SetInputMinus = False
        Me.txtFormWidth.SetInputNumber = True
        Me.txtFormWidth.SetInputPlus = False
        Me.txtFormWidth.Size = New System.Drawing.Size(96, 25)
        Me.txtFormWidth.TabIndex = 10
        Me.txtFormWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFormWidth.TextDefault = ""
        '
        'frmConfigFormAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 432)
        Me.Name = "frmConfigFormAdd"
        Me.Text = "폼 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlLabel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As Label
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents txtFormName As RiverControl.RiverTextBox
    Friend WithEvents lblCidId As Label
    Friend WithEvents txtFontInfo As RiverControl.RiverTextBox
    Friend WithEvents btnFontModify As RiverControl.RiverButton
    Friend WithEvents Label12 As Label
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents rsFormLandscape As RiverControl.rcSwitch
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtProdctTypeDesc As Label
    Friend WithEvents chkCounselTF As RiverControl.rcCheckBox
    Friend WithEvents chkPaymentTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents chkShareTF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkReserveTF As RiverControl.rcCheckBox
    Friend WithEvents pnlLabel As Panel
    Friend WithEvents pnlForm As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtFormHeight As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtFormWidth As RiverControl.RiverTextBox
End Class

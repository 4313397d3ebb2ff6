<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigLoginUserAdd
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLoginName = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rcNameModifyTF = New RiverControl.rcCheckBox()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLoginMobile = New RiverControl.RiverTextBox()
        Me.txtLoginEtcMemo = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkOutReserveTF = New RiverControl.rcCheckBox()
        Me.txtLoginEmail = New RiverControl.RiverTextBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.chkMasterTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtPointDivDesc = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(512, 440)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(400, 440)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.chkMasterTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtLoginEmail)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTF)
        Me.pnlMain.Controls.Add(Me.txtLoginEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtLoginMobile)
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.rcNameModifyTF)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(608, 424)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "사용"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(592, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "담당자 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.White
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.Location = New System.Drawing.Point(120, 64)
        Me.txtLoginName.MaxLength = 10
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.SetBackColor = System.Drawing.Color.White
        Me.txtLoginName.SetBackColorChange = True
        Me.txtLoginName.SetEnterToTabTF = False
        Me.txtLoginName.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginName.SetInputAutoComma = False
        Me.txtLoginName.SetInputDecimalPoint = False
        Me.txtLoginName.SetInputMinus = False
        Me.txtLoginName.SetInputNumber = False
        Me.txtLoginName.SetInputPlus = False
        Me.txtLoginName.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginName.TabIndex = 3
        Me.txtLoginName.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "이름"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rcNameModifyTF
        '
        Me.rcNameModifyTF.BackColor = System.Drawing.Color.Transparent
        Me.rcNameModifyTF.Checked = False
        Me.rcNameModifyTF.Enabled = False
        Me.rcNameModifyTF.EventEnabled = True
        Me.rcNameModifyTF.fnGetText = "기존 데이터 변경 반영"
        Me.rcNameModifyTF.Location = New System.Drawing.Point(264, 64)
        Me.rcNameModifyTF.Name = "rcNameModifyTF"
        Me.rcNameModifyTF.Size = New System.Drawing.Size(184, 24)
        Me.rcNameModifyTF.TabIndex = 4
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Location = New System.Drawing.Point(8, 32)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(592, 24)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "담당자를 등록합니다. 로그인 계정으로 등록하려면 메뉴 > 직원에서 등록하여 주시기 바랍니다."
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 128)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "이메일"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "휴대폰"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginMobile
        '
        Me.txtLoginMobile.BackColor = System.Drawing.Color.White
        Me.txtLoginMobile.ForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLoginMobile.Location = New System.Drawing.Point(120, 96)
        Me.txtLoginMobile.MaxLength = 16
        Me.txtLoginMobile.Name = "txtLoginMobile"
        Me.txtLoginMobile.SetBackColor = System.Drawing.Color.White
        Me.txtLoginMobile.SetBackColorChange = True
        Me.txtLoginMobile.SetEnterToTabTF = False
        Me.txtLoginMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginMobile.SetInputAutoComma = False
        Me.txtLoginMobile.SetInputDecimalPoint = False
        Me.txtLoginMobile.SetInputMinus = False
        Me.txtLoginMobile.SetInputNumber = True
        Me.txtLoginMobile.SetInputPlus = False
        Me.txtLoginMobile.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginMobile.TabIndex = 6
        Me.txtLoginMobile.TextDefault = ""
        '
        'txtLoginEtcMemo
        '
        Me.txtLoginEtcMemo.AcceptsReturn = True
        Me.txtLoginEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.Location = New System.Drawing.Point(120, 160)
        Me.txtLoginEtcMemo.MaxLength = 1000
        Me.txtLoginEtcMemo.Multiline = True
        Me.txtLoginEtcMemo.Name = "txtLoginEtcMemo"
        Me.txtLoginEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLoginEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEtcMemo.SetBackColorChange = True
        Me.txtLoginEtcMemo.SetEnterToTabTF = False
        Me.txtLoginEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEtcMemo.SetInputAutoComma = False
        Me.txtLoginEtcMemo.SetInputDecimalPoint = False
        Me.txtLoginEtcMemo.SetInputMinus = False
        Me.txtLoginEtcMemo.SetInputNumber = False
        Me.txtLoginEtcMemo.SetInputPlus = False
        Me.txtLoginEtcMemo.Size = New System.Drawing.Size(480, 56)
        Me.txtLoginEtcMemo.TabIndex = 10
        Me.txtLoginEtcMemo.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveTF
        '
        Me.chkOutReserveTF.AutoSize = True
        Me.chkOutReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTF.Checked = True
        Me.chkOutReserveTF.EventEnabled = True
        Me.chkOutReserveTF.fnGetText = "비타홈 담당자"
        Me.chkOutReserveTF.Location = New System.Drawing.Point(120, 288)
        Me.chkOutReserveTF.Name = "chkOutReserveTF"
        Me.chkOutReserveTF.Size = New System.Drawing.Size(152, 24)
        Me.chkOutReserveTF.TabIndex = 26
        '
        'txtLoginEmail
        '
        Me.txtLoginEmail.BackColor = System.Drawing.Color.White
        Me.txtLoginEmail.ForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.Location = New System.Drawing.Point(120, 128)
        Me.txtLoginEmail.MaxLength = 40
        Me.txtLoginEmail.Name = "txtLoginEmail"
        Me.txtLoginEmail.SetBackColor = System.Drawing.Color.White
        Me.txtLoginEmail.SetBackColorChange = True
        Me.txtLoginEmail.SetEnterToTabTF = False
        Me.txtLoginEmail.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginEmail.SetInputAutoComma = False
        Me.txtLoginEmail.SetInputDecimalPoint = False
        Me.txtLoginEmail.SetInputMinus = False
        Me.txtLoginEmail.SetInputNumber = False
        Me.txtLoginEmail.SetInputPlus = False
        Me.txtLoginEmail.Size = New System.Drawing.Size(136, 25)
        Me.txtLoginEmail.TabIndex = 8
        Me.txtLoginEmail.TextDefault = ""
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "비타홈 예약시 담당자로 표시가 됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 320)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(480, 24)
        Me.RcCommentLabel1.TabIndex = 27
        '
        'chkMasterTF
        '
        Me.chkMasterTF.AutoSize = True
        Me.chkMasterTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMasterTF.Checked = True
        Me.chkMasterTF.EventEnabled = True
        Me.chkMasterTF.fnGetText = "담당자로 표시"
        Me.chkMasterTF.Location = New System.Drawing.Point(120, 224)
        Me.chkMasterTF.Name = "chkMasterTF"
        Me.chkMasterTF.Size = New System.Drawing.Size(120, 24)
        Me.chkMasterTF.TabIndex = 63
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "프로그램에서 담당자 목록에 표시됩니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 256)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(480, 24)
        Me.RcCommentLabel2.TabIndex = 64
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.txtPointDivDesc)
        Me.Panel1.Location = New System.Drawing.Point(8, 384)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 32)
        Me.Panel1.TabIndex = 65
        '
        'txtPointDivDesc
        '
        Me.txtPointDivDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtPointDivDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtPointDivDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtPointDivDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPointDivDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtPointDivDesc.Name = "txtPointDivDesc"
        Me.txtPointDivDesc.Size = New System.Drawing.Size(576, 24)
        Me.txtPointDivDesc.TabIndex = 0
        Me.txtPointDivDesc.Text = "등록하는 담당자에 로그인 권한을 부여하려면, 메뉴 > 직원 > [직원 등록]을 통하여 등록해 주세요."
        '
        'frmConfigLoginUserAdd
        '
        Me.ClientSize = New System.Drawing.Size(624, 480)
        Me.Name = "frmConfigLoginUserAdd"
        Me.Text = "담당자 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtLoginName As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents rcNameModifyTF As RiverControl.rcCheckBox
    Friend WithEvents txtMessage As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txtLoginMobile As RiverControl.RiverTextBox
    Friend WithEvents txtLoginEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkOutReserveTF As RiverControl.rcCheckBox
    Friend WithEvents txtLoginEmail As RiverControl.RiverTextBox
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkMasterTF As RiverControl.rcCheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtPointDivDesc As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKsNetRegComDiv2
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
        Me.components = New System.ComponentModel.Container()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.lblOwnerName = New System.Windows.Forms.Label()
        Me.txtOwnerName = New RiverControl.RiverTextBox()
        Me.lblBusinessNum1 = New System.Windows.Forms.Label()
        Me.txtBusinessNum1 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum2 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum3 = New RiverControl.RiverTextBox()
        Me.lblCorpNum1 = New System.Windows.Forms.Label()
        Me.txtCorpNum1 = New RiverControl.RiverTextBox()
        Me.txtCorpNum2 = New RiverControl.RiverTextBox()
        Me.lblOwnerMobile = New System.Windows.Forms.Label()
        Me.txtOwnerMobile = New RiverControl.RiverTextBox()
        Me.lblCompanyAddress = New System.Windows.Forms.Label()
        Me.txtCompanyAddress = New RiverControl.RiverTextBox()
        Me.lblBusinessType = New System.Windows.Forms.Label()
        Me.txtBusinessType = New RiverControl.RiverTextBox()
        Me.lblBusinessItem = New System.Windows.Forms.Label()
        Me.txtBusinessItem = New RiverControl.RiverTextBox()
        Me.lblBankName = New System.Windows.Forms.Label()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.lblBankAccount = New System.Windows.Forms.Label()
        Me.txtBankAccount = New RiverControl.RiverTextBox()
        Me.lblBankOwner = New System.Windows.Forms.Label()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.lblKsVatEmail = New System.Windows.Forms.Label()
        Me.txtKsVatEmail = New RiverControl.RiverTextBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(384, 472)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(272, 472)
        Me.btnOk.Text = "신청"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.lblOwnerName)
        Me.pnlMain.Controls.Add(Me.txtOwnerName)
        Me.pnlMain.Controls.Add(Me.lblBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum2)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum3)
        Me.pnlMain.Controls.Add(Me.lblCorpNum1)
        Me.pnlMain.Controls.Add(Me.txtCorpNum1)
        Me.pnlMain.Controls.Add(Me.txtCorpNum2)
        Me.pnlMain.Controls.Add(Me.lblOwnerMobile)
        Me.pnlMain.Controls.Add(Me.txtOwnerMobile)
        Me.pnlMain.Controls.Add(Me.lblCompanyAddress)
        Me.pnlMain.Controls.Add(Me.txtCompanyAddress)
        Me.pnlMain.Controls.Add(Me.lblBusinessType)
        Me.pnlMain.Controls.Add(Me.txtBusinessType)
        Me.pnlMain.Controls.Add(Me.lblBusinessItem)
        Me.pnlMain.Controls.Add(Me.txtBusinessItem)
        Me.pnlMain.Controls.Add(Me.lblBankName)
        Me.pnlMain.Controls.Add(Me.cboBankName)
        Me.pnlMain.Controls.Add(Me.lblBankAccount)
        Me.pnlMain.Controls.Add(Me.txtBankAccount)
        Me.pnlMain.Controls.Add(Me.lblBankOwner)
        Me.pnlMain.Controls.Add(Me.txtBankOwner)
        Me.pnlMain.Controls.Add(Me.lblKsVatEmail)
        Me.pnlMain.Controls.Add(Me.txtKsVatEmail)
        Me.pnlMain.Size = New System.Drawing.Size(480, 456)
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyTitle.TabIndex = 0
        Me.lblCompanyTitle.Text = "상호"
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Location = New System.Drawing.Point(144, 16)
        Me.txtCompanyTitle.MaxLength = 50
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 28)
        Me.txtCompanyTitle.TabIndex = 1
        Me.txtCompanyTitle.Text = ""
        '
        'lblOwnerName
        '
        Me.lblOwnerName.BackColor = System.Drawing.Color.Transparent
        Me.lblOwnerName.Location = New System.Drawing.Point(16, 52)
        Me.lblOwnerName.Name = "lblOwnerName"
        Me.lblOwnerName.Size = New System.Drawing.Size(120, 28)
        Me.lblOwnerName.TabIndex = 2
        Me.lblOwnerName.Text = "대표자"
        Me.lblOwnerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOwnerName
        '
        Me.txtOwnerName.Location = New System.Drawing.Point(144, 52)
        Me.txtOwnerName.MaxLength = 20
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.Size = New System.Drawing.Size(240, 28)
        Me.txtOwnerName.TabIndex = 3
        Me.txtOwnerName.Text = ""
        '
        'lblBusinessNum1
        '
        Me.lblBusinessNum1.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessNum1.Location = New System.Drawing.Point(16, 88)
        Me.lblBusinessNum1.Name = "lblBusinessNum1"
        Me.lblBusinessNum1.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessNum1.TabIndex = 4
        Me.lblBusinessNum1.Text = "사업자번호"
        Me.lblBusinessNum1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessNum1
        '
        Me.txtBusinessNum1.Location = New System.Drawing.Point(144, 88)
        Me.txtBusinessNum1.MaxLength = 3
        Me.txtBusinessNum1.Name = "txtBusinessNum1"
        Me.txtBusinessNum1.Size = New System.Drawing.Size(48, 28)
        Me.txtBusinessNum1.TabIndex = 5
        Me.txtBusinessNum1.Text = ""
        '
        'txtBusinessNum2
        '
        Me.txtBusinessNum2.Location = New System.Drawing.Point(200, 88)
        Me.txtBusinessNum2.MaxLength = 2
        Me.txtBusinessNum2.Name = "txtBusinessNum2"
        Me.txtBusinessNum2.Size = New System.Drawing.Size(40, 28)
        Me.txtBusinessNum2.TabIndex = 6
        Me.txtBusinessNum2.Text = ""
        '
        'txtBusinessNum3
        '
        Me.txtBusinessNum3.Location = New System.Drawing.Point(248, 88)
        Me.txtBusinessNum3.MaxLength = 5
        Me.txtBusinessNum3.Name = "txtBusinessNum3"
        Me.txtBusinessNum3.Size = New System.Drawing.Size(72, 28)
        Me.txtBusinessNum3.TabIndex = 7
        Me.txtBusinessNum3.Text = ""
        '
        'lblCorpNum1
        '
        Me.lblCorpNum1.BackColor = System.Drawing.Color.Transparent
        Me.lblCorpNum1.Location = New System.Drawing.Point(16, 124)
        Me.lblCorpNum1.Name = "lblCorpNum1"
        Me.lblCorpNum1.Size = New System.Drawing.Size(120, 28)
        Me.lblCorpNum1.TabIndex = 8
        Me.lblCorpNum1.Text = "법인등록번호"
        Me.lblCorpNum1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCorpNum1
        '
        Me.txtCorpNum1.Location = New System.Drawing.Point(144, 124)
        Me.txtCorpNum1.MaxLength = 6
        Me.txtCorpNum1.Name = "txtCorpNum1"
        Me.txtCorpNum1.Size = New System.Drawing.Size(72, 28)
        Me.txtCorpNum1.TabIndex = 9
        Me.txtCorpNum1.Text = ""
        '
        'txtCorpNum2
        '
        Me.txtCorpNum2.Location = New System.Drawing.Point(224, 124)
        Me.txtCorpNum2.MaxLength = 7
        Me.txtCorpNum2.Name = "txtCorpNum2"
        Me.txtCorpNum2.Size = New System.Drawing.Size(96, 28)
        Me.txtCorpNum2.TabIndex = 10
        Me.txtCorpNum2.Text = ""
        '
        'lblOwnerMobile
        '
        Me.lblOwnerMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblOwnerMobile.Location = New System.Drawing.Point(16, 160)
        Me.lblOwnerMobile.Name = "lblOwnerMobile"
        Me.lblOwnerMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblOwnerMobile.TabIndex = 11
        Me.lblOwnerMobile.Text = "대표자 휴대폰"
        Me.lblOwnerMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOwnerMobile
        '
        Me.txtOwnerMobile.Location = New System.Drawing.Point(144, 160)
        Me.txtOwnerMobile.MaxLength = 13
        Me.txtOwnerMobile.Name = "txtOwnerMobile"
        Me.txtOwnerMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtOwnerMobile.TabIndex = 12
        Me.txtOwnerMobile.Text = ""
        '
        'lblCompanyAddress
        '
        Me.lblCompanyAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyAddress.Location = New System.Drawing.Point(16, 196)
        Me.lblCompanyAddress.Name = "lblCompanyAddress"
        Me.lblCompanyAddress.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyAddress.TabIndex = 13
        Me.lblCompanyAddress.Text = "사업장 주소"
        Me.lblCompanyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.Location = New System.Drawing.Point(144, 196)
        Me.txtCompanyAddress.MaxLength = 100
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.Size = New System.Drawing.Size(320, 28)
        Me.txtCompanyAddress.TabIndex = 14
        Me.txtCompanyAddress.Text = ""
        '
        'lblBusinessType
        '
        Me.lblBusinessType.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessType.Location = New System.Drawing.Point(16, 232)
        Me.lblBusinessType.Name = "lblBusinessType"
        Me.lblBusinessType.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessType.TabIndex = 15
        Me.lblBusinessType.Text = "업태"
        Me.lblBusinessType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessType
        '
        Me.txtBusinessType.Location = New System.Drawing.Point(144, 232)
        Me.txtBusinessType.MaxLength = 50
        Me.txtBusinessType.Name = "txtBusinessType"
        Me.txtBusinessType.Size = New System.Drawing.Size(240, 28)
        Me.txtBusinessType.TabIndex = 16
        Me.txtBusinessType.Text = ""
        '
        'lblBusinessItem
        '
        Me.lblBusinessItem.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessItem.Location = New System.Drawing.Point(16, 268)
        Me.lblBusinessItem.Name = "lblBusinessItem"
        Me.lblBusinessItem.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessItem.TabIndex = 17
        Me.lblBusinessItem.Text = "종목"
        Me.lblBusinessItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessItem
        '
        Me.txtBusinessItem.Location = New System.Drawing.Point(144, 268)
        Me.txtBusinessItem.MaxLength = 50
        Me.txtBusinessItem.Name = "txtBusinessItem"
        Me.txtBusinessItem.Size = New System.Drawing.Size(240, 28)
        Me.txtBusinessItem.TabIndex = 18
        Me.txtBusinessItem.Text = ""
        '
        'lblBankName
        '
        Me.lblBankName.BackColor = System.Drawing.Color.Transparent
        Me.lblBankName.Location = New System.Drawing.Point(16, 304)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(120, 28)
        Me.lblBankName.TabIndex = 19
        Me.lblBankName.Text = "정산 은행"
        Me.lblBankName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankName
        '
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.Location = New System.Drawing.Point(144, 304)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(240, 28)
        Me.cboBankName.TabIndex = 20
        '
        'lblBankAccount
        '
        Me.lblBankAccount.BackColor = System.Drawing.Color.Transparent
        Me.lblBankAccount.Location = New System.Drawing.Point(16, 340)
        Me.lblBankAccount.Name = "lblBankAccount"
        Me.lblBankAccount.Size = New System.Drawing.Size(120, 28)
        Me.lblBankAccount.TabIndex = 21
        Me.lblBankAccount.Text = "계좌번호"
        Me.lblBankAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankAccount
        '
        Me.txtBankAccount.Location = New System.Drawing.Point(144, 340)
        Me.txtBankAccount.MaxLength = 30
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.Size = New System.Drawing.Size(240, 28)
        Me.txtBankAccount.TabIndex = 22
        Me.txtBankAccount.Text = ""
        '
        'lblBankOwner
        '
        Me.lblBankOwner.BackColor = System.Drawing.Color.Transparent
        Me.lblBankOwner.Location = New System.Drawing.Point(16, 376)
        Me.lblBankOwner.Name = "lblBankOwner"
        Me.lblBankOwner.Size = New System.Drawing.Size(120, 28)
        Me.lblBankOwner.TabIndex = 23
        Me.lblBankOwner.Text = "예금주"
        Me.lblBankOwner.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankOwner
        '
        Me.txtBankOwner.Location = New System.Drawing.Point(144, 376)
        Me.txtBankOwner.MaxLength = 30
        Me.txtBankOwner.Name = "txtBankOwner"
        Me.txtBankOwner.Size = New System.Drawing.Size(240, 28)
        Me.txtBankOwner.TabIndex = 24
        Me.txtBankOwner.Text = ""
        '
        'lblKsVatEmail
        '
        Me.lblKsVatEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblKsVatEmail.Location = New System.Drawing.Point(16, 412)
        Me.lblKsVatEmail.Name = "lblKsVatEmail"
        Me.lblKsVatEmail.Size = New System.Drawing.Size(120, 28)
        Me.lblKsVatEmail.TabIndex = 25
        Me.lblKsVatEmail.Text = "부가세 자료 이메일"
        Me.lblKsVatEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKsVatEmail
        '
        Me.txtKsVatEmail.Location = New System.Drawing.Point(144, 412)
        Me.txtKsVatEmail.MaxLength = 100
        Me.txtKsVatEmail.Name = "txtKsVatEmail"
        Me.txtKsVatEmail.Size = New System.Drawing.Size(320, 28)
        Me.txtKsVatEmail.TabIndex = 26
        Me.txtKsVatEmail.Text = ""
        '
        'frmKsNetRegComDiv2
        '
        Me.ClientSize = New System.Drawing.Size(496, 512)
        Me.Name = "frmKsNetRegComDiv2"
        Me.Text = "가맹 정보 입력 (법인 사업자)"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents lblOwnerName As System.Windows.Forms.Label
    Friend WithEvents txtOwnerName As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessNum1 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessNum1 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum2 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum3 As RiverControl.RiverTextBox
    Friend WithEvents lblCorpNum1 As System.Windows.Forms.Label
    Friend WithEvents txtCorpNum1 As RiverControl.RiverTextBox
    Friend WithEvents txtCorpNum2 As RiverControl.RiverTextBox
    Friend WithEvents lblOwnerMobile As System.Windows.Forms.Label
    Friend WithEvents txtOwnerMobile As RiverControl.RiverTextBox
    Friend WithEvents lblCompanyAddress As System.Windows.Forms.Label
    Friend WithEvents txtCompanyAddress As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessType As System.Windows.Forms.Label
    Friend WithEvents txtBusinessType As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessItem As System.Windows.Forms.Label
    Friend WithEvents txtBusinessItem As RiverControl.RiverTextBox
    Friend WithEvents lblBankName As System.Windows.Forms.Label
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents lblBankAccount As System.Windows.Forms.Label
    Friend WithEvents txtBankAccount As RiverControl.RiverTextBox
    Friend WithEvents lblBankOwner As System.Windows.Forms.Label
    Friend WithEvents txtBankOwner As RiverControl.RiverTextBox
    Friend WithEvents lblKsVatEmail As System.Windows.Forms.Label
    Friend WithEvents txtKsVatEmail As RiverControl.RiverTextBox
End Class

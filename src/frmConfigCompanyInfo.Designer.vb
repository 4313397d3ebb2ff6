<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigCompanyInfo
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
        Me.chkCompanyTF = New RiverControl.rcCheckBox()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.txtCompanyTitle = New RiverControl.RiverTextBox()
        Me.lblOwnerName = New System.Windows.Forms.Label()
        Me.txtOwnerName = New RiverControl.RiverTextBox()
        Me.lblBusinessNum1 = New System.Windows.Forms.Label()
        Me.txtBusinessNum1 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum2 = New RiverControl.RiverTextBox()
        Me.txtBusinessNum3 = New RiverControl.RiverTextBox()
        Me.lblCompanyAddress = New System.Windows.Forms.Label()
        Me.txtCompanyAddress = New RiverControl.RiverTextBox()
        Me.lblBusinessType = New System.Windows.Forms.Label()
        Me.txtBusinessType = New RiverControl.RiverTextBox()
        Me.lblBusinessItem = New System.Windows.Forms.Label()
        Me.txtBusinessItem = New RiverControl.RiverTextBox()
        Me.lbleSeroEmail = New System.Windows.Forms.Label()
        Me.txteSeroEmail = New RiverControl.RiverTextBox()
        Me.lblCashNumber = New System.Windows.Forms.Label()
        Me.txtCashNumber = New RiverControl.RiverTextBox()
        Me.chkCashReceiptUse = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(384, 400)
        Me.btnCancel.Text = "취소"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(272, 400)
        Me.btnOk.Text = "저장"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkCompanyTF)
        Me.pnlMain.Controls.Add(Me.lblCompanyTitle)
        Me.pnlMain.Controls.Add(Me.txtCompanyTitle)
        Me.pnlMain.Controls.Add(Me.lblOwnerName)
        Me.pnlMain.Controls.Add(Me.txtOwnerName)
        Me.pnlMain.Controls.Add(Me.lblBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum1)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum2)
        Me.pnlMain.Controls.Add(Me.txtBusinessNum3)
        Me.pnlMain.Controls.Add(Me.lblCompanyAddress)
        Me.pnlMain.Controls.Add(Me.txtCompanyAddress)
        Me.pnlMain.Controls.Add(Me.lblBusinessType)
        Me.pnlMain.Controls.Add(Me.txtBusinessType)
        Me.pnlMain.Controls.Add(Me.lblBusinessItem)
        Me.pnlMain.Controls.Add(Me.txtBusinessItem)
        Me.pnlMain.Controls.Add(Me.lbleSeroEmail)
        Me.pnlMain.Controls.Add(Me.txteSeroEmail)
        Me.pnlMain.Controls.Add(Me.lblCashNumber)
        Me.pnlMain.Controls.Add(Me.txtCashNumber)
        Me.pnlMain.Controls.Add(Me.chkCashReceiptUse)
        Me.pnlMain.Size = New System.Drawing.Size(480, 384)
        '
        'chkCompanyTF
        '
        Me.chkCompanyTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCompanyTF.Location = New System.Drawing.Point(16, 16)
        Me.chkCompanyTF.Name = "chkCompanyTF"
        Me.chkCompanyTF.Size = New System.Drawing.Size(320, 28)
        Me.chkCompanyTF.TabIndex = 0
        Me.chkCompanyTF.Text = "사업자 등록 (세금계산서 발행)"
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyTitle.Location = New System.Drawing.Point(16, 52)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyTitle.TabIndex = 1
        Me.lblCompanyTitle.Text = "상호"
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Location = New System.Drawing.Point(144, 52)
        Me.txtCompanyTitle.MaxLength = 50
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(240, 28)
        Me.txtCompanyTitle.TabIndex = 2
        Me.txtCompanyTitle.Text = ""
        '
        'lblOwnerName
        '
        Me.lblOwnerName.BackColor = System.Drawing.Color.Transparent
        Me.lblOwnerName.Location = New System.Drawing.Point(16, 88)
        Me.lblOwnerName.Name = "lblOwnerName"
        Me.lblOwnerName.Size = New System.Drawing.Size(120, 28)
        Me.lblOwnerName.TabIndex = 3
        Me.lblOwnerName.Text = "대표자"
        Me.lblOwnerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOwnerName
        '
        Me.txtOwnerName.Location = New System.Drawing.Point(144, 88)
        Me.txtOwnerName.MaxLength = 20
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.Size = New System.Drawing.Size(240, 28)
        Me.txtOwnerName.TabIndex = 4
        Me.txtOwnerName.Text = ""
        '
        'lblBusinessNum1
        '
        Me.lblBusinessNum1.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessNum1.Location = New System.Drawing.Point(16, 124)
        Me.lblBusinessNum1.Name = "lblBusinessNum1"
        Me.lblBusinessNum1.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessNum1.TabIndex = 5
        Me.lblBusinessNum1.Text = "사업자번호"
        Me.lblBusinessNum1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessNum1
        '
        Me.txtBusinessNum1.Location = New System.Drawing.Point(144, 124)
        Me.txtBusinessNum1.MaxLength = 3
        Me.txtBusinessNum1.Name = "txtBusinessNum1"
        Me.txtBusinessNum1.Size = New System.Drawing.Size(48, 28)
        Me.txtBusinessNum1.TabIndex = 6
        Me.txtBusinessNum1.Text = ""
        '
        'txtBusinessNum2
        '
        Me.txtBusinessNum2.Location = New System.Drawing.Point(200, 124)
        Me.txtBusinessNum2.MaxLength = 2
        Me.txtBusinessNum2.Name = "txtBusinessNum2"
        Me.txtBusinessNum2.Size = New System.Drawing.Size(40, 28)
        Me.txtBusinessNum2.TabIndex = 7
        Me.txtBusinessNum2.Text = ""
        '
        'txtBusinessNum3
        '
        Me.txtBusinessNum3.Location = New System.Drawing.Point(248, 124)
        Me.txtBusinessNum3.MaxLength = 5
        Me.txtBusinessNum3.Name = "txtBusinessNum3"
        Me.txtBusinessNum3.Size = New System.Drawing.Size(72, 28)
        Me.txtBusinessNum3.TabIndex = 8
        Me.txtBusinessNum3.Text = ""
        '
        'lblCompanyAddress
        '
        Me.lblCompanyAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyAddress.Location = New System.Drawing.Point(16, 160)
        Me.lblCompanyAddress.Name = "lblCompanyAddress"
        Me.lblCompanyAddress.Size = New System.Drawing.Size(120, 28)
        Me.lblCompanyAddress.TabIndex = 9
        Me.lblCompanyAddress.Text = "사업장 주소"
        Me.lblCompanyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.Location = New System.Drawing.Point(144, 160)
        Me.txtCompanyAddress.MaxLength = 100
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.Size = New System.Drawing.Size(320, 28)
        Me.txtCompanyAddress.TabIndex = 10
        Me.txtCompanyAddress.Text = ""
        '
        'lblBusinessType
        '
        Me.lblBusinessType.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessType.Location = New System.Drawing.Point(16, 196)
        Me.lblBusinessType.Name = "lblBusinessType"
        Me.lblBusinessType.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessType.TabIndex = 11
        Me.lblBusinessType.Text = "업태"
        Me.lblBusinessType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessType
        '
        Me.txtBusinessType.Location = New System.Drawing.Point(144, 196)
        Me.txtBusinessType.MaxLength = 50
        Me.txtBusinessType.Name = "txtBusinessType"
        Me.txtBusinessType.Size = New System.Drawing.Size(240, 28)
        Me.txtBusinessType.TabIndex = 12
        Me.txtBusinessType.Text = ""
        '
        'lblBusinessItem
        '
        Me.lblBusinessItem.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessItem.Location = New System.Drawing.Point(16, 232)
        Me.lblBusinessItem.Name = "lblBusinessItem"
        Me.lblBusinessItem.Size = New System.Drawing.Size(120, 28)
        Me.lblBusinessItem.TabIndex = 13
        Me.lblBusinessItem.Text = "종목"
        Me.lblBusinessItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusinessItem
        '
        Me.txtBusinessItem.Location = New System.Drawing.Point(144, 232)
        Me.txtBusinessItem.MaxLength = 50
        Me.txtBusinessItem.Name = "txtBusinessItem"
        Me.txtBusinessItem.Size = New System.Drawing.Size(240, 28)
        Me.txtBusinessItem.TabIndex = 14
        Me.txtBusinessItem.Text = ""
        '
        'lbleSeroEmail
        '
        Me.lbleSeroEmail.BackColor = System.Drawing.Color.Transparent
        Me.lbleSeroEmail.Location = New System.Drawing.Point(16, 268)
        Me.lbleSeroEmail.Name = "lbleSeroEmail"
        Me.lbleSeroEmail.Size = New System.Drawing.Size(120, 28)
        Me.lbleSeroEmail.TabIndex = 15
        Me.lbleSeroEmail.Text = "계산서 이메일"
        Me.lbleSeroEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txteSeroEmail
        '
        Me.txteSeroEmail.Location = New System.Drawing.Point(144, 268)
        Me.txteSeroEmail.MaxLength = 100
        Me.txteSeroEmail.Name = "txteSeroEmail"
        Me.txteSeroEmail.Size = New System.Drawing.Size(240, 28)
        Me.txteSeroEmail.TabIndex = 16
        Me.txteSeroEmail.Text = ""
        '
        'lblCashNumber
        '
        Me.lblCashNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblCashNumber.Location = New System.Drawing.Point(16, 304)
        Me.lblCashNumber.Name = "lblCashNumber"
        Me.lblCashNumber.Size = New System.Drawing.Size(120, 28)
        Me.lblCashNumber.TabIndex = 17
        Me.lblCashNumber.Text = "현금영수증 번호"
        Me.lblCashNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCashNumber
        '
        Me.txtCashNumber.Location = New System.Drawing.Point(144, 304)
        Me.txtCashNumber.MaxLength = 13
        Me.txtCashNumber.Name = "txtCashNumber"
        Me.txtCashNumber.Size = New System.Drawing.Size(240, 28)
        Me.txtCashNumber.TabIndex = 18
        Me.txtCashNumber.Text = ""
        '
        'chkCashReceiptUse
        '
        Me.chkCashReceiptUse.Location = New System.Drawing.Point(144, 340)
        Me.chkCashReceiptUse.Name = "chkCashReceiptUse"
        Me.chkCashReceiptUse.Size = New System.Drawing.Size(320, 28)
        Me.chkCashReceiptUse.TabIndex = 19
        Me.chkCashReceiptUse.Text = "소득공제용 (해제하면 지출증빙용)"
        '
        'frmConfigCompanyInfo
        '
        Me.ClientSize = New System.Drawing.Size(496, 440)
        Me.Name = "frmConfigCompanyInfo"
        Me.Text = "사업자 정보"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkCompanyTF As RiverControl.rcCheckBox
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompanyTitle As RiverControl.RiverTextBox
    Friend WithEvents lblOwnerName As System.Windows.Forms.Label
    Friend WithEvents txtOwnerName As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessNum1 As System.Windows.Forms.Label
    Friend WithEvents txtBusinessNum1 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum2 As RiverControl.RiverTextBox
    Friend WithEvents txtBusinessNum3 As RiverControl.RiverTextBox
    Friend WithEvents lblCompanyAddress As System.Windows.Forms.Label
    Friend WithEvents txtCompanyAddress As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessType As System.Windows.Forms.Label
    Friend WithEvents txtBusinessType As RiverControl.RiverTextBox
    Friend WithEvents lblBusinessItem As System.Windows.Forms.Label
    Friend WithEvents txtBusinessItem As RiverControl.RiverTextBox
    Friend WithEvents lbleSeroEmail As System.Windows.Forms.Label
    Friend WithEvents txteSeroEmail As RiverControl.RiverTextBox
    Friend WithEvents lblCashNumber As System.Windows.Forms.Label
    Friend WithEvents txtCashNumber As RiverControl.RiverTextBox
    Friend WithEvents chkCashReceiptUse As RiverControl.rcCheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsPayResult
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblPayKey = New System.Windows.Forms.Label()
        Me.txtPayKey = New RiverControl.RiverTextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserName = New RiverControl.RiverTextBox()
        Me.lblUserMobile = New System.Windows.Forms.Label()
        Me.txtUserMobile = New RiverControl.RiverTextBox()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtProductName = New RiverControl.RiverTextBox()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtPayPrice = New RiverControl.RiverTextBox()
        Me.lblPayStatus = New System.Windows.Forms.Label()
        Me.txtPayStatus = New System.Windows.Forms.Label()
        Me.btnPayPage = New RiverControl.RiverButton()
        Me.btnPayCheck = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 348)
        Me.btnCancel.Text = "창 닫기"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 348)
        Me.btnOk.Text = "확인"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblInfo)
        Me.pnlMain.Controls.Add(Me.lblPayKey)
        Me.pnlMain.Controls.Add(Me.txtPayKey)
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.txtUserName)
        Me.pnlMain.Controls.Add(Me.lblUserMobile)
        Me.pnlMain.Controls.Add(Me.txtUserMobile)
        Me.pnlMain.Controls.Add(Me.lblProductName)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.lblPayStatus)
        Me.pnlMain.Controls.Add(Me.txtPayStatus)
        Me.pnlMain.Controls.Add(Me.btnPayPage)
        Me.pnlMain.Controls.Add(Me.btnPayCheck)
        Me.pnlMain.Size = New System.Drawing.Size(416, 332)
        '
        'lblInfo
        '
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.ForeColor = System.Drawing.Color.Gray
        Me.lblInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(384, 40)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "열린 결제창에서 결제를 마친 뒤 [결제 상태 확인]을 눌러 주세요."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPayKey
        '
        Me.lblPayKey.BackColor = System.Drawing.Color.Transparent
        Me.lblPayKey.Location = New System.Drawing.Point(16, 64)
        Me.lblPayKey.Name = "lblPayKey"
        Me.lblPayKey.Size = New System.Drawing.Size(120, 28)
        Me.lblPayKey.TabIndex = 1
        Me.lblPayKey.Text = "주문 번호"
        Me.lblPayKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayKey
        '
        Me.txtPayKey.Location = New System.Drawing.Point(144, 64)
        Me.txtPayKey.Name = "txtPayKey"
        Me.txtPayKey.ReadOnly = True
        Me.txtPayKey.Size = New System.Drawing.Size(240, 28)
        Me.txtPayKey.TabIndex = 2
        Me.txtPayKey.Text = ""
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Location = New System.Drawing.Point(16, 100)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(120, 28)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "결제자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(144, 100)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.Size = New System.Drawing.Size(240, 28)
        Me.txtUserName.TabIndex = 4
        Me.txtUserName.Text = ""
        '
        'lblUserMobile
        '
        Me.lblUserMobile.BackColor = System.Drawing.Color.Transparent
        Me.lblUserMobile.Location = New System.Drawing.Point(16, 136)
        Me.lblUserMobile.Name = "lblUserMobile"
        Me.lblUserMobile.Size = New System.Drawing.Size(120, 28)
        Me.lblUserMobile.TabIndex = 5
        Me.lblUserMobile.Text = "휴대폰 번호"
        Me.lblUserMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserMobile
        '
        Me.txtUserMobile.Location = New System.Drawing.Point(144, 136)
        Me.txtUserMobile.Name = "txtUserMobile"
        Me.txtUserMobile.ReadOnly = True
        Me.txtUserMobile.Size = New System.Drawing.Size(240, 28)
        Me.txtUserMobile.TabIndex = 6
        Me.txtUserMobile.Text = ""
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Location = New System.Drawing.Point(16, 172)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(120, 28)
        Me.lblProductName.TabIndex = 7
        Me.lblProductName.Text = "상품"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.Location = New System.Drawing.Point(144, 172)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.ReadOnly = True
        Me.txtProductName.Size = New System.Drawing.Size(240, 28)
        Me.txtProductName.TabIndex = 8
        Me.txtProductName.Text = ""
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPayPrice.Location = New System.Drawing.Point(16, 208)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(120, 28)
        Me.lblPayPrice.TabIndex = 9
        Me.lblPayPrice.Text = "결제 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.Location = New System.Drawing.Point(144, 208)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.ReadOnly = True
        Me.txtPayPrice.Size = New System.Drawing.Size(240, 28)
        Me.txtPayPrice.TabIndex = 10
        Me.txtPayPrice.Text = ""
        '
        'lblPayStatus
        '
        Me.lblPayStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblPayStatus.Location = New System.Drawing.Point(16, 244)
        Me.lblPayStatus.Name = "lblPayStatus"
        Me.lblPayStatus.Size = New System.Drawing.Size(120, 28)
        Me.lblPayStatus.TabIndex = 11
        Me.lblPayStatus.Text = "결제 상태"
        Me.lblPayStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayStatus
        '
        Me.txtPayStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtPayStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayStatus.Location = New System.Drawing.Point(144, 244)
        Me.txtPayStatus.Name = "txtPayStatus"
        Me.txtPayStatus.Size = New System.Drawing.Size(240, 28)
        Me.txtPayStatus.TabIndex = 12
        Me.txtPayStatus.Text = ""
        Me.txtPayStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPayPage
        '
        Me.btnPayPage.Location = New System.Drawing.Point(16, 284)
        Me.btnPayPage.Name = "btnPayPage"
        Me.btnPayPage.Size = New System.Drawing.Size(184, 32)
        Me.btnPayPage.TabIndex = 13
        Me.btnPayPage.Text = "결제창 다시 열기"
        Me.btnPayPage.UseVisualStyleBackColor = True
        '
        'btnPayCheck
        '
        Me.btnPayCheck.Location = New System.Drawing.Point(216, 284)
        Me.btnPayCheck.Name = "btnPayCheck"
        Me.btnPayCheck.Size = New System.Drawing.Size(184, 32)
        Me.btnPayCheck.TabIndex = 14
        Me.btnPayCheck.Text = "결제 상태 확인"
        Me.btnPayCheck.UseVisualStyleBackColor = True
        '
        'frmSmsPayResult
        '
        Me.ClientSize = New System.Drawing.Size(432, 388)
        Me.Name = "frmSmsPayResult"
        Me.Text = "결제 진행"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblPayKey As System.Windows.Forms.Label
    Friend WithEvents txtPayKey As RiverControl.RiverTextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtUserName As RiverControl.RiverTextBox
    Friend WithEvents lblUserMobile As System.Windows.Forms.Label
    Friend WithEvents txtUserMobile As RiverControl.RiverTextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents txtProductName As RiverControl.RiverTextBox
    Friend WithEvents lblPayPrice As System.Windows.Forms.Label
    Friend WithEvents txtPayPrice As RiverControl.RiverTextBox
    Friend WithEvents lblPayStatus As System.Windows.Forms.Label
    Friend WithEvents txtPayStatus As System.Windows.Forms.Label
    Friend WithEvents btnPayPage As RiverControl.RiverButton
    Friend WithEvents btnPayCheck As RiverControl.RiverButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashCreditModify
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkTaxReceiptTF = New RiverControl.rcCheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkCashReceiptTF = New RiverControl.rcCheckBox()
        Me.chkCashCreditTF = New RiverControl.rcCheckBox()
        Me.chkPayDateTF = New RiverControl.rcCheckBox()
        Me.dtpPayTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.cboCreditInstall = New RiverControl.RiverCombo()
        Me.cboBank = New RiverControl.RiverCombo()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.chkPayMethodTF = New RiverControl.rcCheckBox()
        Me.chkReceiptTF = New RiverControl.rcCheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.chkPayUserNameTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkSendSmsTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(432, 271)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(320, 271)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkSendSmsTF)
        Me.pnlMain.Controls.Add(Me.chkPayUserNameTF)
        Me.pnlMain.Controls.Add(Me.cboPaymentUserName)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboCreditInstall)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.cboPayMethod)
        Me.pnlMain.Controls.Add(Me.dtpPayTime)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.chkPayDateTF)
        Me.pnlMain.Controls.Add(Me.chkTaxReceiptTF)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.chkCashReceiptTF)
        Me.pnlMain.Controls.Add(Me.chkCashCreditTF)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.chkPayMethodTF)
        Me.pnlMain.Controls.Add(Me.chkReceiptTF)
        Me.pnlMain.Size = New System.Drawing.Size(528, 256)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "외상 일괄 수정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxReceiptTF
        '
        Me.chkTaxReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxReceiptTF.Checked = False
        Me.chkTaxReceiptTF.EventEnabled = True
        Me.chkTaxReceiptTF.fnGetText = "세금계산서"
        Me.chkTaxReceiptTF.Location = New System.Drawing.Point(256, 224)
        Me.chkTaxReceiptTF.Name = "chkTaxReceiptTF"
        Me.chkTaxReceiptTF.Size = New System.Drawing.Size(120, 23)
        Me.chkTaxReceiptTF.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "외상"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCashReceiptTF
        '
        Me.chkCashReceiptTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashReceiptTF.Checked = False
        Me.chkCashReceiptTF.EventEnabled = True
        Me.chkCashReceiptTF.fnGetText = "현금영수증"
        Me.chkCashReceiptTF.Location = New System.Drawing.Point(120, 224)
        Me.chkCashReceiptTF.Name = "chkCashReceiptTF"
        Me.chkCashReceiptTF.Size = New System.Drawing.Size(120, 23)
        Me.chkCashReceiptTF.TabIndex = 14
        '
        'chkCashCreditTF
        '
        Me.chkCashCreditTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCashCreditTF.Checked = False
        Me.chkCashCreditTF.Enabled = False
        Me.chkCashCreditTF.EventEnabled = True
        Me.chkCashCreditTF.fnGetText = "외상 거래"
        Me.chkCashCreditTF.Location = New System.Drawing.Point(120, 65)
        Me.chkCashCreditTF.Name = "chkCashCreditTF"
        Me.chkCashCreditTF.Size = New System.Drawing.Size(120, 23)
        Me.chkCashCreditTF.TabIndex = 3
        '
        'chkPayDateTF
        '
        Me.chkPayDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPayDateTF.Checked = False
        Me.chkPayDateTF.EventEnabled = True
        Me.chkPayDateTF.fnGetText = "납부 일자"
        Me.chkPayDateTF.Location = New System.Drawing.Point(8, 160)
        Me.chkPayDateTF.Name = "chkPayDateTF"
        Me.chkPayDateTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPayDateTF.TabIndex = 8
        '
        'dtpPayTime
        '
        Me.dtpPayTime.CustomFormat = "HH:mm"
        Me.dtpPayTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayTime.Location = New System.Drawing.Point(256, 160)
        Me.dtpPayTime.Name = "dtpPayTime"
        Me.dtpPayTime.ShowUpDown = True
        Me.dtpPayTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayTime.TabIndex = 10
        '
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 160)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpPayDate.TabIndex = 9
        '
        'cboCreditInstall
        '
        Me.cboCreditInstall.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCreditInstall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditInstall.Enabled = False
        Me.cboCreditInstall.fnSetDefaultTextColor = True
        Me.cboCreditInstall.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCreditInstall.ItemHeight = 19
        Me.cboCreditInstall.Location = New System.Drawing.Point(392, 128)
        Me.cboCreditInstall.Name = "cboCreditInstall"
        Me.cboCreditInstall.Size = New System.Drawing.Size(128, 25)
        Me.cboCreditInstall.TabIndex = 7
        '
        'cboBank
        '
        Me.cboBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.fnSetDefaultTextColor = True
        Me.cboBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBank.ItemHeight = 19
        Me.cboBank.Location = New System.Drawing.Point(256, 128)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBank.TabIndex = 6
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(120, 128)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(128, 25)
        Me.cboPayMethod.TabIndex = 5
        '
        'chkPayMethodTF
        '
        Me.chkPayMethodTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPayMethodTF.Checked = False
        Me.chkPayMethodTF.EventEnabled = True
        Me.chkPayMethodTF.fnGetText = "납부 방법"
        Me.chkPayMethodTF.Location = New System.Drawing.Point(8, 128)
        Me.chkPayMethodTF.Name = "chkPayMethodTF"
        Me.chkPayMethodTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPayMethodTF.TabIndex = 4
        '
        'chkReceiptTF
        '
        Me.chkReceiptTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkReceiptTF.Checked = False
        Me.chkReceiptTF.EventEnabled = True
        Me.chkReceiptTF.fnGetText = "영수증"
        Me.chkReceiptTF.Location = New System.Drawing.Point(8, 223)
        Me.chkReceiptTF.Name = "chkReceiptTF"
        Me.chkReceiptTF.Size = New System.Drawing.Size(104, 24)
        Me.chkReceiptTF.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(512, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "수정을 원하는 항목을 체크한 후 수정할 데이터를 입력하여 주세요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(120, 192)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(128, 25)
        Me.cboPaymentUserName.TabIndex = 12
        '
        'chkPayUserNameTF
        '
        Me.chkPayUserNameTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPayUserNameTF.Checked = False
        Me.chkPayUserNameTF.EventEnabled = True
        Me.chkPayUserNameTF.fnGetText = "수납자"
        Me.chkPayUserNameTF.Location = New System.Drawing.Point(8, 192)
        Me.chkPayUserNameTF.Name = "chkPayUserNameTF"
        Me.chkPayUserNameTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPayUserNameTF.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "메시지"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSendSmsTF
        '
        Me.chkSendSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSendSmsTF.Checked = False
        Me.chkSendSmsTF.EventEnabled = True
        Me.chkSendSmsTF.fnGetText = "납부 알림"
        Me.chkSendSmsTF.Location = New System.Drawing.Point(120, 97)
        Me.chkSendSmsTF.Name = "chkSendSmsTF"
        Me.chkSendSmsTF.Size = New System.Drawing.Size(120, 23)
        Me.chkSendSmsTF.TabIndex = 17
        '
        'frmCashCreditModify
        '
        Me.ClientSize = New System.Drawing.Size(544, 311)
        Me.Name = "frmCashCreditModify"
        Me.Text = "외상 일괄 수정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents chkTaxReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents chkCashReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents chkCashCreditTF As RiverControl.rcCheckBox
    Friend WithEvents chkPayDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpPayTime As DateTimePicker
    Friend WithEvents dtpPayDate As DateTimePicker
    Friend WithEvents cboCreditInstall As RiverControl.RiverCombo
    Friend WithEvents cboBank As RiverControl.RiverCombo
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents chkPayMethodTF As RiverControl.rcCheckBox
    Friend WithEvents chkReceiptTF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents chkPayUserNameTF As RiverControl.rcCheckBox
    Friend WithEvents cboPaymentUserName As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents chkSendSmsTF As RiverControl.rcCheckBox
End Class

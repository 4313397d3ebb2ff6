<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigBankAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigBankAdd))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBankName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAccountNum = New RiverControl.RiverTextBox()
        Me.txtBankOwner = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.rdoBankCredit = New RiverControl.rcSwitch()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboBankSmsKey = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 296)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 296)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboBankSmsKey)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.rdoBankCredit)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtBankOwner)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAccountNum)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtBankName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(456, 280)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankName
        '
        Me.txtBankName.BackColor = System.Drawing.Color.White
        Me.txtBankName.ForeColor = System.Drawing.Color.Black
        Me.txtBankName.Location = New System.Drawing.Point(120, 104)
        Me.txtBankName.MaxLength = 10
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.SetBackColor = System.Drawing.Color.White
        Me.txtBankName.SetBackColorChange = True
        Me.txtBankName.SetEnterToTabTF = False
        Me.txtBankName.SetForeColor = System.Drawing.Color.Black
        Me.txtBankName.SetInputAutoComma = False
        Me.txtBankName.SetInputDecimalPoint = False
        Me.txtBankName.SetInputMinus = False
        Me.txtBankName.SetInputNumber = False
        Me.txtBankName.SetInputPlus = False
        Me.txtBankName.Size = New System.Drawing.Size(160, 25)
        Me.txtBankName.TabIndex = 4
        Me.txtBankName.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(392, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "금융 기관 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "계좌별명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "계좌번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountNum
        '
        Me.txtAccountNum.BackColor = System.Drawing.Color.White
        Me.txtAccountNum.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNum.Location = New System.Drawing.Point(120, 136)
        Me.txtAccountNum.MaxLength = 20
        Me.txtAccountNum.Name = "txtAccountNum"
        Me.txtAccountNum.SetBackColor = System.Drawing.Color.White
        Me.txtAccountNum.SetBackColorChange = True
        Me.txtAccountNum.SetEnterToTabTF = False
        Me.txtAccountNum.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountNum.SetInputAutoComma = False
        Me.txtAccountNum.SetInputDecimalPoint = False
        Me.txtAccountNum.SetInputMinus = False
        Me.txtAccountNum.SetInputNumber = False
        Me.txtAccountNum.SetInputPlus = False
        Me.txtAccountNum.Size = New System.Drawing.Size(160, 25)
        Me.txtAccountNum.TabIndex = 6
        Me.txtAccountNum.TextDefault = ""
        '
        'txtBankOwner
        '
        Me.txtBankOwner.BackColor = System.Drawing.Color.White
        Me.txtBankOwner.ForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.Location = New System.Drawing.Point(120, 168)
        Me.txtBankOwner.MaxLength = 10
        Me.txtBankOwner.Name = "txtBankOwner"
        Me.txtBankOwner.SetBackColor = System.Drawing.Color.White
        Me.txtBankOwner.SetBackColorChange = True
        Me.txtBankOwner.SetEnterToTabTF = False
        Me.txtBankOwner.SetForeColor = System.Drawing.Color.Black
        Me.txtBankOwner.SetInputAutoComma = False
        Me.txtBankOwner.SetInputDecimalPoint = False
        Me.txtBankOwner.SetInputMinus = False
        Me.txtBankOwner.SetInputNumber = False
        Me.txtBankOwner.SetInputPlus = False
        Me.txtBankOwner.Size = New System.Drawing.Size(160, 25)
        Me.txtBankOwner.TabIndex = 8
        Me.txtBankOwner.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "예금주"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "납부 계좌"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 216)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(80, 24)
        Me.chkUseTF.TabIndex = 11
        '
        'rdoBankCredit
        '
        Me.rdoBankCredit.BackColor = System.Drawing.Color.Transparent
        Me.rdoBankCredit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoBankCredit.Checked = True
        Me.rdoBankCredit.fnChecked = True
        Me.rdoBankCredit.fnSetOffText = "카드"
        Me.rdoBankCredit.fnSetOnText = "은행"
        Me.rdoBankCredit.Location = New System.Drawing.Point(120, 40)
        Me.rdoBankCredit.Name = "rdoBankCredit"
        Me.rdoBankCredit.Size = New System.Drawing.Size(160, 24)
        Me.rdoBankCredit.TabIndex = 2
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "회원 상품 판매시 표시됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 248)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(328, 24)
        Me.RcCommentLabel1.TabIndex = 12
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 200)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(440, 9)
        Me.RcDottedLine1.TabIndex = 9
        Me.RcDottedLine1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "은행"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankSmsKey
        '
        Me.cboBankSmsKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankSmsKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankSmsKey.fnSetDefaultTextColor = True
        Me.cboBankSmsKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankSmsKey.ItemHeight = 19
        Me.cboBankSmsKey.Location = New System.Drawing.Point(120, 72)
        Me.cboBankSmsKey.Name = "cboBankSmsKey"
        Me.cboBankSmsKey.Size = New System.Drawing.Size(160, 25)
        Me.cboBankSmsKey.TabIndex = 17
        '
        'frmConfigBankAdd
        '
        Me.ClientSize = New System.Drawing.Size(472, 336)
        Me.Name = "frmConfigBankAdd"
        Me.Text = "금융 기관 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtBankOwner As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtAccountNum As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtBankName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents rdoBankCredit As RiverControl.rcSwitch
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label7 As Label
    Friend WithEvents cboBankSmsKey As RiverControl.RiverCombo
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayEReceiptPublish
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
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.txtSmsDiv = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboReceiver = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.txtReceiptUrl = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtProductType = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(400, 472)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(288, 472)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.txtProductType)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtReceiptUrl)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.txtSmsDiv)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.cboReceiver)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.lblMemo)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(496, 456)
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(384, 23)
        Me.lblFormTitle.TabIndex = 2
        Me.lblFormTitle.Text = "전자영수증 발행"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(464, 23)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "전자영수증은 문자로 발행되는 영수증으로 회원증 등으로 활용할 수 있습니다."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = true
        Me.txtSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 128)
        Me.txtSmsMessage.MaxLength = 200
        Me.txtSmsMessage.Multiline = true
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.SetBackColorChange = true
        Me.txtSmsMessage.SetEnterToTabTF = false
        Me.txtSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.SetInputAutoComma = false
        Me.txtSmsMessage.SetInputDecimalPoint = false
        Me.txtSmsMessage.SetInputMinus = false
        Me.txtSmsMessage.SetInputNumber = false
        Me.txtSmsMessage.SetInputPlus = false
        Me.txtSmsMessage.Size = New System.Drawing.Size(368, 160)
        Me.txtSmsMessage.TabIndex = 32
        Me.txtSmsMessage.TextDefault = ""
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemo.Location = New System.Drawing.Point(8, 128)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemo.TabIndex = 31
        Me.lblMemo.Text = "발송 메시지"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = true
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.cboSender.FormattingEnabled = true
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 424)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(224, 25)
        Me.cboSender.TabIndex = 38
        '
        'txtSmsDiv
        '
        Me.txtSmsDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsDiv.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtSmsDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsDiv.Location = New System.Drawing.Point(120, 360)
        Me.txtSmsDiv.Name = "txtSmsDiv"
        Me.txtSmsDiv.Size = New System.Drawing.Size(224, 24)
        Me.txtSmsDiv.TabIndex = 34
        Me.txtSmsDiv.Text = "단문"
        Me.txtSmsDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "메시지 구분"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 424)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "발신 번호"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReceiver
        '
        Me.cboReceiver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiver.fnSetDefaultTextColor = false
        Me.cboReceiver.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReceiver.ItemHeight = 19
        Me.cboReceiver.Location = New System.Drawing.Point(120, 392)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.Size = New System.Drawing.Size(224, 25)
        Me.cboReceiver.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "받는 사람"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "전자영수증 URL은 문자 하단에 자동 첨부됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 328)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(368, 24)
        Me.RcCommentLabel1.TabIndex = 41
        '
        'txtReceiptUrl
        '
        Me.txtReceiptUrl.BackColor = System.Drawing.Color.White
        Me.txtReceiptUrl.Enabled = false
        Me.txtReceiptUrl.ForeColor = System.Drawing.Color.Black
        Me.txtReceiptUrl.Location = New System.Drawing.Point(120, 296)
        Me.txtReceiptUrl.MaxLength = 200
        Me.txtReceiptUrl.Name = "txtReceiptUrl"
        Me.txtReceiptUrl.ReadOnly = true
        Me.txtReceiptUrl.SetBackColorChange = true
        Me.txtReceiptUrl.SetEnterToTabTF = false
        Me.txtReceiptUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtReceiptUrl.SetInputAutoComma = false
        Me.txtReceiptUrl.SetInputDecimalPoint = false
        Me.txtReceiptUrl.SetInputMinus = false
        Me.txtReceiptUrl.SetInputNumber = false
        Me.txtReceiptUrl.SetInputPlus = false
        Me.txtReceiptUrl.Size = New System.Drawing.Size(224, 25)
        Me.txtReceiptUrl.TabIndex = 43
        Me.txtReceiptUrl.TabStop = false
        Me.txtReceiptUrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtReceiptUrl.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "URL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(160, 64)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(328, 24)
        Me.txtProductName.TabIndex = 46
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductType
        '
        Me.txtProductType.BackColor = System.Drawing.Color.Transparent
        Me.txtProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtProductType.ForeColor = System.Drawing.Color.Black
        Me.txtProductType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductType.Location = New System.Drawing.Point(120, 64)
        Me.txtProductType.Name = "txtProductType"
        Me.txtProductType.Size = New System.Drawing.Size(48, 24)
        Me.txtProductType.TabIndex = 45
        Me.txtProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "상품"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 96)
        Me.txtEtcMemo.MaxLength = 200
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ReadOnly = true
        Me.txtEtcMemo.SetBackColorChange = true
        Me.txtEtcMemo.SetEnterToTabTF = false
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = false
        Me.txtEtcMemo.SetInputDecimalPoint = false
        Me.txtEtcMemo.SetInputMinus = false
        Me.txtEtcMemo.SetInputNumber = false
        Me.txtEtcMemo.SetInputPlus = false
        Me.txtEtcMemo.Size = New System.Drawing.Size(368, 25)
        Me.txtEtcMemo.TabIndex = 48
        Me.txtEtcMemo.TabStop = false
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "납부 메모"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPayEReceiptPublish
        '
        Me.ClientSize = New System.Drawing.Size(512, 512)
        Me.Name = "frmPayEReceiptPublish"
        Me.Text = "전자영수증 발행"
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        CType(Me.dt,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents lblFormTitle As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
    Friend WithEvents lblMemo As Label
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents txtSmsDiv As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cboReceiver As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents txtReceiptUrl As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents txtProductType As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailSavedMessageAdd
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
    'Windows Form 디자이너에서는 이를 사용하여 수정하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.pnlTemplatePreview = New System.Windows.Forms.Panel()
        Me.cboMailTemplate = New RiverControl.RiverCombo()
        Me.txtContentsTitle = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContents = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEmailTitle = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAttachFile = New RiverControl.RiverTextBox()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(432, 575)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(320, 575)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.chkAdverTF)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtAttachFile)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.cboMailTemplate)
        Me.pnlMain.Controls.Add(Me.txtContentsTitle)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtContents)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtEmailTitle)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(528, 560)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(344, 23)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "저장 메시지 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.pnlTemplatePreview)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(104, 168)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(416, 48)
        Me.RiverPanel1.TabIndex = 62
        '
        'pnlTemplatePreview
        '
        Me.pnlTemplatePreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTemplatePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTemplatePreview.Location = New System.Drawing.Point(1, 1)
        Me.pnlTemplatePreview.Name = "pnlTemplatePreview"
        Me.pnlTemplatePreview.Size = New System.Drawing.Size(414, 46)
        Me.pnlTemplatePreview.TabIndex = 0
        '
        'cboMailTemplate
        '
        Me.cboMailTemplate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMailTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMailTemplate.fnSetDefaultTextColor = True
        Me.cboMailTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMailTemplate.ItemHeight = 19
        Me.cboMailTemplate.Location = New System.Drawing.Point(104, 136)
        Me.cboMailTemplate.Name = "cboMailTemplate"
        Me.cboMailTemplate.Size = New System.Drawing.Size(416, 25)
        Me.cboMailTemplate.TabIndex = 57
        '
        'txtContentsTitle
        '
        Me.txtContentsTitle.BackColor = System.Drawing.Color.White
        Me.txtContentsTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtContentsTitle.ForeColor = System.Drawing.Color.Black
        Me.txtContentsTitle.Location = New System.Drawing.Point(104, 224)
        Me.txtContentsTitle.MaxLength = 40
        Me.txtContentsTitle.Name = "txtContentsTitle"
        Me.txtContentsTitle.SetBackColor = System.Drawing.Color.White
        Me.txtContentsTitle.SetBackColorChange = True
        Me.txtContentsTitle.SetEnterToTabTF = False
        Me.txtContentsTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtContentsTitle.SetInputAutoComma = False
        Me.txtContentsTitle.SetInputDecimalPoint = False
        Me.txtContentsTitle.SetInputMinus = False
        Me.txtContentsTitle.SetInputNumber = False
        Me.txtContentsTitle.SetInputPlus = False
        Me.txtContentsTitle.Size = New System.Drawing.Size(416, 25)
        Me.txtContentsTitle.TabIndex = 59
        Me.txtContentsTitle.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "본문 강조"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "템플릿"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.BackColor = System.Drawing.Color.White
        Me.txtContents.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtContents.ForeColor = System.Drawing.Color.Black
        Me.txtContents.Location = New System.Drawing.Point(104, 256)
        Me.txtContents.MaxLength = 1000
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.SetBackColor = System.Drawing.Color.White
        Me.txtContents.SetBackColorChange = True
        Me.txtContents.SetEnterToTabTF = False
        Me.txtContents.SetForeColor = System.Drawing.Color.Black
        Me.txtContents.SetInputAutoComma = True
        Me.txtContents.SetInputDecimalPoint = False
        Me.txtContents.SetInputMinus = False
        Me.txtContents.SetInputNumber = False
        Me.txtContents.SetInputPlus = False
        Me.txtContents.Size = New System.Drawing.Size(416, 160)
        Me.txtContents.TabIndex = 61
        Me.txtContents.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "본문"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmailTitle
        '
        Me.txtEmailTitle.BackColor = System.Drawing.Color.White
        Me.txtEmailTitle.ForeColor = System.Drawing.Color.Black
        Me.txtEmailTitle.Location = New System.Drawing.Point(104, 40)
        Me.txtEmailTitle.MaxLength = 40
        Me.txtEmailTitle.Name = "txtEmailTitle"
        Me.txtEmailTitle.SetBackColor = System.Drawing.Color.White
        Me.txtEmailTitle.SetBackColorChange = True
        Me.txtEmailTitle.SetEnterToTabTF = False
        Me.txtEmailTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailTitle.SetInputAutoComma = False
        Me.txtEmailTitle.SetInputDecimalPoint = False
        Me.txtEmailTitle.SetInputMinus = False
        Me.txtEmailTitle.SetInputNumber = False
        Me.txtEmailTitle.SetInputPlus = False
        Me.txtEmailTitle.Size = New System.Drawing.Size(416, 25)
        Me.txtEmailTitle.TabIndex = 55
        Me.txtEmailTitle.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "제목"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(424, 72)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Empty_Gray_Dark
        Me.btnLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoad.SetFocusMark = True
        Me.btnLoad.SetImageXGap = 0
        Me.btnLoad.SetImageYGap = 0
        Me.btnLoad.SetLeftRounding = True
        Me.btnLoad.SetOnOff = True
        Me.btnLoad.SetRightRounding = True
        Me.btnLoad.SetSubTextMode = False
        Me.btnLoad.SetXGap = 0
        Me.btnLoad.SetYGap = 0
        Me.btnLoad.Size = New System.Drawing.Size(96, 24)
        Me.btnLoad.TabIndex = 65
        Me.btnLoad.Text = "불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "파일 첨부"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttachFile
        '
        Me.txtAttachFile.BackColor = System.Drawing.Color.White
        Me.txtAttachFile.ForeColor = System.Drawing.Color.Black
        Me.txtAttachFile.Location = New System.Drawing.Point(104, 72)
        Me.txtAttachFile.MaxLength = 40
        Me.txtAttachFile.Name = "txtAttachFile"
        Me.txtAttachFile.ReadOnly = True
        Me.txtAttachFile.SetBackColor = System.Drawing.Color.White
        Me.txtAttachFile.SetBackColorChange = True
        Me.txtAttachFile.SetEnterToTabTF = False
        Me.txtAttachFile.SetForeColor = System.Drawing.Color.Black
        Me.txtAttachFile.SetInputAutoComma = False
        Me.txtAttachFile.SetInputDecimalPoint = False
        Me.txtAttachFile.SetInputMinus = False
        Me.txtAttachFile.SetInputNumber = False
        Me.txtAttachFile.SetInputPlus = False
        Me.txtAttachFile.Size = New System.Drawing.Size(312, 25)
        Me.txtAttachFile.TabIndex = 64
        Me.txtAttachFile.TabStop = False
        Me.txtAttachFile.TextDefault = ""
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.Location = New System.Drawing.Point(104, 488)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMessage.SetBackColorChange = True
        Me.txtSmsMessage.SetEnterToTabTF = False
        Me.txtSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.SetInputAutoComma = False
        Me.txtSmsMessage.SetInputDecimalPoint = False
        Me.txtSmsMessage.SetInputMinus = False
        Me.txtSmsMessage.SetInputNumber = False
        Me.txtSmsMessage.SetInputPlus = False
        Me.txtSmsMessage.Size = New System.Drawing.Size(416, 64)
        Me.txtSmsMessage.TabIndex = 71
        Me.txtSmsMessage.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 488)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "문자 메시지"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 456)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "문자 알림"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "문자 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(104, 456)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(144, 24)
        Me.chkSmsSendTF.TabIndex = 69
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 424)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "전송 옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고 메일"
        Me.chkAdverTF.Location = New System.Drawing.Point(104, 424)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(144, 24)
        Me.chkAdverTF.TabIndex = 67
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(272, 456)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "발신 번호"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(368, 456)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(152, 25)
        Me.cboSender.TabIndex = 72
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "로컬 PC의 경로만 저장됩니다. 파일을 삭제 시 첨부가 되지 않습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(104, 104)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(416, 24)
        Me.RcCommentLabel1.TabIndex = 74
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "모든 파일|*.*"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'frmEmailSavedMessageAdd
        '
        Me.ClientSize = New System.Drawing.Size(544, 615)
        Me.Name = "frmEmailSavedMessageAdd"
        Me.Text = "저장 메시지 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents pnlTemplatePreview As Panel
    Friend WithEvents cboMailTemplate As RiverControl.RiverCombo
    Friend WithEvents txtContentsTitle As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtContents As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtEmailTitle As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents Label13 As Label
    Friend WithEvents txtAttachFile As RiverControl.RiverTextBox
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents chkAdverTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class

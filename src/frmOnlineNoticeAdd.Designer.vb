<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineNoticeAdd
    Inherits frm00ShowDialog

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
    '수정하려면 Windows Form 디자이너를 사용하여 수정합니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pgbUpload = New System.Windows.Forms.ProgressBar()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNoticeImageFile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNoticeTitle = New RiverControl.RiverTextBox()
        Me.txtNoticeContents = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkCommentTF = New RiverControl.rcCheckBox()
        Me.chkTopFixTF = New RiverControl.rcCheckBox()
        Me.chkSendPushTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(488, 504)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(376, 504)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkSendPushTF)
        Me.pnlMain.Controls.Add(Me.chkTopFixTF)
        Me.pnlMain.Controls.Add(Me.chkCommentTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtNoticeImageFile)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtNoticeTitle)
        Me.pnlMain.Controls.Add(Me.txtNoticeContents)
        Me.pnlMain.Size = New System.Drawing.Size(584, 488)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "모든 파일|*.*"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'pgbUpload
        '
        Me.pgbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgbUpload.Location = New System.Drawing.Point(0, 540)
        Me.pgbUpload.Name = "pgbUpload"
        Me.pgbUpload.Size = New System.Drawing.Size(600, 4)
        Me.pgbUpload.TabIndex = 5
        Me.pgbUpload.Value = 40
        Me.pgbUpload.Visible = False
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(488, 456)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Default_SkyBlue_Round
        Me.btnFileOpen.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileOpen.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileOpen.SetImageXGap = 0
        Me.btnFileOpen.SetImageYGap = 0
        Me.btnFileOpen.SetLeftRounding = True
        Me.btnFileOpen.SetOnOff = True
        Me.btnFileOpen.SetRightRounding = True
        Me.btnFileOpen.SetSubTextMode = False
        Me.btnFileOpen.SetXGap = 0
        Me.btnFileOpen.SetYGap = 0
        Me.btnFileOpen.Size = New System.Drawing.Size(88, 24)
        Me.btnFileOpen.TabIndex = 9
        Me.btnFileOpen.Text = "파일 선택"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "공지사항 작성"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoticeImageFile
        '
        Me.txtNoticeImageFile.BackColor = System.Drawing.Color.White
        Me.txtNoticeImageFile.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeImageFile.Location = New System.Drawing.Point(120, 456)
        Me.txtNoticeImageFile.MaxLength = 40
        Me.txtNoticeImageFile.Name = "txtNoticeImageFile"
        Me.txtNoticeImageFile.ReadOnly = True
        Me.txtNoticeImageFile.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeImageFile.SetBackColorChange = True
        Me.txtNoticeImageFile.SetEnterToTabTF = False
        Me.txtNoticeImageFile.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeImageFile.SetInputAutoComma = False
        Me.txtNoticeImageFile.SetInputDecimalPoint = False
        Me.txtNoticeImageFile.SetInputMinus = False
        Me.txtNoticeImageFile.SetInputNumber = False
        Me.txtNoticeImageFile.SetInputPlus = False
        Me.txtNoticeImageFile.Size = New System.Drawing.Size(360, 25)
        Me.txtNoticeImageFile.TabIndex = 8
        Me.txtNoticeImageFile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 456)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "첨부 파일"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoticeTitle
        '
        Me.txtNoticeTitle.BackColor = System.Drawing.Color.White
        Me.txtNoticeTitle.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeTitle.Location = New System.Drawing.Point(120, 40)
        Me.txtNoticeTitle.MaxLength = 80
        Me.txtNoticeTitle.Name = "txtNoticeTitle"
        Me.txtNoticeTitle.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeTitle.SetBackColorChange = True
        Me.txtNoticeTitle.SetEnterToTabTF = False
        Me.txtNoticeTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeTitle.SetInputAutoComma = False
        Me.txtNoticeTitle.SetInputDecimalPoint = False
        Me.txtNoticeTitle.SetInputMinus = False
        Me.txtNoticeTitle.SetInputNumber = False
        Me.txtNoticeTitle.SetInputPlus = False
        Me.txtNoticeTitle.Size = New System.Drawing.Size(456, 25)
        Me.txtNoticeTitle.TabIndex = 2
        Me.txtNoticeTitle.TextDefault = ""
        '
        'txtNoticeContents
        '
        Me.txtNoticeContents.AcceptsReturn = True
        Me.txtNoticeContents.BackColor = System.Drawing.Color.White
        Me.txtNoticeContents.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeContents.Location = New System.Drawing.Point(8, 104)
        Me.txtNoticeContents.MaxLength = 2000
        Me.txtNoticeContents.Multiline = True
        Me.txtNoticeContents.Name = "txtNoticeContents"
        Me.txtNoticeContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNoticeContents.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeContents.SetBackColorChange = True
        Me.txtNoticeContents.SetEnterToTabTF = False
        Me.txtNoticeContents.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeContents.SetInputAutoComma = False
        Me.txtNoticeContents.SetInputDecimalPoint = False
        Me.txtNoticeContents.SetInputMinus = False
        Me.txtNoticeContents.SetInputNumber = False
        Me.txtNoticeContents.SetInputPlus = False
        Me.txtNoticeContents.Size = New System.Drawing.Size(568, 344)
        Me.txtNoticeContents.TabIndex = 6
        Me.txtNoticeContents.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "옵션"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCommentTF
        '
        Me.chkCommentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCommentTF.Checked = False
        Me.chkCommentTF.EventEnabled = True
        Me.chkCommentTF.fnGetText = "댓글 허용"
        Me.chkCommentTF.Location = New System.Drawing.Point(440, 73)
        Me.chkCommentTF.Name = "chkCommentTF"
        Me.chkCommentTF.Size = New System.Drawing.Size(104, 23)
        Me.chkCommentTF.TabIndex = 4
        Me.chkCommentTF.Visible = False
        '
        'chkTopFixTF
        '
        Me.chkTopFixTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTopFixTF.Checked = False
        Me.chkTopFixTF.EventEnabled = True
        Me.chkTopFixTF.fnGetText = "상단 고정"
        Me.chkTopFixTF.Location = New System.Drawing.Point(120, 73)
        Me.chkTopFixTF.Name = "chkTopFixTF"
        Me.chkTopFixTF.Size = New System.Drawing.Size(104, 23)
        Me.chkTopFixTF.TabIndex = 5
        '
        'chkSendPushTF
        '
        Me.chkSendPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSendPushTF.Checked = False
        Me.chkSendPushTF.EventEnabled = True
        Me.chkSendPushTF.fnGetText = "푸시 알림"
        Me.chkSendPushTF.Location = New System.Drawing.Point(224, 73)
        Me.chkSendPushTF.Name = "chkSendPushTF"
        Me.chkSendPushTF.Size = New System.Drawing.Size(104, 23)
        Me.chkSendPushTF.TabIndex = 10
        '
        'frmOnlineNoticeAdd
        '
        Me.ClientSize = New System.Drawing.Size(600, 544)
        Me.Controls.Add(Me.pgbUpload)
        Me.Name = "frmOnlineNoticeAdd"
        Me.Text = "공지사항 작성"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pgbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pgbUpload As System.Windows.Forms.ProgressBar
    Friend WithEvents chkCommentTF As RiverControl.rcCheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents Label14 As Label
    Friend WithEvents txtNoticeImageFile As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNoticeTitle As RiverControl.RiverTextBox
    Friend WithEvents txtNoticeContents As RiverControl.RiverTextBox
    Friend WithEvents chkTopFixTF As RiverControl.rcCheckBox
    Friend WithEvents chkSendPushTF As RiverControl.rcCheckBox
End Class

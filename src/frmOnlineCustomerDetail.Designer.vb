<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineCustomerDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineCustomerDetail))
        Me.txtAppMemberName = New System.Windows.Forms.Label()
        Me.txtCustomerTitle = New System.Windows.Forms.Label()
        Me.txtRegDate = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtCustomerContents = New RiverControl.RiverTextBox()
        Me.pnlComment = New RiverControl.RiverPanel()
        Me.btnReplySave = New RiverControl.RiverButton()
        Me.txtReplyContents = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlComment.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(536, 616)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(424, 616)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.UcMemberPhoto1)
        Me.pnlMain.Controls.Add(Me.txtCustomerContents)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtRegDate)
        Me.pnlMain.Controls.Add(Me.txtAppMemberName)
        Me.pnlMain.Controls.Add(Me.txtCustomerTitle)
        Me.pnlMain.Size = New System.Drawing.Size(632, 352)
        '
        'txtAppMemberName
        '
        Me.txtAppMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtAppMemberName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtAppMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAppMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtAppMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAppMemberName.Location = New System.Drawing.Point(88, 32)
        Me.txtAppMemberName.Name = "txtAppMemberName"
        Me.txtAppMemberName.Size = New System.Drawing.Size(176, 23)
        Me.txtAppMemberName.TabIndex = 1
        Me.txtAppMemberName.Text = "[작성자]"
        Me.txtAppMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCustomerTitle
        '
        Me.txtCustomerTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCustomerTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtCustomerTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCustomerTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtCustomerTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCustomerTitle.Location = New System.Drawing.Point(88, 8)
        Me.txtCustomerTitle.Name = "txtCustomerTitle"
        Me.txtCustomerTitle.Size = New System.Drawing.Size(536, 24)
        Me.txtCustomerTitle.TabIndex = 0
        Me.txtCustomerTitle.Text = "[제목]"
        Me.txtCustomerTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegDate
        '
        Me.txtRegDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRegDate.BackColor = System.Drawing.Color.Transparent
        Me.txtRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRegDate.ForeColor = System.Drawing.Color.Black
        Me.txtRegDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRegDate.Location = New System.Drawing.Point(456, 32)
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Size = New System.Drawing.Size(168, 23)
        Me.txtRegDate.TabIndex = 2
        Me.txtRegDate.Text = "[작성일시]"
        Me.txtRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 64)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(616, 9)
        Me.RcDottedLine1.TabIndex = 3
        Me.RcDottedLine1.TabStop = False
        '
        'txtCustomerContents
        '
        Me.txtCustomerContents.AcceptsReturn = True
        Me.txtCustomerContents.BackColor = System.Drawing.Color.White
        Me.txtCustomerContents.ForeColor = System.Drawing.Color.Black
        Me.txtCustomerContents.Location = New System.Drawing.Point(8, 80)
        Me.txtCustomerContents.MaxLength = 2000
        Me.txtCustomerContents.Multiline = True
        Me.txtCustomerContents.Name = "txtCustomerContents"
        Me.txtCustomerContents.ReadOnly = True
        Me.txtCustomerContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCustomerContents.SetBackColor = System.Drawing.Color.White
        Me.txtCustomerContents.SetBackColorChange = True
        Me.txtCustomerContents.SetEnterToTabTF = False
        Me.txtCustomerContents.SetForeColor = System.Drawing.Color.Black
        Me.txtCustomerContents.SetInputAutoComma = False
        Me.txtCustomerContents.SetInputDecimalPoint = False
        Me.txtCustomerContents.SetInputMinus = False
        Me.txtCustomerContents.SetInputNumber = False
        Me.txtCustomerContents.SetInputPlus = False
        Me.txtCustomerContents.Size = New System.Drawing.Size(616, 264)
        Me.txtCustomerContents.TabIndex = 4
        Me.txtCustomerContents.TextDefault = ""
        '
        'pnlComment
        '
        Me.pnlComment.Controls.Add(Me.btnReplySave)
        Me.pnlComment.Controls.Add(Me.txtReplyContents)
        Me.pnlComment.Controls.Add(Me.Label3)
        Me.pnlComment.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlComment.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlComment.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlComment.Location = New System.Drawing.Point(8, 368)
        Me.pnlComment.Name = "pnlComment"
        Me.pnlComment.Size = New System.Drawing.Size(632, 240)
        Me.pnlComment.TabIndex = 1
        '
        'btnReplySave
        '
        Me.btnReplySave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReplySave.ForeColor = System.Drawing.Color.Black
        Me.btnReplySave.Location = New System.Drawing.Point(536, 208)
        Me.btnReplySave.Name = "btnReplySave"
        Me.btnReplySave.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle2
        Me.btnReplySave.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReplySave.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReplySave.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReplySave.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReplySave.SetImageXGap = 0
        Me.btnReplySave.SetImageYGap = 0
        Me.btnReplySave.SetLeftRounding = True
        Me.btnReplySave.SetOnOff = True
        Me.btnReplySave.SetRightRounding = True
        Me.btnReplySave.SetSubTextMode = False
        Me.btnReplySave.SetXGap = 0
        Me.btnReplySave.SetYGap = 0
        Me.btnReplySave.Size = New System.Drawing.Size(88, 24)
        Me.btnReplySave.TabIndex = 2
        Me.btnReplySave.Text = "답변 저장"
        Me.btnReplySave.UseVisualStyleBackColor = True
        '
        'txtReplyContents
        '
        Me.txtReplyContents.AcceptsReturn = True
        Me.txtReplyContents.BackColor = System.Drawing.Color.White
        Me.txtReplyContents.ForeColor = System.Drawing.Color.Black
        Me.txtReplyContents.Location = New System.Drawing.Point(8, 32)
        Me.txtReplyContents.MaxLength = 2000
        Me.txtReplyContents.Multiline = True
        Me.txtReplyContents.Name = "txtReplyContents"
        Me.txtReplyContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReplyContents.SetBackColor = System.Drawing.Color.White
        Me.txtReplyContents.SetBackColorChange = True
        Me.txtReplyContents.SetEnterToTabTF = False
        Me.txtReplyContents.SetForeColor = System.Drawing.Color.Black
        Me.txtReplyContents.SetInputAutoComma = False
        Me.txtReplyContents.SetInputDecimalPoint = False
        Me.txtReplyContents.SetInputMinus = False
        Me.txtReplyContents.SetInputNumber = False
        Me.txtReplyContents.SetInputPlus = False
        Me.txtReplyContents.Size = New System.Drawing.Size(616, 168)
        Me.txtReplyContents.TabIndex = 1
        Me.txtReplyContents.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(616, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "답변 작성"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.Black
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(8, 8)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(72, 48)
        Me.UcMemberPhoto1.TabIndex = 95
        '
        'frmOnlineCustomerDetail
        '
        Me.ClientSize = New System.Drawing.Size(648, 656)
        Me.Controls.Add(Me.pnlComment)
        Me.Name = "frmOnlineCustomerDetail"
        Me.Text = "이용문의"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlComment, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlComment.ResumeLayout(False)
        Me.pnlComment.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtAppMemberName As Label
    Friend WithEvents txtCustomerTitle As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtRegDate As Label
    Friend WithEvents txtCustomerContents As RiverControl.RiverTextBox
    Friend WithEvents pnlComment As RiverControl.RiverPanel
    Friend WithEvents txtReplyContents As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btnReplySave As RiverControl.RiverButton
    Friend WithEvents UcMemberPhoto1 As ucMemberPhoto
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigSenderNumDocAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigSenderNumDocAdd))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSenderDiv = New System.Windows.Forms.Label()
        Me.txtSenderNum = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtImageCompany = New RiverControl.RiverTextBox()
        Me.btnImageCompany = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtImageCert = New RiverControl.RiverTextBox()
        Me.btnImageCert = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtImageWork = New RiverControl.RiverTextBox()
        Me.btnImageWork = New RiverControl.RiverButton()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtTimeTableDesc = New System.Windows.Forms.Label()
        Me.btnSenderHelp = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 376)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 376)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel7)
        Me.pnlMain.Controls.Add(Me.btnImageWork)
        Me.pnlMain.Controls.Add(Me.txtImageWork)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.btnImageCert)
        Me.pnlMain.Controls.Add(Me.txtImageCert)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.btnImageCompany)
        Me.pnlMain.Controls.Add(Me.txtImageCompany)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtSenderNum)
        Me.pnlMain.Controls.Add(Me.txtSenderDiv)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 360)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "첨부 파일|*.jpg;*.jpeg;*.pdf"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 412)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(592, 4)
        Me.ProgressBar.TabIndex = 52
        Me.ProgressBar.Visible = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(560, 40)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "전기통신사업법 정책이 강화됨에 따라 발신번호 등록시 서류를 등록해 주셔야 합니다. (모든" &
    " 서류는 3개월 이내 발급된 서류만 유효합니다.)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "발신번호 서류등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "번호구분"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "발신번호"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenderDiv
        '
        Me.txtSenderDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtSenderDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSenderDiv.ForeColor = System.Drawing.Color.Black
        Me.txtSenderDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSenderDiv.Location = New System.Drawing.Point(120, 120)
        Me.txtSenderDiv.Name = "txtSenderDiv"
        Me.txtSenderDiv.Size = New System.Drawing.Size(184, 24)
        Me.txtSenderDiv.TabIndex = 3
        Me.txtSenderDiv.Text = "번호구분"
        Me.txtSenderDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSenderNum
        '
        Me.txtSenderNum.BackColor = System.Drawing.Color.Transparent
        Me.txtSenderNum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSenderNum.ForeColor = System.Drawing.Color.Black
        Me.txtSenderNum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSenderNum.Location = New System.Drawing.Point(120, 152)
        Me.txtSenderNum.Name = "txtSenderNum"
        Me.txtSenderNum.Size = New System.Drawing.Size(184, 24)
        Me.txtSenderNum.TabIndex = 5
        Me.txtSenderNum.Text = "발신번호"
        Me.txtSenderNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 184)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 6
        Me.RcDottedLine1.TabStop = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 200)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "사업자등록증"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImageCompany
        '
        Me.txtImageCompany.BackColor = System.Drawing.Color.White
        Me.txtImageCompany.ForeColor = System.Drawing.Color.Black
        Me.txtImageCompany.Location = New System.Drawing.Point(120, 200)
        Me.txtImageCompany.MaxLength = 20
        Me.txtImageCompany.Name = "txtImageCompany"
        Me.txtImageCompany.ReadOnly = True
        Me.txtImageCompany.SetBackColor = System.Drawing.Color.White
        Me.txtImageCompany.SetBackColorChange = True
        Me.txtImageCompany.SetEnterToTabTF = False
        Me.txtImageCompany.SetForeColor = System.Drawing.Color.Black
        Me.txtImageCompany.SetInputAutoComma = False
        Me.txtImageCompany.SetInputDecimalPoint = False
        Me.txtImageCompany.SetInputMinus = False
        Me.txtImageCompany.SetInputNumber = False
        Me.txtImageCompany.SetInputPlus = False
        Me.txtImageCompany.Size = New System.Drawing.Size(352, 25)
        Me.txtImageCompany.TabIndex = 8
        Me.txtImageCompany.TabStop = False
        Me.txtImageCompany.TextDefault = ""
        '
        'btnImageCompany
        '
        Me.btnImageCompany.ForeColor = System.Drawing.Color.Black
        Me.btnImageCompany.Location = New System.Drawing.Point(480, 200)
        Me.btnImageCompany.Name = "btnImageCompany"
        Me.btnImageCompany.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_OutlineLight
        Me.btnImageCompany.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnImageCompany.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnImageCompany.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImageCompany.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnImageCompany.SetImageXGap = 0
        Me.btnImageCompany.SetImageYGap = 0
        Me.btnImageCompany.SetLeftRounding = True
        Me.btnImageCompany.SetOnOff = True
        Me.btnImageCompany.SetRightRounding = True
        Me.btnImageCompany.SetSubTextMode = False
        Me.btnImageCompany.SetXGap = 0
        Me.btnImageCompany.SetYGap = 0
        Me.btnImageCompany.Size = New System.Drawing.Size(88, 24)
        Me.btnImageCompany.TabIndex = 9
        Me.btnImageCompany.Text = "불러오기"
        Me.btnImageCompany.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "이용증명원"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImageCert
        '
        Me.txtImageCert.BackColor = System.Drawing.Color.White
        Me.txtImageCert.ForeColor = System.Drawing.Color.Black
        Me.txtImageCert.Location = New System.Drawing.Point(120, 232)
        Me.txtImageCert.MaxLength = 20
        Me.txtImageCert.Name = "txtImageCert"
        Me.txtImageCert.ReadOnly = True
        Me.txtImageCert.SetBackColor = System.Drawing.Color.White
        Me.txtImageCert.SetBackColorChange = True
        Me.txtImageCert.SetEnterToTabTF = False
        Me.txtImageCert.SetForeColor = System.Drawing.Color.Black
        Me.txtImageCert.SetInputAutoComma = False
        Me.txtImageCert.SetInputDecimalPoint = False
        Me.txtImageCert.SetInputMinus = False
        Me.txtImageCert.SetInputNumber = False
        Me.txtImageCert.SetInputPlus = False
        Me.txtImageCert.Size = New System.Drawing.Size(352, 25)
        Me.txtImageCert.TabIndex = 11
        Me.txtImageCert.TabStop = False
        Me.txtImageCert.TextDefault = ""
        '
        'btnImageCert
        '
        Me.btnImageCert.ForeColor = System.Drawing.Color.Black
        Me.btnImageCert.Location = New System.Drawing.Point(480, 232)
        Me.btnImageCert.Name = "btnImageCert"
        Me.btnImageCert.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_OutlineLight
        Me.btnImageCert.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnImageCert.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnImageCert.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImageCert.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnImageCert.SetImageXGap = 0
        Me.btnImageCert.SetImageYGap = 0
        Me.btnImageCert.SetLeftRounding = True
        Me.btnImageCert.SetOnOff = True
        Me.btnImageCert.SetRightRounding = True
        Me.btnImageCert.SetSubTextMode = False
        Me.btnImageCert.SetXGap = 0
        Me.btnImageCert.SetYGap = 0
        Me.btnImageCert.Size = New System.Drawing.Size(88, 24)
        Me.btnImageCert.TabIndex = 12
        Me.btnImageCert.Text = "불러오기"
        Me.btnImageCert.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "관계증명"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImageWork
        '
        Me.txtImageWork.BackColor = System.Drawing.Color.White
        Me.txtImageWork.ForeColor = System.Drawing.Color.Black
        Me.txtImageWork.Location = New System.Drawing.Point(120, 296)
        Me.txtImageWork.MaxLength = 20
        Me.txtImageWork.Name = "txtImageWork"
        Me.txtImageWork.ReadOnly = True
        Me.txtImageWork.SetBackColor = System.Drawing.Color.White
        Me.txtImageWork.SetBackColorChange = True
        Me.txtImageWork.SetEnterToTabTF = False
        Me.txtImageWork.SetForeColor = System.Drawing.Color.Black
        Me.txtImageWork.SetInputAutoComma = False
        Me.txtImageWork.SetInputDecimalPoint = False
        Me.txtImageWork.SetInputMinus = False
        Me.txtImageWork.SetInputNumber = False
        Me.txtImageWork.SetInputPlus = False
        Me.txtImageWork.Size = New System.Drawing.Size(352, 25)
        Me.txtImageWork.TabIndex = 14
        Me.txtImageWork.TabStop = False
        Me.txtImageWork.TextDefault = ""
        '
        'btnImageWork
        '
        Me.btnImageWork.ForeColor = System.Drawing.Color.Black
        Me.btnImageWork.Location = New System.Drawing.Point(480, 296)
        Me.btnImageWork.Name = "btnImageWork"
        Me.btnImageWork.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonColorStyle_OutlineLight
        Me.btnImageWork.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnImageWork.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnImageWork.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImageWork.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnImageWork.SetImageXGap = 0
        Me.btnImageWork.SetImageYGap = 0
        Me.btnImageWork.SetLeftRounding = True
        Me.btnImageWork.SetOnOff = True
        Me.btnImageWork.SetRightRounding = True
        Me.btnImageWork.SetSubTextMode = False
        Me.btnImageWork.SetXGap = 0
        Me.btnImageWork.SetYGap = 0
        Me.btnImageWork.Size = New System.Drawing.Size(88, 24)
        Me.btnImageWork.TabIndex = 15
        Me.btnImageWork.Text = "불러오기"
        Me.btnImageWork.UseVisualStyleBackColor = True
        '
        'RcCommentLabel7
        '
        Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel7.fnSetText = "명의가 다를 경우 관계를 증명하는 재직증명서, 계약서 등"
        Me.RcCommentLabel7.Location = New System.Drawing.Point(120, 328)
        Me.RcCommentLabel7.Name = "RcCommentLabel7"
        Me.RcCommentLabel7.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel7.TabIndex = 16
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtTimeTableDesc)
        Me.Panel4.Controls.Add(Me.btnSenderHelp)
        Me.Panel4.Location = New System.Drawing.Point(8, 72)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(560, 40)
        Me.Panel4.TabIndex = 17
        '
        'txtTimeTableDesc
        '
        Me.txtTimeTableDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtTimeTableDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtTimeTableDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtTimeTableDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTimeTableDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtTimeTableDesc.Name = "txtTimeTableDesc"
        Me.txtTimeTableDesc.Size = New System.Drawing.Size(352, 24)
        Me.txtTimeTableDesc.TabIndex = 0
        Me.txtTimeTableDesc.Text = "어떤 서류를 첨부해야할지 잘 모르겠다면?"
        Me.txtTimeTableDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSenderHelp
        '
        Me.btnSenderHelp.BackColor = System.Drawing.Color.Transparent
        Me.btnSenderHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSenderHelp.Font = New System.Drawing.Font("맑은 고딕", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnSenderHelp.ForeColor = System.Drawing.Color.White
        Me.btnSenderHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSenderHelp.Location = New System.Drawing.Point(352, 9)
        Me.btnSenderHelp.Name = "btnSenderHelp"
        Me.btnSenderHelp.Size = New System.Drawing.Size(200, 23)
        Me.btnSenderHelp.TabIndex = 1
        Me.btnSenderHelp.Text = "자세한 첨부서류 안내 바로가기"
        Me.btnSenderHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "전화번호가 기재된 통신서비스 이용증명원 (요금청구서 불가)"
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 264)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 18
        '
        'frmConfigSenderNumDocAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 416)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmConfigSenderNumDocAdd"
        Me.Text = "발신번호 서류등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label31 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtTimeTableDesc As Label
    Friend WithEvents btnSenderHelp As Label
    Friend WithEvents RcCommentLabel7 As RiverControl.rcCommentLabel
    Friend WithEvents btnImageWork As RiverControl.RiverButton
    Friend WithEvents txtImageWork As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents btnImageCert As RiverControl.RiverButton
    Friend WithEvents txtImageCert As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents btnImageCompany As RiverControl.RiverButton
    Friend WithEvents txtImageCompany As RiverControl.RiverTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtSenderNum As Label
    Friend WithEvents txtSenderDiv As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

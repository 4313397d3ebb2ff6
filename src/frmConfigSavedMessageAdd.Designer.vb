<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmConfigSavedMessageAdd
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigSavedMessageAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtContents = New System.Windows.Forms.TextBox()
        Me.lvMacro = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.btnMmsImage = New RiverControl.RiverButton()
        Me.txtMmsImage = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkAdverTF = New RiverControl.rcSwitch()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 592)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 592)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.chkAdverTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.btnMmsImage)
        Me.pnlMain.Controls.Add(Me.txtMmsImage)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.lvMacro)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtContents)
        Me.pnlMain.Size = New System.Drawing.Size(560, 576)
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
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "저장 메시지 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtContents.Location = New System.Drawing.Point(120, 64)
        Me.txtContents.MaxLength = 1000
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.Size = New System.Drawing.Size(432, 152)
        Me.txtContents.TabIndex = 3
        '
        'lvMacro
        '
        Me.lvMacro.AllowColumnReorder = True
        Me.lvMacro.AutoNoResult = False
        Me.lvMacro.AutoSort = True
        Me.lvMacro.AutoSortEndUpdate = True
        Me.lvMacro.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvMacro.fnSetColumnSizeSaveTF = True
        Me.lvMacro.fnSetCopyTF = True
        Me.lvMacro.fnSetDelTF = True
        Me.lvMacro.fnUseFilterTF = False
        Me.lvMacro.FullRowSelect = True
        Me.lvMacro.GridLines = True
        Me.lvMacro.HideSelection = False
        Me.lvMacro.Location = New System.Drawing.Point(120, 368)
        Me.lvMacro.Name = "lvMacro"
        Me.lvMacro.Size = New System.Drawing.Size(432, 168)
        Me.lvMacro.TabIndex = 5
        Me.lvMacro.UseCompatibleStateImageBehavior = False
        Me.lvMacro.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매크로"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "설명"
        Me.ColumnHeader2.Width = 300
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "매크로는 발송 단계에서 실제 회원 정보로 변환됩니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 544)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel2.TabIndex = 8
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "이미지 첨부시 멀티미디어 메시지 요금이 부가됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 320)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel4.TabIndex = 58
        '
        'btnMmsImage
        '
        Me.btnMmsImage.ForeColor = System.Drawing.Color.Black
        Me.btnMmsImage.Location = New System.Drawing.Point(464, 288)
        Me.btnMmsImage.Name = "btnMmsImage"
        Me.btnMmsImage.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnMmsImage.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMmsImage.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMmsImage.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMmsImage.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMmsImage.SetFocusMark = True
        Me.btnMmsImage.SetImageXGap = 0
        Me.btnMmsImage.SetImageYGap = 0
        Me.btnMmsImage.SetLeftRounding = True
        Me.btnMmsImage.SetOnOff = True
        Me.btnMmsImage.SetRightRounding = True
        Me.btnMmsImage.SetSubTextMode = False
        Me.btnMmsImage.SetXGap = 0
        Me.btnMmsImage.SetYGap = 0
        Me.btnMmsImage.Size = New System.Drawing.Size(88, 24)
        Me.btnMmsImage.TabIndex = 57
        Me.btnMmsImage.Text = "불러오기"
        Me.btnMmsImage.UseVisualStyleBackColor = True
        '
        'txtMmsImage
        '
        Me.txtMmsImage.BackColor = System.Drawing.Color.White
        Me.txtMmsImage.ForeColor = System.Drawing.Color.Black
        Me.txtMmsImage.Location = New System.Drawing.Point(120, 288)
        Me.txtMmsImage.MaxLength = 20
        Me.txtMmsImage.Name = "txtMmsImage"
        Me.txtMmsImage.ReadOnly = True
        Me.txtMmsImage.SetBackColor = System.Drawing.Color.White
        Me.txtMmsImage.SetBackColorChange = True
        Me.txtMmsImage.SetEnterToTabTF = False
        Me.txtMmsImage.SetForeColor = System.Drawing.Color.Black
        Me.txtMmsImage.SetInputAutoComma = False
        Me.txtMmsImage.SetInputDecimalPoint = False
        Me.txtMmsImage.SetInputMinus = False
        Me.txtMmsImage.SetInputNumber = False
        Me.txtMmsImage.SetInputPlus = False
        Me.txtMmsImage.Size = New System.Drawing.Size(336, 25)
        Me.txtMmsImage.TabIndex = 56
        Me.txtMmsImage.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "이미지 첨부"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "발송 내용"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(544, 23)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "자주 사용하는 문구를 등록하여서 더욱 편리하게 메시지를 보낼 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 352)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(544, 9)
        Me.RcDottedLine1.TabIndex = 61
        Me.RcDottedLine1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "매크로 안내"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 628)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(576, 4)
        Me.ProgressBar.TabIndex = 44
        Me.ProgressBar.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "구분"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "보내는 사람"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkAdverTF.Checked = True
        Me.chkAdverTF.fn3rdStatus = False
        Me.chkAdverTF.fnChecked = True
        Me.chkAdverTF.fnSelected = 0
        Me.chkAdverTF.fnSet3rdText = "Center"
        Me.chkAdverTF.fnSet3rdValue = "1"
        Me.chkAdverTF.fnSetOffText = "정보성"
        Me.chkAdverTF.fnSetOffValue = "2"
        Me.chkAdverTF.fnSetOnText = "광고성"
        Me.chkAdverTF.fnSetOnValue = "0"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 256)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Selected = 0
        Me.chkAdverTF.Size = New System.Drawing.Size(184, 24)
        Me.chkAdverTF.TabIndex = 67
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 224)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(184, 25)
        Me.cboSender.TabIndex = 68
        '
        'frmConfigSavedMessageAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 632)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmConfigSavedMessageAdd"
        Me.Text = "저장 메시지 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtContents As TextBox
    Friend WithEvents lvMacro As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents btnMmsImage As RiverControl.RiverButton
    Friend WithEvents txtMmsImage As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label25 As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents chkAdverTF As RiverControl.rcSwitch
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cboSender As RiverControl.RiverCombo
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPhotoList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPhotoList))
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.pnlPhotoList = New System.Windows.Forms.FlowLayoutPanel()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkImportantTF = New System.Windows.Forms.Label()
        Me.chkPhotoRegDate = New RiverControl.rcCheckBox()
        Me.dtpPhotoRegDate = New RiverControl.rcDateTermSearch()
        Me.picMemberPhoto = New System.Windows.Forms.PictureBox()
        Me.btnPhotoAdd = New RiverControl.RiverButton()
        Me.btnPhotoRemove = New RiverControl.RiverButton()
        Me.btnPhotoSave = New RiverControl.RiverButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.pnlMemberPhotoContainer = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnImportantTF = New RiverControl.RiverButton()
        Me.btnPhotoMemoSave = New RiverControl.RiverButton()
        Me.txtPhotoMemo = New RiverControl.RiverTextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.txtPhotoCount = New System.Windows.Forms.Label()
        Me.btnPhotoAddReq = New RiverControl.RiverButton()
        Me.btnMainPhoto = New RiverControl.RiverButton()
        Me.btnPhotoSaveAll = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel2.SuspendLayout()
        Me.pnlMemberPhotoContainer.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1008, 696)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(896, 696)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnPhotoSaveAll)
        Me.pnlMain.Controls.Add(Me.btnMainPhoto)
        Me.pnlMain.Controls.Add(Me.btnPhotoAddReq)
        Me.pnlMain.Controls.Add(Me.txtPhotoCount)
        Me.pnlMain.Controls.Add(Me.RiverPanel2)
        Me.pnlMain.Controls.Add(Me.btnPhotoSave)
        Me.pnlMain.Controls.Add(Me.btnPhotoRemove)
        Me.pnlMain.Controls.Add(Me.btnPhotoAdd)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtMemberNo)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(1104, 680)
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 4
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 72)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 3
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 사진"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberNo.TabIndex = 2
        Me.txtMemberNo.Text = "[회원번호]"
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 1
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(1088, 9)
        Me.RcDottedLine2.TabIndex = 5
        Me.RcDottedLine2.TabStop = False
        '
        'pnlPhotoList
        '
        Me.pnlPhotoList.AutoScroll = True
        Me.pnlPhotoList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPhotoList.Location = New System.Drawing.Point(1, 41)
        Me.pnlPhotoList.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlPhotoList.Name = "pnlPhotoList"
        Me.pnlPhotoList.Size = New System.Drawing.Size(254, 478)
        Me.pnlPhotoList.TabIndex = 0
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.pnlPhotoList)
        Me.RiverPanel1.Controls.Add(Me.Panel1)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 120)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(256, 520)
        Me.RiverPanel1.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.chkImportantTF)
        Me.Panel1.Controls.Add(Me.chkPhotoRegDate)
        Me.Panel1.Controls.Add(Me.dtpPhotoRegDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(254, 40)
        Me.Panel1.TabIndex = 22
        '
        'chkImportantTF
        '
        Me.chkImportantTF.BackColor = System.Drawing.Color.Transparent
        Me.chkImportantTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkImportantTF.ForeColor = System.Drawing.Color.Black
        Me.chkImportantTF.Image = My.Resources.star2_off
        Me.chkImportantTF.Location = New System.Drawing.Point(224, 8)
        Me.chkImportantTF.Name = "chkImportantTF"
        Me.chkImportantTF.Size = New System.Drawing.Size(24, 24)
        Me.chkImportantTF.TabIndex = 40
        Me.chkImportantTF.Text = " "
        Me.chkImportantTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPhotoRegDate
        '
        Me.chkPhotoRegDate.BackColor = System.Drawing.Color.Transparent
        Me.chkPhotoRegDate.Checked = True
        Me.chkPhotoRegDate.EventEnabled = True
        Me.chkPhotoRegDate.fnGetText = " "
        Me.chkPhotoRegDate.Location = New System.Drawing.Point(8, 9)
        Me.chkPhotoRegDate.Name = "chkPhotoRegDate"
        Me.chkPhotoRegDate.Size = New System.Drawing.Size(24, 23)
        Me.chkPhotoRegDate.TabIndex = 39
        '
        'dtpPhotoRegDate
        '
        Me.dtpPhotoRegDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpPhotoRegDate.fnSetFastDateView = True
        Me.dtpPhotoRegDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Day
        Me.dtpPhotoRegDate.Location = New System.Drawing.Point(32, 8)
        Me.dtpPhotoRegDate.Name = "dtpPhotoRegDate"
        Me.dtpPhotoRegDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpPhotoRegDate.TabIndex = 9
        Me.dtpPhotoRegDate.TabStop = False
        '
        'picMemberPhoto
        '
        Me.picMemberPhoto.Location = New System.Drawing.Point(16, 16)
        Me.picMemberPhoto.Name = "picMemberPhoto"
        Me.picMemberPhoto.Size = New System.Drawing.Size(728, 392)
        Me.picMemberPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMemberPhoto.TabIndex = 2
        Me.picMemberPhoto.TabStop = False
        '
        'btnPhotoAdd
        '
        Me.btnPhotoAdd.BackColor = System.Drawing.Color.White
        Me.btnPhotoAdd.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoAdd.Location = New System.Drawing.Point(8, 648)
        Me.btnPhotoAdd.Name = "btnPhotoAdd"
        Me.btnPhotoAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoAdd.SetFocusMark = True
        Me.btnPhotoAdd.SetImageXGap = 0
        Me.btnPhotoAdd.SetImageYGap = 0
        Me.btnPhotoAdd.SetLeftRounding = True
        Me.btnPhotoAdd.SetOnOff = True
        Me.btnPhotoAdd.SetRightRounding = True
        Me.btnPhotoAdd.SetSubTextMode = False
        Me.btnPhotoAdd.SetXGap = 0
        Me.btnPhotoAdd.SetYGap = 0
        Me.btnPhotoAdd.Size = New System.Drawing.Size(104, 24)
        Me.btnPhotoAdd.TabIndex = 7
        Me.btnPhotoAdd.Text = "새 사진 등록"
        Me.btnPhotoAdd.UseVisualStyleBackColor = False
        '
        'btnPhotoRemove
        '
        Me.btnPhotoRemove.BackColor = System.Drawing.Color.White
        Me.btnPhotoRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoRemove.Location = New System.Drawing.Point(1008, 648)
        Me.btnPhotoRemove.Name = "btnPhotoRemove"
        Me.btnPhotoRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoRemove.SetFocusMark = True
        Me.btnPhotoRemove.SetImageXGap = 0
        Me.btnPhotoRemove.SetImageYGap = 0
        Me.btnPhotoRemove.SetLeftRounding = True
        Me.btnPhotoRemove.SetOnOff = True
        Me.btnPhotoRemove.SetRightRounding = True
        Me.btnPhotoRemove.SetSubTextMode = False
        Me.btnPhotoRemove.SetXGap = 0
        Me.btnPhotoRemove.SetYGap = 0
        Me.btnPhotoRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnPhotoRemove.TabIndex = 9
        Me.btnPhotoRemove.Text = "사진 삭제"
        Me.btnPhotoRemove.UseVisualStyleBackColor = False
        '
        'btnPhotoSave
        '
        Me.btnPhotoSave.BackColor = System.Drawing.Color.White
        Me.btnPhotoSave.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoSave.Location = New System.Drawing.Point(912, 648)
        Me.btnPhotoSave.Name = "btnPhotoSave"
        Me.btnPhotoSave.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoSave.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoSave.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoSave.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoSave.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoSave.SetFocusMark = True
        Me.btnPhotoSave.SetImageXGap = 0
        Me.btnPhotoSave.SetImageYGap = 0
        Me.btnPhotoSave.SetLeftRounding = True
        Me.btnPhotoSave.SetOnOff = True
        Me.btnPhotoSave.SetRightRounding = True
        Me.btnPhotoSave.SetSubTextMode = False
        Me.btnPhotoSave.SetXGap = 0
        Me.btnPhotoSave.SetYGap = 0
        Me.btnPhotoSave.Size = New System.Drawing.Size(88, 24)
        Me.btnPhotoSave.TabIndex = 8
        Me.btnPhotoSave.Text = "사진 저장"
        Me.btnPhotoSave.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;*.png"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 732)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(1120, 4)
        Me.ProgressBar.TabIndex = 5
        Me.ProgressBar.Value = 40
        Me.ProgressBar.Visible = False
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.pnlMemberPhotoContainer)
        Me.RiverPanel2.Controls.Add(Me.Panel2)
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(272, 120)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(824, 520)
        Me.RiverPanel2.TabIndex = 17
        '
        'pnlMemberPhotoContainer
        '
        Me.pnlMemberPhotoContainer.Controls.Add(Me.picMemberPhoto)
        Me.pnlMemberPhotoContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberPhotoContainer.Location = New System.Drawing.Point(1, 1)
        Me.pnlMemberPhotoContainer.Name = "pnlMemberPhotoContainer"
        Me.pnlMemberPhotoContainer.Size = New System.Drawing.Size(822, 463)
        Me.pnlMemberPhotoContainer.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.btnImportantTF)
        Me.Panel2.Controls.Add(Me.btnPhotoMemoSave)
        Me.Panel2.Controls.Add(Me.txtPhotoMemo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(1, 464)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(822, 55)
        Me.Panel2.TabIndex = 23
        '
        'btnImportantTF
        '
        Me.btnImportantTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImportantTF.ForeColor = System.Drawing.Color.Black
        Me.btnImportantTF.Image = My.Resources.star2
        Me.btnImportantTF.Location = New System.Drawing.Point(8, 8)
        Me.btnImportantTF.Name = "btnImportantTF"
        Me.btnImportantTF.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnImportantTF.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnImportantTF.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnImportantTF.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnImportantTF.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnImportantTF.SetFocusMark = True
        Me.btnImportantTF.SetImageXGap = 4
        Me.btnImportantTF.SetImageYGap = 0
        Me.btnImportantTF.SetLeftRounding = True
        Me.btnImportantTF.SetOnOff = True
        Me.btnImportantTF.SetRightRounding = True
        Me.btnImportantTF.SetSubTextMode = False
        Me.btnImportantTF.SetXGap = 0
        Me.btnImportantTF.SetYGap = 0
        Me.btnImportantTF.Size = New System.Drawing.Size(40, 40)
        Me.btnImportantTF.TabIndex = 73
        Me.btnImportantTF.Text = " "
        Me.btnImportantTF.UseVisualStyleBackColor = False
        '
        'btnPhotoMemoSave
        '
        Me.btnPhotoMemoSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPhotoMemoSave.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoMemoSave.Location = New System.Drawing.Point(768, 8)
        Me.btnPhotoMemoSave.Name = "btnPhotoMemoSave"
        Me.btnPhotoMemoSave.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoMemoSave.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoMemoSave.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoMemoSave.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoMemoSave.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoMemoSave.SetFocusMark = True
        Me.btnPhotoMemoSave.SetImageXGap = 0
        Me.btnPhotoMemoSave.SetImageYGap = 0
        Me.btnPhotoMemoSave.SetLeftRounding = True
        Me.btnPhotoMemoSave.SetOnOff = True
        Me.btnPhotoMemoSave.SetRightRounding = True
        Me.btnPhotoMemoSave.SetSubTextMode = False
        Me.btnPhotoMemoSave.SetXGap = 0
        Me.btnPhotoMemoSave.SetYGap = 0
        Me.btnPhotoMemoSave.Size = New System.Drawing.Size(48, 40)
        Me.btnPhotoMemoSave.TabIndex = 72
        Me.btnPhotoMemoSave.Text = "저장"
        Me.btnPhotoMemoSave.UseVisualStyleBackColor = False
        '
        'txtPhotoMemo
        '
        Me.txtPhotoMemo.BackColor = System.Drawing.Color.White
        Me.txtPhotoMemo.ForeColor = System.Drawing.Color.Black
        Me.txtPhotoMemo.Location = New System.Drawing.Point(56, 8)
        Me.txtPhotoMemo.MaxLength = 100
        Me.txtPhotoMemo.Multiline = True
        Me.txtPhotoMemo.Name = "txtPhotoMemo"
        Me.txtPhotoMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPhotoMemo.SetBackColor = System.Drawing.Color.White
        Me.txtPhotoMemo.SetBackColorChange = False
        Me.txtPhotoMemo.SetEnterToTabTF = False
        Me.txtPhotoMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtPhotoMemo.SetInputAutoComma = False
        Me.txtPhotoMemo.SetInputDecimalPoint = False
        Me.txtPhotoMemo.SetInputMinus = False
        Me.txtPhotoMemo.SetInputNumber = False
        Me.txtPhotoMemo.SetInputPlus = False
        Me.txtPhotoMemo.Size = New System.Drawing.Size(704, 40)
        Me.txtPhotoMemo.TabIndex = 71
        Me.txtPhotoMemo.TextDefault = ""
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "JPG|*.jpg"
        '
        'txtPhotoCount
        '
        Me.txtPhotoCount.BackColor = System.Drawing.Color.Transparent
        Me.txtPhotoCount.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPhotoCount.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtPhotoCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPhotoCount.Location = New System.Drawing.Point(776, 40)
        Me.txtPhotoCount.Name = "txtPhotoCount"
        Me.txtPhotoCount.Size = New System.Drawing.Size(320, 57)
        Me.txtPhotoCount.TabIndex = 18
        Me.txtPhotoCount.Text = "0건의 사진 등록"
        Me.txtPhotoCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPhotoAddReq
        '
        Me.btnPhotoAddReq.BackColor = System.Drawing.Color.White
        Me.btnPhotoAddReq.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoAddReq.Location = New System.Drawing.Point(120, 648)
        Me.btnPhotoAddReq.Name = "btnPhotoAddReq"
        Me.btnPhotoAddReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoAddReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoAddReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoAddReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoAddReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoAddReq.SetFocusMark = True
        Me.btnPhotoAddReq.SetImageXGap = 0
        Me.btnPhotoAddReq.SetImageYGap = 0
        Me.btnPhotoAddReq.SetLeftRounding = True
        Me.btnPhotoAddReq.SetOnOff = True
        Me.btnPhotoAddReq.SetRightRounding = True
        Me.btnPhotoAddReq.SetSubTextMode = False
        Me.btnPhotoAddReq.SetXGap = 0
        Me.btnPhotoAddReq.SetYGap = 0
        Me.btnPhotoAddReq.Size = New System.Drawing.Size(104, 24)
        Me.btnPhotoAddReq.TabIndex = 19
        Me.btnPhotoAddReq.Text = "사진 등록 요청"
        Me.btnPhotoAddReq.UseVisualStyleBackColor = False
        '
        'btnMainPhoto
        '
        Me.btnMainPhoto.BackColor = System.Drawing.Color.White
        Me.btnMainPhoto.ForeColor = System.Drawing.Color.Black
        Me.btnMainPhoto.Location = New System.Drawing.Point(800, 649)
        Me.btnMainPhoto.Name = "btnMainPhoto"
        Me.btnMainPhoto.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMainPhoto.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMainPhoto.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMainPhoto.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMainPhoto.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMainPhoto.SetFocusMark = True
        Me.btnMainPhoto.SetImageXGap = 0
        Me.btnMainPhoto.SetImageYGap = 0
        Me.btnMainPhoto.SetLeftRounding = True
        Me.btnMainPhoto.SetOnOff = True
        Me.btnMainPhoto.SetRightRounding = True
        Me.btnMainPhoto.SetSubTextMode = False
        Me.btnMainPhoto.SetXGap = 0
        Me.btnMainPhoto.SetYGap = 0
        Me.btnMainPhoto.Size = New System.Drawing.Size(104, 24)
        Me.btnMainPhoto.TabIndex = 20
        Me.btnMainPhoto.Text = "메인으로 등록"
        Me.btnMainPhoto.UseVisualStyleBackColor = False
        '
        'btnPhotoSaveAll
        '
        Me.btnPhotoSaveAll.BackColor = System.Drawing.Color.White
        Me.btnPhotoSaveAll.ForeColor = System.Drawing.Color.Black
        Me.btnPhotoSaveAll.Location = New System.Drawing.Point(232, 648)
        Me.btnPhotoSaveAll.Name = "btnPhotoSaveAll"
        Me.btnPhotoSaveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPhotoSaveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPhotoSaveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPhotoSaveAll.SetFocusMark = True
        Me.btnPhotoSaveAll.SetImageXGap = 0
        Me.btnPhotoSaveAll.SetImageYGap = 0
        Me.btnPhotoSaveAll.SetLeftRounding = True
        Me.btnPhotoSaveAll.SetOnOff = True
        Me.btnPhotoSaveAll.SetRightRounding = True
        Me.btnPhotoSaveAll.SetSubTextMode = False
        Me.btnPhotoSaveAll.SetXGap = 0
        Me.btnPhotoSaveAll.SetYGap = 0
        Me.btnPhotoSaveAll.Size = New System.Drawing.Size(104, 24)
        Me.btnPhotoSaveAll.TabIndex = 21
        Me.btnPhotoSaveAll.Text = "사진 모두 저장"
        Me.btnPhotoSaveAll.UseVisualStyleBackColor = False
        '
        'frmMemberPhotoList
        '
        Me.ClientSize = New System.Drawing.Size(1120, 736)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmMemberPhotoList"
        Me.Text = "회원 사진"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.picMemberPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel2.ResumeLayout(False)
        Me.pnlMemberPhotoContainer.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtMemberNo As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents pnlPhotoList As FlowLayoutPanel
    Friend WithEvents picMemberPhoto As PictureBox
    Friend WithEvents btnPhotoSave As RiverControl.RiverButton
    Friend WithEvents btnPhotoRemove As RiverControl.RiverButton
    Friend WithEvents btnPhotoAdd As RiverControl.RiverButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents pnlMemberPhotoContainer As Panel
    Friend WithEvents txtPhotoCount As Label
    Friend WithEvents btnPhotoAddReq As RiverControl.RiverButton
    Friend WithEvents btnMainPhoto As RiverControl.RiverButton
    Public WithEvents Panel1 As Panel
    Friend WithEvents dtpPhotoRegDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkPhotoRegDate As RiverControl.rcCheckBox
    Public WithEvents Panel2 As Panel
    Friend WithEvents btnPhotoMemoSave As RiverControl.RiverButton
    Friend WithEvents txtPhotoMemo As RiverControl.RiverTextBox
    Friend WithEvents btnPhotoSaveAll As RiverControl.RiverButton
    Friend WithEvents btnImportantTF As RiverControl.RiverButton
    Friend WithEvents chkImportantTF As Label
End Class

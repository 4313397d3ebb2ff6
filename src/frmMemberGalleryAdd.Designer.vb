<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberGalleryAdd
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberGalleryAdd))
        Me.btnFileRemove = New RiverControl.RiverButton()
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.lvAlbumPhoto = New RiverControl.RiverLsitView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtAlbumContents = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAlbumName = New RiverControl.RiverTextBox()
        Me.pgbUpload = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 592)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 592)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.btnFileRemove)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.lvAlbumPhoto)
        Me.pnlMain.Controls.Add(Me.txtAlbumContents)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtAlbumName)
        Me.pnlMain.Size = New System.Drawing.Size(576, 576)
        '
        'btnFileRemove
        '
        Me.btnFileRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileRemove.ForeColor = System.Drawing.Color.Black
        Me.btnFileRemove.Location = New System.Drawing.Point(480, 544)
        Me.btnFileRemove.Name = "btnFileRemove"
        Me.btnFileRemove.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnFileRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileRemove.SetFocusMark = True
        Me.btnFileRemove.SetImageXGap = 0
        Me.btnFileRemove.SetImageYGap = 0
        Me.btnFileRemove.SetLeftRounding = True
        Me.btnFileRemove.SetOnOff = True
        Me.btnFileRemove.SetRightRounding = True
        Me.btnFileRemove.SetSubTextMode = False
        Me.btnFileRemove.SetXGap = 0
        Me.btnFileRemove.SetYGap = 0
        Me.btnFileRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnFileRemove.TabIndex = 18
        Me.btnFileRemove.Text = "사진 삭제"
        Me.btnFileRemove.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(384, 544)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnFileOpen.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileOpen.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileOpen.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileOpen.SetFocusMark = True
        Me.btnFileOpen.SetImageXGap = 0
        Me.btnFileOpen.SetImageYGap = 0
        Me.btnFileOpen.SetLeftRounding = True
        Me.btnFileOpen.SetOnOff = True
        Me.btnFileOpen.SetRightRounding = True
        Me.btnFileOpen.SetSubTextMode = False
        Me.btnFileOpen.SetXGap = 0
        Me.btnFileOpen.SetYGap = 0
        Me.btnFileOpen.Size = New System.Drawing.Size(88, 24)
        Me.btnFileOpen.TabIndex = 17
        Me.btnFileOpen.Text = "사진 추가"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'lvAlbumPhoto
        '
        Me.lvAlbumPhoto.AllowColumnReorder = True
        Me.lvAlbumPhoto.AutoNoResult = True
        Me.lvAlbumPhoto.AutoSort = True
        Me.lvAlbumPhoto.AutoSortEndUpdate = True
        Me.lvAlbumPhoto.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.chFileName})
        Me.lvAlbumPhoto.fnSetColumnSizeSaveTF = True
        Me.lvAlbumPhoto.fnSetCopyTF = True
        Me.lvAlbumPhoto.fnSetDelTF = True
        Me.lvAlbumPhoto.fnUseFilterTF = False
        Me.lvAlbumPhoto.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvAlbumPhoto.FullRowSelect = True
        Me.lvAlbumPhoto.GridLines = True
        Me.lvAlbumPhoto.HideSelection = False
        Me.lvAlbumPhoto.Location = New System.Drawing.Point(8, 408)
        Me.lvAlbumPhoto.Name = "lvAlbumPhoto"
        Me.lvAlbumPhoto.Size = New System.Drawing.Size(560, 128)
        Me.lvAlbumPhoto.TabIndex = 16
        Me.lvAlbumPhoto.UseCompatibleStateImageBehavior = False
        Me.lvAlbumPhoto.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "No"
        '
        'chFileName
        '
        Me.chFileName.Text = "파일"
        Me.chFileName.Width = 400
        '
        'txtAlbumContents
        '
        Me.txtAlbumContents.AcceptsReturn = True
        Me.txtAlbumContents.BackColor = System.Drawing.Color.White
        Me.txtAlbumContents.ForeColor = System.Drawing.Color.Black
        Me.txtAlbumContents.Location = New System.Drawing.Point(120, 96)
        Me.txtAlbumContents.MaxLength = 1000
        Me.txtAlbumContents.Multiline = True
        Me.txtAlbumContents.Name = "txtAlbumContents"
        Me.txtAlbumContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAlbumContents.SetBackColor = System.Drawing.Color.White
        Me.txtAlbumContents.SetBackColorChange = True
        Me.txtAlbumContents.SetEnterToTabTF = False
        Me.txtAlbumContents.SetForeColor = System.Drawing.Color.Black
        Me.txtAlbumContents.SetInputAutoComma = False
        Me.txtAlbumContents.SetInputDecimalPoint = False
        Me.txtAlbumContents.SetInputMinus = False
        Me.txtAlbumContents.SetInputNumber = False
        Me.txtAlbumContents.SetInputPlus = False
        Me.txtAlbumContents.Size = New System.Drawing.Size(448, 80)
        Me.txtAlbumContents.TabIndex = 15
        Me.txtAlbumContents.TextDefault = ""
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
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "갤러리 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAlbumName
        '
        Me.txtAlbumName.BackColor = System.Drawing.Color.White
        Me.txtAlbumName.ForeColor = System.Drawing.Color.Black
        Me.txtAlbumName.Location = New System.Drawing.Point(120, 64)
        Me.txtAlbumName.MaxLength = 80
        Me.txtAlbumName.Name = "txtAlbumName"
        Me.txtAlbumName.SetBackColor = System.Drawing.Color.White
        Me.txtAlbumName.SetBackColorChange = True
        Me.txtAlbumName.SetEnterToTabTF = False
        Me.txtAlbumName.SetForeColor = System.Drawing.Color.Black
        Me.txtAlbumName.SetInputAutoComma = False
        Me.txtAlbumName.SetInputDecimalPoint = False
        Me.txtAlbumName.SetInputMinus = False
        Me.txtAlbumName.SetInputNumber = False
        Me.txtAlbumName.SetInputPlus = False
        Me.txtAlbumName.Size = New System.Drawing.Size(448, 25)
        Me.txtAlbumName.TabIndex = 14
        Me.txtAlbumName.TextDefault = ""
        '
        'pgbUpload
        '
        Me.pgbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgbUpload.Location = New System.Drawing.Point(0, 628)
        Me.pgbUpload.Name = "pgbUpload"
        Me.pgbUpload.Size = New System.Drawing.Size(592, 4)
        Me.pgbUpload.TabIndex = 7
        Me.pgbUpload.Value = 40
        Me.pgbUpload.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "사진 파일|*.jpg"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(560, 23)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "회원의 시술, 작업 등의 사진을 10건까지 등록할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "갤러리 메모"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 184)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(560, 9)
        Me.RcDottedLine1.TabIndex = 21
        Me.RcDottedLine1.TabStop = False
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.UcMemberPhoto1)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 200)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(560, 200)
        Me.RiverPanel1.TabIndex = 22
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.White
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(8, 8)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(192, 128)
        Me.UcMemberPhoto1.TabIndex = 0
        '
        'frmMemberGalleryAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 632)
        Me.Controls.Add(Me.pgbUpload)
        Me.Name = "frmMemberGalleryAdd"
        Me.Text = "갤러리 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pgbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnFileRemove As RiverControl.RiverButton
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents lvAlbumPhoto As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents chFileName As ColumnHeader
    Friend WithEvents txtAlbumContents As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtAlbumName As RiverControl.RiverTextBox
    Friend WithEvents pgbUpload As ProgressBar
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label1 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents UcMemberPhoto1 As ucMemberPhoto
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineAlbumAdd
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
        Me.components = New System.ComponentModel.Container()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAlbumName = New RiverControl.RiverTextBox()
        Me.txtAlbumContents = New RiverControl.RiverTextBox()
        Me.lvAlbumPhoto = New RiverControl.RiverLsitView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnFileOpen = New RiverControl.RiverButton()
        Me.btnFileRemove = New RiverControl.RiverButton()
        Me.pgbUpload = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 552)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 552)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnFileRemove)
        Me.pnlMain.Controls.Add(Me.btnFileOpen)
        Me.pnlMain.Controls.Add(Me.lvAlbumPhoto)
        Me.pnlMain.Controls.Add(Me.txtAlbumContents)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtAlbumName)
        Me.pnlMain.Size = New System.Drawing.Size(576, 536)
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
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "앨범 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAlbumName
        '
        Me.txtAlbumName.BackColor = System.Drawing.Color.White
        Me.txtAlbumName.ForeColor = System.Drawing.Color.Black
        Me.txtAlbumName.Location = New System.Drawing.Point(120, 40)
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
        Me.txtAlbumName.TabIndex = 5
        Me.txtAlbumName.TextDefault = ""
        '
        'txtAlbumContents
        '
        Me.txtAlbumContents.AcceptsReturn = True
        Me.txtAlbumContents.BackColor = System.Drawing.Color.White
        Me.txtAlbumContents.ForeColor = System.Drawing.Color.Black
        Me.txtAlbumContents.Location = New System.Drawing.Point(8, 72)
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
        Me.txtAlbumContents.Size = New System.Drawing.Size(560, 152)
        Me.txtAlbumContents.TabIndex = 7
        Me.txtAlbumContents.TextDefault = ""
        '
        'lvAlbumPhoto
        '
        Me.lvAlbumPhoto.AllowColumnReorder = True
        Me.lvAlbumPhoto.AutoNoResult = True
        Me.lvAlbumPhoto.AutoSort = True
        Me.lvAlbumPhoto.AutoSortEndUpdate = True
        Me.lvAlbumPhoto.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.chFileName})
        Me.lvAlbumPhoto.fnSetColumnSizeSaveTF = True
        Me.lvAlbumPhoto.fnUseFilterTF = False
        Me.lvAlbumPhoto.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvAlbumPhoto.FullRowSelect = True
        Me.lvAlbumPhoto.GridLines = True
        Me.lvAlbumPhoto.HideSelection = False
        Me.lvAlbumPhoto.Location = New System.Drawing.Point(8, 232)
        Me.lvAlbumPhoto.Name = "lvAlbumPhoto"
        Me.lvAlbumPhoto.Size = New System.Drawing.Size(560, 264)
        Me.lvAlbumPhoto.TabIndex = 8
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
        'btnFileOpen
        '
        Me.btnFileOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileOpen.ForeColor = System.Drawing.Color.Black
        Me.btnFileOpen.Location = New System.Drawing.Point(384, 504)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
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
        Me.btnFileOpen.TabIndex = 10
        Me.btnFileOpen.Text = "사진 추가"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'btnFileRemove
        '
        Me.btnFileRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFileRemove.ForeColor = System.Drawing.Color.Black
        Me.btnFileRemove.Location = New System.Drawing.Point(480, 504)
        Me.btnFileRemove.Name = "btnFileRemove"
        Me.btnFileRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Gray
        Me.btnFileRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileRemove.SetImageXGap = 0
        Me.btnFileRemove.SetImageYGap = 0
        Me.btnFileRemove.SetLeftRounding = True
        Me.btnFileRemove.SetOnOff = True
        Me.btnFileRemove.SetRightRounding = True
        Me.btnFileRemove.SetSubTextMode = False
        Me.btnFileRemove.SetXGap = 0
        Me.btnFileRemove.SetYGap = 0
        Me.btnFileRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnFileRemove.TabIndex = 11
        Me.btnFileRemove.Text = "사진 삭제"
        Me.btnFileRemove.UseVisualStyleBackColor = True
        '
        'pgbUpload
        '
        Me.pgbUpload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgbUpload.Location = New System.Drawing.Point(0, 588)
        Me.pgbUpload.Name = "pgbUpload"
        Me.pgbUpload.Size = New System.Drawing.Size(592, 4)
        Me.pgbUpload.TabIndex = 6
        Me.pgbUpload.Value = 40
        Me.pgbUpload.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "사진 파일|*.jpg"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'frmOnlineAlbumAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 592)
        Me.Controls.Add(Me.pgbUpload)
        Me.Name = "frmOnlineAlbumAdd"
        Me.Text = "앨범 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pgbUpload, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtAlbumName As RiverControl.RiverTextBox
    Friend WithEvents txtAlbumContents As RiverControl.RiverTextBox
    Friend WithEvents lvAlbumPhoto As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents chFileName As ColumnHeader
    Friend WithEvents btnFileRemove As RiverControl.RiverButton
    Friend WithEvents btnFileOpen As RiverControl.RiverButton
    Friend WithEvents pgbUpload As ProgressBar
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class

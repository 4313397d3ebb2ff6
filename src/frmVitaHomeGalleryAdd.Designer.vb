<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVitaHomeGalleryAdd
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtGalleryContents = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtGalleryTitle = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnGalleryFile = New RiverControl.RiverButton()
        Me.txtGalleryFileName = New RiverControl.RiverTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkDisplayTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 272)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 272)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkDisplayTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.btnGalleryFile)
        Me.pnlMain.Controls.Add(Me.txtGalleryFileName)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.txtGalleryContents)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtGalleryTitle)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Size = New System.Drawing.Size(576, 256)
        '
        'txtGalleryContents
        '
        Me.txtGalleryContents.AcceptsReturn = True
        Me.txtGalleryContents.BackColor = System.Drawing.Color.White
        Me.txtGalleryContents.ForeColor = System.Drawing.Color.Black
        Me.txtGalleryContents.Location = New System.Drawing.Point(120, 72)
        Me.txtGalleryContents.MaxLength = 1000
        Me.txtGalleryContents.Multiline = True
        Me.txtGalleryContents.Name = "txtGalleryContents"
        Me.txtGalleryContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGalleryContents.SetBackColor = System.Drawing.Color.White
        Me.txtGalleryContents.SetBackColorChange = True
        Me.txtGalleryContents.SetEnterToTabTF = False
        Me.txtGalleryContents.SetForeColor = System.Drawing.Color.Black
        Me.txtGalleryContents.SetInputAutoComma = False
        Me.txtGalleryContents.SetInputDecimalPoint = False
        Me.txtGalleryContents.SetInputMinus = False
        Me.txtGalleryContents.SetInputNumber = False
        Me.txtGalleryContents.SetInputPlus = False
        Me.txtGalleryContents.Size = New System.Drawing.Size(448, 112)
        Me.txtGalleryContents.TabIndex = 4
        Me.txtGalleryContents.TextDefault = ""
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
        Me.Label1.Text = "사진 설명"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGalleryTitle
        '
        Me.txtGalleryTitle.BackColor = System.Drawing.Color.White
        Me.txtGalleryTitle.ForeColor = System.Drawing.Color.Black
        Me.txtGalleryTitle.Location = New System.Drawing.Point(120, 40)
        Me.txtGalleryTitle.MaxLength = 20
        Me.txtGalleryTitle.Name = "txtGalleryTitle"
        Me.txtGalleryTitle.SetBackColor = System.Drawing.Color.White
        Me.txtGalleryTitle.SetBackColorChange = True
        Me.txtGalleryTitle.SetEnterToTabTF = False
        Me.txtGalleryTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtGalleryTitle.SetInputAutoComma = False
        Me.txtGalleryTitle.SetInputDecimalPoint = False
        Me.txtGalleryTitle.SetInputMinus = False
        Me.txtGalleryTitle.SetInputNumber = False
        Me.txtGalleryTitle.SetInputPlus = False
        Me.txtGalleryTitle.Size = New System.Drawing.Size(160, 25)
        Me.txtGalleryTitle.TabIndex = 2
        Me.txtGalleryTitle.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "제목"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(560, 23)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "갤러리 등록"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar
        '
        Me.ProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar.Location = New System.Drawing.Point(0, 308)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(592, 4)
        Me.ProgressBar.TabIndex = 3
        Me.ProgressBar.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "첨부 파일|*.jpg;*.jpeg;*.pdf"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'btnGalleryFile
        '
        Me.btnGalleryFile.ForeColor = System.Drawing.Color.Black
        Me.btnGalleryFile.Location = New System.Drawing.Point(480, 192)
        Me.btnGalleryFile.Name = "btnGalleryFile"
        Me.btnGalleryFile.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BtnStyleBlue
        Me.btnGalleryFile.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnGalleryFile.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnGalleryFile.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnGalleryFile.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnGalleryFile.SetFocusMark = True
        Me.btnGalleryFile.SetImageXGap = 0
        Me.btnGalleryFile.SetImageYGap = 0
        Me.btnGalleryFile.SetLeftRounding = True
        Me.btnGalleryFile.SetOnOff = True
        Me.btnGalleryFile.SetRightRounding = True
        Me.btnGalleryFile.SetSubTextMode = False
        Me.btnGalleryFile.SetXGap = 0
        Me.btnGalleryFile.SetYGap = 0
        Me.btnGalleryFile.Size = New System.Drawing.Size(88, 24)
        Me.btnGalleryFile.TabIndex = 7
        Me.btnGalleryFile.Text = "불러오기"
        Me.btnGalleryFile.UseVisualStyleBackColor = True
        '
        'txtGalleryFileName
        '
        Me.txtGalleryFileName.BackColor = System.Drawing.Color.White
        Me.txtGalleryFileName.ForeColor = System.Drawing.Color.Black
        Me.txtGalleryFileName.Location = New System.Drawing.Point(120, 192)
        Me.txtGalleryFileName.MaxLength = 20
        Me.txtGalleryFileName.Name = "txtGalleryFileName"
        Me.txtGalleryFileName.ReadOnly = True
        Me.txtGalleryFileName.SetBackColor = System.Drawing.Color.White
        Me.txtGalleryFileName.SetBackColorChange = True
        Me.txtGalleryFileName.SetEnterToTabTF = False
        Me.txtGalleryFileName.SetForeColor = System.Drawing.Color.Black
        Me.txtGalleryFileName.SetInputAutoComma = False
        Me.txtGalleryFileName.SetInputDecimalPoint = False
        Me.txtGalleryFileName.SetInputMinus = False
        Me.txtGalleryFileName.SetInputNumber = False
        Me.txtGalleryFileName.SetInputPlus = False
        Me.txtGalleryFileName.Size = New System.Drawing.Size(352, 25)
        Me.txtGalleryFileName.TabIndex = 6
        Me.txtGalleryFileName.TabStop = False
        Me.txtGalleryFileName.TextDefault = ""
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(8, 192)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "사진"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "비타홈 표시"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDisplayTF
        '
        Me.chkDisplayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDisplayTF.Checked = True
        Me.chkDisplayTF.EventEnabled = True
        Me.chkDisplayTF.fnGetText = "표시"
        Me.chkDisplayTF.Location = New System.Drawing.Point(120, 224)
        Me.chkDisplayTF.Name = "chkDisplayTF"
        Me.chkDisplayTF.Size = New System.Drawing.Size(150, 24)
        Me.chkDisplayTF.TabIndex = 27
        '
        'frmVitaHomeGalleryAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 312)
        Me.Controls.Add(Me.ProgressBar)
        Me.Name = "frmVitaHomeGalleryAdd"
        Me.Text = "갤러리 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtGalleryContents As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtGalleryTitle As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents btnGalleryFile As RiverControl.RiverButton
    Friend WithEvents txtGalleryFileName As RiverControl.RiverTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkDisplayTF As RiverControl.rcCheckBox
End Class

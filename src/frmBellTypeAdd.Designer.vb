<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBellTypeAdd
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
        Me.txtBellName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBellFilePath = New RiverControl.RiverTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.btnAudioLibrary = New RiverControl.RiverButton()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 184)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 184)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.txtBellFilePath)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtBellName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(448, 168)
        '
        'txtBellName
        '
        Me.txtBellName.BackColor = System.Drawing.Color.White
        Me.txtBellName.ForeColor = System.Drawing.Color.Black
        Me.txtBellName.Location = New System.Drawing.Point(120, 40)
        Me.txtBellName.MaxLength = 20
        Me.txtBellName.Name = "txtBellName"
        Me.txtBellName.SetBackColorChange = True
        Me.txtBellName.SetEnterToTabTF = False
        Me.txtBellName.SetForeColor = System.Drawing.Color.Black
        Me.txtBellName.SetInputAutoComma = False
        Me.txtBellName.SetInputDecimalPoint = False
        Me.txtBellName.SetInputMinus = False
        Me.txtBellName.SetInputNumber = False
        Me.txtBellName.SetInputPlus = False
        Me.txtBellName.Size = New System.Drawing.Size(216, 25)
        Me.txtBellName.TabIndex = 2
        Me.txtBellName.TextDefault = ""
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
        Me.Label2.Text = "벨소리명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(384, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "벨소리 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label1.Text = "파일"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBellFilePath
        '
        Me.txtBellFilePath.BackColor = System.Drawing.Color.White
        Me.txtBellFilePath.ForeColor = System.Drawing.Color.Black
        Me.txtBellFilePath.Location = New System.Drawing.Point(120, 72)
        Me.txtBellFilePath.MaxLength = 10
        Me.txtBellFilePath.Name = "txtBellFilePath"
        Me.txtBellFilePath.ReadOnly = True
        Me.txtBellFilePath.SetBackColorChange = True
        Me.txtBellFilePath.SetEnterToTabTF = False
        Me.txtBellFilePath.SetForeColor = System.Drawing.Color.Black
        Me.txtBellFilePath.SetInputAutoComma = False
        Me.txtBellFilePath.SetInputDecimalPoint = False
        Me.txtBellFilePath.SetInputMinus = False
        Me.txtBellFilePath.SetInputNumber = False
        Me.txtBellFilePath.SetInputPlus = False
        Me.txtBellFilePath.Size = New System.Drawing.Size(216, 25)
        Me.txtBellFilePath.TabIndex = 4
        Me.txtBellFilePath.TextDefault = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "벨소리|*.mp3"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(344, 72)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_6
        Me.btnLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoad.SetImageXGap = 0
        Me.btnLoad.SetImageYGap = 0
        Me.btnLoad.SetOnOff = True
        Me.btnLoad.SetSubTextMode = False
        Me.btnLoad.SetXGap = 0
        Me.btnLoad.SetYGap = 0
        Me.btnLoad.Size = New System.Drawing.Size(96, 24)
        Me.btnLoad.TabIndex = 5
        Me.btnLoad.Text = "불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'btnAudioLibrary
        '
        Me.btnAudioLibrary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAudioLibrary.BackColor = System.Drawing.Color.White
        Me.btnAudioLibrary.ForeColor = System.Drawing.Color.White
        Me.btnAudioLibrary.Location = New System.Drawing.Point(8, 184)
        Me.btnAudioLibrary.Name = "btnAudioLibrary"
        Me.btnAudioLibrary.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style_2
        Me.btnAudioLibrary.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAudioLibrary.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAudioLibrary.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAudioLibrary.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAudioLibrary.SetImageXGap = 0
        Me.btnAudioLibrary.SetImageYGap = 0
        Me.btnAudioLibrary.SetOnOff = True
        Me.btnAudioLibrary.SetSubTextMode = False
        Me.btnAudioLibrary.SetXGap = 0
        Me.btnAudioLibrary.SetYGap = 0
        Me.btnAudioLibrary.Size = New System.Drawing.Size(160, 32)
        Me.btnAudioLibrary.TabIndex = 3
        Me.btnAudioLibrary.Text = "무료 벨소리 다운 방법"
        Me.btnAudioLibrary.UseVisualStyleBackColor = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "파일은 서버에 저장하지 않습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 104)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel1.TabIndex = 6
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "이 PC에서만 작동합니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 136)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(320, 24)
        Me.RcCommentLabel2.TabIndex = 7
        '
        'frmBellTypeAdd
        '
        Me.ClientSize = New System.Drawing.Size(464, 224)
        Me.Controls.Add(Me.btnAudioLibrary)
        Me.Name = "frmBellTypeAdd"
        Me.Text = "벨소리 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnAudioLibrary, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtBellName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBellFilePath As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents btnAudioLibrary As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

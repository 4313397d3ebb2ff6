<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKakaoImageSelect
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
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboImageUrl = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnUrlView = New RiverControl.RiverButton()
        Me.txtImageLink = New RiverControl.RiverTextBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnKakaoImageAdd = New RiverControl.RiverButton()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(528, 464)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(416, 464)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnKakaoImageAdd)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.btnUrlView)
        Me.pnlMain.Controls.Add(Me.txtImageLink)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboImageUrl)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(624, 448)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(608, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "카카아톡 메시지 전송 시 사전 등록한 이미지를 선택하여 전송할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "이미지"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(608, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "카카오톡 이미지 선택"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboImageUrl
        '
        Me.cboImageUrl.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboImageUrl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImageUrl.fnSetDefaultTextColor = False
        Me.cboImageUrl.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboImageUrl.ItemHeight = 19
        Me.cboImageUrl.Location = New System.Drawing.Point(120, 64)
        Me.cboImageUrl.Name = "cboImageUrl"
        Me.cboImageUrl.Size = New System.Drawing.Size(384, 25)
        Me.cboImageUrl.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "미리보기"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.White
        Me.UcMemberPhoto1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(1, 1)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(494, 246)
        Me.UcMemberPhoto1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "이미지 링크"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUrlView
        '
        Me.btnUrlView.BackColor = System.Drawing.Color.White
        Me.btnUrlView.ForeColor = System.Drawing.Color.Black
        Me.btnUrlView.Location = New System.Drawing.Point(512, 352)
        Me.btnUrlView.Name = "btnUrlView"
        Me.btnUrlView.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RiverBlue
        Me.btnUrlView.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUrlView.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUrlView.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUrlView.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUrlView.SetFocusMark = True
        Me.btnUrlView.SetImageXGap = 0
        Me.btnUrlView.SetImageYGap = 0
        Me.btnUrlView.SetLeftRounding = True
        Me.btnUrlView.SetOnOff = True
        Me.btnUrlView.SetRightRounding = True
        Me.btnUrlView.SetSubTextMode = False
        Me.btnUrlView.SetXGap = 0
        Me.btnUrlView.SetYGap = 0
        Me.btnUrlView.Size = New System.Drawing.Size(104, 24)
        Me.btnUrlView.TabIndex = 8
        Me.btnUrlView.Text = "링크 접속"
        Me.btnUrlView.UseVisualStyleBackColor = False
        '
        'txtImageLink
        '
        Me.txtImageLink.BackColor = System.Drawing.Color.White
        Me.txtImageLink.ForeColor = System.Drawing.Color.Black
        Me.txtImageLink.Location = New System.Drawing.Point(120, 352)
        Me.txtImageLink.MaxLength = 100
        Me.txtImageLink.Name = "txtImageLink"
        Me.txtImageLink.SetBackColor = System.Drawing.Color.White
        Me.txtImageLink.SetBackColorChange = True
        Me.txtImageLink.SetEnterToTabTF = False
        Me.txtImageLink.SetForeColor = System.Drawing.Color.Black
        Me.txtImageLink.SetInputAutoComma = False
        Me.txtImageLink.SetInputDecimalPoint = False
        Me.txtImageLink.SetInputMinus = False
        Me.txtImageLink.SetInputNumber = False
        Me.txtImageLink.SetInputPlus = False
        Me.txtImageLink.Size = New System.Drawing.Size(384, 25)
        Me.txtImageLink.TabIndex = 7
        Me.txtImageLink.TextDefault = ""
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "이미지를 클릭하면 연결되는 링크입니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 384)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(496, 24)
        Me.RcCommentLabel1.TabIndex = 9
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.UcMemberPhoto1)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(120, 96)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(496, 248)
        Me.RiverPanel1.TabIndex = 11
        '
        'btnKakaoImageAdd
        '
        Me.btnKakaoImageAdd.BackColor = System.Drawing.Color.White
        Me.btnKakaoImageAdd.ForeColor = System.Drawing.Color.Black
        Me.btnKakaoImageAdd.Location = New System.Drawing.Point(512, 64)
        Me.btnKakaoImageAdd.Name = "btnKakaoImageAdd"
        Me.btnKakaoImageAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RiverBlue
        Me.btnKakaoImageAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKakaoImageAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKakaoImageAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKakaoImageAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKakaoImageAdd.SetFocusMark = True
        Me.btnKakaoImageAdd.SetImageXGap = 0
        Me.btnKakaoImageAdd.SetImageYGap = 0
        Me.btnKakaoImageAdd.SetLeftRounding = True
        Me.btnKakaoImageAdd.SetOnOff = True
        Me.btnKakaoImageAdd.SetRightRounding = True
        Me.btnKakaoImageAdd.SetSubTextMode = False
        Me.btnKakaoImageAdd.SetXGap = 0
        Me.btnKakaoImageAdd.SetYGap = 0
        Me.btnKakaoImageAdd.Size = New System.Drawing.Size(104, 24)
        Me.btnKakaoImageAdd.TabIndex = 12
        Me.btnKakaoImageAdd.Text = "이미지 등록"
        Me.btnKakaoImageAdd.UseVisualStyleBackColor = False
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "미 입력 시 이미지를 클릭하면 이미지가 확대되어 표시됩니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 416)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(496, 24)
        Me.RcCommentLabel2.TabIndex = 10
        '
        'frmKakaoImageSelect
        '
        Me.ClientSize = New System.Drawing.Size(640, 504)
        Me.Name = "frmKakaoImageSelect"
        Me.Text = "카카오톡 이미지 선택"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents UcMemberPhoto1 As RenriLia.ucMemberPhoto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboImageUrl As RiverControl.RiverCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents btnUrlView As RiverControl.RiverButton
    Friend WithEvents txtImageLink As RiverControl.RiverTextBox
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents btnKakaoImageAdd As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
End Class

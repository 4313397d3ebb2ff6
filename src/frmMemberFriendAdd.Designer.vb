<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberFriendAdd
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberFriendAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblMemberSelect = New System.Windows.Forms.Label()
        Me.btnMemberSelect = New RiverControl.RiverButton()
        Me.txtFriendMemberName = New System.Windows.Forms.Label()
        Me.lblFriendMember = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboRelationship = New RiverControl.RiverCombo()
        Me.rcFriendMember = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(304, 232)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(192, 232)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboRelationship)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtFriendMemberName)
        Me.pnlMain.Controls.Add(Me.lblFriendMember)
        Me.pnlMain.Controls.Add(Me.btnMemberSelect)
        Me.pnlMain.Controls.Add(Me.lblMemberSelect)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.rcFriendMember)
        Me.pnlMain.Size = New System.Drawing.Size(400, 216)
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
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "회원 관계 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(384, 9)
        Me.RcDottedLine2.TabIndex = 16
        Me.RcDottedLine2.TabStop = False
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberMobile.TabIndex = 12
        Me.txtMemberMobile.Text = "[휴대폰]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 72)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 11
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 10
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 9
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberSelect
        '
        Me.lblMemberSelect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberSelect.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberSelect.Location = New System.Drawing.Point(8, 120)
        Me.lblMemberSelect.Name = "lblMemberSelect"
        Me.lblMemberSelect.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberSelect.TabIndex = 17
        Me.lblMemberSelect.Text = "회원 선택"
        Me.lblMemberSelect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberSelect
        '
        Me.btnMemberSelect.BackColor = System.Drawing.Color.White
        Me.btnMemberSelect.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSelect.Location = New System.Drawing.Point(120, 120)
        Me.btnMemberSelect.Name = "btnMemberSelect"
        Me.btnMemberSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ButtonType6_Out_Skyblue
        Me.btnMemberSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSelect.SetImageXGap = 0
        Me.btnMemberSelect.SetImageYGap = 0
        Me.btnMemberSelect.SetLeftRounding = True
        Me.btnMemberSelect.SetOnOff = True
        Me.btnMemberSelect.SetRightRounding = True
        Me.btnMemberSelect.SetSubTextMode = False
        Me.btnMemberSelect.SetXGap = 0
        Me.btnMemberSelect.SetYGap = 0
        Me.btnMemberSelect.Size = New System.Drawing.Size(104, 24)
        Me.btnMemberSelect.TabIndex = 38
        Me.btnMemberSelect.Text = "회원 검색"
        Me.btnMemberSelect.UseVisualStyleBackColor = False
        '
        'txtFriendMemberName
        '
        Me.txtFriendMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtFriendMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtFriendMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtFriendMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFriendMemberName.Location = New System.Drawing.Point(120, 152)
        Me.txtFriendMemberName.Name = "txtFriendMemberName"
        Me.txtFriendMemberName.Size = New System.Drawing.Size(272, 24)
        Me.txtFriendMemberName.TabIndex = 40
        Me.txtFriendMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFriendMemberName.Visible = False
        '
        'lblFriendMember
        '
        Me.lblFriendMember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFriendMember.ForeColor = System.Drawing.Color.DimGray
        Me.lblFriendMember.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFriendMember.Location = New System.Drawing.Point(8, 152)
        Me.lblFriendMember.Name = "lblFriendMember"
        Me.lblFriendMember.Size = New System.Drawing.Size(104, 24)
        Me.lblFriendMember.TabIndex = 39
        Me.lblFriendMember.Text = "대상 회원"
        Me.lblFriendMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "관계"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboRelationship
        '
        Me.cboRelationship.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRelationship.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRelationship.fnSetDefaultTextColor = True
        Me.cboRelationship.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboRelationship.FormattingEnabled = True
        Me.cboRelationship.ItemHeight = 19
        Me.cboRelationship.Location = New System.Drawing.Point(120, 184)
        Me.cboRelationship.Name = "cboRelationship"
        Me.cboRelationship.Size = New System.Drawing.Size(104, 25)
        Me.cboRelationship.TabIndex = 46
        '
        'rcFriendMember
        '
        Me.rcFriendMember.BackColor = System.Drawing.Color.Transparent
        Me.rcFriendMember.fnSetText = "회원을 선택하여 주세요."
        Me.rcFriendMember.Location = New System.Drawing.Point(120, 152)
        Me.rcFriendMember.Name = "rcFriendMember"
        Me.rcFriendMember.Size = New System.Drawing.Size(272, 24)
        Me.rcFriendMember.TabIndex = 47
        '
        'frmMemberFriendAdd
        '
        Me.ClientSize = New System.Drawing.Size(416, 272)
        Me.Name = "frmMemberFriendAdd"
        Me.Text = "회원 관계 등록"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents lblMemberSelect As Label
    Friend WithEvents btnMemberSelect As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents txtFriendMemberName As Label
    Friend WithEvents lblFriendMember As Label
    Friend WithEvents cboRelationship As RiverControl.RiverCombo
    Friend WithEvents rcFriendMember As RiverControl.rcCommentLabel
End Class

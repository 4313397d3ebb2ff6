<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberGroupModify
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberGroupModify))
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.lblMemberGroupModify = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(256, 232)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(144, 232)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.lblMemberGroupModify)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.txtMemberGroup)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Controls.Add(Me.lblMemberGroup)
        Me.pnlMain.Size = New System.Drawing.Size(352, 216)
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "그룹 변경 알림"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(120, 185)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(168, 23)
        Me.chkSmsSendTF.TabIndex = 5
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(224, 24)
        Me.txtMemberMobile.TabIndex = 4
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
        Me.lblMobile1.TabIndex = 3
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
        Me.txtMemberName.Size = New System.Drawing.Size(224, 24)
        Me.txtMemberName.TabIndex = 2
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Location = New System.Drawing.Point(120, 104)
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.Size = New System.Drawing.Size(224, 24)
        Me.txtMemberGroup.TabIndex = 7
        Me.txtMemberGroup.Text = "[현재 그룹]"
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(336, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "회원 그룹 변경"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(8, 104)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberGroup.TabIndex = 6
        Me.lblMemberGroup.Text = "현재 그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(336, 9)
        Me.RcDottedLine2.TabIndex = 8
        Me.RcDottedLine2.TabStop = False
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(120, 152)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(224, 25)
        Me.cboMemberGroup.TabIndex = 10
        '
        'lblMemberGroupModify
        '
        Me.lblMemberGroupModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroupModify.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroupModify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroupModify.Location = New System.Drawing.Point(8, 152)
        Me.lblMemberGroupModify.Name = "lblMemberGroupModify"
        Me.lblMemberGroupModify.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberGroupModify.TabIndex = 9
        Me.lblMemberGroupModify.Text = "변경 그룹"
        Me.lblMemberGroupModify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "변경 알림"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberGroupModify
        '
        Me.ClientSize = New System.Drawing.Size(368, 272)
        Me.Name = "frmMemberGroupModify"
        Me.Text = "회원 그룹 변경"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents lblMemberGroup As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
    Friend WithEvents lblMemberGroupModify As Label
    Friend WithEvents Label1 As Label
End Class

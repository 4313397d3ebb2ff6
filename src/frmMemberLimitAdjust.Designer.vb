<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberLimitAdjust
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberLimitAdjust))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMemberLimitSum = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtMemberLimitGap = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.rcAlert = New RiverControl.rcCommentLabel()
        Me.HeadCompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressSido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserEmailId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberLimit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberLimitOri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(592, 400)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(480, 400)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.rcAlert)
        Me.pnlMain.Controls.Add(Me.DataGrid1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtMemberLimitGap)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtMemberLimitSum)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(688, 384)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(672, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "멀티스토어는 회원제한을 할 수 없습니다. 메인스토어의 인원을 분배하여 늘려주시기 바랍니다."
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
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "회원 제한 조정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberLimitSum
        '
        Me.txtMemberLimitSum.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberLimitSum.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberLimitSum.ForeColor = System.Drawing.Color.Black
        Me.txtMemberLimitSum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberLimitSum.Location = New System.Drawing.Point(120, 64)
        Me.txtMemberLimitSum.Name = "txtMemberLimitSum"
        Me.txtMemberLimitSum.Size = New System.Drawing.Size(152, 24)
        Me.txtMemberLimitSum.TabIndex = 130
        Me.txtMemberLimitSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 129
        Me.Label31.Text = "전체 제한 인원"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberLimitGap
        '
        Me.txtMemberLimitGap.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberLimitGap.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberLimitGap.ForeColor = System.Drawing.Color.Black
        Me.txtMemberLimitGap.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberLimitGap.Location = New System.Drawing.Point(120, 96)
        Me.txtMemberLimitGap.Name = "txtMemberLimitGap"
        Me.txtMemberLimitGap.Size = New System.Drawing.Size(152, 24)
        Me.txtMemberLimitGap.TabIndex = 132
        Me.txtMemberLimitGap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "남은 인원"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 128)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(672, 9)
        Me.RcDottedLine1.TabIndex = 133
        Me.RcDottedLine1.TabStop = False
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.AllowUserToDeleteRows = False
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGrid1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGrid1.ColumnHeadersHeight = 24
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HeadCompanyName, Me.AddressSido, Me.UserName, Me.UserEmailId, Me.MemberCount, Me.MemberLimit, Me.UserKey, Me.MemberLimitOri})
        Me.DataGrid1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGrid1.Location = New System.Drawing.Point(8, 144)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGrid1.RowHeadersVisible = False
        Me.DataGrid1.RowHeadersWidth = 30
        Me.DataGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGrid1.RowTemplate.Height = 23
        Me.DataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid1.ShowCellToolTips = False
        Me.DataGrid1.ShowEditingIcon = False
        Me.DataGrid1.ShowRowErrors = False
        Me.DataGrid1.Size = New System.Drawing.Size(672, 232)
        Me.DataGrid1.TabIndex = 134
        '
        'rcAlert
        '
        Me.rcAlert.BackColor = System.Drawing.Color.Transparent
        Me.rcAlert.fnSetText = "남은 인원이 0이 되도록 조정하여 주세요."
        Me.rcAlert.Location = New System.Drawing.Point(280, 96)
        Me.rcAlert.Name = "rcAlert"
        Me.rcAlert.Size = New System.Drawing.Size(400, 24)
        Me.rcAlert.TabIndex = 135
        Me.rcAlert.Visible = False
        '
        'HeadCompanyName
        '
        Me.HeadCompanyName.DataPropertyName = "HeadCompanyName"
        Me.HeadCompanyName.HeaderText = "스토어"
        Me.HeadCompanyName.Name = "HeadCompanyName"
        Me.HeadCompanyName.ReadOnly = True
        Me.HeadCompanyName.Width = 140
        '
        'AddressSido
        '
        Me.AddressSido.DataPropertyName = "AddressSido"
        Me.AddressSido.HeaderText = "지역"
        Me.AddressSido.Name = "AddressSido"
        Me.AddressSido.ReadOnly = True
        '
        'UserName
        '
        Me.UserName.DataPropertyName = "UserName"
        Me.UserName.HeaderText = "이름"
        Me.UserName.Name = "UserName"
        Me.UserName.ReadOnly = True
        Me.UserName.Width = 80
        '
        'UserEmailId
        '
        Me.UserEmailId.DataPropertyName = "UserEmailId"
        Me.UserEmailId.HeaderText = "아이디"
        Me.UserEmailId.Name = "UserEmailId"
        Me.UserEmailId.ReadOnly = True
        Me.UserEmailId.Width = 80
        '
        'MemberCount
        '
        Me.MemberCount.DataPropertyName = "MemberCount"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = "0"
        Me.MemberCount.DefaultCellStyle = DataGridViewCellStyle1
        Me.MemberCount.HeaderText = "회원수"
        Me.MemberCount.Name = "MemberCount"
        Me.MemberCount.ReadOnly = True
        Me.MemberCount.Width = 80
        '
        'MemberLimit
        '
        Me.MemberLimit.DataPropertyName = "MemberLimit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.OrangeRed
        DataGridViewCellStyle2.Format = "N0"
        Me.MemberLimit.DefaultCellStyle = DataGridViewCellStyle2
        Me.MemberLimit.HeaderText = "제한인원"
        Me.MemberLimit.MaxInputLength = 8
        Me.MemberLimit.Name = "MemberLimit"
        Me.MemberLimit.Width = 80
        '
        'UserKey
        '
        Me.UserKey.DataPropertyName = "UserKey"
        Me.UserKey.HeaderText = "UserKey"
        Me.UserKey.Name = "UserKey"
        Me.UserKey.ReadOnly = True
        Me.UserKey.Visible = False
        '
        'MemberLimitOri
        '
        Me.MemberLimitOri.DataPropertyName = "MemberLimit"
        Me.MemberLimitOri.HeaderText = "MemberLimitOri"
        Me.MemberLimitOri.Name = "MemberLimitOri"
        Me.MemberLimitOri.Visible = False
        '
        'frmMemberLimitAdjust
        '
        Me.ClientSize = New System.Drawing.Size(704, 440)
        Me.Name = "frmMemberLimitAdjust"
        Me.Text = "회원 제한 조정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtMemberLimitGap As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtMemberLimitSum As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents DataGrid1 As DataGridView
    Friend WithEvents rcAlert As RiverControl.rcCommentLabel
    Friend WithEvents HeadCompanyName As DataGridViewTextBoxColumn
    Friend WithEvents AddressSido As DataGridViewTextBoxColumn
    Friend WithEvents UserName As DataGridViewTextBoxColumn
    Friend WithEvents UserEmailId As DataGridViewTextBoxColumn
    Friend WithEvents MemberCount As DataGridViewTextBoxColumn
    Friend WithEvents MemberLimit As DataGridViewTextBoxColumn
    Friend WithEvents UserKey As DataGridViewTextBoxColumn
    Friend WithEvents MemberLimitOri As DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHomeConfig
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
    '코드 편집기를 사용해서는 안 됩니다.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboListCounselDay = New RiverControl.RiverCombo()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cboListReserveDay = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboListNewMemberDay = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkCalWeatherTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkCalEndMemberTF = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkCalBirthMemberTF = New RiverControl.rcCheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkCalCancelReserveTF = New RiverControl.rcCheckBox()
        Me.chkCalMemberPlanTF = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 376)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 376)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.chkCalMemberPlanTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.chkCalCancelReserveTF)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.chkCalBirthMemberTF)
        Me.pnlMain.Controls.Add(Me.chkCalEndMemberTF)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.chkCalWeatherTF)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.cboListNewMemberDay)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboListReserveDay)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboListCounselDay)
        Me.pnlMain.Controls.Add(Me.Label65)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(576, 360)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 23)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "홈 화면에 표시되는 정보의 기간 등을 변경할 수 있습니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 23)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "홈 설정"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboListCounselDay
        '
        Me.cboListCounselDay.BackColor = System.Drawing.SystemColors.Window
        Me.cboListCounselDay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboListCounselDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboListCounselDay.fnSetDefaultTextColor = True
        Me.cboListCounselDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboListCounselDay.ItemHeight = 19
        Me.cboListCounselDay.Location = New System.Drawing.Point(136, 264)
        Me.cboListCounselDay.Name = "cboListCounselDay"
        Me.cboListCounselDay.Size = New System.Drawing.Size(160, 25)
        Me.cboListCounselDay.TabIndex = 86
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label65.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.DimGray
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(8, 264)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(120, 24)
        Me.Label65.TabIndex = 85
        Me.Label65.Text = "상담중 표시기간"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboListReserveDay
        '
        Me.cboListReserveDay.BackColor = System.Drawing.SystemColors.Window
        Me.cboListReserveDay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboListReserveDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboListReserveDay.fnSetDefaultTextColor = True
        Me.cboListReserveDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboListReserveDay.ItemHeight = 19
        Me.cboListReserveDay.Location = New System.Drawing.Point(136, 296)
        Me.cboListReserveDay.Name = "cboListReserveDay"
        Me.cboListReserveDay.Size = New System.Drawing.Size(160, 25)
        Me.cboListReserveDay.TabIndex = 88
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "예약중 표시기간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboListNewMemberDay
        '
        Me.cboListNewMemberDay.BackColor = System.Drawing.SystemColors.Window
        Me.cboListNewMemberDay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboListNewMemberDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboListNewMemberDay.fnSetDefaultTextColor = True
        Me.cboListNewMemberDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboListNewMemberDay.ItemHeight = 19
        Me.cboListNewMemberDay.Location = New System.Drawing.Point(136, 328)
        Me.cboListNewMemberDay.Name = "cboListNewMemberDay"
        Me.cboListNewMemberDay.Size = New System.Drawing.Size(160, 25)
        Me.cboListNewMemberDay.TabIndex = 90
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "신규등록 표시기간"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "정산 달력"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCalWeatherTF
        '
        Me.chkCalWeatherTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCalWeatherTF.Checked = True
        Me.chkCalWeatherTF.EventEnabled = True
        Me.chkCalWeatherTF.fnGetText = "날씨"
        Me.chkCalWeatherTF.Location = New System.Drawing.Point(136, 96)
        Me.chkCalWeatherTF.Name = "chkCalWeatherTF"
        Me.chkCalWeatherTF.Size = New System.Drawing.Size(150, 23)
        Me.chkCalWeatherTF.TabIndex = 92
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "달력 표시 옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCalEndMemberTF
        '
        Me.chkCalEndMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCalEndMemberTF.Checked = True
        Me.chkCalEndMemberTF.EventEnabled = True
        Me.chkCalEndMemberTF.fnGetText = "만기 회원"
        Me.chkCalEndMemberTF.Location = New System.Drawing.Point(136, 129)
        Me.chkCalEndMemberTF.Name = "chkCalEndMemberTF"
        Me.chkCalEndMemberTF.Size = New System.Drawing.Size(150, 23)
        Me.chkCalEndMemberTF.TabIndex = 95
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "회원 현황"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCalBirthMemberTF
        '
        Me.chkCalBirthMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCalBirthMemberTF.Checked = True
        Me.chkCalBirthMemberTF.EventEnabled = True
        Me.chkCalBirthMemberTF.fnGetText = "생일 회원"
        Me.chkCalBirthMemberTF.Location = New System.Drawing.Point(296, 128)
        Me.chkCalBirthMemberTF.Name = "chkCalBirthMemberTF"
        Me.chkCalBirthMemberTF.Size = New System.Drawing.Size(150, 23)
        Me.chkCalBirthMemberTF.TabIndex = 96
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "예약 현황"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCalCancelReserveTF
        '
        Me.chkCalCancelReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCalCancelReserveTF.Checked = True
        Me.chkCalCancelReserveTF.EventEnabled = True
        Me.chkCalCancelReserveTF.fnGetText = "취소 예약 표시"
        Me.chkCalCancelReserveTF.Location = New System.Drawing.Point(136, 160)
        Me.chkCalCancelReserveTF.Name = "chkCalCancelReserveTF"
        Me.chkCalCancelReserveTF.Size = New System.Drawing.Size(150, 23)
        Me.chkCalCancelReserveTF.TabIndex = 98
        '
        'chkCalMemberPlanTF
        '
        Me.chkCalMemberPlanTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCalMemberPlanTF.Checked = True
        Me.chkCalMemberPlanTF.EventEnabled = True
        Me.chkCalMemberPlanTF.fnGetText = "회원 일정 표시"
        Me.chkCalMemberPlanTF.Location = New System.Drawing.Point(136, 192)
        Me.chkCalMemberPlanTF.Name = "chkCalMemberPlanTF"
        Me.chkCalMemberPlanTF.Size = New System.Drawing.Size(150, 23)
        Me.chkCalMemberPlanTF.TabIndex = 100
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "회사 일정"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "목록 표시 기간"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHomeConfig
        '
        Me.ClientSize = New System.Drawing.Size(592, 416)
        Me.Name = "frmHomeConfig"
        Me.Text = "홈 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents cboListCounselDay As RiverControl.RiverCombo
    Friend WithEvents Label65 As Label
    Friend WithEvents cboListReserveDay As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents cboListNewMemberDay As RiverControl.RiverCombo
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents chkCalMemberPlanTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents chkCalCancelReserveTF As RiverControl.rcCheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents chkCalBirthMemberTF As RiverControl.rcCheckBox
    Friend WithEvents chkCalEndMemberTF As RiverControl.rcCheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents chkCalWeatherTF As RiverControl.rcCheckBox
    Friend WithEvents Label5 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberSearchOptions
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.cboGender = New RiverControl.RiverCombo()
        Me.cboAgeRange = New RiverControl.RiverCombo()
        Me.dtpAttendDate = New RiverControl.rcDateTermSearch()
        Me.chkAttendDateTF = New RiverControl.rcCheckBox()
        Me.dtpReserveDate = New RiverControl.rcDateTermSearch()
        Me.chkReserveDateTF = New RiverControl.rcCheckBox()
        Me.dtpPayDate = New RiverControl.rcDateTermSearch()
        Me.chkPayDateTF = New RiverControl.rcCheckBox()
        Me.dtpEndDate = New RiverControl.rcDateTermSearch()
        Me.chkEndDateTF = New RiverControl.rcCheckBox()
        Me.dtpRegDate = New RiverControl.rcDateTermSearch()
        Me.chkRegDateTF = New RiverControl.rcCheckBox()
        Me.lblAgeRange = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpCounselDate = New RiverControl.rcDateTermSearch()
        Me.chkCounselDateTF = New RiverControl.rcCheckBox()
        Me.cboAdverChannel = New RiverControl.RiverCombo()
        Me.cboRegReason = New RiverControl.RiverCombo()
        Me.lblRegReason = New System.Windows.Forms.Label()
        Me.lblAdverChannel = New System.Windows.Forms.Label()
        Me.dtpBirthDate = New RiverControl.rcDateTermSearch()
        Me.chkBirthDateTF = New RiverControl.rcCheckBox()
        Me.dtpEventDate = New RiverControl.rcDateTermSearch()
        Me.chkEventDateTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 440)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 440)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpEventDate)
        Me.pnlMain.Controls.Add(Me.chkEventDateTF)
        Me.pnlMain.Controls.Add(Me.dtpBirthDate)
        Me.pnlMain.Controls.Add(Me.chkBirthDateTF)
        Me.pnlMain.Controls.Add(Me.lblAdverChannel)
        Me.pnlMain.Controls.Add(Me.lblRegReason)
        Me.pnlMain.Controls.Add(Me.cboAdverChannel)
        Me.pnlMain.Controls.Add(Me.cboRegReason)
        Me.pnlMain.Controls.Add(Me.dtpCounselDate)
        Me.pnlMain.Controls.Add(Me.chkCounselDateTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.lblAgeRange)
        Me.pnlMain.Controls.Add(Me.dtpAttendDate)
        Me.pnlMain.Controls.Add(Me.chkAttendDateTF)
        Me.pnlMain.Controls.Add(Me.dtpReserveDate)
        Me.pnlMain.Controls.Add(Me.chkReserveDateTF)
        Me.pnlMain.Controls.Add(Me.dtpPayDate)
        Me.pnlMain.Controls.Add(Me.chkPayDateTF)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.chkEndDateTF)
        Me.pnlMain.Controls.Add(Me.dtpRegDate)
        Me.pnlMain.Controls.Add(Me.chkRegDateTF)
        Me.pnlMain.Controls.Add(Me.cboGender)
        Me.pnlMain.Controls.Add(Me.cboAgeRange)
        Me.pnlMain.Size = New System.Drawing.Size(456, 424)
        '
        'cboGender
        '
        Me.cboGender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGender.fnSetDefaultTextColor = True
        Me.cboGender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboGender.ItemHeight = 19
        Me.cboGender.Location = New System.Drawing.Point(120, 72)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Size = New System.Drawing.Size(192, 25)
        Me.cboGender.TabIndex = 7
        '
        'cboAgeRange
        '
        Me.cboAgeRange.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAgeRange.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgeRange.fnSetDefaultTextColor = True
        Me.cboAgeRange.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAgeRange.ItemHeight = 19
        Me.cboAgeRange.Location = New System.Drawing.Point(120, 40)
        Me.cboAgeRange.Name = "cboAgeRange"
        Me.cboAgeRange.Size = New System.Drawing.Size(192, 25)
        Me.cboAgeRange.TabIndex = 6
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.BackColor = System.Drawing.Color.White
        Me.dtpAttendDate.Enabled = False
        Me.dtpAttendDate.fnSetFastDateView = False
        Me.dtpAttendDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpAttendDate.Location = New System.Drawing.Point(120, 329)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpAttendDate.TabIndex = 30
        '
        'chkAttendDateTF
        '
        Me.chkAttendDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAttendDateTF.Checked = False
        Me.chkAttendDateTF.EventEnabled = True
        Me.chkAttendDateTF.fnGetText = "출입"
        Me.chkAttendDateTF.Location = New System.Drawing.Point(8, 329)
        Me.chkAttendDateTF.Name = "chkAttendDateTF"
        Me.chkAttendDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkAttendDateTF.TabIndex = 29
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.BackColor = System.Drawing.Color.White
        Me.dtpReserveDate.Enabled = False
        Me.dtpReserveDate.fnSetFastDateView = False
        Me.dtpReserveDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpReserveDate.Location = New System.Drawing.Point(120, 264)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpReserveDate.TabIndex = 28
        '
        'chkReserveDateTF
        '
        Me.chkReserveDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkReserveDateTF.Checked = False
        Me.chkReserveDateTF.EventEnabled = True
        Me.chkReserveDateTF.fnGetText = "예약"
        Me.chkReserveDateTF.Location = New System.Drawing.Point(8, 265)
        Me.chkReserveDateTF.Name = "chkReserveDateTF"
        Me.chkReserveDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkReserveDateTF.TabIndex = 27
        '
        'dtpPayDate
        '
        Me.dtpPayDate.BackColor = System.Drawing.Color.White
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.fnSetFastDateView = False
        Me.dtpPayDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpPayDate.Location = New System.Drawing.Point(120, 232)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpPayDate.TabIndex = 26
        '
        'chkPayDateTF
        '
        Me.chkPayDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPayDateTF.Checked = False
        Me.chkPayDateTF.EventEnabled = True
        Me.chkPayDateTF.fnGetText = "판매"
        Me.chkPayDateTF.Location = New System.Drawing.Point(8, 233)
        Me.chkPayDateTF.Name = "chkPayDateTF"
        Me.chkPayDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkPayDateTF.TabIndex = 25
        '
        'dtpEndDate
        '
        Me.dtpEndDate.BackColor = System.Drawing.Color.White
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.fnSetFastDateView = False
        Me.dtpEndDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpEndDate.Location = New System.Drawing.Point(120, 200)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpEndDate.TabIndex = 24
        '
        'chkEndDateTF
        '
        Me.chkEndDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEndDateTF.Checked = False
        Me.chkEndDateTF.EventEnabled = True
        Me.chkEndDateTF.fnGetText = "만기"
        Me.chkEndDateTF.Location = New System.Drawing.Point(8, 201)
        Me.chkEndDateTF.Name = "chkEndDateTF"
        Me.chkEndDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkEndDateTF.TabIndex = 23
        '
        'dtpRegDate
        '
        Me.dtpRegDate.BackColor = System.Drawing.Color.White
        Me.dtpRegDate.Enabled = False
        Me.dtpRegDate.fnSetFastDateView = False
        Me.dtpRegDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpRegDate.Location = New System.Drawing.Point(120, 168)
        Me.dtpRegDate.Name = "dtpRegDate"
        Me.dtpRegDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpRegDate.TabIndex = 22
        '
        'chkRegDateTF
        '
        Me.chkRegDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkRegDateTF.Checked = False
        Me.chkRegDateTF.EventEnabled = True
        Me.chkRegDateTF.fnGetText = "등록"
        Me.chkRegDateTF.Location = New System.Drawing.Point(8, 169)
        Me.chkRegDateTF.Name = "chkRegDateTF"
        Me.chkRegDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkRegDateTF.TabIndex = 21
        '
        'lblAgeRange
        '
        Me.lblAgeRange.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAgeRange.ForeColor = System.Drawing.Color.DimGray
        Me.lblAgeRange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgeRange.Location = New System.Drawing.Point(8, 40)
        Me.lblAgeRange.Name = "lblAgeRange"
        Me.lblAgeRange.Size = New System.Drawing.Size(104, 24)
        Me.lblAgeRange.TabIndex = 32
        Me.lblAgeRange.Text = "연령"
        Me.lblAgeRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(304, 23)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "상세 검색"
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
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "성별"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpCounselDate
        '
        Me.dtpCounselDate.BackColor = System.Drawing.Color.White
        Me.dtpCounselDate.Enabled = False
        Me.dtpCounselDate.fnSetFastDateView = False
        Me.dtpCounselDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpCounselDate.Location = New System.Drawing.Point(120, 296)
        Me.dtpCounselDate.Name = "dtpCounselDate"
        Me.dtpCounselDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpCounselDate.TabIndex = 36
        '
        'chkCounselDateTF
        '
        Me.chkCounselDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkCounselDateTF.Checked = False
        Me.chkCounselDateTF.EventEnabled = True
        Me.chkCounselDateTF.fnGetText = "상담"
        Me.chkCounselDateTF.Location = New System.Drawing.Point(8, 297)
        Me.chkCounselDateTF.Name = "chkCounselDateTF"
        Me.chkCounselDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkCounselDateTF.TabIndex = 35
        '
        'cboAdverChannel
        '
        Me.cboAdverChannel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAdverChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAdverChannel.fnSetDefaultTextColor = True
        Me.cboAdverChannel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAdverChannel.ItemHeight = 19
        Me.cboAdverChannel.Location = New System.Drawing.Point(120, 136)
        Me.cboAdverChannel.Name = "cboAdverChannel"
        Me.cboAdverChannel.Size = New System.Drawing.Size(192, 25)
        Me.cboAdverChannel.TabIndex = 38
        '
        'cboRegReason
        '
        Me.cboRegReason.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRegReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRegReason.fnSetDefaultTextColor = True
        Me.cboRegReason.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRegReason.ItemHeight = 19
        Me.cboRegReason.Location = New System.Drawing.Point(120, 104)
        Me.cboRegReason.Name = "cboRegReason"
        Me.cboRegReason.Size = New System.Drawing.Size(192, 25)
        Me.cboRegReason.TabIndex = 37
        '
        'lblRegReason
        '
        Me.lblRegReason.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegReason.ForeColor = System.Drawing.Color.DimGray
        Me.lblRegReason.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRegReason.Location = New System.Drawing.Point(8, 104)
        Me.lblRegReason.Name = "lblRegReason"
        Me.lblRegReason.Size = New System.Drawing.Size(104, 24)
        Me.lblRegReason.TabIndex = 39
        Me.lblRegReason.Text = "등록 목적"
        Me.lblRegReason.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAdverChannel
        '
        Me.lblAdverChannel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdverChannel.ForeColor = System.Drawing.Color.DimGray
        Me.lblAdverChannel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdverChannel.Location = New System.Drawing.Point(8, 136)
        Me.lblAdverChannel.Name = "lblAdverChannel"
        Me.lblAdverChannel.Size = New System.Drawing.Size(104, 24)
        Me.lblAdverChannel.TabIndex = 40
        Me.lblAdverChannel.Text = "유입 경로"
        Me.lblAdverChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpBirthDate
        '
        Me.dtpBirthDate.BackColor = System.Drawing.Color.White
        Me.dtpBirthDate.Enabled = False
        Me.dtpBirthDate.fnSetFastDateView = False
        Me.dtpBirthDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpBirthDate.Location = New System.Drawing.Point(120, 360)
        Me.dtpBirthDate.Name = "dtpBirthDate"
        Me.dtpBirthDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpBirthDate.TabIndex = 42
        '
        'chkBirthDateTF
        '
        Me.chkBirthDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkBirthDateTF.Checked = False
        Me.chkBirthDateTF.EventEnabled = True
        Me.chkBirthDateTF.fnGetText = "생일"
        Me.chkBirthDateTF.Location = New System.Drawing.Point(8, 360)
        Me.chkBirthDateTF.Name = "chkBirthDateTF"
        Me.chkBirthDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkBirthDateTF.TabIndex = 41
        '
        'dtpEventDate
        '
        Me.dtpEventDate.BackColor = System.Drawing.Color.White
        Me.dtpEventDate.Enabled = False
        Me.dtpEventDate.fnSetFastDateView = True
        Me.dtpEventDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Month
        Me.dtpEventDate.Location = New System.Drawing.Point(120, 392)
        Me.dtpEventDate.Name = "dtpEventDate"
        Me.dtpEventDate.Size = New System.Drawing.Size(200, 25)
        Me.dtpEventDate.TabIndex = 44
        '
        'chkEventDateTF
        '
        Me.chkEventDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEventDateTF.Checked = False
        Me.chkEventDateTF.EventEnabled = True
        Me.chkEventDateTF.fnGetText = "결혼"
        Me.chkEventDateTF.Location = New System.Drawing.Point(8, 392)
        Me.chkEventDateTF.Name = "chkEventDateTF"
        Me.chkEventDateTF.Size = New System.Drawing.Size(104, 23)
        Me.chkEventDateTF.TabIndex = 43
        '
        'frmMemberSearchOptions
        '
        Me.ClientSize = New System.Drawing.Size(472, 480)
        Me.Name = "frmMemberSearchOptions"
        Me.Text = "상세 검색"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboGender As RiverControl.RiverCombo
    Friend WithEvents cboAgeRange As RiverControl.RiverCombo
    Friend WithEvents dtpAttendDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkAttendDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpReserveDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkReserveDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpPayDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkPayDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpEndDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkEndDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpRegDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkRegDateTF As RiverControl.rcCheckBox
    Friend WithEvents lblAgeRange As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dtpCounselDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkCounselDateTF As RiverControl.rcCheckBox
    Friend WithEvents lblAdverChannel As System.Windows.Forms.Label
    Friend WithEvents lblRegReason As System.Windows.Forms.Label
    Friend WithEvents cboAdverChannel As RiverControl.RiverCombo
    Friend WithEvents cboRegReason As RiverControl.RiverCombo
    Friend WithEvents dtpEventDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkEventDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpBirthDate As RiverControl.rcDateTermSearch
    Friend WithEvents chkBirthDateTF As RiverControl.rcCheckBox
End Class

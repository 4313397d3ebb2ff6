<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHolidayAdd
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtHoliName = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.rsHoliDiv = New RiverControl.rcSwitch()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dtpHoliDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpHoliEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkHoliNotifyTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 216)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 216)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkHoliNotifyTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpHoliEndDate)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.dtpHoliDate)
        Me.pnlMain.Controls.Add(Me.rsHoliDiv)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.txtHoliName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 200)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "휴뮤일 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHoliName
        '
        Me.txtHoliName.BackColor = System.Drawing.Color.White
        Me.txtHoliName.ForeColor = System.Drawing.Color.Black
        Me.txtHoliName.Location = New System.Drawing.Point(96, 40)
        Me.txtHoliName.MaxLength = 40
        Me.txtHoliName.Name = "txtHoliName"
        Me.txtHoliName.SetBackColor = System.Drawing.Color.White
        Me.txtHoliName.SetBackColorChange = True
        Me.txtHoliName.SetEnterToTabTF = False
        Me.txtHoliName.SetForeColor = System.Drawing.Color.Black
        Me.txtHoliName.SetInputAutoComma = False
        Me.txtHoliName.SetInputDecimalPoint = False
        Me.txtHoliName.SetInputMinus = False
        Me.txtHoliName.SetInputNumber = False
        Me.txtHoliName.SetInputPlus = False
        Me.txtHoliName.Size = New System.Drawing.Size(136, 25)
        Me.txtHoliName.TabIndex = 2
        Me.txtHoliName.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(80, 24)
        Me.lblMemberName.TabIndex = 1
        Me.lblMemberName.Text = "휴무일명"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsHoliDiv
        '
        Me.rsHoliDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsHoliDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsHoliDiv.Checked = True
        Me.rsHoliDiv.fn3rdStatus = False
        Me.rsHoliDiv.fnChecked = True
        Me.rsHoliDiv.fnSelected = 0
        Me.rsHoliDiv.fnSet3rdText = "Center"
        Me.rsHoliDiv.fnSet3rdValue = "1"
        Me.rsHoliDiv.fnSetOffText = "기간"
        Me.rsHoliDiv.fnSetOffValue = "2"
        Me.rsHoliDiv.fnSetOnText = "당일"
        Me.rsHoliDiv.fnSetOnValue = "0"
        Me.rsHoliDiv.Location = New System.Drawing.Point(96, 72)
        Me.rsHoliDiv.Name = "rsHoliDiv"
        Me.rsHoliDiv.Selected = 0
        Me.rsHoliDiv.Size = New System.Drawing.Size(136, 24)
        Me.rsHoliDiv.TabIndex = 4
        Me.rsHoliDiv.TabStop = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 24)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "등록 구분"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 24)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "휴무일"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpHoliDate
        '
        Me.dtpHoliDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpHoliDate.Location = New System.Drawing.Point(96, 104)
        Me.dtpHoliDate.Name = "dtpHoliDate"
        Me.dtpHoliDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpHoliDate.TabIndex = 6
        '
        'dtpHoliEndDate
        '
        Me.dtpHoliEndDate.Enabled = False
        Me.dtpHoliEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpHoliEndDate.Location = New System.Drawing.Point(256, 104)
        Me.dtpHoliEndDate.Name = "dtpHoliEndDate"
        Me.dtpHoliEndDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpHoliEndDate.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(232, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "휴무알림"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkHoliNotifyTF
        '
        Me.chkHoliNotifyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkHoliNotifyTF.Checked = True
        Me.chkHoliNotifyTF.EventEnabled = True
        Me.chkHoliNotifyTF.fnGetText = "고객 알림 메시지 전송"
        Me.chkHoliNotifyTF.Location = New System.Drawing.Point(96, 136)
        Me.chkHoliNotifyTF.Name = "chkHoliNotifyTF"
        Me.chkHoliNotifyTF.Size = New System.Drawing.Size(216, 24)
        Me.chkHoliNotifyTF.TabIndex = 10
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "자동 문자 설정에서 휴무일 알림을 사용하여야 전송됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(96, 168)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(472, 24)
        Me.RcCommentLabel1.TabIndex = 11
        '
        'frmHolidayAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 256)
        Me.Name = "frmHolidayAdd"
        Me.Text = "휴무일 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtHoliName As RiverControl.RiverTextBox
    Friend WithEvents lblMemberName As Label
    Friend WithEvents rsHoliDiv As RiverControl.rcSwitch
    Friend WithEvents Label28 As Label
    Friend WithEvents dtpHoliEndDate As DateTimePicker
    Friend WithEvents Label29 As Label
    Friend WithEvents dtpHoliDate As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents chkHoliNotifyTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

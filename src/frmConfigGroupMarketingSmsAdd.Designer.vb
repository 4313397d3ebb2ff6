Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigGroupMarketingSmsAdd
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtRealTimeSmsType = New RiverControl.rcCommentLabel()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboSendTime = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSmsMessage = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGroupDday = New System.Windows.Forms.NumericUpDown()
        Me.lblGroupDday = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkSendType = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupDday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 496)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 496)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkSendType)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.lblGroupDday)
        Me.pnlMain.Controls.Add(Me.txtGroupDday)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkAdverTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtRealTimeSmsType)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboSendTime)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(560, 480)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(544, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "마케팅 문자 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(8, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(544, 40)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "마케팅 문자는 회원의 그룹이 등록 또는 변경된 날로 설정된 날짜가 되면 자동으로 영업용 문자가 " & _
    "발송되는 기능입니다."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRealTimeSmsType
        '
        Me.txtRealTimeSmsType.BackColor = System.Drawing.Color.Transparent
        Me.txtRealTimeSmsType.fnSetText = "해당 이벤트 발생시 즉시 전송됩니다."
        Me.txtRealTimeSmsType.Location = New System.Drawing.Point(120, 352)
        Me.txtRealTimeSmsType.Name = "txtRealTimeSmsType"
        Me.txtRealTimeSmsType.Size = New System.Drawing.Size(432, 24)
        Me.txtRealTimeSmsType.TabIndex = 16
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 80)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(56, 24)
        Me.chkUseTF.TabIndex = 3
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 288)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(184, 25)
        Me.cboSender.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 288)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "발신 번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSendTime
        '
        Me.cboSendTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSendTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSendTime.fnSetDefaultTextColor = True
        Me.cboSendTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSendTime.ItemHeight = 19
        Me.cboSendTime.Location = New System.Drawing.Point(120, 320)
        Me.cboSendTime.Name = "cboSendTime"
        Me.cboSendTime.Size = New System.Drawing.Size(184, 25)
        Me.cboSendTime.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "발송 시간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.Font = New System.Drawing.Font("맑은 고딕", 12.0!)
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 176)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.Size = New System.Drawing.Size(432, 104)
        Me.txtSmsMessage.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "사용"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "발송 내용"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "광고성 문구가 포함될 경우 반드시 체크하여 주시기 바랍니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 416)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel1.TabIndex = 19
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = True
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고 메시지 전송"
        Me.chkAdverTF.Location = New System.Drawing.Point(120, 384)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(288, 24)
        Me.chkAdverTF.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "광고 전송"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "발송 일자"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGroupDday
        '
        Me.txtGroupDday.Location = New System.Drawing.Point(168, 144)
        Me.txtGroupDday.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.txtGroupDday.Name = "txtGroupDday"
        Me.txtGroupDday.Size = New System.Drawing.Size(72, 25)
        Me.txtGroupDday.TabIndex = 8
        Me.txtGroupDday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGroupDday
        '
        Me.lblGroupDday.BackColor = System.Drawing.Color.Transparent
        Me.lblGroupDday.ForeColor = System.Drawing.Color.DimGray
        Me.lblGroupDday.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGroupDday.Location = New System.Drawing.Point(120, 144)
        Me.lblGroupDday.Name = "lblGroupDday"
        Me.lblGroupDday.Size = New System.Drawing.Size(48, 24)
        Me.lblGroupDday.TabIndex = 7
        Me.lblGroupDday.Text = "매월 "
        Me.lblGroupDday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(240, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "일 발송"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "무료수신거부 번호가 자동으로 추가됩니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 448)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel2.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "발송 유형"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSendType
        '
        Me.chkSendType.BackColor = System.Drawing.Color.Transparent
        Me.chkSendType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkSendType.Checked = True
        Me.chkSendType.fnChecked = True
        Me.chkSendType.fnSetOffText = "D데이 발송"
        Me.chkSendType.fnSetOnText = "매월 발송"
        Me.chkSendType.Location = New System.Drawing.Point(120, 112)
        Me.chkSendType.Name = "chkSendType"
        Me.chkSendType.Size = New System.Drawing.Size(208, 24)
        Me.chkSendType.TabIndex = 5
        '
        'frmConfigGroupMarketingSmsAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 536)
        Me.Name = "frmConfigGroupMarketingSmsAdd"
        Me.Text = "마케팅 문자 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupDday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents Label24 As Windows.Forms.Label
    Friend WithEvents RcCommentLabel1 As rcCommentLabel
    Friend WithEvents chkAdverTF As rcCheckBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents txtRealTimeSmsType As rcCommentLabel
    Friend WithEvents chkUseTF As rcCheckBox
    Friend WithEvents cboSender As RiverCombo
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents cboSendTime As RiverCombo
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents txtSmsMessage As Windows.Forms.TextBox
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents txtGroupDday As Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents lblGroupDday As Windows.Forms.Label
    Friend WithEvents RcCommentLabel2 As rcCommentLabel
    Friend WithEvents chkSendType As rcSwitch
    Friend WithEvents Label4 As Windows.Forms.Label
End Class

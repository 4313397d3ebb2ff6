<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberPrivacyAll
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkPrivacyPeriodTF = New RiverControl.rcCheckBox()
        Me.txtPrivacyPeriod = New RiverControl.RiverTextBox()
        Me.chkPrivacyPurposeTF = New RiverControl.rcCheckBox()
        Me.chkAgreeDateTF = New RiverControl.rcCheckBox()
        Me.dtpAgreeDate = New System.Windows.Forms.DateTimePicker()
        Me.txtPrivacyPurpose = New RiverControl.RiverTextBox()
        Me.chkPrivacyItemTF = New RiverControl.rcCheckBox()
        Me.txtPrivacyItem = New RiverControl.RiverTextBox()
        Me.chkMarketingFaxTF = New RiverControl.rcCheckBox()
        Me.rsMarketingFaxTF = New RiverControl.rcSwitch()
        Me.chkAgreeSourceDetailTF = New RiverControl.rcCheckBox()
        Me.txtAgreeSourceDetail = New RiverControl.RiverTextBox()
        Me.chkAgreeSourceTF = New RiverControl.rcCheckBox()
        Me.txtAgreeSource = New RiverControl.RiverTextBox()
        Me.rsAgreeStatusTF = New RiverControl.rcSwitch()
        Me.chkAgreeStatusTF = New RiverControl.rcCheckBox()
        Me.chkMarketingEmailTF = New RiverControl.rcCheckBox()
        Me.rsMarketingEmailTF = New RiverControl.rcSwitch()
        Me.chkMarketingPushTF = New RiverControl.rcCheckBox()
        Me.rsMarketingPushTF = New RiverControl.rcSwitch()
        Me.rsPushTF = New RiverControl.rcSwitch()
        Me.chkPushTF = New RiverControl.rcCheckBox()
        Me.chkMarketingTF = New RiverControl.rcCheckBox()
        Me.rsMarketingTF = New RiverControl.rcSwitch()
        Me.rsEmailTF = New RiverControl.rcSwitch()
        Me.chkEmailTF = New RiverControl.rcCheckBox()
        Me.rsSmsTF = New RiverControl.rcSwitch()
        Me.chkSmsTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(584, 304)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(472, 304)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkPrivacyPeriodTF)
        Me.pnlMain.Controls.Add(Me.txtPrivacyPeriod)
        Me.pnlMain.Controls.Add(Me.chkPrivacyPurposeTF)
        Me.pnlMain.Controls.Add(Me.chkAgreeDateTF)
        Me.pnlMain.Controls.Add(Me.dtpAgreeDate)
        Me.pnlMain.Controls.Add(Me.txtPrivacyPurpose)
        Me.pnlMain.Controls.Add(Me.chkPrivacyItemTF)
        Me.pnlMain.Controls.Add(Me.txtPrivacyItem)
        Me.pnlMain.Controls.Add(Me.chkMarketingFaxTF)
        Me.pnlMain.Controls.Add(Me.rsMarketingFaxTF)
        Me.pnlMain.Controls.Add(Me.chkAgreeSourceDetailTF)
        Me.pnlMain.Controls.Add(Me.txtAgreeSourceDetail)
        Me.pnlMain.Controls.Add(Me.chkAgreeSourceTF)
        Me.pnlMain.Controls.Add(Me.txtAgreeSource)
        Me.pnlMain.Controls.Add(Me.rsAgreeStatusTF)
        Me.pnlMain.Controls.Add(Me.chkAgreeStatusTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingEmailTF)
        Me.pnlMain.Controls.Add(Me.rsMarketingEmailTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingPushTF)
        Me.pnlMain.Controls.Add(Me.rsMarketingPushTF)
        Me.pnlMain.Controls.Add(Me.rsPushTF)
        Me.pnlMain.Controls.Add(Me.chkPushTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingTF)
        Me.pnlMain.Controls.Add(Me.rsMarketingTF)
        Me.pnlMain.Controls.Add(Me.rsEmailTF)
        Me.pnlMain.Controls.Add(Me.chkEmailTF)
        Me.pnlMain.Controls.Add(Me.rsSmsTF)
        Me.pnlMain.Controls.Add(Me.chkSmsTF)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(680, 288)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(664, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "수정을 원하는 항목을 체크한 후 수정할 데이터를 입력하여 주세요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(664, 23)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "동의 상태 일괄 수정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrivacyPeriodTF
        '
        Me.chkPrivacyPeriodTF.AutoSize = True
        Me.chkPrivacyPeriodTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPrivacyPeriodTF.Checked = False
        Me.chkPrivacyPeriodTF.EventEnabled = True
        Me.chkPrivacyPeriodTF.fnGetText = "보유기간"
        Me.chkPrivacyPeriodTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkPrivacyPeriodTF.Location = New System.Drawing.Point(8, 256)
        Me.chkPrivacyPeriodTF.Name = "chkPrivacyPeriodTF"
        Me.chkPrivacyPeriodTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPrivacyPeriodTF.TabIndex = 105
        '
        'txtPrivacyPeriod
        '
        Me.txtPrivacyPeriod.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.Enabled = False
        Me.txtPrivacyPeriod.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.Location = New System.Drawing.Point(120, 256)
        Me.txtPrivacyPeriod.MaxLength = 40
        Me.txtPrivacyPeriod.Name = "txtPrivacyPeriod"
        Me.txtPrivacyPeriod.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.SetBackColorChange = True
        Me.txtPrivacyPeriod.SetEnterToTabTF = False
        Me.txtPrivacyPeriod.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.SetInputAutoComma = False
        Me.txtPrivacyPeriod.SetInputDecimalPoint = False
        Me.txtPrivacyPeriod.SetInputMinus = False
        Me.txtPrivacyPeriod.SetInputNumber = False
        Me.txtPrivacyPeriod.SetInputPlus = False
        Me.txtPrivacyPeriod.Size = New System.Drawing.Size(176, 25)
        Me.txtPrivacyPeriod.TabIndex = 106
        Me.txtPrivacyPeriod.TextDefault = ""
        '
        'chkPrivacyPurposeTF
        '
        Me.chkPrivacyPurposeTF.AutoSize = True
        Me.chkPrivacyPurposeTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPrivacyPurposeTF.Checked = False
        Me.chkPrivacyPurposeTF.EventEnabled = True
        Me.chkPrivacyPurposeTF.fnGetText = "수집목적"
        Me.chkPrivacyPurposeTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkPrivacyPurposeTF.Location = New System.Drawing.Point(8, 224)
        Me.chkPrivacyPurposeTF.Name = "chkPrivacyPurposeTF"
        Me.chkPrivacyPurposeTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPrivacyPurposeTF.TabIndex = 103
        '
        'chkAgreeDateTF
        '
        Me.chkAgreeDateTF.AutoSize = True
        Me.chkAgreeDateTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgreeDateTF.Checked = False
        Me.chkAgreeDateTF.EventEnabled = True
        Me.chkAgreeDateTF.fnGetText = "동의일자"
        Me.chkAgreeDateTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgreeDateTF.Location = New System.Drawing.Point(8, 160)
        Me.chkAgreeDateTF.Name = "chkAgreeDateTF"
        Me.chkAgreeDateTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAgreeDateTF.TabIndex = 97
        '
        'dtpAgreeDate
        '
        Me.dtpAgreeDate.Enabled = False
        Me.dtpAgreeDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpAgreeDate.Location = New System.Drawing.Point(120, 160)
        Me.dtpAgreeDate.Name = "dtpAgreeDate"
        Me.dtpAgreeDate.Size = New System.Drawing.Size(176, 25)
        Me.dtpAgreeDate.TabIndex = 98
        '
        'txtPrivacyPurpose
        '
        Me.txtPrivacyPurpose.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.Enabled = False
        Me.txtPrivacyPurpose.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.Location = New System.Drawing.Point(120, 224)
        Me.txtPrivacyPurpose.MaxLength = 40
        Me.txtPrivacyPurpose.Name = "txtPrivacyPurpose"
        Me.txtPrivacyPurpose.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.SetBackColorChange = True
        Me.txtPrivacyPurpose.SetEnterToTabTF = False
        Me.txtPrivacyPurpose.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.SetInputAutoComma = False
        Me.txtPrivacyPurpose.SetInputDecimalPoint = False
        Me.txtPrivacyPurpose.SetInputMinus = False
        Me.txtPrivacyPurpose.SetInputNumber = False
        Me.txtPrivacyPurpose.SetInputPlus = False
        Me.txtPrivacyPurpose.Size = New System.Drawing.Size(176, 25)
        Me.txtPrivacyPurpose.TabIndex = 104
        Me.txtPrivacyPurpose.TextDefault = ""
        '
        'chkPrivacyItemTF
        '
        Me.chkPrivacyItemTF.AutoSize = True
        Me.chkPrivacyItemTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPrivacyItemTF.Checked = False
        Me.chkPrivacyItemTF.EventEnabled = True
        Me.chkPrivacyItemTF.fnGetText = "수집항목"
        Me.chkPrivacyItemTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkPrivacyItemTF.Location = New System.Drawing.Point(8, 192)
        Me.chkPrivacyItemTF.Name = "chkPrivacyItemTF"
        Me.chkPrivacyItemTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPrivacyItemTF.TabIndex = 101
        '
        'txtPrivacyItem
        '
        Me.txtPrivacyItem.BackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.Enabled = False
        Me.txtPrivacyItem.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.Location = New System.Drawing.Point(120, 192)
        Me.txtPrivacyItem.MaxLength = 40
        Me.txtPrivacyItem.Name = "txtPrivacyItem"
        Me.txtPrivacyItem.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.SetBackColorChange = True
        Me.txtPrivacyItem.SetEnterToTabTF = False
        Me.txtPrivacyItem.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.SetInputAutoComma = False
        Me.txtPrivacyItem.SetInputDecimalPoint = False
        Me.txtPrivacyItem.SetInputMinus = False
        Me.txtPrivacyItem.SetInputNumber = False
        Me.txtPrivacyItem.SetInputPlus = False
        Me.txtPrivacyItem.Size = New System.Drawing.Size(176, 25)
        Me.txtPrivacyItem.TabIndex = 102
        Me.txtPrivacyItem.TextDefault = ""
        '
        'chkMarketingFaxTF
        '
        Me.chkMarketingFaxTF.AutoSize = True
        Me.chkMarketingFaxTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkMarketingFaxTF.Checked = False
        Me.chkMarketingFaxTF.EventEnabled = True
        Me.chkMarketingFaxTF.fnGetText = "광고 팩스"
        Me.chkMarketingFaxTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkMarketingFaxTF.Location = New System.Drawing.Point(384, 256)
        Me.chkMarketingFaxTF.Name = "chkMarketingFaxTF"
        Me.chkMarketingFaxTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMarketingFaxTF.TabIndex = 99
        '
        'rsMarketingFaxTF
        '
        Me.rsMarketingFaxTF.BackColor = System.Drawing.Color.Transparent
        Me.rsMarketingFaxTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsMarketingFaxTF.Checked = True
        Me.rsMarketingFaxTF.fn3rdStatus = False
        Me.rsMarketingFaxTF.fnChecked = True
        Me.rsMarketingFaxTF.fnSelected = 0
        Me.rsMarketingFaxTF.fnSet3rdText = "Center"
        Me.rsMarketingFaxTF.fnSet3rdValue = "1"
        Me.rsMarketingFaxTF.fnSetOffText = "거부"
        Me.rsMarketingFaxTF.fnSetOffValue = "2"
        Me.rsMarketingFaxTF.fnSetOnText = "동의"
        Me.rsMarketingFaxTF.fnSetOnValue = "0"
        Me.rsMarketingFaxTF.Location = New System.Drawing.Point(496, 256)
        Me.rsMarketingFaxTF.Name = "rsMarketingFaxTF"
        Me.rsMarketingFaxTF.Selected = 0
        Me.rsMarketingFaxTF.Size = New System.Drawing.Size(176, 24)
        Me.rsMarketingFaxTF.TabIndex = 100
        '
        'chkAgreeSourceDetailTF
        '
        Me.chkAgreeSourceDetailTF.AutoSize = True
        Me.chkAgreeSourceDetailTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgreeSourceDetailTF.Checked = False
        Me.chkAgreeSourceDetailTF.EventEnabled = True
        Me.chkAgreeSourceDetailTF.fnGetText = "동의방법"
        Me.chkAgreeSourceDetailTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgreeSourceDetailTF.Location = New System.Drawing.Point(8, 128)
        Me.chkAgreeSourceDetailTF.Name = "chkAgreeSourceDetailTF"
        Me.chkAgreeSourceDetailTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAgreeSourceDetailTF.TabIndex = 95
        '
        'txtAgreeSourceDetail
        '
        Me.txtAgreeSourceDetail.BackColor = System.Drawing.Color.White
        Me.txtAgreeSourceDetail.Enabled = False
        Me.txtAgreeSourceDetail.ForeColor = System.Drawing.Color.Black
        Me.txtAgreeSourceDetail.Location = New System.Drawing.Point(120, 128)
        Me.txtAgreeSourceDetail.MaxLength = 40
        Me.txtAgreeSourceDetail.Name = "txtAgreeSourceDetail"
        Me.txtAgreeSourceDetail.SetBackColor = System.Drawing.Color.White
        Me.txtAgreeSourceDetail.SetBackColorChange = True
        Me.txtAgreeSourceDetail.SetEnterToTabTF = False
        Me.txtAgreeSourceDetail.SetForeColor = System.Drawing.Color.Black
        Me.txtAgreeSourceDetail.SetInputAutoComma = False
        Me.txtAgreeSourceDetail.SetInputDecimalPoint = False
        Me.txtAgreeSourceDetail.SetInputMinus = False
        Me.txtAgreeSourceDetail.SetInputNumber = False
        Me.txtAgreeSourceDetail.SetInputPlus = False
        Me.txtAgreeSourceDetail.Size = New System.Drawing.Size(176, 25)
        Me.txtAgreeSourceDetail.TabIndex = 96
        Me.txtAgreeSourceDetail.TextDefault = ""
        '
        'chkAgreeSourceTF
        '
        Me.chkAgreeSourceTF.AutoSize = True
        Me.chkAgreeSourceTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgreeSourceTF.Checked = False
        Me.chkAgreeSourceTF.EventEnabled = True
        Me.chkAgreeSourceTF.fnGetText = "동의매체"
        Me.chkAgreeSourceTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgreeSourceTF.Location = New System.Drawing.Point(8, 96)
        Me.chkAgreeSourceTF.Name = "chkAgreeSourceTF"
        Me.chkAgreeSourceTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAgreeSourceTF.TabIndex = 93
        '
        'txtAgreeSource
        '
        Me.txtAgreeSource.BackColor = System.Drawing.Color.White
        Me.txtAgreeSource.Enabled = False
        Me.txtAgreeSource.ForeColor = System.Drawing.Color.Black
        Me.txtAgreeSource.Location = New System.Drawing.Point(120, 96)
        Me.txtAgreeSource.MaxLength = 40
        Me.txtAgreeSource.Name = "txtAgreeSource"
        Me.txtAgreeSource.SetBackColor = System.Drawing.Color.White
        Me.txtAgreeSource.SetBackColorChange = True
        Me.txtAgreeSource.SetEnterToTabTF = False
        Me.txtAgreeSource.SetForeColor = System.Drawing.Color.Black
        Me.txtAgreeSource.SetInputAutoComma = False
        Me.txtAgreeSource.SetInputDecimalPoint = False
        Me.txtAgreeSource.SetInputMinus = False
        Me.txtAgreeSource.SetInputNumber = False
        Me.txtAgreeSource.SetInputPlus = False
        Me.txtAgreeSource.Size = New System.Drawing.Size(176, 25)
        Me.txtAgreeSource.TabIndex = 94
        Me.txtAgreeSource.TextDefault = ""
        '
        'rsAgreeStatusTF
        '
        Me.rsAgreeStatusTF.BackColor = System.Drawing.Color.Transparent
        Me.rsAgreeStatusTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsAgreeStatusTF.Checked = True
        Me.rsAgreeStatusTF.fn3rdStatus = True
        Me.rsAgreeStatusTF.fnChecked = True
        Me.rsAgreeStatusTF.fnSelected = 0
        Me.rsAgreeStatusTF.fnSet3rdText = "동의"
        Me.rsAgreeStatusTF.fnSet3rdValue = "1"
        Me.rsAgreeStatusTF.fnSetOffText = "철회"
        Me.rsAgreeStatusTF.fnSetOffValue = "0"
        Me.rsAgreeStatusTF.fnSetOnText = "미정"
        Me.rsAgreeStatusTF.fnSetOnValue = "-1"
        Me.rsAgreeStatusTF.Location = New System.Drawing.Point(120, 64)
        Me.rsAgreeStatusTF.Name = "rsAgreeStatusTF"
        Me.rsAgreeStatusTF.Selected = 0
        Me.rsAgreeStatusTF.Size = New System.Drawing.Size(176, 24)
        Me.rsAgreeStatusTF.TabIndex = 92
        '
        'chkAgreeStatusTF
        '
        Me.chkAgreeStatusTF.AutoSize = True
        Me.chkAgreeStatusTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAgreeStatusTF.Checked = False
        Me.chkAgreeStatusTF.EventEnabled = True
        Me.chkAgreeStatusTF.fnGetText = "동의상태"
        Me.chkAgreeStatusTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAgreeStatusTF.Location = New System.Drawing.Point(8, 64)
        Me.chkAgreeStatusTF.Name = "chkAgreeStatusTF"
        Me.chkAgreeStatusTF.Size = New System.Drawing.Size(104, 24)
        Me.chkAgreeStatusTF.TabIndex = 91
        '
        'chkMarketingEmailTF
        '
        Me.chkMarketingEmailTF.AutoSize = True
        Me.chkMarketingEmailTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkMarketingEmailTF.Checked = False
        Me.chkMarketingEmailTF.EventEnabled = True
        Me.chkMarketingEmailTF.fnGetText = "광고 이메일"
        Me.chkMarketingEmailTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkMarketingEmailTF.Location = New System.Drawing.Point(384, 224)
        Me.chkMarketingEmailTF.Name = "chkMarketingEmailTF"
        Me.chkMarketingEmailTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMarketingEmailTF.TabIndex = 89
        '
        'rsMarketingEmailTF
        '
        Me.rsMarketingEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.rsMarketingEmailTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsMarketingEmailTF.Checked = True
        Me.rsMarketingEmailTF.fn3rdStatus = False
        Me.rsMarketingEmailTF.fnChecked = True
        Me.rsMarketingEmailTF.fnSelected = 0
        Me.rsMarketingEmailTF.fnSet3rdText = "Center"
        Me.rsMarketingEmailTF.fnSet3rdValue = "1"
        Me.rsMarketingEmailTF.fnSetOffText = "거부"
        Me.rsMarketingEmailTF.fnSetOffValue = "2"
        Me.rsMarketingEmailTF.fnSetOnText = "동의"
        Me.rsMarketingEmailTF.fnSetOnValue = "0"
        Me.rsMarketingEmailTF.Location = New System.Drawing.Point(496, 224)
        Me.rsMarketingEmailTF.Name = "rsMarketingEmailTF"
        Me.rsMarketingEmailTF.Selected = 0
        Me.rsMarketingEmailTF.Size = New System.Drawing.Size(176, 24)
        Me.rsMarketingEmailTF.TabIndex = 90
        '
        'chkMarketingPushTF
        '
        Me.chkMarketingPushTF.AutoSize = True
        Me.chkMarketingPushTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkMarketingPushTF.Checked = False
        Me.chkMarketingPushTF.EventEnabled = True
        Me.chkMarketingPushTF.fnGetText = "광고 카톡"
        Me.chkMarketingPushTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkMarketingPushTF.Location = New System.Drawing.Point(384, 192)
        Me.chkMarketingPushTF.Name = "chkMarketingPushTF"
        Me.chkMarketingPushTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMarketingPushTF.TabIndex = 87
        '
        'rsMarketingPushTF
        '
        Me.rsMarketingPushTF.BackColor = System.Drawing.Color.Transparent
        Me.rsMarketingPushTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsMarketingPushTF.Checked = True
        Me.rsMarketingPushTF.fn3rdStatus = False
        Me.rsMarketingPushTF.fnChecked = True
        Me.rsMarketingPushTF.fnSelected = 0
        Me.rsMarketingPushTF.fnSet3rdText = "Center"
        Me.rsMarketingPushTF.fnSet3rdValue = "1"
        Me.rsMarketingPushTF.fnSetOffText = "거부"
        Me.rsMarketingPushTF.fnSetOffValue = "2"
        Me.rsMarketingPushTF.fnSetOnText = "동의"
        Me.rsMarketingPushTF.fnSetOnValue = "0"
        Me.rsMarketingPushTF.Location = New System.Drawing.Point(496, 192)
        Me.rsMarketingPushTF.Name = "rsMarketingPushTF"
        Me.rsMarketingPushTF.Selected = 0
        Me.rsMarketingPushTF.Size = New System.Drawing.Size(176, 24)
        Me.rsMarketingPushTF.TabIndex = 88
        '
        'rsPushTF
        '
        Me.rsPushTF.BackColor = System.Drawing.Color.Transparent
        Me.rsPushTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsPushTF.Checked = True
        Me.rsPushTF.fn3rdStatus = False
        Me.rsPushTF.fnChecked = True
        Me.rsPushTF.fnSelected = 0
        Me.rsPushTF.fnSet3rdText = "Center"
        Me.rsPushTF.fnSet3rdValue = "1"
        Me.rsPushTF.fnSetOffText = "거부"
        Me.rsPushTF.fnSetOffValue = "2"
        Me.rsPushTF.fnSetOnText = "수신"
        Me.rsPushTF.fnSetOnValue = "0"
        Me.rsPushTF.Location = New System.Drawing.Point(496, 96)
        Me.rsPushTF.Name = "rsPushTF"
        Me.rsPushTF.Selected = 0
        Me.rsPushTF.Size = New System.Drawing.Size(176, 24)
        Me.rsPushTF.TabIndex = 82
        '
        'chkPushTF
        '
        Me.chkPushTF.AutoSize = True
        Me.chkPushTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkPushTF.Checked = False
        Me.chkPushTF.EventEnabled = True
        Me.chkPushTF.fnGetText = "카톡"
        Me.chkPushTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkPushTF.Location = New System.Drawing.Point(384, 96)
        Me.chkPushTF.Name = "chkPushTF"
        Me.chkPushTF.Size = New System.Drawing.Size(104, 24)
        Me.chkPushTF.TabIndex = 81
        '
        'chkMarketingTF
        '
        Me.chkMarketingTF.AutoSize = True
        Me.chkMarketingTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkMarketingTF.Checked = False
        Me.chkMarketingTF.EventEnabled = True
        Me.chkMarketingTF.fnGetText = "광고 문자"
        Me.chkMarketingTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkMarketingTF.Location = New System.Drawing.Point(384, 160)
        Me.chkMarketingTF.Name = "chkMarketingTF"
        Me.chkMarketingTF.Size = New System.Drawing.Size(104, 24)
        Me.chkMarketingTF.TabIndex = 85
        '
        'rsMarketingTF
        '
        Me.rsMarketingTF.BackColor = System.Drawing.Color.Transparent
        Me.rsMarketingTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsMarketingTF.Checked = True
        Me.rsMarketingTF.fn3rdStatus = False
        Me.rsMarketingTF.fnChecked = True
        Me.rsMarketingTF.fnSelected = 0
        Me.rsMarketingTF.fnSet3rdText = "Center"
        Me.rsMarketingTF.fnSet3rdValue = "1"
        Me.rsMarketingTF.fnSetOffText = "거부"
        Me.rsMarketingTF.fnSetOffValue = "2"
        Me.rsMarketingTF.fnSetOnText = "동의"
        Me.rsMarketingTF.fnSetOnValue = "0"
        Me.rsMarketingTF.Location = New System.Drawing.Point(496, 160)
        Me.rsMarketingTF.Name = "rsMarketingTF"
        Me.rsMarketingTF.Selected = 0
        Me.rsMarketingTF.Size = New System.Drawing.Size(176, 24)
        Me.rsMarketingTF.TabIndex = 86
        '
        'rsEmailTF
        '
        Me.rsEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.rsEmailTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsEmailTF.Checked = True
        Me.rsEmailTF.fn3rdStatus = False
        Me.rsEmailTF.fnChecked = True
        Me.rsEmailTF.fnSelected = 0
        Me.rsEmailTF.fnSet3rdText = "Center"
        Me.rsEmailTF.fnSet3rdValue = "1"
        Me.rsEmailTF.fnSetOffText = "거부"
        Me.rsEmailTF.fnSetOffValue = "2"
        Me.rsEmailTF.fnSetOnText = "수신"
        Me.rsEmailTF.fnSetOnValue = "0"
        Me.rsEmailTF.Location = New System.Drawing.Point(496, 128)
        Me.rsEmailTF.Name = "rsEmailTF"
        Me.rsEmailTF.Selected = 0
        Me.rsEmailTF.Size = New System.Drawing.Size(176, 24)
        Me.rsEmailTF.TabIndex = 84
        '
        'chkEmailTF
        '
        Me.chkEmailTF.AutoSize = True
        Me.chkEmailTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEmailTF.Checked = False
        Me.chkEmailTF.EventEnabled = True
        Me.chkEmailTF.fnGetText = "이메일"
        Me.chkEmailTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEmailTF.Location = New System.Drawing.Point(384, 128)
        Me.chkEmailTF.Name = "chkEmailTF"
        Me.chkEmailTF.Size = New System.Drawing.Size(104, 24)
        Me.chkEmailTF.TabIndex = 83
        '
        'rsSmsTF
        '
        Me.rsSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.rsSmsTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsSmsTF.Checked = True
        Me.rsSmsTF.fn3rdStatus = False
        Me.rsSmsTF.fnChecked = True
        Me.rsSmsTF.fnSelected = 0
        Me.rsSmsTF.fnSet3rdText = "Center"
        Me.rsSmsTF.fnSet3rdValue = "1"
        Me.rsSmsTF.fnSetOffText = "거부"
        Me.rsSmsTF.fnSetOffValue = "2"
        Me.rsSmsTF.fnSetOnText = "수신"
        Me.rsSmsTF.fnSetOnValue = "0"
        Me.rsSmsTF.Location = New System.Drawing.Point(496, 64)
        Me.rsSmsTF.Name = "rsSmsTF"
        Me.rsSmsTF.Selected = 0
        Me.rsSmsTF.Size = New System.Drawing.Size(176, 24)
        Me.rsSmsTF.TabIndex = 80
        '
        'chkSmsTF
        '
        Me.chkSmsTF.AutoSize = True
        Me.chkSmsTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkSmsTF.Checked = False
        Me.chkSmsTF.EventEnabled = True
        Me.chkSmsTF.fnGetText = "문자"
        Me.chkSmsTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkSmsTF.Location = New System.Drawing.Point(384, 64)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.Size = New System.Drawing.Size(104, 24)
        Me.chkSmsTF.TabIndex = 79
        '
        'frmMemberPrivacyAll
        '
        Me.ClientSize = New System.Drawing.Size(696, 344)
        Me.Name = "frmMemberPrivacyAll"
        Me.Text = "동의 상태 일괄 수정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents chkPrivacyPeriodTF As RiverControl.rcCheckBox
    Friend WithEvents txtPrivacyPeriod As RiverControl.RiverTextBox
    Friend WithEvents chkPrivacyPurposeTF As RiverControl.rcCheckBox
    Friend WithEvents chkAgreeDateTF As RiverControl.rcCheckBox
    Friend WithEvents dtpAgreeDate As DateTimePicker
    Friend WithEvents txtPrivacyPurpose As RiverControl.RiverTextBox
    Friend WithEvents chkPrivacyItemTF As RiverControl.rcCheckBox
    Friend WithEvents txtPrivacyItem As RiverControl.RiverTextBox
    Friend WithEvents chkMarketingFaxTF As RiverControl.rcCheckBox
    Friend WithEvents rsMarketingFaxTF As RiverControl.rcSwitch
    Friend WithEvents chkAgreeSourceDetailTF As RiverControl.rcCheckBox
    Friend WithEvents txtAgreeSourceDetail As RiverControl.RiverTextBox
    Friend WithEvents chkAgreeSourceTF As RiverControl.rcCheckBox
    Friend WithEvents txtAgreeSource As RiverControl.RiverTextBox
    Friend WithEvents rsAgreeStatusTF As RiverControl.rcSwitch
    Friend WithEvents chkAgreeStatusTF As RiverControl.rcCheckBox
    Friend WithEvents chkMarketingEmailTF As RiverControl.rcCheckBox
    Friend WithEvents rsMarketingEmailTF As RiverControl.rcSwitch
    Friend WithEvents chkMarketingPushTF As RiverControl.rcCheckBox
    Friend WithEvents rsMarketingPushTF As RiverControl.rcSwitch
    Friend WithEvents rsPushTF As RiverControl.rcSwitch
    Friend WithEvents chkPushTF As RiverControl.rcCheckBox
    Friend WithEvents chkMarketingTF As RiverControl.rcCheckBox
    Friend WithEvents rsMarketingTF As RiverControl.rcSwitch
    Friend WithEvents rsEmailTF As RiverControl.rcSwitch
    Friend WithEvents chkEmailTF As RiverControl.rcCheckBox
    Friend WithEvents rsSmsTF As RiverControl.rcSwitch
    Friend WithEvents chkSmsTF As RiverControl.rcCheckBox
End Class

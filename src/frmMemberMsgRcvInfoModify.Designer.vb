Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberMsgRcvInfoModify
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberMsgRcvInfoModify))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkSmsTF = New RiverControl.rcCheckBox()
        Me.chkPushTF = New RiverControl.rcCheckBox()
        Me.chkEmailTF = New RiverControl.rcCheckBox()
        Me.chkMarketingTF = New RiverControl.rcCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkMarketingPushTF = New RiverControl.rcCheckBox()
        Me.chkMarketingEmailTF = New RiverControl.rcCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSmsDate = New System.Windows.Forms.Label()
        Me.txtPushDate = New System.Windows.Forms.Label()
        Me.txtEmailDate = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtMarketingEmailDate = New System.Windows.Forms.Label()
        Me.txtMarketingPushDate = New System.Windows.Forms.Label()
        Me.txtMarketingDate = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtMarketingFaxDate = New System.Windows.Forms.Label()
        Me.chkMarketingFaxTF = New RiverControl.rcCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAgreeSourceDetail = New RiverControl.RiverTextBox()
        Me.pnlSign = New RiverControl.RiverPanel()
        Me.pnlSignImage = New System.Windows.Forms.Panel()
        Me.lblWatermark = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtAgreeSource = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPrivacyPeriod = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPrivacyPurpose = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPrivacyItem = New RiverControl.RiverTextBox()
        Me.rsAgreeStatus = New RiverControl.rcSwitch()
        Me.dtpAgreeDate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnMsgRcvReq = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSign.SuspendLayout()
        Me.pnlSignImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(408, 656)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(296, 656)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnMsgRcvReq)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.dtpAgreeDate)
        Me.pnlMain.Controls.Add(Me.rsAgreeStatus)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtPrivacyPeriod)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtPrivacyPurpose)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtPrivacyItem)
        Me.pnlMain.Controls.Add(Me.txtAgreeSource)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtAgreeSourceDetail)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtMarketingFaxDate)
        Me.pnlMain.Controls.Add(Me.chkMarketingFaxTF)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.txtMarketingEmailDate)
        Me.pnlMain.Controls.Add(Me.txtMarketingPushDate)
        Me.pnlMain.Controls.Add(Me.txtMarketingDate)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtEmailDate)
        Me.pnlMain.Controls.Add(Me.txtPushDate)
        Me.pnlMain.Controls.Add(Me.txtSmsDate)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.chkMarketingEmailTF)
        Me.pnlMain.Controls.Add(Me.chkMarketingPushTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.chkMarketingTF)
        Me.pnlMain.Controls.Add(Me.chkEmailTF)
        Me.pnlMain.Controls.Add(Me.chkPushTF)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkSmsTF)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(504, 640)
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
        Me.Label14.Text = "회원 동의 상태 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "정보 메시지"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsTF
        '
        Me.chkSmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsTF.Checked = True
        Me.chkSmsTF.EventEnabled = True
        Me.chkSmsTF.fnGetText = "문자"
        Me.chkSmsTF.Location = New System.Drawing.Point(120, 336)
        Me.chkSmsTF.Name = "chkSmsTF"
        Me.chkSmsTF.Size = New System.Drawing.Size(168, 23)
        Me.chkSmsTF.TabIndex = 3
        '
        'chkPushTF
        '
        Me.chkPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPushTF.Checked = True
        Me.chkPushTF.EventEnabled = True
        Me.chkPushTF.fnGetText = "카톡"
        Me.chkPushTF.Location = New System.Drawing.Point(120, 368)
        Me.chkPushTF.Name = "chkPushTF"
        Me.chkPushTF.Size = New System.Drawing.Size(168, 23)
        Me.chkPushTF.TabIndex = 5
        '
        'chkEmailTF
        '
        Me.chkEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailTF.Checked = True
        Me.chkEmailTF.EventEnabled = True
        Me.chkEmailTF.fnGetText = "이메일"
        Me.chkEmailTF.Location = New System.Drawing.Point(120, 400)
        Me.chkEmailTF.Name = "chkEmailTF"
        Me.chkEmailTF.Size = New System.Drawing.Size(168, 23)
        Me.chkEmailTF.TabIndex = 7
        '
        'chkMarketingTF
        '
        Me.chkMarketingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingTF.Checked = True
        Me.chkMarketingTF.EventEnabled = True
        Me.chkMarketingTF.fnGetText = "문자"
        Me.chkMarketingTF.Location = New System.Drawing.Point(120, 481)
        Me.chkMarketingTF.Name = "chkMarketingTF"
        Me.chkMarketingTF.Size = New System.Drawing.Size(168, 23)
        Me.chkMarketingTF.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 480)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "광고 메시지"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMarketingPushTF
        '
        Me.chkMarketingPushTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingPushTF.Checked = True
        Me.chkMarketingPushTF.EventEnabled = True
        Me.chkMarketingPushTF.fnGetText = "카톡"
        Me.chkMarketingPushTF.Location = New System.Drawing.Point(120, 512)
        Me.chkMarketingPushTF.Name = "chkMarketingPushTF"
        Me.chkMarketingPushTF.Size = New System.Drawing.Size(168, 23)
        Me.chkMarketingPushTF.TabIndex = 14
        '
        'chkMarketingEmailTF
        '
        Me.chkMarketingEmailTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingEmailTF.Checked = True
        Me.chkMarketingEmailTF.EventEnabled = True
        Me.chkMarketingEmailTF.fnGetText = "이메일"
        Me.chkMarketingEmailTF.Location = New System.Drawing.Point(120, 544)
        Me.chkMarketingEmailTF.Name = "chkMarketingEmailTF"
        Me.chkMarketingEmailTF.Size = New System.Drawing.Size(168, 23)
        Me.chkMarketingEmailTF.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(488, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "회원의 이용약관 및 메시지, 광고성 메시지의 수신 상태를 변경합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsDate
        '
        Me.txtSmsDate.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSmsDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsDate.Location = New System.Drawing.Point(296, 336)
        Me.txtSmsDate.Name = "txtSmsDate"
        Me.txtSmsDate.Size = New System.Drawing.Size(200, 24)
        Me.txtSmsDate.TabIndex = 4
        Me.txtSmsDate.Text = "수신동의일시"
        Me.txtSmsDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPushDate
        '
        Me.txtPushDate.BackColor = System.Drawing.Color.Transparent
        Me.txtPushDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtPushDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPushDate.Location = New System.Drawing.Point(296, 368)
        Me.txtPushDate.Name = "txtPushDate"
        Me.txtPushDate.Size = New System.Drawing.Size(200, 24)
        Me.txtPushDate.TabIndex = 6
        Me.txtPushDate.Text = "수신동의일시"
        Me.txtPushDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmailDate
        '
        Me.txtEmailDate.BackColor = System.Drawing.Color.Transparent
        Me.txtEmailDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtEmailDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtEmailDate.Location = New System.Drawing.Point(296, 400)
        Me.txtEmailDate.Name = "txtEmailDate"
        Me.txtEmailDate.Size = New System.Drawing.Size(200, 24)
        Me.txtEmailDate.TabIndex = 8
        Me.txtEmailDate.Text = "수신동의일시"
        Me.txtEmailDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "체크 해제시 자동 문자, 카톡은 전송되지 않습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 432)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(376, 24)
        Me.RcCommentLabel1.TabIndex = 9
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 464)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine1.TabIndex = 10
        Me.RcDottedLine1.TabStop = False
        '
        'txtMarketingEmailDate
        '
        Me.txtMarketingEmailDate.BackColor = System.Drawing.Color.Transparent
        Me.txtMarketingEmailDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtMarketingEmailDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMarketingEmailDate.Location = New System.Drawing.Point(296, 544)
        Me.txtMarketingEmailDate.Name = "txtMarketingEmailDate"
        Me.txtMarketingEmailDate.Size = New System.Drawing.Size(200, 24)
        Me.txtMarketingEmailDate.TabIndex = 17
        Me.txtMarketingEmailDate.Text = "수신동의일시"
        Me.txtMarketingEmailDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarketingPushDate
        '
        Me.txtMarketingPushDate.BackColor = System.Drawing.Color.Transparent
        Me.txtMarketingPushDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtMarketingPushDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMarketingPushDate.Location = New System.Drawing.Point(296, 512)
        Me.txtMarketingPushDate.Name = "txtMarketingPushDate"
        Me.txtMarketingPushDate.Size = New System.Drawing.Size(200, 24)
        Me.txtMarketingPushDate.TabIndex = 15
        Me.txtMarketingPushDate.Text = "수신동의일시"
        Me.txtMarketingPushDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarketingDate
        '
        Me.txtMarketingDate.BackColor = System.Drawing.Color.Transparent
        Me.txtMarketingDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtMarketingDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMarketingDate.Location = New System.Drawing.Point(296, 480)
        Me.txtMarketingDate.Name = "txtMarketingDate"
        Me.txtMarketingDate.Size = New System.Drawing.Size(200, 24)
        Me.txtMarketingDate.TabIndex = 13
        Me.txtMarketingDate.Text = "수신동의일시"
        Me.txtMarketingDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "광고성 메시지의 수신 동의 상태입니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 608)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(376, 24)
        Me.RcCommentLabel2.TabIndex = 18
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "일시"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "카톡"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "일시"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "메일"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "일시"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "광고문자"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "일시"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "광고카톡"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "일시"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "광고메일"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "일시"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 80
        '
        'txtMarketingFaxDate
        '
        Me.txtMarketingFaxDate.BackColor = System.Drawing.Color.Transparent
        Me.txtMarketingFaxDate.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtMarketingFaxDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMarketingFaxDate.Location = New System.Drawing.Point(296, 576)
        Me.txtMarketingFaxDate.Name = "txtMarketingFaxDate"
        Me.txtMarketingFaxDate.Size = New System.Drawing.Size(200, 24)
        Me.txtMarketingFaxDate.TabIndex = 20
        Me.txtMarketingFaxDate.Text = "수신동의일시"
        Me.txtMarketingFaxDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMarketingFaxTF
        '
        Me.chkMarketingFaxTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMarketingFaxTF.Checked = True
        Me.chkMarketingFaxTF.EventEnabled = True
        Me.chkMarketingFaxTF.fnGetText = "팩스"
        Me.chkMarketingFaxTF.Location = New System.Drawing.Point(120, 576)
        Me.chkMarketingFaxTF.Name = "chkMarketingFaxTF"
        Me.chkMarketingFaxTF.Size = New System.Drawing.Size(168, 23)
        Me.chkMarketingFaxTF.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "동의상태"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "동의방법"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgreeSourceDetail
        '
        Me.txtAgreeSourceDetail.BackColor = System.Drawing.Color.White
        Me.txtAgreeSourceDetail.ForeColor = System.Drawing.Color.Black
        Me.txtAgreeSourceDetail.Location = New System.Drawing.Point(120, 160)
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
        Me.txtAgreeSourceDetail.Size = New System.Drawing.Size(376, 25)
        Me.txtAgreeSourceDetail.TabIndex = 25
        Me.txtAgreeSourceDetail.TextDefault = ""
        '
        'pnlSign
        '
        Me.pnlSign.Controls.Add(Me.pnlSignImage)
        Me.pnlSign.Controls.Add(Me.Label8)
        Me.pnlSign.fnSetDiameter = 0
        Me.pnlSign.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlSign.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlSign.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlSign.Location = New System.Drawing.Point(520, 8)
        Me.pnlSign.Name = "pnlSign"
        Me.pnlSign.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlSign.Size = New System.Drawing.Size(256, 448)
        Me.pnlSign.TabIndex = 51
        '
        'pnlSignImage
        '
        Me.pnlSignImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlSignImage.Controls.Add(Me.lblWatermark)
        Me.pnlSignImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSignImage.Location = New System.Drawing.Point(1, 64)
        Me.pnlSignImage.Name = "pnlSignImage"
        Me.pnlSignImage.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlSignImage.Size = New System.Drawing.Size(254, 383)
        Me.pnlSignImage.TabIndex = 0
        '
        'lblWatermark
        '
        Me.lblWatermark.BackColor = System.Drawing.Color.Transparent
        Me.lblWatermark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWatermark.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblWatermark.ForeColor = System.Drawing.Color.DimGray
        Me.lblWatermark.Image = My.Resources.Resources.sign_watermark
        Me.lblWatermark.Location = New System.Drawing.Point(4, 4)
        Me.lblWatermark.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWatermark.Name = "lblWatermark"
        Me.lblWatermark.Size = New System.Drawing.Size(246, 375)
        Me.lblWatermark.TabIndex = 4
        Me.lblWatermark.Text = " "
        Me.lblWatermark.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(254, 63)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "전자서명 이미지"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 320)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(488, 9)
        Me.RcDottedLine2.TabIndex = 52
        Me.RcDottedLine2.TabStop = False
        '
        'txtAgreeSource
        '
        Me.txtAgreeSource.BackColor = System.Drawing.Color.White
        Me.txtAgreeSource.ForeColor = System.Drawing.Color.Black
        Me.txtAgreeSource.Location = New System.Drawing.Point(120, 128)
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
        Me.txtAgreeSource.Size = New System.Drawing.Size(376, 25)
        Me.txtAgreeSource.TabIndex = 54
        Me.txtAgreeSource.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "동의매체"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "보유기간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyPeriod
        '
        Me.txtPrivacyPeriod.AcceptsReturn = True
        Me.txtPrivacyPeriod.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyPeriod.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.Location = New System.Drawing.Point(120, 272)
        Me.txtPrivacyPeriod.MaxLength = 200
        Me.txtPrivacyPeriod.Multiline = True
        Me.txtPrivacyPeriod.Name = "txtPrivacyPeriod"
        Me.txtPrivacyPeriod.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrivacyPeriod.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPeriod.SetBackColorChange = True
        Me.txtPrivacyPeriod.SetEnterToTabTF = False
        Me.txtPrivacyPeriod.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPeriod.SetInputAutoComma = True
        Me.txtPrivacyPeriod.SetInputDecimalPoint = False
        Me.txtPrivacyPeriod.SetInputMinus = False
        Me.txtPrivacyPeriod.SetInputNumber = False
        Me.txtPrivacyPeriod.SetInputPlus = False
        Me.txtPrivacyPeriod.Size = New System.Drawing.Size(376, 40)
        Me.txtPrivacyPeriod.TabIndex = 60
        Me.txtPrivacyPeriod.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "수집목적"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyPurpose
        '
        Me.txtPrivacyPurpose.AcceptsReturn = True
        Me.txtPrivacyPurpose.BackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyPurpose.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.Location = New System.Drawing.Point(120, 224)
        Me.txtPrivacyPurpose.MaxLength = 200
        Me.txtPrivacyPurpose.Multiline = True
        Me.txtPrivacyPurpose.Name = "txtPrivacyPurpose"
        Me.txtPrivacyPurpose.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrivacyPurpose.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyPurpose.SetBackColorChange = True
        Me.txtPrivacyPurpose.SetEnterToTabTF = False
        Me.txtPrivacyPurpose.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyPurpose.SetInputAutoComma = True
        Me.txtPrivacyPurpose.SetInputDecimalPoint = False
        Me.txtPrivacyPurpose.SetInputMinus = False
        Me.txtPrivacyPurpose.SetInputNumber = False
        Me.txtPrivacyPurpose.SetInputPlus = False
        Me.txtPrivacyPurpose.Size = New System.Drawing.Size(376, 40)
        Me.txtPrivacyPurpose.TabIndex = 58
        Me.txtPrivacyPurpose.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "수집항목"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrivacyItem
        '
        Me.txtPrivacyItem.BackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrivacyItem.ForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.Location = New System.Drawing.Point(120, 192)
        Me.txtPrivacyItem.MaxLength = 200
        Me.txtPrivacyItem.Name = "txtPrivacyItem"
        Me.txtPrivacyItem.SetBackColor = System.Drawing.Color.White
        Me.txtPrivacyItem.SetBackColorChange = True
        Me.txtPrivacyItem.SetEnterToTabTF = False
        Me.txtPrivacyItem.SetForeColor = System.Drawing.Color.Black
        Me.txtPrivacyItem.SetInputAutoComma = True
        Me.txtPrivacyItem.SetInputDecimalPoint = False
        Me.txtPrivacyItem.SetInputMinus = False
        Me.txtPrivacyItem.SetInputNumber = False
        Me.txtPrivacyItem.SetInputPlus = False
        Me.txtPrivacyItem.Size = New System.Drawing.Size(376, 25)
        Me.txtPrivacyItem.TabIndex = 56
        Me.txtPrivacyItem.TextDefault = ""
        '
        'rsAgreeStatus
        '
        Me.rsAgreeStatus.BackColor = System.Drawing.Color.Transparent
        Me.rsAgreeStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsAgreeStatus.Checked = True
        Me.rsAgreeStatus.fn3rdStatus = True
        Me.rsAgreeStatus.fnChecked = True
        Me.rsAgreeStatus.fnSelected = 0
        Me.rsAgreeStatus.fnSet3rdText = "동의"
        Me.rsAgreeStatus.fnSet3rdValue = "1"
        Me.rsAgreeStatus.fnSetOffText = "철회"
        Me.rsAgreeStatus.fnSetOffValue = "0"
        Me.rsAgreeStatus.fnSetOnText = "미정"
        Me.rsAgreeStatus.fnSetOnValue = "-1"
        Me.rsAgreeStatus.Location = New System.Drawing.Point(120, 64)
        Me.rsAgreeStatus.Name = "rsAgreeStatus"
        Me.rsAgreeStatus.Selected = 0
        Me.rsAgreeStatus.Size = New System.Drawing.Size(168, 24)
        Me.rsAgreeStatus.TabIndex = 61
        '
        'dtpAgreeDate
        '
        Me.dtpAgreeDate.CustomFormat = "yyyy-MM-dd HH:mm"
        Me.dtpAgreeDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAgreeDate.Location = New System.Drawing.Point(120, 96)
        Me.dtpAgreeDate.Name = "dtpAgreeDate"
        Me.dtpAgreeDate.Size = New System.Drawing.Size(168, 25)
        Me.dtpAgreeDate.TabIndex = 63
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "동의일자"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMsgRcvReq
        '
        Me.btnMsgRcvReq.BackColor = System.Drawing.Color.White
        Me.btnMsgRcvReq.ForeColor = System.Drawing.Color.Black
        Me.btnMsgRcvReq.Location = New System.Drawing.Point(296, 64)
        Me.btnMsgRcvReq.Name = "btnMsgRcvReq"
        Me.btnMsgRcvReq.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom_1
        Me.btnMsgRcvReq.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMsgRcvReq.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMsgRcvReq.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMsgRcvReq.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMsgRcvReq.SetFocusMark = True
        Me.btnMsgRcvReq.SetImageXGap = 0
        Me.btnMsgRcvReq.SetImageYGap = 0
        Me.btnMsgRcvReq.SetLeftRounding = True
        Me.btnMsgRcvReq.SetOnOff = True
        Me.btnMsgRcvReq.SetRightRounding = True
        Me.btnMsgRcvReq.SetSubTextMode = False
        Me.btnMsgRcvReq.SetXGap = 0
        Me.btnMsgRcvReq.SetYGap = 0
        Me.btnMsgRcvReq.Size = New System.Drawing.Size(200, 24)
        Me.btnMsgRcvReq.TabIndex = 65
        Me.btnMsgRcvReq.Text = "온라인 이용약관 동의"
        Me.btnMsgRcvReq.UseVisualStyleBackColor = False
        '
        'frmMemberMsgRcvInfoModify
        '
        Me.ClientSize = New System.Drawing.Size(520, 696)
        Me.Controls.Add(Me.pnlSign)
        Me.Name = "frmMemberMsgRcvInfoModify"
        Me.Text = "동의 상태 변경"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.pnlSign, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSign.ResumeLayout(False)
        Me.pnlSignImage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents chkMarketingEmailTF As rcCheckBox
    Friend WithEvents chkMarketingPushTF As rcCheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents chkMarketingTF As rcCheckBox
    Friend WithEvents chkEmailTF As rcCheckBox
    Friend WithEvents chkPushTF As rcCheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents chkSmsTF As rcCheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents RcCommentLabel1 As rcCommentLabel
    Friend WithEvents txtEmailDate As Label
    Friend WithEvents txtPushDate As Label
    Friend WithEvents txtSmsDate As Label
    Friend WithEvents RcCommentLabel2 As rcCommentLabel
    Friend WithEvents txtMarketingEmailDate As Label
    Friend WithEvents txtMarketingPushDate As Label
    Friend WithEvents txtMarketingDate As Label
    Friend WithEvents RcDottedLine1 As rcDottedLine
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtMarketingFaxDate As Label
    Friend WithEvents chkMarketingFaxTF As rcCheckBox
    Friend WithEvents txtAgreeSourceDetail As RiverTextBox
    Friend WithEvents RcDottedLine2 As rcDottedLine
    Friend WithEvents pnlSign As RiverPanel
    Friend WithEvents pnlSignImage As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents lblWatermark As Label
    Friend WithEvents txtAgreeSource As RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtPrivacyPeriod As RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtPrivacyPurpose As RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtPrivacyItem As RiverTextBox
    Friend WithEvents rsAgreeStatus As rcSwitch
    Friend WithEvents dtpAgreeDate As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents btnMsgRcvReq As RiverButton
End Class

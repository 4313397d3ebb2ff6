<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAutoTalkEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigAutoTalkEdit))
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.txtSmsMessage = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboSendTime = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSmsTypeDesc = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSmsTypeName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRealTimeSmsType = New RiverControl.rcCommentLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnTemplateApply = New RiverControl.RiverButton()
        Me.btnRestoreDefault = New RiverControl.RiverButton()
        Me.cboReceiver = New RiverControl.RiverCombo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.btnButton1 = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(456, 576)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(344, 576)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.btnButton1)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.cboReceiver)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.btnRestoreDefault)
        Me.pnlMain.Controls.Add(Me.btnTemplateApply)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtRealTimeSmsType)
        Me.pnlMain.Controls.Add(Me.txtSmsTypeDesc)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtSmsTypeName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboSendTime)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(552, 560)
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 120)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(56, 23)
        Me.chkUseTF.TabIndex = 7
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.BackColor = System.Drawing.SystemColors.Info
        Me.txtSmsMessage.Font = New System.Drawing.Font("맑은 고딕", 12.0!)
        Me.txtSmsMessage.Location = New System.Drawing.Point(120, 152)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ReadOnly = True
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.Size = New System.Drawing.Size(424, 136)
        Me.txtSmsMessage.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(536, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "알림톡 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine1.TabIndex = 5
        Me.RcDottedLine1.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "사용"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "발송 내용"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 464)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(184, 25)
        Me.cboSender.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 464)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 16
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
        Me.cboSendTime.Location = New System.Drawing.Point(120, 496)
        Me.cboSendTime.Name = "cboSendTime"
        Me.cboSendTime.Size = New System.Drawing.Size(184, 25)
        Me.cboSendTime.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 496)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "발송 시간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsTypeDesc
        '
        Me.txtSmsTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTypeDesc.ForeColor = System.Drawing.Color.Black
        Me.txtSmsTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsTypeDesc.Location = New System.Drawing.Point(120, 72)
        Me.txtSmsTypeDesc.Name = "txtSmsTypeDesc"
        Me.txtSmsTypeDesc.Size = New System.Drawing.Size(424, 24)
        Me.txtSmsTypeDesc.TabIndex = 4
        Me.txtSmsTypeDesc.Text = " "
        Me.txtSmsTypeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "설명"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsTypeName
        '
        Me.txtSmsTypeName.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTypeName.ForeColor = System.Drawing.Color.Black
        Me.txtSmsTypeName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsTypeName.Location = New System.Drawing.Point(120, 40)
        Me.txtSmsTypeName.Name = "txtSmsTypeName"
        Me.txtSmsTypeName.Size = New System.Drawing.Size(424, 24)
        Me.txtSmsTypeName.TabIndex = 2
        Me.txtSmsTypeName.Text = " "
        Me.txtSmsTypeName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "항목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRealTimeSmsType
        '
        Me.txtRealTimeSmsType.BackColor = System.Drawing.Color.Transparent
        Me.txtRealTimeSmsType.fnSetText = "해당 이벤트 발생시 즉시 전송됩니다."
        Me.txtRealTimeSmsType.Location = New System.Drawing.Point(120, 528)
        Me.txtRealTimeSmsType.Name = "txtRealTimeSmsType"
        Me.txtRealTimeSmsType.Size = New System.Drawing.Size(424, 24)
        Me.txtRealTimeSmsType.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "템플릿 변경"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTemplateApply
        '
        Me.btnTemplateApply.ForeColor = System.Drawing.Color.Black
        Me.btnTemplateApply.Location = New System.Drawing.Point(120, 400)
        Me.btnTemplateApply.Name = "btnTemplateApply"
        Me.btnTemplateApply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_GrayFlat
        Me.btnTemplateApply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTemplateApply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTemplateApply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTemplateApply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTemplateApply.SetFocusMark = True
        Me.btnTemplateApply.SetImageXGap = 0
        Me.btnTemplateApply.SetImageYGap = 0
        Me.btnTemplateApply.SetLeftRounding = True
        Me.btnTemplateApply.SetOnOff = True
        Me.btnTemplateApply.SetRightRounding = True
        Me.btnTemplateApply.SetSubTextMode = False
        Me.btnTemplateApply.SetXGap = 0
        Me.btnTemplateApply.SetYGap = 0
        Me.btnTemplateApply.Size = New System.Drawing.Size(88, 24)
        Me.btnTemplateApply.TabIndex = 12
        Me.btnTemplateApply.Text = "템플릿 변경"
        Me.btnTemplateApply.UseVisualStyleBackColor = True
        '
        'btnRestoreDefault
        '
        Me.btnRestoreDefault.ForeColor = System.Drawing.Color.Black
        Me.btnRestoreDefault.Location = New System.Drawing.Point(216, 400)
        Me.btnRestoreDefault.Name = "btnRestoreDefault"
        Me.btnRestoreDefault.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_GrayFlat
        Me.btnRestoreDefault.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRestoreDefault.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRestoreDefault.SetFocusMark = True
        Me.btnRestoreDefault.SetImageXGap = 0
        Me.btnRestoreDefault.SetImageYGap = 0
        Me.btnRestoreDefault.SetLeftRounding = True
        Me.btnRestoreDefault.SetOnOff = True
        Me.btnRestoreDefault.SetRightRounding = True
        Me.btnRestoreDefault.SetSubTextMode = False
        Me.btnRestoreDefault.SetXGap = 0
        Me.btnRestoreDefault.SetYGap = 0
        Me.btnRestoreDefault.Size = New System.Drawing.Size(88, 24)
        Me.btnRestoreDefault.TabIndex = 13
        Me.btnRestoreDefault.Text = "기본값 복구"
        Me.btnRestoreDefault.UseVisualStyleBackColor = True
        '
        'cboReceiver
        '
        Me.cboReceiver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReceiver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceiver.fnSetDefaultTextColor = False
        Me.cboReceiver.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReceiver.ItemHeight = 19
        Me.cboReceiver.Location = New System.Drawing.Point(120, 432)
        Me.cboReceiver.Name = "cboReceiver"
        Me.cboReceiver.Size = New System.Drawing.Size(184, 25)
        Me.cboReceiver.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 432)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "발송 대상"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtProdctTypeDesc)
        Me.Panel4.Location = New System.Drawing.Point(120, 296)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(424, 48)
        Me.Panel4.TabIndex = 21
        '
        'txtProdctTypeDesc
        '
        Me.txtProdctTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtProdctTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtProdctTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtProdctTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProdctTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtProdctTypeDesc.Name = "txtProdctTypeDesc"
        Me.txtProdctTypeDesc.Size = New System.Drawing.Size(408, 32)
        Me.txtProdctTypeDesc.TabIndex = 0
        Me.txtProdctTypeDesc.Text = "알림톡의 내용은 변경할 수 없습니다. 내용을 맞춤화 하려면 프로플랜으로 변경 후 템플릿을 등록하고 템플릿 자체를" & _
    " 변경해 주셔야 합니다."
        '
        'btnButton1
        '
        Me.btnButton1.ForeColor = System.Drawing.Color.Black
        Me.btnButton1.Location = New System.Drawing.Point(120, 352)
        Me.btnButton1.Name = "btnButton1"
        Me.btnButton1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River_GrayFlat
        Me.btnButton1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnButton1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnButton1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnButton1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnButton1.SetFocusMark = True
        Me.btnButton1.SetImageXGap = 0
        Me.btnButton1.SetImageYGap = 0
        Me.btnButton1.SetLeftRounding = True
        Me.btnButton1.SetOnOff = True
        Me.btnButton1.SetRightRounding = True
        Me.btnButton1.SetSubTextMode = False
        Me.btnButton1.SetXGap = 0
        Me.btnButton1.SetYGap = 0
        Me.btnButton1.Size = New System.Drawing.Size(184, 24)
        Me.btnButton1.TabIndex = 23
        Me.btnButton1.Text = "템플릿 변경"
        Me.btnButton1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "버튼"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 384)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine2.TabIndex = 24
        Me.RcDottedLine2.TabStop = False
        '
        'frmConfigAutoTalkEdit
        '
        Me.ClientSize = New System.Drawing.Size(568, 616)
        Me.Name = "frmConfigAutoTalkEdit"
        Me.Text = "알림톡 설정"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents txtSmsMessage As System.Windows.Forms.TextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents cboSendTime As RiverControl.RiverCombo
    Friend WithEvents txtRealTimeSmsType As RiverControl.rcCommentLabel
    Friend WithEvents txtSmsTypeDesc As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSmsTypeName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRestoreDefault As RiverControl.RiverButton
    Friend WithEvents btnTemplateApply As RiverControl.RiverButton
    Friend WithEvents cboReceiver As RiverControl.RiverCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents btnButton1 As RiverControl.RiverButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtProdctTypeDesc As System.Windows.Forms.Label
End Class

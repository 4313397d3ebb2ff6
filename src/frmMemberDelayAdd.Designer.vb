<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberDelayAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberDelayAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDelayEndDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpDelayStartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.nudDelayDays = New System.Windows.Forms.NumericUpDown()
        Me.txtDelayName = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rsDelayDiv = New RiverControl.rcSwitch()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtMemberProductName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemberLimitDate = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAfterLimitDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDelayDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 360)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 360)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtAfterLimitDate)
        Me.pnlMain.Controls.Add(Me.txtMemberLimitDate)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtMemberProductName)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpDelayEndDate)
        Me.pnlMain.Controls.Add(Me.dtpDelayStartDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.lblCount)
        Me.pnlMain.Controls.Add(Me.nudDelayDays)
        Me.pnlMain.Controls.Add(Me.txtDelayName)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.rsDelayDiv)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.txtMemberMobile)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMemberName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 344)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "연기 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "연기 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(272, 72)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(192, 24)
        Me.chkSmsSendTF.TabIndex = 10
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
        Me.txtMemberMobile.TabIndex = 9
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
        Me.lblMobile1.TabIndex = 8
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
        Me.txtMemberName.TabIndex = 7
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
        Me.lblMemberName.TabIndex = 6
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 167)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(456, 9)
        Me.RcDottedLine2.TabIndex = 11
        Me.RcDottedLine2.TabStop = False
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 312)
        Me.txtEtcMemo.MaxLength = 200
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(344, 23)
        Me.txtEtcMemo.TabIndex = 33
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 311)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "연기 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(248, 247)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpDelayEndDate
        '
        Me.dtpDelayEndDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpDelayEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDelayEndDate.Location = New System.Drawing.Point(280, 247)
        Me.dtpDelayEndDate.Name = "dtpDelayEndDate"
        Me.dtpDelayEndDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpDelayEndDate.TabIndex = 28
        '
        'dtpDelayStartDate
        '
        Me.dtpDelayStartDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpDelayStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDelayStartDate.Location = New System.Drawing.Point(120, 247)
        Me.dtpDelayStartDate.Name = "dtpDelayStartDate"
        Me.dtpDelayStartDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpDelayStartDate.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "연기 기간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 279)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "연장 기간"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.ForeColor = System.Drawing.Color.DimGray
        Me.lblCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCount.Location = New System.Drawing.Point(248, 279)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(32, 24)
        Me.lblCount.TabIndex = 31
        Me.lblCount.Text = "일"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudDelayDays
        '
        Me.nudDelayDays.Enabled = False
        Me.nudDelayDays.Location = New System.Drawing.Point(120, 279)
        Me.nudDelayDays.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudDelayDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDelayDays.Name = "nudDelayDays"
        Me.nudDelayDays.Size = New System.Drawing.Size(128, 25)
        Me.nudDelayDays.TabIndex = 30
        Me.nudDelayDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDelayDays.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'txtDelayName
        '
        Me.txtDelayName.BackColor = System.Drawing.Color.White
        Me.txtDelayName.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDelayName.ForeColor = System.Drawing.Color.Black
        Me.txtDelayName.Location = New System.Drawing.Point(120, 216)
        Me.txtDelayName.MaxLength = 200
        Me.txtDelayName.Name = "txtDelayName"
        Me.txtDelayName.SetBackColor = System.Drawing.Color.White
        Me.txtDelayName.SetBackColorChange = True
        Me.txtDelayName.SetEnterToTabTF = False
        Me.txtDelayName.SetForeColor = System.Drawing.Color.Black
        Me.txtDelayName.SetInputAutoComma = False
        Me.txtDelayName.SetInputDecimalPoint = False
        Me.txtDelayName.SetInputMinus = False
        Me.txtDelayName.SetInputNumber = False
        Me.txtDelayName.SetInputPlus = False
        Me.txtDelayName.Size = New System.Drawing.Size(344, 23)
        Me.txtDelayName.TabIndex = 24
        Me.txtDelayName.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "사유"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsDelayDiv
        '
        Me.rsDelayDiv.BackColor = System.Drawing.Color.Transparent
        Me.rsDelayDiv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsDelayDiv.Checked = True
        Me.rsDelayDiv.fnChecked = True
        Me.rsDelayDiv.fnSetOffText = "연장"
        Me.rsDelayDiv.fnSetOnText = "연기"
        Me.rsDelayDiv.Location = New System.Drawing.Point(120, 183)
        Me.rsDelayDiv.Name = "rsDelayDiv"
        Me.rsDelayDiv.Size = New System.Drawing.Size(128, 24)
        Me.rsDelayDiv.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 183)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 24)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "구분"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberProductName
        '
        Me.txtMemberProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberProductName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberProductName.Location = New System.Drawing.Point(120, 104)
        Me.txtMemberProductName.Name = "txtMemberProductName"
        Me.txtMemberProductName.Size = New System.Drawing.Size(344, 24)
        Me.txtMemberProductName.TabIndex = 35
        Me.txtMemberProductName.Text = "[회원권]"
        Me.txtMemberProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "회원권"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberLimitDate
        '
        Me.txtMemberLimitDate.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberLimitDate.ForeColor = System.Drawing.Color.Black
        Me.txtMemberLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberLimitDate.Location = New System.Drawing.Point(120, 136)
        Me.txtMemberLimitDate.Name = "txtMemberLimitDate"
        Me.txtMemberLimitDate.Size = New System.Drawing.Size(136, 24)
        Me.txtMemberLimitDate.TabIndex = 37
        Me.txtMemberLimitDate.Text = "[만기일자]"
        Me.txtMemberLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "만기일자"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAfterLimitDate
        '
        Me.txtAfterLimitDate.BackColor = System.Drawing.Color.Transparent
        Me.txtAfterLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAfterLimitDate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtAfterLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAfterLimitDate.Location = New System.Drawing.Point(272, 136)
        Me.txtAfterLimitDate.Name = "txtAfterLimitDate"
        Me.txtAfterLimitDate.Size = New System.Drawing.Size(192, 24)
        Me.txtAfterLimitDate.TabIndex = 39
        Me.txtAfterLimitDate.Text = "[만기일자]"
        Me.txtAfterLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(248, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 24)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "→"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberDelayAdd
        '
        Me.ClientSize = New System.Drawing.Size(488, 400)
        Me.Name = "frmMemberDelayAdd"
        Me.Text = "연기 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDelayDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents dtpDelayEndDate As DateTimePicker
    Friend WithEvents dtpDelayStartDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents lblCount As Label
    Friend WithEvents nudDelayDays As NumericUpDown
    Friend WithEvents txtDelayName As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents rsDelayDiv As RiverControl.rcSwitch
    Friend WithEvents Label17 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtMemberProductName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtMemberLimitDate As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAfterLimitDate As Label
    Friend WithEvents Label8 As Label
End Class

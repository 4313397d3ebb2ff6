<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanAdd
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
        Me.chkShareTF = New RiverControl.rcCheckBox()
        Me.chkImportantTF = New RiverControl.rcCheckBox()
        Me.chkDayAllTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPlanMemo = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPlanTitle = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpPlanTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpPlanDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkCompleteTF = New RiverControl.rcCheckBox()
        Me.txtPlanPlace = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPlanMember = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnPlanMemberSelector = New RiverControl.RiverButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboNotifyTime = New RiverControl.RiverCombo()
        Me.chkNotifySmsTF = New RiverControl.rcCheckBox()
        Me.chkNotifyPcTF = New RiverControl.rcCheckBox()
        Me.chkNotifyAppTF = New RiverControl.rcCheckBox()
        Me.btnMemoColorW = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorB = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorR = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorG = New System.Windows.Forms.RadioButton()
        Me.btnMemoColorY = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPlanTextLength = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSmsRecharge = New RiverControl.RiverButton()
        Me.btnSaveLoop = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 600)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 600)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnSmsRecharge)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.cboNotifyTime)
        Me.pnlMain.Controls.Add(Me.txtPlanTextLength)
        Me.pnlMain.Controls.Add(Me.chkNotifySmsTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.chkNotifyPcTF)
        Me.pnlMain.Controls.Add(Me.btnMemoColorW)
        Me.pnlMain.Controls.Add(Me.chkNotifyAppTF)
        Me.pnlMain.Controls.Add(Me.btnMemoColorB)
        Me.pnlMain.Controls.Add(Me.btnMemoColorR)
        Me.pnlMain.Controls.Add(Me.btnMemoColorG)
        Me.pnlMain.Controls.Add(Me.btnMemoColorY)
        Me.pnlMain.Controls.Add(Me.btnPlanMemberSelector)
        Me.pnlMain.Controls.Add(Me.txtPlanMember)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtPlanPlace)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.chkCompleteTF)
        Me.pnlMain.Controls.Add(Me.chkShareTF)
        Me.pnlMain.Controls.Add(Me.chkImportantTF)
        Me.pnlMain.Controls.Add(Me.chkDayAllTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPlanMemo)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtPlanTitle)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.dtpPlanTime)
        Me.pnlMain.Controls.Add(Me.dtpPlanDate)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(560, 584)
        '
        'chkShareTF
        '
        Me.chkShareTF.BackColor = System.Drawing.Color.Transparent
        Me.chkShareTF.Checked = True
        Me.chkShareTF.EventEnabled = True
        Me.chkShareTF.fnGetText = "다른 계정과 일정 공유함"
        Me.chkShareTF.Location = New System.Drawing.Point(296, 552)
        Me.chkShareTF.Name = "chkShareTF"
        Me.chkShareTF.Size = New System.Drawing.Size(208, 24)
        Me.chkShareTF.TabIndex = 33
        '
        'chkImportantTF
        '
        Me.chkImportantTF.BackColor = System.Drawing.Color.Transparent
        Me.chkImportantTF.Checked = False
        Me.chkImportantTF.EventEnabled = True
        Me.chkImportantTF.fnGetText = "중요 일정"
        Me.chkImportantTF.Location = New System.Drawing.Point(120, 552)
        Me.chkImportantTF.Name = "chkImportantTF"
        Me.chkImportantTF.Size = New System.Drawing.Size(96, 24)
        Me.chkImportantTF.TabIndex = 31
        '
        'chkDayAllTF
        '
        Me.chkDayAllTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDayAllTF.Checked = True
        Me.chkDayAllTF.EventEnabled = True
        Me.chkDayAllTF.fnGetText = "하루 종일"
        Me.chkDayAllTF.Location = New System.Drawing.Point(296, 72)
        Me.chkDayAllTF.Name = "chkDayAllTF"
        Me.chkDayAllTF.Size = New System.Drawing.Size(150, 24)
        Me.chkDayAllTF.TabIndex = 5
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
        Me.Label6.Text = "시간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 552)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "옵션"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanMemo
        '
        Me.txtPlanMemo.AcceptsReturn = True
        Me.txtPlanMemo.BackColor = System.Drawing.Color.White
        Me.txtPlanMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanMemo.ForeColor = System.Drawing.Color.Black
        Me.txtPlanMemo.Location = New System.Drawing.Point(120, 168)
        Me.txtPlanMemo.MaxLength = 2000
        Me.txtPlanMemo.Multiline = True
        Me.txtPlanMemo.Name = "txtPlanMemo"
        Me.txtPlanMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlanMemo.SetBackColor = System.Drawing.Color.White
        Me.txtPlanMemo.SetBackColorChange = True
        Me.txtPlanMemo.SetEnterToTabTF = False
        Me.txtPlanMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanMemo.SetInputAutoComma = True
        Me.txtPlanMemo.SetInputDecimalPoint = False
        Me.txtPlanMemo.SetInputMinus = False
        Me.txtPlanMemo.SetInputNumber = False
        Me.txtPlanMemo.SetInputPlus = False
        Me.txtPlanMemo.Size = New System.Drawing.Size(432, 192)
        Me.txtPlanMemo.TabIndex = 11
        Me.txtPlanMemo.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "내용"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanTitle
        '
        Me.txtPlanTitle.BackColor = System.Drawing.Color.White
        Me.txtPlanTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanTitle.ForeColor = System.Drawing.Color.Black
        Me.txtPlanTitle.Location = New System.Drawing.Point(120, 104)
        Me.txtPlanTitle.MaxLength = 40
        Me.txtPlanTitle.Name = "txtPlanTitle"
        Me.txtPlanTitle.SetBackColor = System.Drawing.Color.White
        Me.txtPlanTitle.SetBackColorChange = True
        Me.txtPlanTitle.SetEnterToTabTF = False
        Me.txtPlanTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanTitle.SetInputAutoComma = True
        Me.txtPlanTitle.SetInputDecimalPoint = False
        Me.txtPlanTitle.SetInputMinus = False
        Me.txtPlanTitle.SetInputNumber = False
        Me.txtPlanTitle.SetInputPlus = False
        Me.txtPlanTitle.Size = New System.Drawing.Size(432, 25)
        Me.txtPlanTitle.TabIndex = 7
        Me.txtPlanTitle.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "제목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPlanTime
        '
        Me.dtpPlanTime.CustomFormat = "tt hh시 mm분"
        Me.dtpPlanTime.Enabled = False
        Me.dtpPlanTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPlanTime.Location = New System.Drawing.Point(120, 72)
        Me.dtpPlanTime.Name = "dtpPlanTime"
        Me.dtpPlanTime.ShowUpDown = True
        Me.dtpPlanTime.Size = New System.Drawing.Size(168, 25)
        Me.dtpPlanTime.TabIndex = 4
        '
        'dtpPlanDate
        '
        Me.dtpPlanDate.CustomFormat = "yyyy년 MM월 dd일"
        Me.dtpPlanDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPlanDate.Location = New System.Drawing.Point(120, 40)
        Me.dtpPlanDate.Name = "dtpPlanDate"
        Me.dtpPlanDate.Size = New System.Drawing.Size(168, 25)
        Me.dtpPlanDate.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "일자"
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
        Me.Label14.Size = New System.Drawing.Size(488, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "일정 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCompleteTF
        '
        Me.chkCompleteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCompleteTF.Checked = False
        Me.chkCompleteTF.EventEnabled = True
        Me.chkCompleteTF.fnGetText = "완료"
        Me.chkCompleteTF.Location = New System.Drawing.Point(224, 552)
        Me.chkCompleteTF.Name = "chkCompleteTF"
        Me.chkCompleteTF.Size = New System.Drawing.Size(64, 24)
        Me.chkCompleteTF.TabIndex = 32
        '
        'txtPlanPlace
        '
        Me.txtPlanPlace.BackColor = System.Drawing.Color.White
        Me.txtPlanPlace.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanPlace.ForeColor = System.Drawing.Color.Black
        Me.txtPlanPlace.Location = New System.Drawing.Point(120, 136)
        Me.txtPlanPlace.MaxLength = 40
        Me.txtPlanPlace.Name = "txtPlanPlace"
        Me.txtPlanPlace.SetBackColor = System.Drawing.Color.White
        Me.txtPlanPlace.SetBackColorChange = True
        Me.txtPlanPlace.SetEnterToTabTF = False
        Me.txtPlanPlace.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanPlace.SetInputAutoComma = True
        Me.txtPlanPlace.SetInputDecimalPoint = False
        Me.txtPlanPlace.SetInputMinus = False
        Me.txtPlanPlace.SetInputNumber = False
        Me.txtPlanPlace.SetInputPlus = False
        Me.txtPlanPlace.Size = New System.Drawing.Size(432, 25)
        Me.txtPlanPlace.TabIndex = 9
        Me.txtPlanPlace.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "장소"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanMember
        '
        Me.txtPlanMember.BackColor = System.Drawing.Color.White
        Me.txtPlanMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanMember.ForeColor = System.Drawing.Color.Black
        Me.txtPlanMember.Location = New System.Drawing.Point(120, 520)
        Me.txtPlanMember.MaxLength = 40
        Me.txtPlanMember.Name = "txtPlanMember"
        Me.txtPlanMember.SetBackColor = System.Drawing.Color.White
        Me.txtPlanMember.SetBackColorChange = True
        Me.txtPlanMember.SetEnterToTabTF = False
        Me.txtPlanMember.SetForeColor = System.Drawing.Color.Black
        Me.txtPlanMember.SetInputAutoComma = True
        Me.txtPlanMember.SetInputDecimalPoint = False
        Me.txtPlanMember.SetInputMinus = False
        Me.txtPlanMember.SetInputNumber = False
        Me.txtPlanMember.SetInputPlus = False
        Me.txtPlanMember.Size = New System.Drawing.Size(344, 25)
        Me.txtPlanMember.TabIndex = 28
        Me.txtPlanMember.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 520)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "대상 회원"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPlanMemberSelector
        '
        Me.btnPlanMemberSelector.ForeColor = System.Drawing.Color.Black
        Me.btnPlanMemberSelector.Location = New System.Drawing.Point(472, 520)
        Me.btnPlanMemberSelector.Name = "btnPlanMemberSelector"
        Me.btnPlanMemberSelector.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Royal
        Me.btnPlanMemberSelector.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlanMemberSelector.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlanMemberSelector.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlanMemberSelector.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlanMemberSelector.SetFocusMark = True
        Me.btnPlanMemberSelector.SetImageXGap = 0
        Me.btnPlanMemberSelector.SetImageYGap = 0
        Me.btnPlanMemberSelector.SetLeftRounding = True
        Me.btnPlanMemberSelector.SetOnOff = True
        Me.btnPlanMemberSelector.SetRightRounding = True
        Me.btnPlanMemberSelector.SetSubTextMode = False
        Me.btnPlanMemberSelector.SetXGap = 0
        Me.btnPlanMemberSelector.SetYGap = 0
        Me.btnPlanMemberSelector.Size = New System.Drawing.Size(80, 24)
        Me.btnPlanMemberSelector.TabIndex = 29
        Me.btnPlanMemberSelector.Text = "회원 추가"
        Me.btnPlanMemberSelector.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 424)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "관리자 알림"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboNotifyTime
        '
        Me.cboNotifyTime.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboNotifyTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNotifyTime.fnSetDefaultTextColor = True
        Me.cboNotifyTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboNotifyTime.ItemHeight = 19
        Me.cboNotifyTime.Location = New System.Drawing.Point(120, 424)
        Me.cboNotifyTime.Name = "cboNotifyTime"
        Me.cboNotifyTime.Size = New System.Drawing.Size(168, 25)
        Me.cboNotifyTime.TabIndex = 20
        '
        'chkNotifySmsTF
        '
        Me.chkNotifySmsTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNotifySmsTF.Checked = True
        Me.chkNotifySmsTF.EventEnabled = True
        Me.chkNotifySmsTF.fnGetText = "문자"
        Me.chkNotifySmsTF.Location = New System.Drawing.Point(120, 456)
        Me.chkNotifySmsTF.Name = "chkNotifySmsTF"
        Me.chkNotifySmsTF.Size = New System.Drawing.Size(64, 24)
        Me.chkNotifySmsTF.TabIndex = 22
        '
        'chkNotifyPcTF
        '
        Me.chkNotifyPcTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNotifyPcTF.Checked = True
        Me.chkNotifyPcTF.EventEnabled = True
        Me.chkNotifyPcTF.fnGetText = "PC 팝업"
        Me.chkNotifyPcTF.Location = New System.Drawing.Point(192, 456)
        Me.chkNotifyPcTF.Name = "chkNotifyPcTF"
        Me.chkNotifyPcTF.Size = New System.Drawing.Size(80, 24)
        Me.chkNotifyPcTF.TabIndex = 23
        '
        'chkNotifyAppTF
        '
        Me.chkNotifyAppTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNotifyAppTF.Checked = True
        Me.chkNotifyAppTF.EventEnabled = True
        Me.chkNotifyAppTF.fnGetText = "앱 푸시"
        Me.chkNotifyAppTF.Location = New System.Drawing.Point(280, 456)
        Me.chkNotifyAppTF.Name = "chkNotifyAppTF"
        Me.chkNotifyAppTF.Size = New System.Drawing.Size(80, 24)
        Me.chkNotifyAppTF.TabIndex = 24
        '
        'btnMemoColorW
        '
        Me.btnMemoColorW.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorW.BackColor = System.Drawing.Color.White
        Me.btnMemoColorW.Checked = True
        Me.btnMemoColorW.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnMemoColorW.FlatAppearance.BorderSize = 2
        Me.btnMemoColorW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorW.Location = New System.Drawing.Point(120, 392)
        Me.btnMemoColorW.Name = "btnMemoColorW"
        Me.btnMemoColorW.Size = New System.Drawing.Size(80, 24)
        Me.btnMemoColorW.TabIndex = 14
        Me.btnMemoColorW.TabStop = True
        Me.btnMemoColorW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorW.UseVisualStyleBackColor = False
        '
        'btnMemoColorB
        '
        Me.btnMemoColorB.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorB.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMemoColorB.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorB.Location = New System.Drawing.Point(472, 392)
        Me.btnMemoColorB.Name = "btnMemoColorB"
        Me.btnMemoColorB.Size = New System.Drawing.Size(80, 24)
        Me.btnMemoColorB.TabIndex = 18
        Me.btnMemoColorB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorB.UseVisualStyleBackColor = False
        '
        'btnMemoColorR
        '
        Me.btnMemoColorR.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnMemoColorR.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorR.Location = New System.Drawing.Point(384, 392)
        Me.btnMemoColorR.Name = "btnMemoColorR"
        Me.btnMemoColorR.Size = New System.Drawing.Size(80, 24)
        Me.btnMemoColorR.TabIndex = 17
        Me.btnMemoColorR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorR.UseVisualStyleBackColor = False
        '
        'btnMemoColorG
        '
        Me.btnMemoColorG.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorG.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnMemoColorG.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorG.Location = New System.Drawing.Point(296, 392)
        Me.btnMemoColorG.Name = "btnMemoColorG"
        Me.btnMemoColorG.Size = New System.Drawing.Size(80, 24)
        Me.btnMemoColorG.TabIndex = 16
        Me.btnMemoColorG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorG.UseVisualStyleBackColor = False
        '
        'btnMemoColorY
        '
        Me.btnMemoColorY.Appearance = System.Windows.Forms.Appearance.Button
        Me.btnMemoColorY.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.btnMemoColorY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMemoColorY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMemoColorY.Location = New System.Drawing.Point(208, 392)
        Me.btnMemoColorY.Name = "btnMemoColorY"
        Me.btnMemoColorY.Size = New System.Drawing.Size(80, 24)
        Me.btnMemoColorY.TabIndex = 15
        Me.btnMemoColorY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMemoColorY.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "배경"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlanTextLength
        '
        Me.txtPlanTextLength.BackColor = System.Drawing.Color.Transparent
        Me.txtPlanTextLength.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlanTextLength.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtPlanTextLength.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtPlanTextLength.Location = New System.Drawing.Point(312, 368)
        Me.txtPlanTextLength.Name = "txtPlanTextLength"
        Me.txtPlanTextLength.Size = New System.Drawing.Size(240, 24)
        Me.txtPlanTextLength.TabIndex = 12
        Me.txtPlanTextLength.Text = "0 / 2,000Bytes"
        Me.txtPlanTextLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "문자 알림은 충전 잔액이 부족할 경우 발송되지 않습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 488)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(432, 24)
        Me.RcCommentLabel1.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 456)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "알림 방법"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSmsRecharge
        '
        Me.btnSmsRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnSmsRecharge.Location = New System.Drawing.Point(472, 456)
        Me.btnSmsRecharge.Name = "btnSmsRecharge"
        Me.btnSmsRecharge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Royal
        Me.btnSmsRecharge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsRecharge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsRecharge.SetFocusMark = True
        Me.btnSmsRecharge.SetImageXGap = 0
        Me.btnSmsRecharge.SetImageYGap = 0
        Me.btnSmsRecharge.SetLeftRounding = True
        Me.btnSmsRecharge.SetOnOff = True
        Me.btnSmsRecharge.SetRightRounding = True
        Me.btnSmsRecharge.SetSubTextMode = False
        Me.btnSmsRecharge.SetXGap = 0
        Me.btnSmsRecharge.SetYGap = 0
        Me.btnSmsRecharge.Size = New System.Drawing.Size(80, 24)
        Me.btnSmsRecharge.TabIndex = 25
        Me.btnSmsRecharge.Text = "잔액 충전"
        Me.btnSmsRecharge.UseVisualStyleBackColor = True
        '
        'btnSaveLoop
        '
        Me.btnSaveLoop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLoop.BackColor = System.Drawing.Color.White
        Me.btnSaveLoop.ForeColor = System.Drawing.Color.White
        Me.btnSaveLoop.Location = New System.Drawing.Point(240, 600)
        Me.btnSaveLoop.Name = "btnSaveLoop"
        Me.btnSaveLoop.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Normal
        Me.btnSaveLoop.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveLoop.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveLoop.SetFocusMark = True
        Me.btnSaveLoop.SetImageXGap = 0
        Me.btnSaveLoop.SetImageYGap = 0
        Me.btnSaveLoop.SetLeftRounding = True
        Me.btnSaveLoop.SetOnOff = True
        Me.btnSaveLoop.SetRightRounding = True
        Me.btnSaveLoop.SetSubTextMode = False
        Me.btnSaveLoop.SetXGap = 0
        Me.btnSaveLoop.SetYGap = 0
        Me.btnSaveLoop.Size = New System.Drawing.Size(104, 32)
        Me.btnSaveLoop.TabIndex = 5
        Me.btnSaveLoop.Text = "반복 일정"
        Me.btnSaveLoop.UseVisualStyleBackColor = False
        '
        'frmPlanAdd
        '
        Me.ClientSize = New System.Drawing.Size(576, 640)
        Me.Controls.Add(Me.btnSaveLoop)
        Me.Name = "frmPlanAdd"
        Me.Text = "일정 등록"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnSaveLoop, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chkShareTF As RiverControl.rcCheckBox
    Friend WithEvents chkImportantTF As RiverControl.rcCheckBox
    Friend WithEvents chkDayAllTF As RiverControl.rcCheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPlanMemo As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPlanTitle As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpPlanTime As DateTimePicker
    Friend WithEvents dtpPlanDate As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents chkCompleteTF As RiverControl.rcCheckBox
    Friend WithEvents txtPlanMember As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtPlanPlace As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnPlanMemberSelector As RiverControl.RiverButton
    Friend WithEvents Label10 As Label
    Friend WithEvents btnMemoColorW As RadioButton
    Friend WithEvents btnMemoColorB As RadioButton
    Friend WithEvents btnMemoColorR As RadioButton
    Friend WithEvents btnMemoColorG As RadioButton
    Friend WithEvents btnMemoColorY As RadioButton
    Friend WithEvents chkNotifyAppTF As RiverControl.rcCheckBox
    Friend WithEvents chkNotifyPcTF As RiverControl.rcCheckBox
    Friend WithEvents chkNotifySmsTF As RiverControl.rcCheckBox
    Friend WithEvents cboNotifyTime As RiverControl.RiverCombo
    Friend WithEvents txtPlanTextLength As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents btnSmsRecharge As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents btnSaveLoop As RiverControl.RiverButton
End Class

Partial Class frmConfigCounsel
    Inherits RenriLia.frm00ShowDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigCounsel))
        Me.imgConfigType = New System.Windows.Forms.ImageList(Me.components)
        Me.lvConfig = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlCounselQues = New RiverControl.RiverPanel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.btnAnswerDown = New RiverControl.RiverButton()
        Me.btnAnswerUp = New RiverControl.RiverButton()
        Me.btnAnswerModify = New RiverControl.RiverButton()
        Me.lvQuesAnswer = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAnswerAdd = New RiverControl.RiverButton()
        Me.btnQuesDown = New RiverControl.RiverButton()
        Me.btnQuesUp = New RiverControl.RiverButton()
        Me.btnQuesModify = New RiverControl.RiverButton()
        Me.lvQues = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnQuesAdd = New RiverControl.RiverButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlCounselDivList = New RiverControl.RiverPanel()
        Me.btnCounselDivDown = New RiverControl.RiverButton()
        Me.btnCounselDivUp = New RiverControl.RiverButton()
        Me.btnCounselDivRemove = New RiverControl.RiverButton()
        Me.btnCounselDivModify = New RiverControl.RiverButton()
        Me.lvCounselDiv = New RiverControl.RiverLsitView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCounselDivAdd = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkOutCounselTF = New RiverControl.rcCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlOutCounsel = New System.Windows.Forms.Panel()
        Me.btnThemeColor8 = New RiverControl.RiverButton()
        Me.btnThemeColor7 = New RiverControl.RiverButton()
        Me.btnApiManual = New RiverControl.RiverButton()
        Me.rsOutCounselType = New RiverControl.rcSwitch()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtCounselTypeDesc = New System.Windows.Forms.Label()
        Me.btnApiKeyPublish = New RiverControl.RiverButton()
        Me.txtApiKey = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOutCounselUrlCopy = New RiverControl.RiverButton()
        Me.btnOutCounselUrlShow = New RiverControl.RiverButton()
        Me.RcCommentLabel5 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.cboSmsCounselAdd = New RiverControl.RiverCombo()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnThemeColor5 = New RiverControl.RiverButton()
        Me.btnThemeColor6 = New RiverControl.RiverButton()
        Me.btnThemeColor4 = New RiverControl.RiverButton()
        Me.btnThemeColor3 = New RiverControl.RiverButton()
        Me.btnThemeColor2 = New RiverControl.RiverButton()
        Me.btnThemeColor1 = New RiverControl.RiverButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOutCounselUrl = New RiverControl.RiverTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNoticeMent = New RiverControl.RiverTextBox()
        Me.pnlOutDetail = New RiverControl.RiverPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.txtOutUseUserName = New RiverControl.RiverTextBox()
        Me.txtOutUseDivName = New RiverControl.RiverTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.chkOutUseUserTF = New RiverControl.rcCheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkOutUseDivTF = New RiverControl.rcCheckBox()
        Me.pnlCounselChart = New RiverControl.RiverPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCounselChartDown = New RiverControl.RiverButton()
        Me.btnCounselChartUp = New RiverControl.RiverButton()
        Me.btnCounselChartRemove = New RiverControl.RiverButton()
        Me.btnCounselChartModify = New RiverControl.RiverButton()
        Me.lvCounselChart = New RiverControl.RiverLsitView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCounselChartAdd = New RiverControl.RiverButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlCounselInfo = New RiverControl.RiverPanel()
        Me.chkMemRegNotifyAlarmTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel7 = New RiverControl.rcCommentLabel()
        Me.chkCounselUserChangeTF = New RiverControl.rcCheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RcCommentLabel6 = New RiverControl.rcCommentLabel()
        Me.chkCounselReservePopupMemberDivTF = New RiverControl.rcSwitch()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.chkCounselAutoCompleteTF = New RiverControl.rcCheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtCounselReserveDay = New RiverControl.RiverTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RcCommentLabel12 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel10 = New RiverControl.rcCommentLabel()
        Me.chkCounselReservePopupTF = New RiverControl.rcCheckBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.chkCounselReserveTF = New RiverControl.rcCheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCounselQues.SuspendLayout()
        Me.pnlCounselDivList.SuspendLayout()
        Me.pnlOutCounsel.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlOutDetail.SuspendLayout()
        Me.pnlCounselChart.SuspendLayout()
        Me.pnlCounselInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(800, 512)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(688, 512)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlOutCounsel)
        Me.pnlMain.Controls.Add(Me.chkOutCounselTF)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Location = New System.Drawing.Point(208, 8)
        Me.pnlMain.Size = New System.Drawing.Size(696, 496)
        Me.pnlMain.Visible = False
        '
        'imgConfigType
        '
        Me.imgConfigType.ImageStream = CType(resources.GetObject("imgConfigType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgConfigType.TransparentColor = System.Drawing.Color.Transparent
        Me.imgConfigType.Images.SetKeyName(0, "default_1arrow.png")
        '
        'lvConfig
        '
        Me.lvConfig.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvConfig.FullRowSelect = True
        Me.lvConfig.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvConfig.HideSelection = False
        Me.lvConfig.Location = New System.Drawing.Point(8, 8)
        Me.lvConfig.MultiSelect = False
        Me.lvConfig.Name = "lvConfig"
        Me.lvConfig.Size = New System.Drawing.Size(192, 496)
        Me.lvConfig.SmallImageList = Me.imgConfigType
        Me.lvConfig.TabIndex = 3
        Me.lvConfig.UseCompatibleStateImageBehavior = False
        Me.lvConfig.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "설정"
        Me.ColumnHeader1.Width = 144
        '
        'pnlCounselQues
        '
        Me.pnlCounselQues.Controls.Add(Me.Label72)
        Me.pnlCounselQues.Controls.Add(Me.btnAnswerDown)
        Me.pnlCounselQues.Controls.Add(Me.btnAnswerUp)
        Me.pnlCounselQues.Controls.Add(Me.btnAnswerModify)
        Me.pnlCounselQues.Controls.Add(Me.lvQuesAnswer)
        Me.pnlCounselQues.Controls.Add(Me.btnAnswerAdd)
        Me.pnlCounselQues.Controls.Add(Me.btnQuesDown)
        Me.pnlCounselQues.Controls.Add(Me.btnQuesUp)
        Me.pnlCounselQues.Controls.Add(Me.btnQuesModify)
        Me.pnlCounselQues.Controls.Add(Me.lvQues)
        Me.pnlCounselQues.Controls.Add(Me.btnQuesAdd)
        Me.pnlCounselQues.Controls.Add(Me.Label3)
        Me.pnlCounselQues.fnSetDiameter = 0
        Me.pnlCounselQues.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCounselQues.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCounselQues.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCounselQues.Location = New System.Drawing.Point(208, 8)
        Me.pnlCounselQues.Name = "pnlCounselQues"
        Me.pnlCounselQues.Size = New System.Drawing.Size(696, 496)
        Me.pnlCounselQues.TabIndex = 44
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DimGray
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(8, 32)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(680, 23)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "상담 항목을 설정하면, 상담 등록시 정형화된 내용을 등록할 수 있습니다. 한번 등록된 내용은 수정/삭제가 불가합니다." &
    ""
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAnswerDown
        '
        Me.btnAnswerDown.ForeColor = System.Drawing.Color.Black
        Me.btnAnswerDown.Image = My.Resources.Resources.arrow_down
        Me.btnAnswerDown.Location = New System.Drawing.Point(592, 464)
        Me.btnAnswerDown.Name = "btnAnswerDown"
        Me.btnAnswerDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnAnswerDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAnswerDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAnswerDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAnswerDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAnswerDown.SetFocusMark = True
        Me.btnAnswerDown.SetImageXGap = 0
        Me.btnAnswerDown.SetImageYGap = 0
        Me.btnAnswerDown.SetLeftRounding = True
        Me.btnAnswerDown.SetOnOff = True
        Me.btnAnswerDown.SetRightRounding = True
        Me.btnAnswerDown.SetSubTextMode = False
        Me.btnAnswerDown.SetXGap = 0
        Me.btnAnswerDown.SetYGap = 0
        Me.btnAnswerDown.Size = New System.Drawing.Size(32, 24)
        Me.btnAnswerDown.TabIndex = 11
        Me.btnAnswerDown.Text = " "
        Me.btnAnswerDown.UseVisualStyleBackColor = True
        '
        'btnAnswerUp
        '
        Me.btnAnswerUp.ForeColor = System.Drawing.Color.Black
        Me.btnAnswerUp.Image = My.Resources.Resources.arrow_up
        Me.btnAnswerUp.Location = New System.Drawing.Point(552, 464)
        Me.btnAnswerUp.Name = "btnAnswerUp"
        Me.btnAnswerUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnAnswerUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAnswerUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAnswerUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAnswerUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAnswerUp.SetFocusMark = True
        Me.btnAnswerUp.SetImageXGap = 0
        Me.btnAnswerUp.SetImageYGap = 0
        Me.btnAnswerUp.SetLeftRounding = True
        Me.btnAnswerUp.SetOnOff = True
        Me.btnAnswerUp.SetRightRounding = True
        Me.btnAnswerUp.SetSubTextMode = False
        Me.btnAnswerUp.SetXGap = 0
        Me.btnAnswerUp.SetYGap = 0
        Me.btnAnswerUp.Size = New System.Drawing.Size(32, 24)
        Me.btnAnswerUp.TabIndex = 10
        Me.btnAnswerUp.Text = " "
        Me.btnAnswerUp.UseVisualStyleBackColor = True
        '
        'btnAnswerModify
        '
        Me.btnAnswerModify.ForeColor = System.Drawing.Color.Black
        Me.btnAnswerModify.Location = New System.Drawing.Point(456, 464)
        Me.btnAnswerModify.Name = "btnAnswerModify"
        Me.btnAnswerModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnAnswerModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAnswerModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAnswerModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAnswerModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAnswerModify.SetFocusMark = True
        Me.btnAnswerModify.SetImageXGap = 0
        Me.btnAnswerModify.SetImageYGap = 0
        Me.btnAnswerModify.SetLeftRounding = True
        Me.btnAnswerModify.SetOnOff = True
        Me.btnAnswerModify.SetRightRounding = True
        Me.btnAnswerModify.SetSubTextMode = False
        Me.btnAnswerModify.SetXGap = 0
        Me.btnAnswerModify.SetYGap = 0
        Me.btnAnswerModify.Size = New System.Drawing.Size(88, 24)
        Me.btnAnswerModify.TabIndex = 9
        Me.btnAnswerModify.Text = "수정"
        Me.btnAnswerModify.UseVisualStyleBackColor = True
        '
        'lvQuesAnswer
        '
        Me.lvQuesAnswer.AllowColumnReorder = True
        Me.lvQuesAnswer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvQuesAnswer.AutoNoResult = False
        Me.lvQuesAnswer.AutoSort = True
        Me.lvQuesAnswer.AutoSortEndUpdate = True
        Me.lvQuesAnswer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader7})
        Me.lvQuesAnswer.fnSetColumnSizeSaveTF = True
        Me.lvQuesAnswer.fnSetCopyTF = True
        Me.lvQuesAnswer.fnSetDelTF = True
        Me.lvQuesAnswer.fnUseFilterTF = False
        Me.lvQuesAnswer.FullRowSelect = True
        Me.lvQuesAnswer.GridLines = True
        Me.lvQuesAnswer.HideSelection = False
        Me.lvQuesAnswer.Location = New System.Drawing.Point(360, 64)
        Me.lvQuesAnswer.MultiSelect = False
        Me.lvQuesAnswer.Name = "lvQuesAnswer"
        Me.lvQuesAnswer.Size = New System.Drawing.Size(328, 392)
        Me.lvQuesAnswer.TabIndex = 3
        Me.lvQuesAnswer.UseCompatibleStateImageBehavior = False
        Me.lvQuesAnswer.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "선택형 답변"
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "사용"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 40
        '
        'btnAnswerAdd
        '
        Me.btnAnswerAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAnswerAdd.Location = New System.Drawing.Point(360, 464)
        Me.btnAnswerAdd.Name = "btnAnswerAdd"
        Me.btnAnswerAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnAnswerAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAnswerAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAnswerAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAnswerAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAnswerAdd.SetFocusMark = True
        Me.btnAnswerAdd.SetImageXGap = 0
        Me.btnAnswerAdd.SetImageYGap = 0
        Me.btnAnswerAdd.SetLeftRounding = True
        Me.btnAnswerAdd.SetOnOff = True
        Me.btnAnswerAdd.SetRightRounding = True
        Me.btnAnswerAdd.SetSubTextMode = False
        Me.btnAnswerAdd.SetXGap = 0
        Me.btnAnswerAdd.SetYGap = 0
        Me.btnAnswerAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnAnswerAdd.TabIndex = 8
        Me.btnAnswerAdd.Text = "등록"
        Me.btnAnswerAdd.UseVisualStyleBackColor = True
        '
        'btnQuesDown
        '
        Me.btnQuesDown.ForeColor = System.Drawing.Color.Black
        Me.btnQuesDown.Image = My.Resources.Resources.arrow_down
        Me.btnQuesDown.Location = New System.Drawing.Point(240, 464)
        Me.btnQuesDown.Name = "btnQuesDown"
        Me.btnQuesDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnQuesDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesDown.SetFocusMark = True
        Me.btnQuesDown.SetImageXGap = 0
        Me.btnQuesDown.SetImageYGap = 0
        Me.btnQuesDown.SetLeftRounding = True
        Me.btnQuesDown.SetOnOff = True
        Me.btnQuesDown.SetRightRounding = True
        Me.btnQuesDown.SetSubTextMode = False
        Me.btnQuesDown.SetXGap = 0
        Me.btnQuesDown.SetYGap = 0
        Me.btnQuesDown.Size = New System.Drawing.Size(32, 24)
        Me.btnQuesDown.TabIndex = 7
        Me.btnQuesDown.Text = " "
        Me.btnQuesDown.UseVisualStyleBackColor = True
        '
        'btnQuesUp
        '
        Me.btnQuesUp.ForeColor = System.Drawing.Color.Black
        Me.btnQuesUp.Image = My.Resources.Resources.arrow_up
        Me.btnQuesUp.Location = New System.Drawing.Point(200, 464)
        Me.btnQuesUp.Name = "btnQuesUp"
        Me.btnQuesUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnQuesUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesUp.SetFocusMark = True
        Me.btnQuesUp.SetImageXGap = 0
        Me.btnQuesUp.SetImageYGap = 0
        Me.btnQuesUp.SetLeftRounding = True
        Me.btnQuesUp.SetOnOff = True
        Me.btnQuesUp.SetRightRounding = True
        Me.btnQuesUp.SetSubTextMode = False
        Me.btnQuesUp.SetXGap = 0
        Me.btnQuesUp.SetYGap = 0
        Me.btnQuesUp.Size = New System.Drawing.Size(32, 24)
        Me.btnQuesUp.TabIndex = 6
        Me.btnQuesUp.Text = " "
        Me.btnQuesUp.UseVisualStyleBackColor = True
        '
        'btnQuesModify
        '
        Me.btnQuesModify.ForeColor = System.Drawing.Color.Black
        Me.btnQuesModify.Location = New System.Drawing.Point(104, 464)
        Me.btnQuesModify.Name = "btnQuesModify"
        Me.btnQuesModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnQuesModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesModify.SetFocusMark = True
        Me.btnQuesModify.SetImageXGap = 0
        Me.btnQuesModify.SetImageYGap = 0
        Me.btnQuesModify.SetLeftRounding = True
        Me.btnQuesModify.SetOnOff = True
        Me.btnQuesModify.SetRightRounding = True
        Me.btnQuesModify.SetSubTextMode = False
        Me.btnQuesModify.SetXGap = 0
        Me.btnQuesModify.SetYGap = 0
        Me.btnQuesModify.Size = New System.Drawing.Size(88, 24)
        Me.btnQuesModify.TabIndex = 5
        Me.btnQuesModify.Text = "수정"
        Me.btnQuesModify.UseVisualStyleBackColor = True
        '
        'lvQues
        '
        Me.lvQues.AllowColumnReorder = True
        Me.lvQues.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvQues.AutoNoResult = False
        Me.lvQues.AutoSort = True
        Me.lvQues.AutoSortEndUpdate = True
        Me.lvQues.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvQues.fnSetColumnSizeSaveTF = True
        Me.lvQues.fnSetCopyTF = True
        Me.lvQues.fnSetDelTF = True
        Me.lvQues.fnUseFilterTF = False
        Me.lvQues.FullRowSelect = True
        Me.lvQues.GridLines = True
        Me.lvQues.HideSelection = False
        Me.lvQues.Location = New System.Drawing.Point(8, 64)
        Me.lvQues.MultiSelect = False
        Me.lvQues.Name = "lvQues"
        Me.lvQues.Size = New System.Drawing.Size(336, 392)
        Me.lvQues.TabIndex = 2
        Me.lvQues.UseCompatibleStateImageBehavior = False
        Me.lvQues.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "상담 항목"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "답변"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "사용"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 40
        '
        'btnQuesAdd
        '
        Me.btnQuesAdd.ForeColor = System.Drawing.Color.Black
        Me.btnQuesAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnQuesAdd.Name = "btnQuesAdd"
        Me.btnQuesAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnQuesAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnQuesAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnQuesAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnQuesAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnQuesAdd.SetFocusMark = True
        Me.btnQuesAdd.SetImageXGap = 0
        Me.btnQuesAdd.SetImageYGap = 0
        Me.btnQuesAdd.SetLeftRounding = True
        Me.btnQuesAdd.SetOnOff = True
        Me.btnQuesAdd.SetRightRounding = True
        Me.btnQuesAdd.SetSubTextMode = False
        Me.btnQuesAdd.SetXGap = 0
        Me.btnQuesAdd.SetYGap = 0
        Me.btnQuesAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnQuesAdd.TabIndex = 4
        Me.btnQuesAdd.Text = "등록"
        Me.btnQuesAdd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(680, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "상담 항목 설정"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCounselDivList
        '
        Me.pnlCounselDivList.Controls.Add(Me.btnCounselDivDown)
        Me.pnlCounselDivList.Controls.Add(Me.btnCounselDivUp)
        Me.pnlCounselDivList.Controls.Add(Me.btnCounselDivRemove)
        Me.pnlCounselDivList.Controls.Add(Me.btnCounselDivModify)
        Me.pnlCounselDivList.Controls.Add(Me.lvCounselDiv)
        Me.pnlCounselDivList.Controls.Add(Me.btnCounselDivAdd)
        Me.pnlCounselDivList.Controls.Add(Me.Label5)
        Me.pnlCounselDivList.fnSetDiameter = 0
        Me.pnlCounselDivList.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCounselDivList.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCounselDivList.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCounselDivList.Location = New System.Drawing.Point(208, 8)
        Me.pnlCounselDivList.Name = "pnlCounselDivList"
        Me.pnlCounselDivList.Size = New System.Drawing.Size(696, 496)
        Me.pnlCounselDivList.TabIndex = 45
        '
        'btnCounselDivDown
        '
        Me.btnCounselDivDown.ForeColor = System.Drawing.Color.Black
        Me.btnCounselDivDown.Image = My.Resources.Resources.arrow_down
        Me.btnCounselDivDown.Location = New System.Drawing.Point(656, 464)
        Me.btnCounselDivDown.Name = "btnCounselDivDown"
        Me.btnCounselDivDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselDivDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDivDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDivDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDivDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDivDown.SetFocusMark = True
        Me.btnCounselDivDown.SetImageXGap = 0
        Me.btnCounselDivDown.SetImageYGap = 0
        Me.btnCounselDivDown.SetLeftRounding = True
        Me.btnCounselDivDown.SetOnOff = True
        Me.btnCounselDivDown.SetRightRounding = True
        Me.btnCounselDivDown.SetSubTextMode = False
        Me.btnCounselDivDown.SetXGap = 0
        Me.btnCounselDivDown.SetYGap = 0
        Me.btnCounselDivDown.Size = New System.Drawing.Size(32, 24)
        Me.btnCounselDivDown.TabIndex = 35
        Me.btnCounselDivDown.Text = " "
        Me.btnCounselDivDown.UseVisualStyleBackColor = True
        '
        'btnCounselDivUp
        '
        Me.btnCounselDivUp.ForeColor = System.Drawing.Color.Black
        Me.btnCounselDivUp.Image = My.Resources.Resources.arrow_up
        Me.btnCounselDivUp.Location = New System.Drawing.Point(616, 464)
        Me.btnCounselDivUp.Name = "btnCounselDivUp"
        Me.btnCounselDivUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselDivUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDivUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDivUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDivUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDivUp.SetFocusMark = True
        Me.btnCounselDivUp.SetImageXGap = 0
        Me.btnCounselDivUp.SetImageYGap = 0
        Me.btnCounselDivUp.SetLeftRounding = True
        Me.btnCounselDivUp.SetOnOff = True
        Me.btnCounselDivUp.SetRightRounding = True
        Me.btnCounselDivUp.SetSubTextMode = False
        Me.btnCounselDivUp.SetXGap = 0
        Me.btnCounselDivUp.SetYGap = 0
        Me.btnCounselDivUp.Size = New System.Drawing.Size(32, 24)
        Me.btnCounselDivUp.TabIndex = 34
        Me.btnCounselDivUp.Text = " "
        Me.btnCounselDivUp.UseVisualStyleBackColor = True
        '
        'btnCounselDivRemove
        '
        Me.btnCounselDivRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCounselDivRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnCounselDivRemove.Name = "btnCounselDivRemove"
        Me.btnCounselDivRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselDivRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDivRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDivRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDivRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDivRemove.SetFocusMark = True
        Me.btnCounselDivRemove.SetImageXGap = 0
        Me.btnCounselDivRemove.SetImageYGap = 0
        Me.btnCounselDivRemove.SetLeftRounding = True
        Me.btnCounselDivRemove.SetOnOff = True
        Me.btnCounselDivRemove.SetRightRounding = True
        Me.btnCounselDivRemove.SetSubTextMode = False
        Me.btnCounselDivRemove.SetXGap = 0
        Me.btnCounselDivRemove.SetYGap = 0
        Me.btnCounselDivRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselDivRemove.TabIndex = 33
        Me.btnCounselDivRemove.Text = "삭제"
        Me.btnCounselDivRemove.UseVisualStyleBackColor = True
        '
        'btnCounselDivModify
        '
        Me.btnCounselDivModify.ForeColor = System.Drawing.Color.Black
        Me.btnCounselDivModify.Location = New System.Drawing.Point(104, 464)
        Me.btnCounselDivModify.Name = "btnCounselDivModify"
        Me.btnCounselDivModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselDivModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDivModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDivModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDivModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDivModify.SetFocusMark = True
        Me.btnCounselDivModify.SetImageXGap = 0
        Me.btnCounselDivModify.SetImageYGap = 0
        Me.btnCounselDivModify.SetLeftRounding = True
        Me.btnCounselDivModify.SetOnOff = True
        Me.btnCounselDivModify.SetRightRounding = True
        Me.btnCounselDivModify.SetSubTextMode = False
        Me.btnCounselDivModify.SetXGap = 0
        Me.btnCounselDivModify.SetYGap = 0
        Me.btnCounselDivModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselDivModify.TabIndex = 32
        Me.btnCounselDivModify.Text = "수정"
        Me.btnCounselDivModify.UseVisualStyleBackColor = True
        '
        'lvCounselDiv
        '
        Me.lvCounselDiv.AllowColumnReorder = True
        Me.lvCounselDiv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCounselDiv.AutoNoResult = False
        Me.lvCounselDiv.AutoSort = True
        Me.lvCounselDiv.AutoSortEndUpdate = True
        Me.lvCounselDiv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.lvCounselDiv.fnSetColumnSizeSaveTF = True
        Me.lvCounselDiv.fnSetCopyTF = True
        Me.lvCounselDiv.fnSetDelTF = True
        Me.lvCounselDiv.fnUseFilterTF = False
        Me.lvCounselDiv.FullRowSelect = True
        Me.lvCounselDiv.GridLines = True
        Me.lvCounselDiv.HideSelection = False
        Me.lvCounselDiv.Location = New System.Drawing.Point(8, 40)
        Me.lvCounselDiv.MultiSelect = False
        Me.lvCounselDiv.Name = "lvCounselDiv"
        Me.lvCounselDiv.Size = New System.Drawing.Size(680, 416)
        Me.lvCounselDiv.TabIndex = 31
        Me.lvCounselDiv.UseCompatibleStateImageBehavior = False
        Me.lvCounselDiv.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "상담구분명"
        Me.ColumnHeader6.Width = 150
        '
        'btnCounselDivAdd
        '
        Me.btnCounselDivAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCounselDivAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnCounselDivAdd.Name = "btnCounselDivAdd"
        Me.btnCounselDivAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselDivAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselDivAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselDivAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselDivAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselDivAdd.SetFocusMark = True
        Me.btnCounselDivAdd.SetImageXGap = 0
        Me.btnCounselDivAdd.SetImageYGap = 0
        Me.btnCounselDivAdd.SetLeftRounding = True
        Me.btnCounselDivAdd.SetOnOff = True
        Me.btnCounselDivAdd.SetRightRounding = True
        Me.btnCounselDivAdd.SetSubTextMode = False
        Me.btnCounselDivAdd.SetXGap = 0
        Me.btnCounselDivAdd.SetYGap = 0
        Me.btnCounselDivAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselDivAdd.TabIndex = 4
        Me.btnCounselDivAdd.Text = "등록"
        Me.btnCounselDivAdd.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(568, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "상담 구분 설정"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "개인 홈페이지, 블로그, SNS 등에서 비타민CRM과 연동하여 상담 접수를 받을 수 있습니" &
    "다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(680, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "외부 상담 연동"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutCounselTF
        '
        Me.chkOutCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutCounselTF.Checked = False
        Me.chkOutCounselTF.EventEnabled = True
        Me.chkOutCounselTF.fnGetText = "사용"
        Me.chkOutCounselTF.Location = New System.Drawing.Point(120, 64)
        Me.chkOutCounselTF.Name = "chkOutCounselTF"
        Me.chkOutCounselTF.Size = New System.Drawing.Size(150, 24)
        Me.chkOutCounselTF.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "외부 상담 연동"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOutCounsel
        '
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor8)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor7)
        Me.pnlOutCounsel.Controls.Add(Me.btnApiManual)
        Me.pnlOutCounsel.Controls.Add(Me.rsOutCounselType)
        Me.pnlOutCounsel.Controls.Add(Me.Label7)
        Me.pnlOutCounsel.Controls.Add(Me.Panel4)
        Me.pnlOutCounsel.Controls.Add(Me.btnApiKeyPublish)
        Me.pnlOutCounsel.Controls.Add(Me.txtApiKey)
        Me.pnlOutCounsel.Controls.Add(Me.Label6)
        Me.pnlOutCounsel.Controls.Add(Me.btnOutCounselUrlCopy)
        Me.pnlOutCounsel.Controls.Add(Me.btnOutCounselUrlShow)
        Me.pnlOutCounsel.Controls.Add(Me.RcCommentLabel5)
        Me.pnlOutCounsel.Controls.Add(Me.RcCommentLabel4)
        Me.pnlOutCounsel.Controls.Add(Me.cboSmsCounselAdd)
        Me.pnlOutCounsel.Controls.Add(Me.Label22)
        Me.pnlOutCounsel.Controls.Add(Me.Label21)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor5)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor6)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor4)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor3)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor2)
        Me.pnlOutCounsel.Controls.Add(Me.btnThemeColor1)
        Me.pnlOutCounsel.Controls.Add(Me.Label9)
        Me.pnlOutCounsel.Controls.Add(Me.txtOutCounselUrl)
        Me.pnlOutCounsel.Controls.Add(Me.Label8)
        Me.pnlOutCounsel.Controls.Add(Me.Label15)
        Me.pnlOutCounsel.Controls.Add(Me.txtNoticeMent)
        Me.pnlOutCounsel.Location = New System.Drawing.Point(8, 88)
        Me.pnlOutCounsel.Name = "pnlOutCounsel"
        Me.pnlOutCounsel.Size = New System.Drawing.Size(680, 400)
        Me.pnlOutCounsel.TabIndex = 62
        '
        'btnThemeColor8
        '
        Me.btnThemeColor8.BackColor = System.Drawing.Color.White
        Me.btnThemeColor8.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor8.Location = New System.Drawing.Point(224, 240)
        Me.btnThemeColor8.Name = "btnThemeColor8"
        Me.btnThemeColor8.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor8.SetFlatColorClick = System.Drawing.Color.Coral
        Me.btnThemeColor8.SetFlatColorNormal = System.Drawing.Color.Coral
        Me.btnThemeColor8.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor8.SetFlatColorOver = System.Drawing.Color.Coral
        Me.btnThemeColor8.SetFocusMark = True
        Me.btnThemeColor8.SetImageXGap = 0
        Me.btnThemeColor8.SetImageYGap = 0
        Me.btnThemeColor8.SetLeftRounding = True
        Me.btnThemeColor8.SetOnOff = True
        Me.btnThemeColor8.SetRightRounding = True
        Me.btnThemeColor8.SetSubTextMode = False
        Me.btnThemeColor8.SetXGap = 0
        Me.btnThemeColor8.SetYGap = 0
        Me.btnThemeColor8.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor8.TabIndex = 49
        Me.btnThemeColor8.Text = " "
        Me.btnThemeColor8.UseVisualStyleBackColor = False
        '
        'btnThemeColor7
        '
        Me.btnThemeColor7.BackColor = System.Drawing.Color.White
        Me.btnThemeColor7.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor7.Location = New System.Drawing.Point(392, 240)
        Me.btnThemeColor7.Name = "btnThemeColor7"
        Me.btnThemeColor7.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor7.SetFlatColorClick = System.Drawing.Color.SteelBlue
        Me.btnThemeColor7.SetFlatColorNormal = System.Drawing.Color.SteelBlue
        Me.btnThemeColor7.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor7.SetFlatColorOver = System.Drawing.Color.SteelBlue
        Me.btnThemeColor7.SetFocusMark = True
        Me.btnThemeColor7.SetImageXGap = 0
        Me.btnThemeColor7.SetImageYGap = 0
        Me.btnThemeColor7.SetLeftRounding = True
        Me.btnThemeColor7.SetOnOff = True
        Me.btnThemeColor7.SetRightRounding = True
        Me.btnThemeColor7.SetSubTextMode = False
        Me.btnThemeColor7.SetXGap = 0
        Me.btnThemeColor7.SetYGap = 0
        Me.btnThemeColor7.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor7.TabIndex = 48
        Me.btnThemeColor7.Text = " "
        Me.btnThemeColor7.UseVisualStyleBackColor = False
        '
        'btnApiManual
        '
        Me.btnApiManual.BackColor = System.Drawing.Color.White
        Me.btnApiManual.ForeColor = System.Drawing.Color.Black
        Me.btnApiManual.Location = New System.Drawing.Point(592, 128)
        Me.btnApiManual.Name = "btnApiManual"
        Me.btnApiManual.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnApiManual.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnApiManual.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnApiManual.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnApiManual.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnApiManual.SetFocusMark = True
        Me.btnApiManual.SetImageXGap = 0
        Me.btnApiManual.SetImageYGap = 0
        Me.btnApiManual.SetLeftRounding = True
        Me.btnApiManual.SetOnOff = True
        Me.btnApiManual.SetRightRounding = True
        Me.btnApiManual.SetSubTextMode = False
        Me.btnApiManual.SetXGap = 0
        Me.btnApiManual.SetYGap = 0
        Me.btnApiManual.Size = New System.Drawing.Size(88, 24)
        Me.btnApiManual.TabIndex = 47
        Me.btnApiManual.Text = "매뉴얼"
        Me.btnApiManual.UseVisualStyleBackColor = False
        '
        'rsOutCounselType
        '
        Me.rsOutCounselType.BackColor = System.Drawing.Color.Transparent
        Me.rsOutCounselType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsOutCounselType.Checked = True
        Me.rsOutCounselType.fn3rdStatus = False
        Me.rsOutCounselType.fnChecked = True
        Me.rsOutCounselType.fnSelected = 0
        Me.rsOutCounselType.fnSet3rdText = "Center"
        Me.rsOutCounselType.fnSet3rdValue = "1"
        Me.rsOutCounselType.fnSetOffText = "API"
        Me.rsOutCounselType.fnSetOffValue = "2"
        Me.rsOutCounselType.fnSetOnText = "링크"
        Me.rsOutCounselType.fnSetOnValue = "0"
        Me.rsOutCounselType.Location = New System.Drawing.Point(112, 8)
        Me.rsOutCounselType.Name = "rsOutCounselType"
        Me.rsOutCounselType.Selected = 0
        Me.rsOutCounselType.Size = New System.Drawing.Size(128, 24)
        Me.rsOutCounselType.TabIndex = 46
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(0, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "연동 방식"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtCounselTypeDesc)
        Me.Panel4.Location = New System.Drawing.Point(112, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(568, 48)
        Me.Panel4.TabIndex = 44
        '
        'txtCounselTypeDesc
        '
        Me.txtCounselTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtCounselTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtCounselTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtCounselTypeDesc.Name = "txtCounselTypeDesc"
        Me.txtCounselTypeDesc.Size = New System.Drawing.Size(552, 40)
        Me.txtCounselTypeDesc.TabIndex = 0
        Me.txtCounselTypeDesc.Text = "링크 방식은 별도의 웹페이지 제작할 필요없이 비타민CRM에서 제공하는 입력폼을 홈페" &
    "이지, 블로그, SNS 등에 URL 링크로 연동하는 방식입니다."
        '
        'btnApiKeyPublish
        '
        Me.btnApiKeyPublish.BackColor = System.Drawing.Color.White
        Me.btnApiKeyPublish.ForeColor = System.Drawing.Color.Black
        Me.btnApiKeyPublish.Location = New System.Drawing.Point(496, 128)
        Me.btnApiKeyPublish.Name = "btnApiKeyPublish"
        Me.btnApiKeyPublish.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnApiKeyPublish.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnApiKeyPublish.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnApiKeyPublish.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnApiKeyPublish.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnApiKeyPublish.SetFocusMark = True
        Me.btnApiKeyPublish.SetImageXGap = 0
        Me.btnApiKeyPublish.SetImageYGap = 0
        Me.btnApiKeyPublish.SetLeftRounding = True
        Me.btnApiKeyPublish.SetOnOff = True
        Me.btnApiKeyPublish.SetRightRounding = True
        Me.btnApiKeyPublish.SetSubTextMode = False
        Me.btnApiKeyPublish.SetXGap = 0
        Me.btnApiKeyPublish.SetYGap = 0
        Me.btnApiKeyPublish.Size = New System.Drawing.Size(88, 24)
        Me.btnApiKeyPublish.TabIndex = 43
        Me.btnApiKeyPublish.Text = "재발행"
        Me.btnApiKeyPublish.UseVisualStyleBackColor = False
        '
        'txtApiKey
        '
        Me.txtApiKey.BackColor = System.Drawing.Color.White
        Me.txtApiKey.ForeColor = System.Drawing.Color.Black
        Me.txtApiKey.Location = New System.Drawing.Point(112, 128)
        Me.txtApiKey.MaxLength = 40
        Me.txtApiKey.Name = "txtApiKey"
        Me.txtApiKey.ReadOnly = True
        Me.txtApiKey.SetBackColor = System.Drawing.Color.White
        Me.txtApiKey.SetBackColorChange = True
        Me.txtApiKey.SetEnterToTabTF = False
        Me.txtApiKey.SetForeColor = System.Drawing.Color.Black
        Me.txtApiKey.SetInputAutoComma = False
        Me.txtApiKey.SetInputDecimalPoint = False
        Me.txtApiKey.SetInputMinus = False
        Me.txtApiKey.SetInputNumber = False
        Me.txtApiKey.SetInputPlus = False
        Me.txtApiKey.Size = New System.Drawing.Size(376, 25)
        Me.txtApiKey.TabIndex = 42
        Me.txtApiKey.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(0, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "API 키"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOutCounselUrlCopy
        '
        Me.btnOutCounselUrlCopy.BackColor = System.Drawing.Color.White
        Me.btnOutCounselUrlCopy.ForeColor = System.Drawing.Color.Black
        Me.btnOutCounselUrlCopy.Location = New System.Drawing.Point(592, 96)
        Me.btnOutCounselUrlCopy.Name = "btnOutCounselUrlCopy"
        Me.btnOutCounselUrlCopy.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnOutCounselUrlCopy.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutCounselUrlCopy.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutCounselUrlCopy.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutCounselUrlCopy.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutCounselUrlCopy.SetFocusMark = True
        Me.btnOutCounselUrlCopy.SetImageXGap = 0
        Me.btnOutCounselUrlCopy.SetImageYGap = 0
        Me.btnOutCounselUrlCopy.SetLeftRounding = True
        Me.btnOutCounselUrlCopy.SetOnOff = True
        Me.btnOutCounselUrlCopy.SetRightRounding = True
        Me.btnOutCounselUrlCopy.SetSubTextMode = False
        Me.btnOutCounselUrlCopy.SetXGap = 0
        Me.btnOutCounselUrlCopy.SetYGap = 0
        Me.btnOutCounselUrlCopy.Size = New System.Drawing.Size(88, 24)
        Me.btnOutCounselUrlCopy.TabIndex = 40
        Me.btnOutCounselUrlCopy.Text = "주소 복사"
        Me.btnOutCounselUrlCopy.UseVisualStyleBackColor = False
        '
        'btnOutCounselUrlShow
        '
        Me.btnOutCounselUrlShow.BackColor = System.Drawing.Color.White
        Me.btnOutCounselUrlShow.ForeColor = System.Drawing.Color.Black
        Me.btnOutCounselUrlShow.Location = New System.Drawing.Point(496, 96)
        Me.btnOutCounselUrlShow.Name = "btnOutCounselUrlShow"
        Me.btnOutCounselUrlShow.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnOutCounselUrlShow.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnOutCounselUrlShow.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOutCounselUrlShow.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnOutCounselUrlShow.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOutCounselUrlShow.SetFocusMark = True
        Me.btnOutCounselUrlShow.SetImageXGap = 0
        Me.btnOutCounselUrlShow.SetImageYGap = 0
        Me.btnOutCounselUrlShow.SetLeftRounding = True
        Me.btnOutCounselUrlShow.SetOnOff = True
        Me.btnOutCounselUrlShow.SetRightRounding = True
        Me.btnOutCounselUrlShow.SetSubTextMode = False
        Me.btnOutCounselUrlShow.SetXGap = 0
        Me.btnOutCounselUrlShow.SetYGap = 0
        Me.btnOutCounselUrlShow.Size = New System.Drawing.Size(88, 24)
        Me.btnOutCounselUrlShow.TabIndex = 39
        Me.btnOutCounselUrlShow.Text = "링크 접속"
        Me.btnOutCounselUrlShow.UseVisualStyleBackColor = False
        '
        'RcCommentLabel5
        '
        Me.RcCommentLabel5.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel5.fnSetText = "발신번호가 1500-0000입니다. 해당 번호의 스팸 여부를 사전 확인해 주세요."
        Me.RcCommentLabel5.Location = New System.Drawing.Point(112, 368)
        Me.RcCommentLabel5.Name = "RcCommentLabel5"
        Me.RcCommentLabel5.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel5.TabIndex = 38
        Me.RcCommentLabel5.TabStop = False
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "문자 잔액이 있을 경우만 발송되며, SMS 비용이 차감됩니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(112, 336)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel4.TabIndex = 37
        Me.RcCommentLabel4.TabStop = False
        '
        'cboSmsCounselAdd
        '
        Me.cboSmsCounselAdd.BackColor = System.Drawing.SystemColors.Window
        Me.cboSmsCounselAdd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSmsCounselAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmsCounselAdd.fnSetDefaultTextColor = True
        Me.cboSmsCounselAdd.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.cboSmsCounselAdd.ItemHeight = 19
        Me.cboSmsCounselAdd.Location = New System.Drawing.Point(112, 304)
        Me.cboSmsCounselAdd.Name = "cboSmsCounselAdd"
        Me.cboSmsCounselAdd.Size = New System.Drawing.Size(200, 25)
        Me.cboSmsCounselAdd.TabIndex = 35
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(0, 304)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "상담 등록시"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(0, 272)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "문자 알림 설정"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnThemeColor5
        '
        Me.btnThemeColor5.BackColor = System.Drawing.Color.White
        Me.btnThemeColor5.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor5.Location = New System.Drawing.Point(448, 240)
        Me.btnThemeColor5.Name = "btnThemeColor5"
        Me.btnThemeColor5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor5.SetFlatColorClick = System.Drawing.Color.MediumPurple
        Me.btnThemeColor5.SetFlatColorNormal = System.Drawing.Color.MediumPurple
        Me.btnThemeColor5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor5.SetFlatColorOver = System.Drawing.Color.MediumPurple
        Me.btnThemeColor5.SetFocusMark = True
        Me.btnThemeColor5.SetImageXGap = 0
        Me.btnThemeColor5.SetImageYGap = 0
        Me.btnThemeColor5.SetLeftRounding = True
        Me.btnThemeColor5.SetOnOff = True
        Me.btnThemeColor5.SetRightRounding = True
        Me.btnThemeColor5.SetSubTextMode = False
        Me.btnThemeColor5.SetXGap = 0
        Me.btnThemeColor5.SetYGap = 0
        Me.btnThemeColor5.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor5.TabIndex = 30
        Me.btnThemeColor5.Text = " "
        Me.btnThemeColor5.UseVisualStyleBackColor = False
        '
        'btnThemeColor6
        '
        Me.btnThemeColor6.BackColor = System.Drawing.Color.White
        Me.btnThemeColor6.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor6.Location = New System.Drawing.Point(504, 240)
        Me.btnThemeColor6.Name = "btnThemeColor6"
        Me.btnThemeColor6.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor6.SetFlatColorClick = System.Drawing.Color.DimGray
        Me.btnThemeColor6.SetFlatColorNormal = System.Drawing.Color.DimGray
        Me.btnThemeColor6.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor6.SetFlatColorOver = System.Drawing.Color.DimGray
        Me.btnThemeColor6.SetFocusMark = True
        Me.btnThemeColor6.SetImageXGap = 0
        Me.btnThemeColor6.SetImageYGap = 0
        Me.btnThemeColor6.SetLeftRounding = True
        Me.btnThemeColor6.SetOnOff = True
        Me.btnThemeColor6.SetRightRounding = True
        Me.btnThemeColor6.SetSubTextMode = False
        Me.btnThemeColor6.SetXGap = 0
        Me.btnThemeColor6.SetYGap = 0
        Me.btnThemeColor6.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor6.TabIndex = 31
        Me.btnThemeColor6.Text = " "
        Me.btnThemeColor6.UseVisualStyleBackColor = False
        '
        'btnThemeColor4
        '
        Me.btnThemeColor4.BackColor = System.Drawing.Color.White
        Me.btnThemeColor4.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor4.Location = New System.Drawing.Point(336, 240)
        Me.btnThemeColor4.Name = "btnThemeColor4"
        Me.btnThemeColor4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor4.SetFlatColorClick = System.Drawing.Color.Goldenrod
        Me.btnThemeColor4.SetFlatColorNormal = System.Drawing.Color.Goldenrod
        Me.btnThemeColor4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor4.SetFlatColorOver = System.Drawing.Color.Goldenrod
        Me.btnThemeColor4.SetFocusMark = True
        Me.btnThemeColor4.SetImageXGap = 0
        Me.btnThemeColor4.SetImageYGap = 0
        Me.btnThemeColor4.SetLeftRounding = True
        Me.btnThemeColor4.SetOnOff = True
        Me.btnThemeColor4.SetRightRounding = True
        Me.btnThemeColor4.SetSubTextMode = False
        Me.btnThemeColor4.SetXGap = 0
        Me.btnThemeColor4.SetYGap = 0
        Me.btnThemeColor4.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor4.TabIndex = 29
        Me.btnThemeColor4.Text = " "
        Me.btnThemeColor4.UseVisualStyleBackColor = False
        '
        'btnThemeColor3
        '
        Me.btnThemeColor3.BackColor = System.Drawing.Color.White
        Me.btnThemeColor3.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor3.Location = New System.Drawing.Point(280, 240)
        Me.btnThemeColor3.Name = "btnThemeColor3"
        Me.btnThemeColor3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor3.SetFlatColorClick = System.Drawing.Color.Maroon
        Me.btnThemeColor3.SetFlatColorNormal = System.Drawing.Color.Maroon
        Me.btnThemeColor3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor3.SetFlatColorOver = System.Drawing.Color.Maroon
        Me.btnThemeColor3.SetFocusMark = True
        Me.btnThemeColor3.SetImageXGap = 0
        Me.btnThemeColor3.SetImageYGap = 0
        Me.btnThemeColor3.SetLeftRounding = True
        Me.btnThemeColor3.SetOnOff = True
        Me.btnThemeColor3.SetRightRounding = True
        Me.btnThemeColor3.SetSubTextMode = False
        Me.btnThemeColor3.SetXGap = 0
        Me.btnThemeColor3.SetYGap = 0
        Me.btnThemeColor3.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor3.TabIndex = 28
        Me.btnThemeColor3.Text = " "
        Me.btnThemeColor3.UseVisualStyleBackColor = False
        '
        'btnThemeColor2
        '
        Me.btnThemeColor2.BackColor = System.Drawing.Color.White
        Me.btnThemeColor2.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor2.Location = New System.Drawing.Point(168, 240)
        Me.btnThemeColor2.Name = "btnThemeColor2"
        Me.btnThemeColor2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor2.SetFlatColorClick = System.Drawing.Color.MediumSeaGreen
        Me.btnThemeColor2.SetFlatColorNormal = System.Drawing.Color.MediumSeaGreen
        Me.btnThemeColor2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor2.SetFlatColorOver = System.Drawing.Color.MediumSeaGreen
        Me.btnThemeColor2.SetFocusMark = True
        Me.btnThemeColor2.SetImageXGap = 0
        Me.btnThemeColor2.SetImageYGap = 0
        Me.btnThemeColor2.SetLeftRounding = True
        Me.btnThemeColor2.SetOnOff = True
        Me.btnThemeColor2.SetRightRounding = True
        Me.btnThemeColor2.SetSubTextMode = False
        Me.btnThemeColor2.SetXGap = 0
        Me.btnThemeColor2.SetYGap = 0
        Me.btnThemeColor2.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor2.TabIndex = 27
        Me.btnThemeColor2.Text = " "
        Me.btnThemeColor2.UseVisualStyleBackColor = False
        '
        'btnThemeColor1
        '
        Me.btnThemeColor1.BackColor = System.Drawing.Color.White
        Me.btnThemeColor1.ForeColor = System.Drawing.Color.White
        Me.btnThemeColor1.Location = New System.Drawing.Point(112, 240)
        Me.btnThemeColor1.Name = "btnThemeColor1"
        Me.btnThemeColor1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaB
        Me.btnThemeColor1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.btnThemeColor1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.btnThemeColor1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnThemeColor1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.btnThemeColor1.SetFocusMark = True
        Me.btnThemeColor1.SetImageXGap = 0
        Me.btnThemeColor1.SetImageYGap = 0
        Me.btnThemeColor1.SetLeftRounding = True
        Me.btnThemeColor1.SetOnOff = True
        Me.btnThemeColor1.SetRightRounding = True
        Me.btnThemeColor1.SetSubTextMode = False
        Me.btnThemeColor1.SetXGap = 0
        Me.btnThemeColor1.SetYGap = 0
        Me.btnThemeColor1.Size = New System.Drawing.Size(48, 24)
        Me.btnThemeColor1.TabIndex = 26
        Me.btnThemeColor1.Text = " "
        Me.btnThemeColor1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(0, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "테마 색상"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOutCounselUrl
        '
        Me.txtOutCounselUrl.BackColor = System.Drawing.Color.White
        Me.txtOutCounselUrl.ForeColor = System.Drawing.Color.Black
        Me.txtOutCounselUrl.Location = New System.Drawing.Point(112, 96)
        Me.txtOutCounselUrl.MaxLength = 40
        Me.txtOutCounselUrl.Name = "txtOutCounselUrl"
        Me.txtOutCounselUrl.ReadOnly = True
        Me.txtOutCounselUrl.SetBackColor = System.Drawing.Color.White
        Me.txtOutCounselUrl.SetBackColorChange = True
        Me.txtOutCounselUrl.SetEnterToTabTF = False
        Me.txtOutCounselUrl.SetForeColor = System.Drawing.Color.Black
        Me.txtOutCounselUrl.SetInputAutoComma = False
        Me.txtOutCounselUrl.SetInputDecimalPoint = False
        Me.txtOutCounselUrl.SetInputMinus = False
        Me.txtOutCounselUrl.SetInputNumber = False
        Me.txtOutCounselUrl.SetInputPlus = False
        Me.txtOutCounselUrl.Size = New System.Drawing.Size(376, 25)
        Me.txtOutCounselUrl.TabIndex = 24
        Me.txtOutCounselUrl.TextDefault = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(0, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "링크 주소"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(0, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "안내 문구"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoticeMent
        '
        Me.txtNoticeMent.AcceptsReturn = True
        Me.txtNoticeMent.BackColor = System.Drawing.Color.White
        Me.txtNoticeMent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNoticeMent.ForeColor = System.Drawing.Color.Black
        Me.txtNoticeMent.Location = New System.Drawing.Point(112, 160)
        Me.txtNoticeMent.MaxLength = 1000
        Me.txtNoticeMent.Multiline = True
        Me.txtNoticeMent.Name = "txtNoticeMent"
        Me.txtNoticeMent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNoticeMent.SetBackColor = System.Drawing.Color.White
        Me.txtNoticeMent.SetBackColorChange = True
        Me.txtNoticeMent.SetEnterToTabTF = False
        Me.txtNoticeMent.SetForeColor = System.Drawing.Color.Black
        Me.txtNoticeMent.SetInputAutoComma = False
        Me.txtNoticeMent.SetInputDecimalPoint = False
        Me.txtNoticeMent.SetInputMinus = False
        Me.txtNoticeMent.SetInputNumber = False
        Me.txtNoticeMent.SetInputPlus = False
        Me.txtNoticeMent.Size = New System.Drawing.Size(568, 72)
        Me.txtNoticeMent.TabIndex = 22
        Me.txtNoticeMent.TextDefault = ""
        '
        'pnlOutDetail
        '
        Me.pnlOutDetail.Controls.Add(Me.Label20)
        Me.pnlOutDetail.Controls.Add(Me.RcCommentLabel3)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseUserName)
        Me.pnlOutDetail.Controls.Add(Me.txtOutUseDivName)
        Me.pnlOutDetail.Controls.Add(Me.Label27)
        Me.pnlOutDetail.Controls.Add(Me.Label29)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseUserTF)
        Me.pnlOutDetail.Controls.Add(Me.Label12)
        Me.pnlOutDetail.Controls.Add(Me.chkOutUseDivTF)
        Me.pnlOutDetail.fnSetDiameter = 0
        Me.pnlOutDetail.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutDetail.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlOutDetail.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlOutDetail.Location = New System.Drawing.Point(208, 8)
        Me.pnlOutDetail.Name = "pnlOutDetail"
        Me.pnlOutDetail.Size = New System.Drawing.Size(696, 496)
        Me.pnlOutDetail.TabIndex = 51
        Me.pnlOutDetail.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(8, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 24)
        Me.Label20.TabIndex = 75
        Me.Label20.Text = "용어 변경"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "비타민CRM상의 용어를 외부 페이지에서 변경합니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 128)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(568, 24)
        Me.RcCommentLabel3.TabIndex = 74
        '
        'txtOutUseUserName
        '
        Me.txtOutUseUserName.BackColor = System.Drawing.Color.White
        Me.txtOutUseUserName.Enabled = False
        Me.txtOutUseUserName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseUserName.Location = New System.Drawing.Point(240, 96)
        Me.txtOutUseUserName.MaxLength = 20
        Me.txtOutUseUserName.Name = "txtOutUseUserName"
        Me.txtOutUseUserName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseUserName.SetBackColorChange = True
        Me.txtOutUseUserName.SetEnterToTabTF = False
        Me.txtOutUseUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseUserName.SetInputAutoComma = False
        Me.txtOutUseUserName.SetInputDecimalPoint = False
        Me.txtOutUseUserName.SetInputMinus = False
        Me.txtOutUseUserName.SetInputNumber = False
        Me.txtOutUseUserName.SetInputPlus = False
        Me.txtOutUseUserName.Size = New System.Drawing.Size(104, 25)
        Me.txtOutUseUserName.TabIndex = 72
        Me.txtOutUseUserName.TextDefault = "담당자"
        '
        'txtOutUseDivName
        '
        Me.txtOutUseDivName.BackColor = System.Drawing.Color.White
        Me.txtOutUseDivName.Enabled = False
        Me.txtOutUseDivName.ForeColor = System.Drawing.Color.Black
        Me.txtOutUseDivName.Location = New System.Drawing.Point(120, 96)
        Me.txtOutUseDivName.MaxLength = 20
        Me.txtOutUseDivName.Name = "txtOutUseDivName"
        Me.txtOutUseDivName.SetBackColor = System.Drawing.Color.White
        Me.txtOutUseDivName.SetBackColorChange = True
        Me.txtOutUseDivName.SetEnterToTabTF = False
        Me.txtOutUseDivName.SetForeColor = System.Drawing.Color.Black
        Me.txtOutUseDivName.SetInputAutoComma = False
        Me.txtOutUseDivName.SetInputDecimalPoint = False
        Me.txtOutUseDivName.SetInputMinus = False
        Me.txtOutUseDivName.SetInputNumber = False
        Me.txtOutUseDivName.SetInputPlus = False
        Me.txtOutUseDivName.Size = New System.Drawing.Size(112, 25)
        Me.txtOutUseDivName.TabIndex = 69
        Me.txtOutUseDivName.TextDefault = "문의 구분"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(680, 23)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "외부 상담 기능의 세부 내용을 설정합니다."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(568, 23)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "외부 상담 옵션"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutUseUserTF
        '
        Me.chkOutUseUserTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseUserTF.Checked = False
        Me.chkOutUseUserTF.EventEnabled = True
        Me.chkOutUseUserTF.fnGetText = "담당자"
        Me.chkOutUseUserTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseUserTF.Location = New System.Drawing.Point(240, 64)
        Me.chkOutUseUserTF.Name = "chkOutUseUserTF"
        Me.chkOutUseUserTF.Size = New System.Drawing.Size(104, 24)
        Me.chkOutUseUserTF.TabIndex = 59
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "사용 옵션"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutUseDivTF
        '
        Me.chkOutUseDivTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutUseDivTF.Checked = False
        Me.chkOutUseDivTF.EventEnabled = True
        Me.chkOutUseDivTF.fnGetText = "상담 구분"
        Me.chkOutUseDivTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutUseDivTF.Location = New System.Drawing.Point(120, 64)
        Me.chkOutUseDivTF.Name = "chkOutUseDivTF"
        Me.chkOutUseDivTF.Size = New System.Drawing.Size(112, 24)
        Me.chkOutUseDivTF.TabIndex = 56
        '
        'pnlCounselChart
        '
        Me.pnlCounselChart.Controls.Add(Me.Label11)
        Me.pnlCounselChart.Controls.Add(Me.btnCounselChartDown)
        Me.pnlCounselChart.Controls.Add(Me.btnCounselChartUp)
        Me.pnlCounselChart.Controls.Add(Me.btnCounselChartRemove)
        Me.pnlCounselChart.Controls.Add(Me.btnCounselChartModify)
        Me.pnlCounselChart.Controls.Add(Me.lvCounselChart)
        Me.pnlCounselChart.Controls.Add(Me.btnCounselChartAdd)
        Me.pnlCounselChart.Controls.Add(Me.Label10)
        Me.pnlCounselChart.fnSetDiameter = 0
        Me.pnlCounselChart.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCounselChart.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCounselChart.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCounselChart.Location = New System.Drawing.Point(208, 8)
        Me.pnlCounselChart.Name = "pnlCounselChart"
        Me.pnlCounselChart.Size = New System.Drawing.Size(696, 496)
        Me.pnlCounselChart.TabIndex = 52
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(680, 23)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "비타민CRM 차트 앱에서 사용한 양식지를 등록하여 펜차트로 사용할 수 있습니다."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCounselChartDown
        '
        Me.btnCounselChartDown.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChartDown.Image = My.Resources.Resources.arrow_down
        Me.btnCounselChartDown.Location = New System.Drawing.Point(656, 464)
        Me.btnCounselChartDown.Name = "btnCounselChartDown"
        Me.btnCounselChartDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselChartDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChartDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChartDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChartDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChartDown.SetFocusMark = True
        Me.btnCounselChartDown.SetImageXGap = 0
        Me.btnCounselChartDown.SetImageYGap = 0
        Me.btnCounselChartDown.SetLeftRounding = True
        Me.btnCounselChartDown.SetOnOff = True
        Me.btnCounselChartDown.SetRightRounding = True
        Me.btnCounselChartDown.SetSubTextMode = False
        Me.btnCounselChartDown.SetXGap = 0
        Me.btnCounselChartDown.SetYGap = 0
        Me.btnCounselChartDown.Size = New System.Drawing.Size(32, 24)
        Me.btnCounselChartDown.TabIndex = 35
        Me.btnCounselChartDown.Text = " "
        Me.btnCounselChartDown.UseVisualStyleBackColor = True
        '
        'btnCounselChartUp
        '
        Me.btnCounselChartUp.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChartUp.Image = My.Resources.Resources.arrow_up
        Me.btnCounselChartUp.Location = New System.Drawing.Point(616, 464)
        Me.btnCounselChartUp.Name = "btnCounselChartUp"
        Me.btnCounselChartUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselChartUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChartUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChartUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChartUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChartUp.SetFocusMark = True
        Me.btnCounselChartUp.SetImageXGap = 0
        Me.btnCounselChartUp.SetImageYGap = 0
        Me.btnCounselChartUp.SetLeftRounding = True
        Me.btnCounselChartUp.SetOnOff = True
        Me.btnCounselChartUp.SetRightRounding = True
        Me.btnCounselChartUp.SetSubTextMode = False
        Me.btnCounselChartUp.SetXGap = 0
        Me.btnCounselChartUp.SetYGap = 0
        Me.btnCounselChartUp.Size = New System.Drawing.Size(32, 24)
        Me.btnCounselChartUp.TabIndex = 34
        Me.btnCounselChartUp.Text = " "
        Me.btnCounselChartUp.UseVisualStyleBackColor = True
        '
        'btnCounselChartRemove
        '
        Me.btnCounselChartRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChartRemove.Location = New System.Drawing.Point(200, 464)
        Me.btnCounselChartRemove.Name = "btnCounselChartRemove"
        Me.btnCounselChartRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselChartRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChartRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChartRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChartRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChartRemove.SetFocusMark = True
        Me.btnCounselChartRemove.SetImageXGap = 0
        Me.btnCounselChartRemove.SetImageYGap = 0
        Me.btnCounselChartRemove.SetLeftRounding = True
        Me.btnCounselChartRemove.SetOnOff = True
        Me.btnCounselChartRemove.SetRightRounding = True
        Me.btnCounselChartRemove.SetSubTextMode = False
        Me.btnCounselChartRemove.SetXGap = 0
        Me.btnCounselChartRemove.SetYGap = 0
        Me.btnCounselChartRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselChartRemove.TabIndex = 33
        Me.btnCounselChartRemove.Text = "삭제"
        Me.btnCounselChartRemove.UseVisualStyleBackColor = True
        '
        'btnCounselChartModify
        '
        Me.btnCounselChartModify.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChartModify.Location = New System.Drawing.Point(104, 464)
        Me.btnCounselChartModify.Name = "btnCounselChartModify"
        Me.btnCounselChartModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselChartModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChartModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChartModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChartModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChartModify.SetFocusMark = True
        Me.btnCounselChartModify.SetImageXGap = 0
        Me.btnCounselChartModify.SetImageYGap = 0
        Me.btnCounselChartModify.SetLeftRounding = True
        Me.btnCounselChartModify.SetOnOff = True
        Me.btnCounselChartModify.SetRightRounding = True
        Me.btnCounselChartModify.SetSubTextMode = False
        Me.btnCounselChartModify.SetXGap = 0
        Me.btnCounselChartModify.SetYGap = 0
        Me.btnCounselChartModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselChartModify.TabIndex = 32
        Me.btnCounselChartModify.Text = "수정"
        Me.btnCounselChartModify.UseVisualStyleBackColor = True
        '
        'lvCounselChart
        '
        Me.lvCounselChart.AllowColumnReorder = True
        Me.lvCounselChart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCounselChart.AutoNoResult = False
        Me.lvCounselChart.AutoSort = True
        Me.lvCounselChart.AutoSortEndUpdate = True
        Me.lvCounselChart.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvCounselChart.fnSetColumnSizeSaveTF = True
        Me.lvCounselChart.fnSetCopyTF = True
        Me.lvCounselChart.fnSetDelTF = True
        Me.lvCounselChart.fnUseFilterTF = False
        Me.lvCounselChart.FullRowSelect = True
        Me.lvCounselChart.GridLines = True
        Me.lvCounselChart.HideSelection = False
        Me.lvCounselChart.Location = New System.Drawing.Point(8, 64)
        Me.lvCounselChart.MultiSelect = False
        Me.lvCounselChart.Name = "lvCounselChart"
        Me.lvCounselChart.Size = New System.Drawing.Size(680, 392)
        Me.lvCounselChart.TabIndex = 31
        Me.lvCounselChart.UseCompatibleStateImageBehavior = False
        Me.lvCounselChart.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "차트명"
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "차트파일"
        Me.ColumnHeader9.Width = 200
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "파일사이즈"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader10.Width = 100
        '
        'btnCounselChartAdd
        '
        Me.btnCounselChartAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCounselChartAdd.Location = New System.Drawing.Point(8, 464)
        Me.btnCounselChartAdd.Name = "btnCounselChartAdd"
        Me.btnCounselChartAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.TemaA
        Me.btnCounselChartAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselChartAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselChartAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselChartAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselChartAdd.SetFocusMark = True
        Me.btnCounselChartAdd.SetImageXGap = 0
        Me.btnCounselChartAdd.SetImageYGap = 0
        Me.btnCounselChartAdd.SetLeftRounding = True
        Me.btnCounselChartAdd.SetOnOff = True
        Me.btnCounselChartAdd.SetRightRounding = True
        Me.btnCounselChartAdd.SetSubTextMode = False
        Me.btnCounselChartAdd.SetXGap = 0
        Me.btnCounselChartAdd.SetYGap = 0
        Me.btnCounselChartAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCounselChartAdd.TabIndex = 4
        Me.btnCounselChartAdd.Text = "등록"
        Me.btnCounselChartAdd.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(568, 23)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "상담 차트 설정"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCounselInfo
        '
        Me.pnlCounselInfo.Controls.Add(Me.chkMemRegNotifyAlarmTF)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel7)
        Me.pnlCounselInfo.Controls.Add(Me.chkCounselUserChangeTF)
        Me.pnlCounselInfo.Controls.Add(Me.Label23)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel6)
        Me.pnlCounselInfo.Controls.Add(Me.chkCounselReservePopupMemberDivTF)
        Me.pnlCounselInfo.Controls.Add(Me.Label19)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel2)
        Me.pnlCounselInfo.Controls.Add(Me.chkCounselAutoCompleteTF)
        Me.pnlCounselInfo.Controls.Add(Me.Label18)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel1)
        Me.pnlCounselInfo.Controls.Add(Me.Label14)
        Me.pnlCounselInfo.Controls.Add(Me.txtCounselReserveDay)
        Me.pnlCounselInfo.Controls.Add(Me.Label13)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel12)
        Me.pnlCounselInfo.Controls.Add(Me.RcCommentLabel10)
        Me.pnlCounselInfo.Controls.Add(Me.chkCounselReservePopupTF)
        Me.pnlCounselInfo.Controls.Add(Me.Label123)
        Me.pnlCounselInfo.Controls.Add(Me.chkCounselReserveTF)
        Me.pnlCounselInfo.Controls.Add(Me.Label38)
        Me.pnlCounselInfo.Controls.Add(Me.Label16)
        Me.pnlCounselInfo.Controls.Add(Me.Label17)
        Me.pnlCounselInfo.fnSetDiameter = 0
        Me.pnlCounselInfo.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCounselInfo.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCounselInfo.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCounselInfo.Location = New System.Drawing.Point(208, 8)
        Me.pnlCounselInfo.Name = "pnlCounselInfo"
        Me.pnlCounselInfo.Size = New System.Drawing.Size(696, 496)
        Me.pnlCounselInfo.TabIndex = 53
        '
        'chkMemRegNotifyAlarmTF
        '
        Me.chkMemRegNotifyAlarmTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMemRegNotifyAlarmTF.Checked = False
        Me.chkMemRegNotifyAlarmTF.EventEnabled = True
        Me.chkMemRegNotifyAlarmTF.fnGetText = "팝업 시 알림음 출력"
        Me.chkMemRegNotifyAlarmTF.Location = New System.Drawing.Point(120, 352)
        Me.chkMemRegNotifyAlarmTF.Name = "chkMemRegNotifyAlarmTF"
        Me.chkMemRegNotifyAlarmTF.Size = New System.Drawing.Size(272, 24)
        Me.chkMemRegNotifyAlarmTF.TabIndex = 77
        '
        'RcCommentLabel7
        '
        Me.RcCommentLabel7.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel7.fnSetText = "상담 등록 시의 담당자로 회원 정보의 담당자가 변경됩니다."
        Me.RcCommentLabel7.Location = New System.Drawing.Point(120, 224)
        Me.RcCommentLabel7.Name = "RcCommentLabel7"
        Me.RcCommentLabel7.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel7.TabIndex = 34
        '
        'chkCounselUserChangeTF
        '
        Me.chkCounselUserChangeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselUserChangeTF.Checked = False
        Me.chkCounselUserChangeTF.EventEnabled = True
        Me.chkCounselUserChangeTF.fnGetText = "사용"
        Me.chkCounselUserChangeTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCounselUserChangeTF.Location = New System.Drawing.Point(120, 192)
        Me.chkCounselUserChangeTF.Name = "chkCounselUserChangeTF"
        Me.chkCounselUserChangeTF.Size = New System.Drawing.Size(80, 24)
        Me.chkCounselUserChangeTF.TabIndex = 33
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 24)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "담당자 변경"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel6
        '
        Me.RcCommentLabel6.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel6.fnSetText = "PC 팝업 알림창으로 표시할 대상 회원 범위를 선택합니다."
        Me.RcCommentLabel6.Location = New System.Drawing.Point(120, 448)
        Me.RcCommentLabel6.Name = "RcCommentLabel6"
        Me.RcCommentLabel6.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel6.TabIndex = 31
        Me.RcCommentLabel6.Visible = False
        '
        'chkCounselReservePopupMemberDivTF
        '
        Me.chkCounselReservePopupMemberDivTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselReservePopupMemberDivTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkCounselReservePopupMemberDivTF.Checked = True
        Me.chkCounselReservePopupMemberDivTF.fn3rdStatus = False
        Me.chkCounselReservePopupMemberDivTF.fnChecked = True
        Me.chkCounselReservePopupMemberDivTF.fnSelected = 0
        Me.chkCounselReservePopupMemberDivTF.fnSet3rdText = "Center"
        Me.chkCounselReservePopupMemberDivTF.fnSet3rdValue = "1"
        Me.chkCounselReservePopupMemberDivTF.fnSetOffText = "내가 담당자인 회원"
        Me.chkCounselReservePopupMemberDivTF.fnSetOffValue = "2"
        Me.chkCounselReservePopupMemberDivTF.fnSetOnText = "조회 가능한 모든 회원"
        Me.chkCounselReservePopupMemberDivTF.fnSetOnValue = "0"
        Me.chkCounselReservePopupMemberDivTF.Location = New System.Drawing.Point(120, 416)
        Me.chkCounselReservePopupMemberDivTF.Name = "chkCounselReservePopupMemberDivTF"
        Me.chkCounselReservePopupMemberDivTF.Selected = 0
        Me.chkCounselReservePopupMemberDivTF.Size = New System.Drawing.Size(296, 24)
        Me.chkCounselReservePopupMemberDivTF.TabIndex = 30
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 416)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "알림 대상"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "상담 등록 시 먼저 등록된 진행중인 상담을 완료 처리를 할 수 있습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 288)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel2.TabIndex = 28
        '
        'chkCounselAutoCompleteTF
        '
        Me.chkCounselAutoCompleteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselAutoCompleteTF.Checked = False
        Me.chkCounselAutoCompleteTF.EventEnabled = True
        Me.chkCounselAutoCompleteTF.fnGetText = "사용"
        Me.chkCounselAutoCompleteTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCounselAutoCompleteTF.Location = New System.Drawing.Point(120, 256)
        Me.chkCounselAutoCompleteTF.Name = "chkCounselAutoCompleteTF"
        Me.chkCounselAutoCompleteTF.Size = New System.Drawing.Size(80, 24)
        Me.chkCounselAutoCompleteTF.TabIndex = 27
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(8, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 24)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "상담 완료 확인"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "상담 등록일 기준으로 설정한 날짜 이후로 기본값이 설정됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 160)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel1.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(232, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "일"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselReserveDay
        '
        Me.txtCounselReserveDay.BackColor = System.Drawing.Color.White
        Me.txtCounselReserveDay.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCounselReserveDay.ForeColor = System.Drawing.Color.Black
        Me.txtCounselReserveDay.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCounselReserveDay.Location = New System.Drawing.Point(120, 128)
        Me.txtCounselReserveDay.MaxLength = 4
        Me.txtCounselReserveDay.Name = "txtCounselReserveDay"
        Me.txtCounselReserveDay.SetBackColor = System.Drawing.Color.White
        Me.txtCounselReserveDay.SetBackColorChange = True
        Me.txtCounselReserveDay.SetEnterToTabTF = False
        Me.txtCounselReserveDay.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselReserveDay.SetInputAutoComma = True
        Me.txtCounselReserveDay.SetInputDecimalPoint = False
        Me.txtCounselReserveDay.SetInputMinus = False
        Me.txtCounselReserveDay.SetInputNumber = True
        Me.txtCounselReserveDay.SetInputPlus = False
        Me.txtCounselReserveDay.Size = New System.Drawing.Size(112, 25)
        Me.txtCounselReserveDay.TabIndex = 23
        Me.txtCounselReserveDay.Text = "0"
        Me.txtCounselReserveDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCounselReserveDay.TextDefault = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "상담 간격"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel12
        '
        Me.RcCommentLabel12.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel12.fnSetText = "상담 예약 시작 시간 5분 전 PC 팝업 알림창으로 알려줍니다."
        Me.RcCommentLabel12.Location = New System.Drawing.Point(120, 384)
        Me.RcCommentLabel12.Name = "RcCommentLabel12"
        Me.RcCommentLabel12.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel12.TabIndex = 14
        '
        'RcCommentLabel10
        '
        Me.RcCommentLabel10.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel10.fnSetText = "상담 등록 시 다음 상담일을 예약합니다."
        Me.RcCommentLabel10.Location = New System.Drawing.Point(120, 96)
        Me.RcCommentLabel10.Name = "RcCommentLabel10"
        Me.RcCommentLabel10.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel10.TabIndex = 10
        '
        'chkCounselReservePopupTF
        '
        Me.chkCounselReservePopupTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselReservePopupTF.Checked = False
        Me.chkCounselReservePopupTF.EventEnabled = True
        Me.chkCounselReservePopupTF.fnGetText = "사용"
        Me.chkCounselReservePopupTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCounselReservePopupTF.Location = New System.Drawing.Point(120, 320)
        Me.chkCounselReservePopupTF.Name = "chkCounselReservePopupTF"
        Me.chkCounselReservePopupTF.Size = New System.Drawing.Size(80, 24)
        Me.chkCounselReservePopupTF.TabIndex = 13
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label123.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.DimGray
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label123.Location = New System.Drawing.Point(8, 320)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(104, 24)
        Me.Label123.TabIndex = 12
        Me.Label123.Text = "상담 예약 알림"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCounselReserveTF
        '
        Me.chkCounselReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCounselReserveTF.Checked = False
        Me.chkCounselReserveTF.EventEnabled = True
        Me.chkCounselReserveTF.fnGetText = "사용"
        Me.chkCounselReserveTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkCounselReserveTF.Location = New System.Drawing.Point(120, 64)
        Me.chkCounselReserveTF.Name = "chkCounselReserveTF"
        Me.chkCounselReserveTF.Size = New System.Drawing.Size(80, 24)
        Me.chkCounselReserveTF.TabIndex = 9
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label38.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(8, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 24)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "상담 예약"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(680, 23)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "비타민CRM에서 상담 관리를 위한 기본 설정입니다."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(568, 23)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "상담 환경"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigCounsel
        '
        Me.ClientSize = New System.Drawing.Size(912, 552)
        Me.Controls.Add(Me.lvConfig)
        Me.Controls.Add(Me.pnlCounselInfo)
        Me.Controls.Add(Me.pnlCounselChart)
        Me.Controls.Add(Me.pnlCounselDivList)
        Me.Controls.Add(Me.pnlCounselQues)
        Me.Controls.Add(Me.pnlOutDetail)
        Me.Name = "frmConfigCounsel"
        Me.Text = "상담 설정"
        Me.Controls.SetChildIndex(Me.pnlOutDetail, 0)
        Me.Controls.SetChildIndex(Me.pnlCounselQues, 0)
        Me.Controls.SetChildIndex(Me.pnlCounselDivList, 0)
        Me.Controls.SetChildIndex(Me.pnlCounselChart, 0)
        Me.Controls.SetChildIndex(Me.pnlCounselInfo, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lvConfig, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCounselQues.ResumeLayout(False)
        Me.pnlCounselDivList.ResumeLayout(False)
        Me.pnlOutCounsel.ResumeLayout(False)
        Me.pnlOutCounsel.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.pnlOutDetail.ResumeLayout(False)
        Me.pnlOutDetail.PerformLayout()
        Me.pnlCounselChart.ResumeLayout(False)
        Me.pnlCounselInfo.ResumeLayout(False)
        Me.pnlCounselInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class ucMemberInfo
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemberInfo))
        Me.pnlListSize = New System.Windows.Forms.Panel()
        Me.btnExpand = New System.Windows.Forms.Label()
        Me.imgArrow = New System.Windows.Forms.ImageList(Me.components)
        Me.lvMember = New RiverControl.RiverLsitView()
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCallName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGender = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAgeRange = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMobile = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTelNum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEmail = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTelMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberAddr = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEtcInfo2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCompanyTitle = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chJobPart = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chJobPosition = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chReserveInfo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chProductName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPayDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAttend = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPoint = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCarNumber = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegReason = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAdverChannel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEndDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtMemberCount = New System.Windows.Forms.Label()
        Me.txtMemberExcelAdd = New System.Windows.Forms.Label()
        Me.btnMemberExcelAdd = New System.Windows.Forms.Label()
        Me.txtListColumnModify = New System.Windows.Forms.Label()
        Me.btnListColumnModify = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.BackgroundWorkerList = New System.ComponentModel.BackgroundWorker()
        Me.pnlSearchOption = New System.Windows.Forms.Panel()
        Me.btnMemberSearchDetailAll = New RiverControl.RiverButton()
        Me.txtSearchKeywordName = New RiverControl.RiverTextBox()
        Me.cboMemberStatus = New RiverControl.RiverCombo()
        Me.cboMemberTag = New RiverControl.RiverCombo()
        Me.cboMemberArea = New RiverControl.RiverCombo()
        Me.cboProduct = New RiverControl.RiverCombo()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.btnKeywordSearch = New RiverControl.RiverButton()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.txtSearchKeywordAll = New RiverControl.RiverTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnFormPrint = New RiverControl.RiverButtonTop()
        Me.btnExcel = New RiverControl.RiverButtonTop()
        Me.btnCouponSmsSend = New RiverControl.RiverButtonTop()
        Me.btnMemberAuth = New RiverControl.RiverButtonTop()
        Me.btnEmailSend = New RiverControl.RiverButtonTop()
        Me.btnSmsSend = New RiverControl.RiverButtonTop()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.btnMemberPoint = New RiverControl.RiverButtonTop()
        Me.btnMemberAttend = New RiverControl.RiverButtonTop()
        Me.btnCounselAdd = New RiverControl.RiverButtonTop()
        Me.btnReserveAdd = New RiverControl.RiverButtonTop()
        Me.btnPaymentAdd = New RiverControl.RiverButtonTop()
        Me.btnPaymentAddService = New RiverControl.RiverButtonTop()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.btnMemberRemove = New RiverControl.RiverButtonTop()
        Me.btnMemberModify = New RiverControl.RiverButtonTop()
        Me.btnMemberAdd = New RiverControl.RiverButtonTop()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.btnMemberInfoPopup = New RiverControl.RiverButtonTop()
        Me.btnRefresh = New RiverControl.RiverButtonTop()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UcMemberInfoDetail1 = New RenriLia.ucMemberInfoDetail()
        Me.pnlListSize.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlSearchOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlListSize
        '
        Me.pnlListSize.Controls.Add(Me.btnExpand)
        Me.pnlListSize.Controls.Add(Me.lvMember)
        Me.pnlListSize.Controls.Add(Me.Panel4)
        Me.pnlListSize.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlListSize.Location = New System.Drawing.Point(0, 88)
        Me.pnlListSize.Name = "pnlListSize"
        Me.pnlListSize.Size = New System.Drawing.Size(456, 657)
        Me.pnlListSize.TabIndex = 2
        '
        'btnExpand
        '
        Me.btnExpand.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnExpand.BackColor = System.Drawing.Color.Transparent
        Me.btnExpand.ForeColor = System.Drawing.Color.DimGray
        Me.btnExpand.ImageIndex = 1
        Me.btnExpand.ImageList = Me.imgArrow
        Me.btnExpand.Location = New System.Drawing.Point(420, 320)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(16, 16)
        Me.btnExpand.TabIndex = 98
        Me.btnExpand.Text = " "
        Me.btnExpand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgArrow
        '
        Me.imgArrow.ImageStream = CType(resources.GetObject("imgArrow.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgArrow.TransparentColor = System.Drawing.Color.Transparent
        Me.imgArrow.Images.SetKeyName(0, "arrow_left.png")
        Me.imgArrow.Images.SetKeyName(1, "arrow_right.png")
        '
        'lvMember
        '
        Me.lvMember.AllowColumnReorder = True
        Me.lvMember.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMember.AutoNoResult = True
        Me.lvMember.AutoSort = False
        Me.lvMember.AutoSortEndUpdate = False
        Me.lvMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chCallName, Me.chNickName, Me.chMemberGroup, Me.chGender, Me.chAgeRange, Me.chMobile, Me.chTelNum, Me.chEmail, Me.chTelMemo, Me.chMemberAddr, Me.chEtcInfo1, Me.chEtcInfo2, Me.chUserName, Me.chCompanyTitle, Me.chJobPart, Me.chJobPosition, Me.chReserveInfo, Me.chProductName, Me.chPayDate, Me.chAttend, Me.chPoint, Me.chCarNumber, Me.chRegReason, Me.chAdverChannel, Me.chRegDate, Me.chEndDate})
        Me.lvMember.fnSetColumnSizeSaveTF = False
        Me.lvMember.fnSetCopyTF = True
        Me.lvMember.fnSetDelTF = False
        Me.lvMember.fnUseFilterTF = False
        Me.lvMember.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.Location = New System.Drawing.Point(0, 0)
        Me.lvMember.MultiSelect = False
        Me.lvMember.Name = "lvMember"
        Me.lvMember.Size = New System.Drawing.Size(456, 617)
        Me.lvMember.TabIndex = 0
        Me.lvMember.UseCompatibleStateImageBehavior = False
        Me.lvMember.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Tag = "chMemberNo"
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Tag = "chMemberName"
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'chCallName
        '
        Me.chCallName.Tag = "chCallName"
        Me.chCallName.Text = "호칭"
        Me.chCallName.Width = 80
        '
        'chNickName
        '
        Me.chNickName.Tag = "chNickName"
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 80
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Tag = "chMemberGroup"
        Me.chMemberGroup.Text = "그룹"
        Me.chMemberGroup.Width = 80
        '
        'chGender
        '
        Me.chGender.Tag = "chGender"
        Me.chGender.Text = "성별"
        Me.chGender.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAgeRange
        '
        Me.chAgeRange.Tag = "chAgeRange"
        Me.chAgeRange.Text = "연령"
        Me.chAgeRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chMobile
        '
        Me.chMobile.Tag = "chMobile"
        Me.chMobile.Text = "휴대폰"
        Me.chMobile.Width = 100
        '
        'chTelNum
        '
        Me.chTelNum.Tag = "chTelNum"
        Me.chTelNum.Text = "전화"
        Me.chTelNum.Width = 100
        '
        'chEmail
        '
        Me.chEmail.Tag = "chEmail"
        Me.chEmail.Text = "이메일"
        Me.chEmail.Width = 100
        '
        'chTelMemo
        '
        Me.chTelMemo.Tag = "chTelMemo"
        Me.chTelMemo.Text = "전화 메모"
        Me.chTelMemo.Width = 100
        '
        'chMemberAddr
        '
        Me.chMemberAddr.Tag = "chMemberAddr"
        Me.chMemberAddr.Text = "주소"
        Me.chMemberAddr.Width = 150
        '
        'chEtcInfo1
        '
        Me.chEtcInfo1.Tag = "chEtcInfo1"
        Me.chEtcInfo1.Text = "기타정보1"
        Me.chEtcInfo1.Width = 100
        '
        'chEtcInfo2
        '
        Me.chEtcInfo2.Tag = "chEtcInfo2"
        Me.chEtcInfo2.Text = "기타정보2"
        Me.chEtcInfo2.Width = 100
        '
        'chUserName
        '
        Me.chUserName.Tag = "chUserName"
        Me.chUserName.Text = "담당자"
        Me.chUserName.Width = 80
        '
        'chCompanyTitle
        '
        Me.chCompanyTitle.Tag = "chCompanyTitle"
        Me.chCompanyTitle.Text = "회사"
        Me.chCompanyTitle.Width = 100
        '
        'chJobPart
        '
        Me.chJobPart.Tag = "chJobPart"
        Me.chJobPart.Text = "부서"
        Me.chJobPart.Width = 80
        '
        'chJobPosition
        '
        Me.chJobPosition.Tag = "chJobPosition"
        Me.chJobPosition.Text = "직급"
        Me.chJobPosition.Width = 80
        '
        'chReserveInfo
        '
        Me.chReserveInfo.Tag = "chReserveInfo"
        Me.chReserveInfo.Text = "예약 내역"
        Me.chReserveInfo.Width = 100
        '
        'chProductName
        '
        Me.chProductName.Tag = "chProductName"
        Me.chProductName.Text = "구매 내역"
        Me.chProductName.Width = 100
        '
        'chPayDate
        '
        Me.chPayDate.Tag = "chPayDate"
        Me.chPayDate.Text = "구매 일자"
        Me.chPayDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chPayDate.Width = 100
        '
        'chAttend
        '
        Me.chAttend.Tag = "chAttend"
        Me.chAttend.Text = "출입"
        Me.chAttend.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chAttend.Width = 80
        '
        'chPoint
        '
        Me.chPoint.Tag = "chPoint"
        Me.chPoint.Text = "포인트"
        Me.chPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chPoint.Width = 80
        '
        'chCarNumber
        '
        Me.chCarNumber.Tag = "chCarNumber"
        Me.chCarNumber.Text = "차량"
        Me.chCarNumber.Width = 100
        '
        'chRegReason
        '
        Me.chRegReason.Tag = "chRegReason"
        Me.chRegReason.Text = "등록 목적"
        Me.chRegReason.Width = 100
        '
        'chAdverChannel
        '
        Me.chAdverChannel.Tag = "chAdverChannel"
        Me.chAdverChannel.Text = "유입 경로"
        Me.chAdverChannel.Width = 100
        '
        'chRegDate
        '
        Me.chRegDate.Tag = "chRegDate"
        Me.chRegDate.Text = "등록일자"
        Me.chRegDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRegDate.Width = 100
        '
        'chEndDate
        '
        Me.chEndDate.Tag = "chEndDate"
        Me.chEndDate.Text = "만기일자"
        Me.chEndDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEndDate.Width = 100
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.Panel4.Controls.Add(Me.txtMemberCount)
        Me.Panel4.Controls.Add(Me.txtMemberExcelAdd)
        Me.Panel4.Controls.Add(Me.btnMemberExcelAdd)
        Me.Panel4.Controls.Add(Me.txtListColumnModify)
        Me.Panel4.Controls.Add(Me.btnListColumnModify)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 617)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 40)
        Me.Panel4.TabIndex = 1
        '
        'txtMemberCount
        '
        Me.txtMemberCount.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberCount.ForeColor = System.Drawing.Color.Gold
        Me.txtMemberCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberCount.Location = New System.Drawing.Point(40, 10)
        Me.txtMemberCount.Name = "txtMemberCount"
        Me.txtMemberCount.Size = New System.Drawing.Size(80, 23)
        Me.txtMemberCount.TabIndex = 1
        Me.txtMemberCount.Text = "0명"
        Me.txtMemberCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberExcelAdd
        '
        Me.txtMemberExcelAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMemberExcelAdd.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberExcelAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtMemberExcelAdd.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberExcelAdd.ForeColor = System.Drawing.Color.White
        Me.txtMemberExcelAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberExcelAdd.Location = New System.Drawing.Point(312, 10)
        Me.txtMemberExcelAdd.Name = "txtMemberExcelAdd"
        Me.txtMemberExcelAdd.Size = New System.Drawing.Size(56, 23)
        Me.txtMemberExcelAdd.TabIndex = 5
        Me.txtMemberExcelAdd.Text = "엑셀 등록"
        Me.txtMemberExcelAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberExcelAdd
        '
        Me.btnMemberExcelAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberExcelAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnMemberExcelAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMemberExcelAdd.ForeColor = System.Drawing.Color.White
        Me.btnMemberExcelAdd.Image = My.Resources.Resources.excel
        Me.btnMemberExcelAdd.Location = New System.Drawing.Point(296, 13)
        Me.btnMemberExcelAdd.Name = "btnMemberExcelAdd"
        Me.btnMemberExcelAdd.Size = New System.Drawing.Size(16, 16)
        Me.btnMemberExcelAdd.TabIndex = 4
        Me.btnMemberExcelAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtListColumnModify
        '
        Me.txtListColumnModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtListColumnModify.BackColor = System.Drawing.Color.Transparent
        Me.txtListColumnModify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtListColumnModify.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtListColumnModify.ForeColor = System.Drawing.Color.White
        Me.txtListColumnModify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtListColumnModify.Location = New System.Drawing.Point(392, 10)
        Me.txtListColumnModify.Name = "txtListColumnModify"
        Me.txtListColumnModify.Size = New System.Drawing.Size(56, 23)
        Me.txtListColumnModify.TabIndex = 3
        Me.txtListColumnModify.Text = "컬럼 변경"
        Me.txtListColumnModify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnListColumnModify
        '
        Me.btnListColumnModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnListColumnModify.BackColor = System.Drawing.Color.Transparent
        Me.btnListColumnModify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnListColumnModify.ForeColor = System.Drawing.Color.White
        Me.btnListColumnModify.Image = CType(resources.GetObject("btnListColumnModify.Image"), System.Drawing.Image)
        Me.btnListColumnModify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnListColumnModify.Location = New System.Drawing.Point(376, 13)
        Me.btnListColumnModify.Name = "btnListColumnModify"
        Me.btnListColumnModify.Size = New System.Drawing.Size(16, 16)
        Me.btnListColumnModify.TabIndex = 2
        Me.btnListColumnModify.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 23)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "인원"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter1.Location = New System.Drawing.Point(456, 88)
        Me.Splitter1.MinExtra = 200
        Me.Splitter1.MinSize = 200
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1, 657)
        Me.Splitter1.TabIndex = 3
        Me.Splitter1.TabStop = False
        '
        'BackgroundWorkerList
        '
        Me.BackgroundWorkerList.WorkerSupportsCancellation = True
        '
        'pnlSearchOption
        '
        Me.pnlSearchOption.BackColor = System.Drawing.Color.White
        Me.pnlSearchOption.BackgroundImage = My.Resources.Resources.tab_search
        Me.pnlSearchOption.Controls.Add(Me.btnMemberSearchDetailAll)
        Me.pnlSearchOption.Controls.Add(Me.txtSearchKeywordName)
        Me.pnlSearchOption.Controls.Add(Me.cboMemberStatus)
        Me.pnlSearchOption.Controls.Add(Me.cboMemberTag)
        Me.pnlSearchOption.Controls.Add(Me.cboMemberArea)
        Me.pnlSearchOption.Controls.Add(Me.cboProduct)
        Me.pnlSearchOption.Controls.Add(Me.cboUserName)
        Me.pnlSearchOption.Controls.Add(Me.btnKeywordSearch)
        Me.pnlSearchOption.Controls.Add(Me.cboMemberGroup)
        Me.pnlSearchOption.Controls.Add(Me.txtSearchKeywordAll)
        Me.pnlSearchOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchOption.Location = New System.Drawing.Point(0, 48)
        Me.pnlSearchOption.Name = "pnlSearchOption"
        Me.pnlSearchOption.Size = New System.Drawing.Size(1543, 40)
        Me.pnlSearchOption.TabIndex = 1
        '
        'btnMemberSearchDetailAll
        '
        Me.btnMemberSearchDetailAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSearchDetailAll.ForeColor = System.Drawing.Color.Black
        Me.btnMemberSearchDetailAll.Image = My.Resources.Resources.magnifier_zoom_in
        Me.btnMemberSearchDetailAll.Location = New System.Drawing.Point(1104, 8)
        Me.btnMemberSearchDetailAll.Name = "btnMemberSearchDetailAll"
        Me.btnMemberSearchDetailAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId06
        Me.btnMemberSearchDetailAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSearchDetailAll.SetFocusMark = True
        Me.btnMemberSearchDetailAll.SetImageXGap = 0
        Me.btnMemberSearchDetailAll.SetImageYGap = 0
        Me.btnMemberSearchDetailAll.SetLeftRounding = True
        Me.btnMemberSearchDetailAll.SetOnOff = True
        Me.btnMemberSearchDetailAll.SetRightRounding = True
        Me.btnMemberSearchDetailAll.SetSubTextMode = False
        Me.btnMemberSearchDetailAll.SetXGap = 0
        Me.btnMemberSearchDetailAll.SetYGap = 0
        Me.btnMemberSearchDetailAll.Size = New System.Drawing.Size(96, 25)
        Me.btnMemberSearchDetailAll.TabIndex = 12
        Me.btnMemberSearchDetailAll.Text = "상세 검색"
        Me.btnMemberSearchDetailAll.UseVisualStyleBackColor = False
        '
        'txtSearchKeywordName
        '
        Me.txtSearchKeywordName.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordName.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordName.Location = New System.Drawing.Point(776, 8)
        Me.txtSearchKeywordName.MaxLength = 40
        Me.txtSearchKeywordName.Name = "txtSearchKeywordName"
        Me.txtSearchKeywordName.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordName.SetBackColorChange = True
        Me.txtSearchKeywordName.SetEnterToTabTF = False
        Me.txtSearchKeywordName.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordName.SetInputAutoComma = False
        Me.txtSearchKeywordName.SetInputDecimalPoint = False
        Me.txtSearchKeywordName.SetInputMinus = False
        Me.txtSearchKeywordName.SetInputNumber = False
        Me.txtSearchKeywordName.SetInputPlus = False
        Me.txtSearchKeywordName.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordName.TabIndex = 9
        Me.txtSearchKeywordName.TextDefault = "이름 검색"
        '
        'cboMemberStatus
        '
        Me.cboMemberStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatus.fnSetDefaultTextColor = False
        Me.cboMemberStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatus.ItemHeight = 19
        Me.cboMemberStatus.Location = New System.Drawing.Point(8, 8)
        Me.cboMemberStatus.Name = "cboMemberStatus"
        Me.cboMemberStatus.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatus.TabIndex = 0
        '
        'cboMemberTag
        '
        Me.cboMemberTag.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTag.fnSetDefaultTextColor = True
        Me.cboMemberTag.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTag.ItemHeight = 19
        Me.cboMemberTag.Location = New System.Drawing.Point(392, 8)
        Me.cboMemberTag.Name = "cboMemberTag"
        Me.cboMemberTag.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTag.TabIndex = 3
        '
        'cboMemberArea
        '
        Me.cboMemberArea.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberArea.fnSetDefaultTextColor = True
        Me.cboMemberArea.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberArea.ItemHeight = 19
        Me.cboMemberArea.Location = New System.Drawing.Point(648, 8)
        Me.cboMemberArea.Name = "cboMemberArea"
        Me.cboMemberArea.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberArea.TabIndex = 5
        '
        'cboProduct
        '
        Me.cboProduct.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProduct.DropDownWidth = 248
        Me.cboProduct.fnSetDefaultTextColor = True
        Me.cboProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProduct.ItemHeight = 19
        Me.cboProduct.Location = New System.Drawing.Point(136, 8)
        Me.cboProduct.Name = "cboProduct"
        Me.cboProduct.Size = New System.Drawing.Size(120, 25)
        Me.cboProduct.TabIndex = 1
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(520, 8)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 4
        '
        'btnKeywordSearch
        '
        Me.btnKeywordSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnKeywordSearch.ForeColor = System.Drawing.Color.Black
        Me.btnKeywordSearch.Image = My.Resources.Resources.magnifier
        Me.btnKeywordSearch.Location = New System.Drawing.Point(1032, 8)
        Me.btnKeywordSearch.Name = "btnKeywordSearch"
        Me.btnKeywordSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId06
        Me.btnKeywordSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnKeywordSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnKeywordSearch.SetFocusMark = True
        Me.btnKeywordSearch.SetImageXGap = 0
        Me.btnKeywordSearch.SetImageYGap = 0
        Me.btnKeywordSearch.SetLeftRounding = True
        Me.btnKeywordSearch.SetOnOff = True
        Me.btnKeywordSearch.SetRightRounding = True
        Me.btnKeywordSearch.SetSubTextMode = False
        Me.btnKeywordSearch.SetXGap = 0
        Me.btnKeywordSearch.SetYGap = 0
        Me.btnKeywordSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnKeywordSearch.TabIndex = 8
        Me.btnKeywordSearch.Text = "찾기"
        Me.btnKeywordSearch.UseVisualStyleBackColor = False
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroup.fnSetDefaultTextColor = True
        Me.cboMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroup.ItemHeight = 19
        Me.cboMemberGroup.Location = New System.Drawing.Point(264, 8)
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroup.TabIndex = 2
        '
        'txtSearchKeywordAll
        '
        Me.txtSearchKeywordAll.BackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSearchKeywordAll.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.Location = New System.Drawing.Point(904, 8)
        Me.txtSearchKeywordAll.MaxLength = 40
        Me.txtSearchKeywordAll.Name = "txtSearchKeywordAll"
        Me.txtSearchKeywordAll.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeywordAll.SetBackColorChange = True
        Me.txtSearchKeywordAll.SetEnterToTabTF = False
        Me.txtSearchKeywordAll.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeywordAll.SetInputAutoComma = False
        Me.txtSearchKeywordAll.SetInputDecimalPoint = False
        Me.txtSearchKeywordAll.SetInputMinus = False
        Me.txtSearchKeywordAll.SetInputNumber = False
        Me.txtSearchKeywordAll.SetInputPlus = False
        Me.txtSearchKeywordAll.Size = New System.Drawing.Size(120, 25)
        Me.txtSearchKeywordAll.TabIndex = 7
        Me.txtSearchKeywordAll.TextDefault = "통합 검색"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel1.Controls.Add(Me.btnFormPrint)
        Me.Panel1.Controls.Add(Me.btnExcel)
        Me.Panel1.Controls.Add(Me.btnCouponSmsSend)
        Me.Panel1.Controls.Add(Me.btnMemberAuth)
        Me.Panel1.Controls.Add(Me.btnEmailSend)
        Me.Panel1.Controls.Add(Me.btnSmsSend)
        Me.Panel1.Controls.Add(Me.lblLine3)
        Me.Panel1.Controls.Add(Me.btnMemberPoint)
        Me.Panel1.Controls.Add(Me.btnMemberAttend)
        Me.Panel1.Controls.Add(Me.btnCounselAdd)
        Me.Panel1.Controls.Add(Me.btnReserveAdd)
        Me.Panel1.Controls.Add(Me.btnPaymentAdd)
        Me.Panel1.Controls.Add(Me.btnPaymentAddService)
        Me.Panel1.Controls.Add(Me.lblLine2)
        Me.Panel1.Controls.Add(Me.btnMemberRemove)
        Me.Panel1.Controls.Add(Me.btnMemberModify)
        Me.Panel1.Controls.Add(Me.btnMemberAdd)
        Me.Panel1.Controls.Add(Me.lblLine1)
        Me.Panel1.Controls.Add(Me.btnMemberInfoPopup)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel1.Size = New System.Drawing.Size(1543, 48)
        Me.Panel1.TabIndex = 0
        '
        'btnFormPrint
        '
        Me.btnFormPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnFormPrint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnFormPrint.fnHelpButton = False
        Me.btnFormPrint.fnRightPadding = 8
        Me.btnFormPrint.fnSoftButton = True
        Me.btnFormPrint.Location = New System.Drawing.Point(1312, 8)
        Me.btnFormPrint.Name = "btnFormPrint"
        Me.btnFormPrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnFormPrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFormPrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFormPrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFormPrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFormPrint.SetFocusMark = True
        Me.btnFormPrint.SetImageXGap = 0
        Me.btnFormPrint.SetImageYGap = 0
        Me.btnFormPrint.SetLeftRounding = True
        Me.btnFormPrint.SetOnOff = True
        Me.btnFormPrint.SetRightRounding = True
        Me.btnFormPrint.SetSubTextMode = False
        Me.btnFormPrint.SetXGap = 0
        Me.btnFormPrint.SetYGap = 0
        Me.btnFormPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnFormPrint.TabIndex = 21
        Me.btnFormPrint.Text = "폼출력"
        '
        'btnExcel
        '
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnExcel.fnHelpButton = False
        Me.btnExcel.fnRightPadding = 8
        Me.btnExcel.fnSoftButton = True
        Me.btnExcel.Location = New System.Drawing.Point(1232, 8)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcel.SetFocusMark = True
        Me.btnExcel.SetImageXGap = 0
        Me.btnExcel.SetImageYGap = 0
        Me.btnExcel.SetLeftRounding = True
        Me.btnExcel.SetOnOff = True
        Me.btnExcel.SetRightRounding = True
        Me.btnExcel.SetSubTextMode = False
        Me.btnExcel.SetXGap = 0
        Me.btnExcel.SetYGap = 0
        Me.btnExcel.Size = New System.Drawing.Size(80, 32)
        Me.btnExcel.TabIndex = 19
        Me.btnExcel.Text = "엑셀"
        '
        'btnCouponSmsSend
        '
        Me.btnCouponSmsSend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCouponSmsSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnCouponSmsSend.fnHelpButton = False
        Me.btnCouponSmsSend.fnRightPadding = 8
        Me.btnCouponSmsSend.fnSoftButton = True
        Me.btnCouponSmsSend.Location = New System.Drawing.Point(1152, 8)
        Me.btnCouponSmsSend.Name = "btnCouponSmsSend"
        Me.btnCouponSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnCouponSmsSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponSmsSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponSmsSend.SetFocusMark = True
        Me.btnCouponSmsSend.SetImageXGap = 0
        Me.btnCouponSmsSend.SetImageYGap = 0
        Me.btnCouponSmsSend.SetLeftRounding = True
        Me.btnCouponSmsSend.SetOnOff = True
        Me.btnCouponSmsSend.SetRightRounding = True
        Me.btnCouponSmsSend.SetSubTextMode = False
        Me.btnCouponSmsSend.SetXGap = 0
        Me.btnCouponSmsSend.SetYGap = 0
        Me.btnCouponSmsSend.Size = New System.Drawing.Size(80, 32)
        Me.btnCouponSmsSend.TabIndex = 16
        Me.btnCouponSmsSend.Text = "할인쿠폰"
        '
        'btnMemberAuth
        '
        Me.btnMemberAuth.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberAuth.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnMemberAuth.fnHelpButton = False
        Me.btnMemberAuth.fnRightPadding = 8
        Me.btnMemberAuth.fnSoftButton = True
        Me.btnMemberAuth.Location = New System.Drawing.Point(1072, 8)
        Me.btnMemberAuth.Name = "btnMemberAuth"
        Me.btnMemberAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberAuth.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAuth.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAuth.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAuth.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAuth.SetFocusMark = True
        Me.btnMemberAuth.SetImageXGap = 0
        Me.btnMemberAuth.SetImageYGap = 0
        Me.btnMemberAuth.SetLeftRounding = True
        Me.btnMemberAuth.SetOnOff = True
        Me.btnMemberAuth.SetRightRounding = True
        Me.btnMemberAuth.SetSubTextMode = False
        Me.btnMemberAuth.SetXGap = 0
        Me.btnMemberAuth.SetYGap = 0
        Me.btnMemberAuth.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberAuth.TabIndex = 20
        Me.btnMemberAuth.Text = "회원인증"
        '
        'btnEmailSend
        '
        Me.btnEmailSend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnEmailSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnEmailSend.fnHelpButton = False
        Me.btnEmailSend.fnRightPadding = 8
        Me.btnEmailSend.fnSoftButton = True
        Me.btnEmailSend.Location = New System.Drawing.Point(992, 8)
        Me.btnEmailSend.Name = "btnEmailSend"
        Me.btnEmailSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnEmailSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEmailSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEmailSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEmailSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEmailSend.SetFocusMark = True
        Me.btnEmailSend.SetImageXGap = 0
        Me.btnEmailSend.SetImageYGap = 0
        Me.btnEmailSend.SetLeftRounding = True
        Me.btnEmailSend.SetOnOff = True
        Me.btnEmailSend.SetRightRounding = True
        Me.btnEmailSend.SetSubTextMode = False
        Me.btnEmailSend.SetXGap = 0
        Me.btnEmailSend.SetYGap = 0
        Me.btnEmailSend.Size = New System.Drawing.Size(80, 32)
        Me.btnEmailSend.TabIndex = 14
        Me.btnEmailSend.Text = "이메일"
        '
        'btnSmsSend
        '
        Me.btnSmsSend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSmsSend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osTwo
        Me.btnSmsSend.fnHelpButton = False
        Me.btnSmsSend.fnRightPadding = 8
        Me.btnSmsSend.fnSoftButton = True
        Me.btnSmsSend.Location = New System.Drawing.Point(912, 8)
        Me.btnSmsSend.Name = "btnSmsSend"
        Me.btnSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnSmsSend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSmsSend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSmsSend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSmsSend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSmsSend.SetFocusMark = True
        Me.btnSmsSend.SetImageXGap = 0
        Me.btnSmsSend.SetImageYGap = 0
        Me.btnSmsSend.SetLeftRounding = True
        Me.btnSmsSend.SetOnOff = True
        Me.btnSmsSend.SetRightRounding = True
        Me.btnSmsSend.SetSubTextMode = False
        Me.btnSmsSend.SetXGap = 0
        Me.btnSmsSend.SetYGap = 0
        Me.btnSmsSend.Size = New System.Drawing.Size(80, 32)
        Me.btnSmsSend.TabIndex = 13
        Me.btnSmsSend.Text = "메시지"
        '
        'lblLine3
        '
        Me.lblLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine3.Image = CType(resources.GetObject("lblLine3.Image"), System.Drawing.Image)
        Me.lblLine3.Location = New System.Drawing.Point(896, 8)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine3.Size = New System.Drawing.Size(16, 32)
        Me.lblLine3.TabIndex = 12
        '
        'btnMemberPoint
        '
        Me.btnMemberPoint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberPoint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnMemberPoint.fnHelpButton = False
        Me.btnMemberPoint.fnRightPadding = 8
        Me.btnMemberPoint.fnSoftButton = True
        Me.btnMemberPoint.Location = New System.Drawing.Point(816, 8)
        Me.btnMemberPoint.Name = "btnMemberPoint"
        Me.btnMemberPoint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberPoint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPoint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPoint.SetFocusMark = True
        Me.btnMemberPoint.SetImageXGap = 0
        Me.btnMemberPoint.SetImageYGap = 0
        Me.btnMemberPoint.SetLeftRounding = True
        Me.btnMemberPoint.SetOnOff = True
        Me.btnMemberPoint.SetRightRounding = True
        Me.btnMemberPoint.SetSubTextMode = False
        Me.btnMemberPoint.SetXGap = 0
        Me.btnMemberPoint.SetYGap = 0
        Me.btnMemberPoint.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberPoint.TabIndex = 17
        Me.btnMemberPoint.Text = "포인트"
        '
        'btnMemberAttend
        '
        Me.btnMemberAttend.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberAttend.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnMemberAttend.fnHelpButton = False
        Me.btnMemberAttend.fnRightPadding = 8
        Me.btnMemberAttend.fnSoftButton = True
        Me.btnMemberAttend.Location = New System.Drawing.Point(736, 8)
        Me.btnMemberAttend.Name = "btnMemberAttend"
        Me.btnMemberAttend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberAttend.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAttend.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAttend.SetFocusMark = True
        Me.btnMemberAttend.SetImageXGap = 0
        Me.btnMemberAttend.SetImageYGap = 0
        Me.btnMemberAttend.SetLeftRounding = True
        Me.btnMemberAttend.SetOnOff = True
        Me.btnMemberAttend.SetRightRounding = True
        Me.btnMemberAttend.SetSubTextMode = False
        Me.btnMemberAttend.SetXGap = 0
        Me.btnMemberAttend.SetYGap = 0
        Me.btnMemberAttend.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberAttend.TabIndex = 11
        Me.btnMemberAttend.Text = "출입"
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCounselAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnCounselAdd.fnHelpButton = False
        Me.btnCounselAdd.fnRightPadding = 8
        Me.btnCounselAdd.fnSoftButton = True
        Me.btnCounselAdd.Location = New System.Drawing.Point(656, 8)
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCounselAdd.SetFocusMark = True
        Me.btnCounselAdd.SetImageXGap = 0
        Me.btnCounselAdd.SetImageYGap = 0
        Me.btnCounselAdd.SetLeftRounding = True
        Me.btnCounselAdd.SetOnOff = True
        Me.btnCounselAdd.SetRightRounding = True
        Me.btnCounselAdd.SetSubTextMode = False
        Me.btnCounselAdd.SetXGap = 0
        Me.btnCounselAdd.SetYGap = 0
        Me.btnCounselAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnCounselAdd.TabIndex = 10
        Me.btnCounselAdd.Text = "상담"
        '
        'btnReserveAdd
        '
        Me.btnReserveAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnReserveAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnReserveAdd.fnHelpButton = False
        Me.btnReserveAdd.fnRightPadding = 8
        Me.btnReserveAdd.fnSoftButton = True
        Me.btnReserveAdd.Location = New System.Drawing.Point(576, 8)
        Me.btnReserveAdd.Name = "btnReserveAdd"
        Me.btnReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnReserveAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveAdd.SetFocusMark = True
        Me.btnReserveAdd.SetImageXGap = 0
        Me.btnReserveAdd.SetImageYGap = 0
        Me.btnReserveAdd.SetLeftRounding = True
        Me.btnReserveAdd.SetOnOff = True
        Me.btnReserveAdd.SetRightRounding = True
        Me.btnReserveAdd.SetSubTextMode = False
        Me.btnReserveAdd.SetXGap = 0
        Me.btnReserveAdd.SetYGap = 0
        Me.btnReserveAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnReserveAdd.TabIndex = 9
        Me.btnReserveAdd.Text = "예약"
        '
        'btnPaymentAdd
        '
        Me.btnPaymentAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPaymentAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnPaymentAdd.fnHelpButton = False
        Me.btnPaymentAdd.fnRightPadding = 8
        Me.btnPaymentAdd.fnSoftButton = True
        Me.btnPaymentAdd.Location = New System.Drawing.Point(496, 8)
        Me.btnPaymentAdd.Name = "btnPaymentAdd"
        Me.btnPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnPaymentAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentAdd.SetFocusMark = True
        Me.btnPaymentAdd.SetImageXGap = 0
        Me.btnPaymentAdd.SetImageYGap = 0
        Me.btnPaymentAdd.SetLeftRounding = True
        Me.btnPaymentAdd.SetOnOff = True
        Me.btnPaymentAdd.SetRightRounding = True
        Me.btnPaymentAdd.SetSubTextMode = False
        Me.btnPaymentAdd.SetXGap = 0
        Me.btnPaymentAdd.SetYGap = 0
        Me.btnPaymentAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnPaymentAdd.TabIndex = 8
        Me.btnPaymentAdd.Text = "판매"
        '
        'btnPaymentAddService
        '
        Me.btnPaymentAddService.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPaymentAddService.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osOne
        Me.btnPaymentAddService.fnHelpButton = False
        Me.btnPaymentAddService.fnRightPadding = 8
        Me.btnPaymentAddService.fnSoftButton = True
        Me.btnPaymentAddService.Location = New System.Drawing.Point(416, 8)
        Me.btnPaymentAddService.Name = "btnPaymentAddService"
        Me.btnPaymentAddService.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnPaymentAddService.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentAddService.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentAddService.SetFocusMark = True
        Me.btnPaymentAddService.SetImageXGap = 0
        Me.btnPaymentAddService.SetImageYGap = 0
        Me.btnPaymentAddService.SetLeftRounding = True
        Me.btnPaymentAddService.SetOnOff = True
        Me.btnPaymentAddService.SetRightRounding = True
        Me.btnPaymentAddService.SetSubTextMode = False
        Me.btnPaymentAddService.SetXGap = 0
        Me.btnPaymentAddService.SetYGap = 0
        Me.btnPaymentAddService.Size = New System.Drawing.Size(80, 32)
        Me.btnPaymentAddService.TabIndex = 18
        Me.btnPaymentAddService.Text = "회원권"
        '
        'lblLine2
        '
        Me.lblLine2.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine2.Image = CType(resources.GetObject("lblLine2.Image"), System.Drawing.Image)
        Me.lblLine2.Location = New System.Drawing.Point(400, 8)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine2.Size = New System.Drawing.Size(16, 32)
        Me.lblLine2.TabIndex = 6
        '
        'btnMemberRemove
        '
        Me.btnMemberRemove.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osNone
        Me.btnMemberRemove.fnHelpButton = False
        Me.btnMemberRemove.fnRightPadding = 8
        Me.btnMemberRemove.fnSoftButton = True
        Me.btnMemberRemove.Location = New System.Drawing.Point(320, 8)
        Me.btnMemberRemove.Name = "btnMemberRemove"
        Me.btnMemberRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberRemove.SetFocusMark = True
        Me.btnMemberRemove.SetImageXGap = 0
        Me.btnMemberRemove.SetImageYGap = 0
        Me.btnMemberRemove.SetLeftRounding = True
        Me.btnMemberRemove.SetOnOff = True
        Me.btnMemberRemove.SetRightRounding = True
        Me.btnMemberRemove.SetSubTextMode = False
        Me.btnMemberRemove.SetXGap = 0
        Me.btnMemberRemove.SetYGap = 0
        Me.btnMemberRemove.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberRemove.TabIndex = 5
        Me.btnMemberRemove.Text = "삭제"
        '
        'btnMemberModify
        '
        Me.btnMemberModify.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osNone
        Me.btnMemberModify.fnHelpButton = False
        Me.btnMemberModify.fnRightPadding = 8
        Me.btnMemberModify.fnSoftButton = True
        Me.btnMemberModify.Location = New System.Drawing.Point(240, 8)
        Me.btnMemberModify.Name = "btnMemberModify"
        Me.btnMemberModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberModify.SetFocusMark = True
        Me.btnMemberModify.SetImageXGap = 0
        Me.btnMemberModify.SetImageYGap = 0
        Me.btnMemberModify.SetLeftRounding = True
        Me.btnMemberModify.SetOnOff = True
        Me.btnMemberModify.SetRightRounding = True
        Me.btnMemberModify.SetSubTextMode = False
        Me.btnMemberModify.SetXGap = 0
        Me.btnMemberModify.SetYGap = 0
        Me.btnMemberModify.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberModify.TabIndex = 4
        Me.btnMemberModify.Text = "정보 수정"
        '
        'btnMemberAdd
        '
        Me.btnMemberAdd.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osNone
        Me.btnMemberAdd.fnHelpButton = False
        Me.btnMemberAdd.fnRightPadding = 8
        Me.btnMemberAdd.fnSoftButton = True
        Me.btnMemberAdd.Location = New System.Drawing.Point(160, 8)
        Me.btnMemberAdd.Name = "btnMemberAdd"
        Me.btnMemberAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberAdd.SetFocusMark = True
        Me.btnMemberAdd.SetImageXGap = 0
        Me.btnMemberAdd.SetImageYGap = 0
        Me.btnMemberAdd.SetLeftRounding = True
        Me.btnMemberAdd.SetOnOff = True
        Me.btnMemberAdd.SetRightRounding = True
        Me.btnMemberAdd.SetSubTextMode = False
        Me.btnMemberAdd.SetXGap = 0
        Me.btnMemberAdd.SetYGap = 0
        Me.btnMemberAdd.Size = New System.Drawing.Size(80, 32)
        Me.btnMemberAdd.TabIndex = 3
        Me.btnMemberAdd.Text = "회원 등록"
        '
        'lblLine1
        '
        Me.lblLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblLine1.Image = CType(resources.GetObject("lblLine1.Image"), System.Drawing.Image)
        Me.lblLine1.Location = New System.Drawing.Point(144, 8)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine1.Size = New System.Drawing.Size(16, 32)
        Me.lblLine1.TabIndex = 2
        '
        'btnMemberInfoPopup
        '
        Me.btnMemberInfoPopup.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMemberInfoPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osThree
        Me.btnMemberInfoPopup.fnHelpButton = False
        Me.btnMemberInfoPopup.fnRightPadding = 8
        Me.btnMemberInfoPopup.fnSoftButton = True
        Me.btnMemberInfoPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberInfoPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberInfoPopup.Name = "btnMemberInfoPopup"
        Me.btnMemberInfoPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoPopup.SetFocusMark = True
        Me.btnMemberInfoPopup.SetImageXGap = 0
        Me.btnMemberInfoPopup.SetImageYGap = 0
        Me.btnMemberInfoPopup.SetLeftRounding = True
        Me.btnMemberInfoPopup.SetOnOff = True
        Me.btnMemberInfoPopup.SetRightRounding = True
        Me.btnMemberInfoPopup.SetSubTextMode = False
        Me.btnMemberInfoPopup.SetXGap = 0
        Me.btnMemberInfoPopup.SetYGap = 0
        Me.btnMemberInfoPopup.Size = New System.Drawing.Size(96, 32)
        Me.btnMemberInfoPopup.TabIndex = 1
        Me.btnMemberInfoPopup.Text = "회원정보"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.osThree
        Me.btnRefresh.fnHelpButton = False
        Me.btnRefresh.fnRightPadding = 8
        Me.btnRefresh.fnSoftButton = True
        Me.btnRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.osBtnId00
        Me.btnRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRefresh.SetFocusMark = True
        Me.btnRefresh.SetImageXGap = 0
        Me.btnRefresh.SetImageYGap = 0
        Me.btnRefresh.SetLeftRounding = True
        Me.btnRefresh.SetOnOff = True
        Me.btnRefresh.SetRightRounding = True
        Me.btnRefresh.SetSubTextMode = False
        Me.btnRefresh.SetXGap = 0
        Me.btnRefresh.SetYGap = 0
        Me.btnRefresh.Size = New System.Drawing.Size(40, 32)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = " "
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'UcMemberInfoDetail1
        '
        Me.UcMemberInfoDetail1.BackColor = System.Drawing.Color.White
        Me.UcMemberInfoDetail1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcMemberInfoDetail1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UcMemberInfoDetail1.Location = New System.Drawing.Point(457, 88)
        Me.UcMemberInfoDetail1.Name = "UcMemberInfoDetail1"
        Me.UcMemberInfoDetail1.Size = New System.Drawing.Size(1086, 657)
        Me.UcMemberInfoDetail1.TabIndex = 4
        '
        'ucMemberInfo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.UcMemberInfoDetail1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlListSize)
        Me.Controls.Add(Me.pnlSearchOption)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Name = "ucMemberInfo"
        Me.Size = New System.Drawing.Size(1543, 745)
        Me.pnlListSize.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

Partial Class frmConfigSystem
    Inherits RenriLia.frm00ShowDialog

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'btnLoginUserRemove
        '
        Me.btnLoginUserRemove.SetImageXGap = 0
        Me.btnLoginUserRemove.SetImageYGap = 0
        Me.btnLoginUserRemove.SetLeftRounding = True
        Me.btnLoginUserRemove.SetOnOff = True
        Me.btnLoginUserRemove.SetRightRounding = True
        Me.btnLoginUserRemove.SetSubTextMode = False
        Me.btnLoginUserRemove.SetXGap = 0
        Me.btnLoginUserRemove.SetYGap = 0
        Me.btnLoginUserRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnLoginUserRemove.TabIndex = 33
        Me.btnLoginUserRemove.Text = "삭제"
        Me.btnLoginUserRemove.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 432)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "이름(관리자)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoginUserModify
        '
        Me.btnLoginUserModify.ForeColor = System.Drawing.Color.Black
        Me.btnLoginUserModify.Location = New System.Drawing.Point(104, 352)
        Me.btnLoginUserModify.Name = "btnLoginUserModify"
        Me.btnLoginUserModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Black
        Me.btnLoginUserModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginUserModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginUserModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginUserModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginUserModify.SetFocusMark = True
        Me.btnLoginUserModify.SetImageXGap = 0
        Me.btnLoginUserModify.SetImageYGap = 0
        Me.btnLoginUserModify.SetLeftRounding = True
        Me.btnLoginUserModify.SetOnOff = True
        Me.btnLoginUserModify.SetRightRounding = True
        Me.btnLoginUserModify.SetSubTextMode = False
        Me.btnLoginUserModify.SetXGap = 0
        Me.btnLoginUserModify.SetYGap = 0
        Me.btnLoginUserModify.Size = New System.Drawing.Size(88, 24)
        Me.btnLoginUserModify.TabIndex = 32
        Me.btnLoginUserModify.Text = "수정"
        Me.btnLoginUserModify.UseVisualStyleBackColor = True
        '
        'lvLoginUser
        '
        Me.lvLoginUser.AllowColumnReorder = True
        Me.lvLoginUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvLoginUser.AutoNoResult = False
        Me.lvLoginUser.AutoSort = True
        Me.lvLoginUser.AutoSortEndUpdate = True
        Me.lvLoginUser.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader27, Me.ColumnHeader2, Me.ColumnHeader26, Me.ColumnHeader6, Me.ColumnHeader28, Me.ColumnHeader29})
        Me.lvLoginUser.fnSetColumnSizeSaveTF = True
        Me.lvLoginUser.fnSetCopyTF = True
        Me.lvLoginUser.fnSetDelTF = True
        Me.lvLoginUser.fnUseFilterTF = False
        Me.lvLoginUser.FullRowSelect = True
        Me.lvLoginUser.GridLines = True
        Me.lvLoginUser.HideSelection = False
        Me.lvLoginUser.Location = New System.Drawing.Point(8, 64)
        Me.lvLoginUser.MultiSelect = False
        Me.lvLoginUser.Name = "lvLoginUser"
        Me.lvLoginUser.Size = New System.Drawing.Size(680, 280)
        Me.lvLoginUser.TabIndex = 31
        Me.lvLoginUser.UseCompatibleStateImageBehavior = False
        Me.lvLoginUser.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "이름"
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "휴대폰"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "이메일"
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "담당자"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "비타홈"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "메모"
        Me.ColumnHeader29.Width = 200
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.Location = New System.Drawing.Point(120, 432)
        Me.txtUserName.MaxLength = 40
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SetBackColor = System.Drawing.Color.White
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.SetEnterToTabTF = False
        Me.txtUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtUserName.SetInputAutoComma = False
        Me.txtUserName.SetInputDecimalPoint = False
        Me.txtUserName.SetInputMinus = False
        Me.txtUserName.SetInputNumber = False
        Me.txtUserName.SetInputPlus = False
        Me.txtUserName.Size = New System.Drawing.Size(152, 25)
        Me.txtUserName.TabIndex = 44
        Me.txtUserName.TabStop = False
        Me.txtUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserName.TextDefault = ""
        '
        'btnLoginUserAdd
        '
        Me.btnLoginUserAdd.ForeColor = System.Drawing.Color.Black
        Me.btnLoginUserAdd.Location = New System.Drawing.Point(8, 352)
        Me.btnLoginUserAdd.Name = "btnLoginUserAdd"
        Me.btnLoginUserAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Black
        Me.btnLoginUserAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoginUserAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoginUserAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoginUserAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoginUserAdd.SetFocusMark = True
        Me.btnLoginUserAdd.SetImageXGap = 0
        Me.btnLoginUserAdd.SetImageYGap = 0
        Me.btnLoginUserAdd.SetLeftRounding = True
        Me.btnLoginUserAdd.SetOnOff = True
        Me.btnLoginUserAdd.SetRightRounding = True
        Me.btnLoginUserAdd.SetSubTextMode = False
        Me.btnLoginUserAdd.SetXGap = 0
        Me.btnLoginUserAdd.SetYGap = 0
        Me.btnLoginUserAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnLoginUserAdd.TabIndex = 4
        Me.btnLoginUserAdd.Text = "등록"
        Me.btnLoginUserAdd.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Location = New System.Drawing.Point(8, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(680, 23)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "담당자 관리"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DimGray
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(8, 400)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(680, 23)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "비타민CRM 등록 관리자 계정을 담당자로 표시 여부를 변경합니다."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMenuUse
        '
        Me.pnlMenuUse.Controls.Add(Me.chkUseTagTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseFriendTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseMsgTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseNorlaLioTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUsePlanTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseBizTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUsePhotoTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseStaffTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseAgentTF)
        Me.pnlMenuUse.Controls.Add(Me.Label30)
        Me.pnlMenuUse.Controls.Add(Me.chkUseFileTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseMemoTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseStockTF)
        Me.pnlMenuUse.Controls.Add(Me.Label13)
        Me.pnlMenuUse.Controls.Add(Me.Label8)
        Me.pnlMenuUse.Controls.Add(Me.RcCommentLabel9)
        Me.pnlMenuUse.Controls.Add(Me.RcCommentLabel8)
        Me.pnlMenuUse.Controls.Add(Me.Label7)
        Me.pnlMenuUse.Controls.Add(Me.chkUseUnMemberTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUsePointTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseLogisTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseCidTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseAttendTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseAgreeTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseCounselTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseReserveTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUsePaymentTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseLockerTF)
        Me.pnlMenuUse.Controls.Add(Me.chkUseCompanyTF)
        Me.pnlMenuUse.Controls.Add(Me.Label16)
        Me.pnlMenuUse.fnSetDiameter = 0
        Me.pnlMenuUse.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMenuUse.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMenuUse.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMenuUse.Location = New System.Drawing.Point(208, 8)
        Me.pnlMenuUse.Name = "pnlMenuUse"
        Me.pnlMenuUse.Size = New System.Drawing.Size(696, 496)
        Me.pnlMenuUse.TabIndex = 35
        Me.pnlMenuUse.Visible = False
        '
        'chkUseTagTF
        '
        Me.chkUseTagTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTagTF.Checked = True
        Me.chkUseTagTF.EventEnabled = True
        Me.chkUseTagTF.fnGetText = "태그"
        Me.chkUseTagTF.Location = New System.Drawing.Point(128, 96)
        Me.chkUseTagTF.Name = "chkUseTagTF"
        Me.chkUseTagTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseTagTF.TabIndex = 97
        '
        'chkUseFriendTF
        '
        Me.chkUseFriendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseFriendTF.Checked = True
        Me.chkUseFriendTF.EventEnabled = True
        Me.chkUseFriendTF.fnGetText = "관계"
        Me.chkUseFriendTF.Location = New System.Drawing.Point(256, 96)
        Me.chkUseFriendTF.Name = "chkUseFriendTF"
        Me.chkUseFriendTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseFriendTF.TabIndex = 96
        '
        'chkUseMsgTF
        '
        Me.chkUseMsgTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseMsgTF.Checked = True
        Me.chkUseMsgTF.EventEnabled = True
        Me.chkUseMsgTF.fnGetText = "메시지"
        Me.chkUseMsgTF.Location = New System.Drawing.Point(384, 224)
        Me.chkUseMsgTF.Name = "chkUseMsgTF"
        Me.chkUseMsgTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseMsgTF.TabIndex = 95
        '
        'chkUseNorlaLioTF
        '
        Me.chkUseNorlaLioTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseNorlaLioTF.Checked = True
        Me.chkUseNorlaLioTF.EventEnabled = True
        Me.chkUseNorlaLioTF.fnGetText = "비타라이프"
        Me.chkUseNorlaLioTF.Location = New System.Drawing.Point(256, 224)
        Me.chkUseNorlaLioTF.Name = "chkUseNorlaLioTF"
        Me.chkUseNorlaLioTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseNorlaLioTF.TabIndex = 94
        '
        'chkUsePlanTF
        '
        Me.chkUsePlanTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePlanTF.Checked = True
        Me.chkUsePlanTF.EventEnabled = True
        Me.chkUsePlanTF.fnGetText = "일정"
        Me.chkUsePlanTF.Location = New System.Drawing.Point(512, 256)
        Me.chkUsePlanTF.Name = "chkUsePlanTF"
        Me.chkUsePlanTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePlanTF.TabIndex = 93
        '
        'chkUseBizTF
        '
        Me.chkUseBizTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseBizTF.Checked = True
        Me.chkUseBizTF.EventEnabled = True
        Me.chkUseBizTF.fnGetText = "업무"
        Me.chkUseBizTF.Location = New System.Drawing.Point(384, 256)
        Me.chkUseBizTF.Name = "chkUseBizTF"
        Me.chkUseBizTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseBizTF.TabIndex = 92
        '
        'chkUsePhotoTF
        '
        Me.chkUsePhotoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePhotoTF.Checked = True
        Me.chkUsePhotoTF.EventEnabled = True
        Me.chkUsePhotoTF.fnGetText = "사진"
        Me.chkUsePhotoTF.Location = New System.Drawing.Point(256, 64)
        Me.chkUsePhotoTF.Name = "chkUsePhotoTF"
        Me.chkUsePhotoTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePhotoTF.TabIndex = 91
        '
        'chkUseStaffTF
        '
        Me.chkUseStaffTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseStaffTF.Checked = True
        Me.chkUseStaffTF.EventEnabled = True
        Me.chkUseStaffTF.fnGetText = "직원"
        Me.chkUseStaffTF.Location = New System.Drawing.Point(512, 224)
        Me.chkUseStaffTF.Name = "chkUseStaffTF"
        Me.chkUseStaffTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseStaffTF.TabIndex = 90
        '
        'chkUseAgentTF
        '
        Me.chkUseAgentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAgentTF.Checked = True
        Me.chkUseAgentTF.EventEnabled = True
        Me.chkUseAgentTF.fnGetText = "거래처"
        Me.chkUseAgentTF.Location = New System.Drawing.Point(256, 256)
        Me.chkUseAgentTF.Name = "chkUseAgentTF"
        Me.chkUseAgentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseAgentTF.TabIndex = 89
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(8, 224)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 24)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "기타 기능"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseFileTF
        '
        Me.chkUseFileTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseFileTF.Checked = True
        Me.chkUseFileTF.EventEnabled = True
        Me.chkUseFileTF.fnGetText = "문서"
        Me.chkUseFileTF.Location = New System.Drawing.Point(384, 176)
        Me.chkUseFileTF.Name = "chkUseFileTF"
        Me.chkUseFileTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseFileTF.TabIndex = 82
        '
        'chkUseMemoTF
        '
        Me.chkUseMemoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseMemoTF.Checked = True
        Me.chkUseMemoTF.EventEnabled = True
        Me.chkUseMemoTF.fnGetText = "회원 메모"
        Me.chkUseMemoTF.Location = New System.Drawing.Point(256, 144)
        Me.chkUseMemoTF.Name = "chkUseMemoTF"
        Me.chkUseMemoTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseMemoTF.TabIndex = 81
        '
        'chkUseStockTF
        '
        Me.chkUseStockTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseStockTF.Checked = True
        Me.chkUseStockTF.EventEnabled = True
        Me.chkUseStockTF.fnGetText = "재고"
        Me.chkUseStockTF.Location = New System.Drawing.Point(128, 256)
        Me.chkUseStockTF.Name = "chkUseStockTF"
        Me.chkUseStockTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseStockTF.TabIndex = 80
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 24)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "회원 기능"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "회원 정보"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel9
        '
        Me.RcCommentLabel9.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel9.fnSetText = "사용 여부를 변경하면, 프로그램 재시작 하여야 합니다."
        Me.RcCommentLabel9.Location = New System.Drawing.Point(8, 432)
        Me.RcCommentLabel9.Name = "RcCommentLabel9"
        Me.RcCommentLabel9.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel9.TabIndex = 77
        '
        'RcCommentLabel8
        '
        Me.RcCommentLabel8.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel8.fnSetText = "사용을 하지 않아도 일부 화면에서는 표시가 될 수 있습니다."
        Me.RcCommentLabel8.Location = New System.Drawing.Point(8, 464)
        Me.RcCommentLabel8.Name = "RcCommentLabel8"
        Me.RcCommentLabel8.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel8.TabIndex = 76
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "사용하지 않는 기능을 숨겨 보다 간결하게 비타민CRM을 사용할 수 있습니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseUnMemberTF
        '
        Me.chkUseUnMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseUnMemberTF.Checked = True
        Me.chkUseUnMemberTF.EventEnabled = True
        Me.chkUseUnMemberTF.fnGetText = "비회원"
        Me.chkUseUnMemberTF.Location = New System.Drawing.Point(128, 224)
        Me.chkUseUnMemberTF.Name = "chkUseUnMemberTF"
        Me.chkUseUnMemberTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseUnMemberTF.TabIndex = 27
        '
        'chkUsePointTF
        '
        Me.chkUsePointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePointTF.Checked = True
        Me.chkUsePointTF.EventEnabled = True
        Me.chkUsePointTF.fnGetText = "포인트"
        Me.chkUsePointTF.Location = New System.Drawing.Point(384, 144)
        Me.chkUsePointTF.Name = "chkUsePointTF"
        Me.chkUsePointTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePointTF.TabIndex = 26
        '
        'chkUseLogisTF
        '
        Me.chkUseLogisTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseLogisTF.Checked = True
        Me.chkUseLogisTF.EventEnabled = True
        Me.chkUseLogisTF.fnGetText = "배송"
        Me.chkUseLogisTF.Location = New System.Drawing.Point(512, 176)
        Me.chkUseLogisTF.Name = "chkUseLogisTF"
        Me.chkUseLogisTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseLogisTF.TabIndex = 18
        '
        'chkUseCidTF
        '
        Me.chkUseCidTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCidTF.Checked = True
        Me.chkUseCidTF.EventEnabled = True
        Me.chkUseCidTF.fnGetText = "통화목록"
        Me.chkUseCidTF.Location = New System.Drawing.Point(232, 328)
        Me.chkUseCidTF.Name = "chkUseCidTF"
        Me.chkUseCidTF.Size = New System.Drawing.Size(152, 24)
        Me.chkUseCidTF.TabIndex = 22
        Me.chkUseCidTF.Visible = False
        '
        'chkUseAttendTF
        '
        Me.chkUseAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAttendTF.Checked = True
        Me.chkUseAttendTF.EventEnabled = True
        Me.chkUseAttendTF.fnGetText = "출입"
        Me.chkUseAttendTF.Location = New System.Drawing.Point(256, 176)
        Me.chkUseAttendTF.Name = "chkUseAttendTF"
        Me.chkUseAttendTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseAttendTF.TabIndex = 21
        '
        'chkUseAgreeTF
        '
        Me.chkUseAgreeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAgreeTF.Checked = True
        Me.chkUseAgreeTF.EventEnabled = True
        Me.chkUseAgreeTF.fnGetText = "계약 기능"
        Me.chkUseAgreeTF.Location = New System.Drawing.Point(128, 328)
        Me.chkUseAgreeTF.Name = "chkUseAgreeTF"
        Me.chkUseAgreeTF.Size = New System.Drawing.Size(150, 24)
        Me.chkUseAgreeTF.TabIndex = 20
        Me.chkUseAgreeTF.Visible = False
        '
        'chkUseCounselTF
        '
        Me.chkUseCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCounselTF.Checked = True
        Me.chkUseCounselTF.EventEnabled = True
        Me.chkUseCounselTF.fnGetText = "상담"
        Me.chkUseCounselTF.Location = New System.Drawing.Point(128, 176)
        Me.chkUseCounselTF.Name = "chkUseCounselTF"
        Me.chkUseCounselTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseCounselTF.TabIndex = 19
        '
        'chkUseReserveTF
        '
        Me.chkUseReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseReserveTF.Checked = True
        Me.chkUseReserveTF.EventEnabled = True
        Me.chkUseReserveTF.fnGetText = "예약"
        Me.chkUseReserveTF.Location = New System.Drawing.Point(512, 144)
        Me.chkUseReserveTF.Name = "chkUseReserveTF"
        Me.chkUseReserveTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseReserveTF.TabIndex = 18
        '
        'chkUsePaymentTF
        '
        Me.chkUsePaymentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePaymentTF.Checked = True
        Me.chkUsePaymentTF.EventEnabled = True
        Me.chkUsePaymentTF.fnGetText = "회원 판매"
        Me.chkUsePaymentTF.Location = New System.Drawing.Point(128, 144)
        Me.chkUsePaymentTF.Name = "chkUsePaymentTF"
        Me.chkUsePaymentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePaymentTF.TabIndex = 17
        '
        'chkUseLockerTF
        '
        Me.chkUseLockerTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseLockerTF.Checked = True
        Me.chkUseLockerTF.EventEnabled = True
        Me.chkUseLockerTF.fnGetText = "사물함"
        Me.chkUseLockerTF.Location = New System.Drawing.Point(384, 64)
        Me.chkUseLockerTF.Name = "chkUseLockerTF"
        Me.chkUseLockerTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseLockerTF.TabIndex = 16
        '
        'chkUseCompanyTF
        '
        Me.chkUseCompanyTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCompanyTF.Checked = True
        Me.chkUseCompanyTF.EventEnabled = True
        Me.chkUseCompanyTF.fnGetText = "회사"
        Me.chkUseCompanyTF.Location = New System.Drawing.Point(128, 64)
        Me.chkUseCompanyTF.Name = "chkUseCompanyTF"
        Me.chkUseCompanyTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseCompanyTF.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(680, 23)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "메뉴 사용 설정"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "jpg 파일|*.jpg"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "mp3 파일|*.mp3"
        Me.OpenFileDialog2.Title = "파일 선택"
        '
        'pnlCustomeName
        '
        Me.pnlCustomeName.Controls.Add(Me.Label56)
        Me.pnlCustomeName.Controls.Add(Me.txtUserNameCustom)
        Me.pnlCustomeName.Controls.Add(Me.Label55)
        Me.pnlCustomeName.Controls.Add(Me.txtAgeRange)
        Me.pnlCustomeName.Controls.Add(Me.RcCommentLabel23)
        Me.pnlCustomeName.Controls.Add(Me.RcCommentLabel22)
        Me.pnlCustomeName.Controls.Add(Me.RcCommentLabel21)
        Me.pnlCustomeName.Controls.Add(Me.RcCommentLabel3)
        Me.pnlCustomeName.Controls.Add(Me.Label74)
        Me.pnlCustomeName.Controls.Add(Me.txtMemberPoint)
        Me.pnlCustomeName.Controls.Add(Me.Label33)
        Me.pnlCustomeName.Controls.Add(Me.Label49)
        Me.pnlCustomeName.Controls.Add(Me.Label73)
        Me.pnlCustomeName.Controls.Add(Me.txtWedding)
        Me.pnlCustomeName.Controls.Add(Me.Label72)
        Me.pnlCustomeName.Controls.Add(Me.txtBirth)
        Me.pnlCustomeName.Controls.Add(Me.txtEtc1Name)
        Me.pnlCustomeName.Controls.Add(Me.Label71)
        Me.pnlCustomeName.Controls.Add(Me.txtCarNumber)
        Me.pnlCustomeName.Controls.Add(Me.txtEtc2Name)
        Me.pnlCustomeName.Controls.Add(Me.Label70)
        Me.pnlCustomeName.Controls.Add(Me.txtCarName)
        Me.pnlCustomeName.Controls.Add(Me.Label69)
        Me.pnlCustomeName.Controls.Add(Me.txtTelMemo)
        Me.pnlCustomeName.Controls.Add(Me.Label68)
        Me.pnlCustomeName.Controls.Add(Me.txtFax)
        Me.pnlCustomeName.Controls.Add(Me.Label67)
        Me.pnlCustomeName.Controls.Add(Me.txtTel)
        Me.pnlCustomeName.Controls.Add(Me.Label64)
        Me.pnlCustomeName.Controls.Add(Me.txtMobile2)
        Me.pnlCustomeName.Controls.Add(Me.Label63)
        Me.pnlCustomeName.Controls.Add(Me.txtMobile1)
        Me.pnlCustomeName.Controls.Add(Me.Label62)
        Me.pnlCustomeName.Controls.Add(Me.txtAdverChannel)
        Me.pnlCustomeName.Controls.Add(Me.Label57)
        Me.pnlCustomeName.Controls.Add(Me.txtRegReason)
        Me.pnlCustomeName.Controls.Add(Me.Label54)
        Me.pnlCustomeName.Controls.Add(Me.txtMemberGroup)
        Me.pnlCustomeName.Controls.Add(Me.Label52)
        Me.pnlCustomeName.Controls.Add(Me.txtNickName)
        Me.pnlCustomeName.Controls.Add(Me.Label50)
        Me.pnlCustomeName.Controls.Add(Me.txtCallName)
        Me.pnlCustomeName.Controls.Add(Me.Label48)
        Me.pnlCustomeName.Controls.Add(Me.txtMemberName)
        Me.pnlCustomeName.Controls.Add(Me.Label47)
        Me.pnlCustomeName.Controls.Add(Me.txtMemberNo)
        Me.pnlCustomeName.Controls.Add(Me.Label37)
        Me.pnlCustomeName.Controls.Add(Me.Label53)
        Me.pnlCustomeName.fnSetDiameter = 0
        Me.pnlCustomeName.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCustomeName.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCustomeName.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCustomeName.Location = New System.Drawing.Point(208, 8)
        Me.pnlCustomeName.Name = "pnlCustomeName"
        Me.pnlCustomeName.Size = New System.Drawing.Size(696, 496)
        Me.pnlCustomeName.TabIndex = 3
        Me.pnlCustomeName.Visible = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label56.ForeColor = System.Drawing.Color.DimGray
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.Location = New System.Drawing.Point(8, 256)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(88, 24)
        Me.Label56.TabIndex = 58
        Me.Label56.Text = "담당자"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserNameCustom
        '
        Me.txtUserNameCustom.BackColor = System.Drawing.Color.White
        Me.txtUserNameCustom.ForeColor = System.Drawing.Color.Black
        Me.txtUserNameCustom.Location = New System.Drawing.Point(104, 256)
        Me.txtUserNameCustom.MaxLength = 10
        Me.txtUserNameCustom.Name = "txtUserNameCustom"
        Me.txtUserNameCustom.SetBackColor = System.Drawing.Color.White
        Me.txtUserNameCustom.SetBackColorChange = True
        Me.txtUserNameCustom.SetEnterToTabTF = False
        Me.txtUserNameCustom.SetForeColor = System.Drawing.Color.Black
        Me.txtUserNameCustom.SetInputAutoComma = False
        Me.txtUserNameCustom.SetInputDecimalPoint = False
        Me.txtUserNameCustom.SetInputMinus = False
        Me.txtUserNameCustom.SetInputNumber = False
        Me.txtUserNameCustom.SetInputPlus = False
        Me.txtUserNameCustom.Size = New System.Drawing.Size(120, 25)
        Me.txtUserNameCustom.TabIndex = 59
        Me.txtUserNameCustom.TextDefault = ""
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label55.ForeColor = System.Drawing.Color.DimGray
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.Location = New System.Drawing.Point(8, 224)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(88, 24)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "연령"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAgeRange
        '
        Me.txtAgeRange.BackColor = System.Drawing.Color.White
        Me.txtAgeRange.ForeColor = System.Drawing.Color.Black
        Me.txtAgeRange.Location = New System.Drawing.Point(104, 224)
        Me.txtAgeRange.MaxLength = 10
        Me.txtAgeRange.Name = "txtAgeRange"
        Me.txtAgeRange.SetBackColor = System.Drawing.Color.White
        Me.txtAgeRange.SetBackColorChange = True
        Me.txtAgeRange.SetEnterToTabTF = False
        Me.txtAgeRange.SetForeColor = System.Drawing.Color.Black
        Me.txtAgeRange.SetInputAutoComma = False
        Me.txtAgeRange.SetInputDecimalPoint = False
        Me.txtAgeRange.SetInputMinus = False
        Me.txtAgeRange.SetInputNumber = False
        Me.txtAgeRange.SetInputPlus = False
        Me.txtAgeRange.Size = New System.Drawing.Size(120, 25)
        Me.txtAgeRange.TabIndex = 57
        Me.txtAgeRange.TextDefault = ""
        '
        'RcCommentLabel23
        '
        Me.RcCommentLabel23.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel23.fnSetText = "키오스크, 환경설정 등의 일부 화면에서는 본래 명칭으로 표시가 됩니다."
        Me.RcCommentLabel23.Location = New System.Drawing.Point(8, 368)
        Me.RcCommentLabel23.Name = "RcCommentLabel23"
        Me.RcCommentLabel23.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel23.TabIndex = 55
        '
        'RcCommentLabel22
        '
        Me.RcCommentLabel22.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel22.fnSetText = "변경된 명칭으로 문의시 정확한 상담이 불가하니 원명칭으로 문의하여 주세요."
        Me.RcCommentLabel22.Location = New System.Drawing.Point(8, 400)
        Me.RcCommentLabel22.Name = "RcCommentLabel22"
        Me.RcCommentLabel22.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel22.TabIndex = 54
        '
        'RcCommentLabel21
        '
        Me.RcCommentLabel21.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel21.fnSetText = "명칭을 변경하여도 내부 작동이 변경되지는 않습니다. (휴대폰, 생일을 변경하여도 한글 입력 불가)"
        Me.RcCommentLabel21.Location = New System.Drawing.Point(8, 432)
        Me.RcCommentLabel21.Name = "RcCommentLabel21"
        Me.RcCommentLabel21.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel21.TabIndex = 53
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "설정 변경 후 프로그램 재시작을 하여야 변경 적용됩니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(8, 464)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(680, 24)
        Me.RcCommentLabel3.TabIndex = 52
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label74.ForeColor = System.Drawing.Color.DimGray
        Me.Label74.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.Location = New System.Drawing.Point(472, 192)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 24)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "포인트"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.White
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.Location = New System.Drawing.Point(568, 192)
        Me.txtMemberPoint.MaxLength = 10
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.SetBackColor = System.Drawing.Color.White
        Me.txtMemberPoint.SetBackColorChange = True
        Me.txtMemberPoint.SetEnterToTabTF = False
        Me.txtMemberPoint.SetForeColor = System.Drawing.Color.Black
        Me.txtMemberPoint.SetInputAutoComma = False
        Me.txtMemberPoint.SetInputDecimalPoint = False
        Me.txtMemberPoint.SetInputMinus = False
        Me.txtMemberPoint.SetInputNumber = False
        Me.txtMemberPoint.SetInputPlus = False
        Me.txtMemberPoint.Size = New System.Drawing.Size(120, 25)
        Me.txtMemberPoint.TabIndex = 37
        Me.txtMemberPoint.TextDefault = ""
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label73.ForeColor = System.Drawing.Color.DimGray
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.Location = New System.Drawing.Point(472, 160)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(88, 24)
        Me.Label73.TabIndex = 34
        Me.Label73.Text = "결혼"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWedding
        '
        Me.txtWedding.BackColor = System.Drawing.Color.White
        Me.txtWedding.ForeColor = System.Drawing.Color.Black
        Me.txtWedding.Location = New System.Drawing.Point(568, 160)
        Me.txtWedding.MaxLength = 10
        Me.txtWedding.Name = "txtWedding"
        Me.txtWedding.SetBackColor = System.Drawing.Color.White
        Me.txtWedding.SetBackColorChange = True
        Me.txtWedding.SetEnterToTabTF = False
        Me.txtWedding.SetForeColor = System.Drawing.Color.Black
        Me.txtWedding.SetInputAutoComma = False
        Me.txtWedding.SetInputDecimalPoint = False
        Me.txtWedding.SetInputMinus = False
        Me.txtWedding.SetInputNumber = False
        Me.txtWedding.SetInputPlus = False
        Me.txtWedding.Size = New System.Drawing.Size(120, 25)
        Me.txtWedding.TabIndex = 35
        Me.txtWedding.TextDefault = ""
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label72.ForeColor = System.Drawing.Color.DimGray
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(472, 128)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(88, 24)
        Me.Label72.TabIndex = 32
        Me.Label72.Text = "생일"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBirth
        '
        Me.txtBirth.BackColor = System.Drawing.Color.White
        Me.txtBirth.ForeColor = System.Drawing.Color.Black
        Me.txtBirth.Location = New System.Drawing.Point(568, 128)
        Me.txtBirth.MaxLength = 10
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.SetBackColor = System.Drawing.Color.White
        Me.txtBirth.SetBackColorChange = True
        Me.txtBirth.SetEnterToTabTF = False
        Me.txtBirth.SetForeColor = System.Drawing.Color.Black
        Me.txtBirth.SetInputAutoComma = False
        Me.txtBirth.SetInputDecimalPoint = False
        Me.txtBirth.SetInputMinus = False
        Me.txtBirth.SetInputNumber = False
        Me.txtBirth.SetInputPlus = False
        Me.txtBirth.Size = New System.Drawing.Size(120, 25)
        Me.txtBirth.TabIndex = 33
        Me.txtBirth.TextDefault = ""
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label71.ForeColor = System.Drawing.Color.DimGray
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.Location = New System.Drawing.Point(472, 96)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(88, 24)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "차량번호"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarNumber
        '
        Me.txtCarNumber.BackColor = System.Drawing.Color.White
        Me.txtCarNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCarNumber.Location = New System.Drawing.Point(568, 96)
        Me.txtCarNumber.MaxLength = 10
        Me.txtCarNumber.Name = "txtCarNumber"
        Me.txtCarNumber.SetBackColor = System.Drawing.Color.White
        Me.txtCarNumber.SetBackColorChange = True
        Me.txtCarNumber.SetEnterToTabTF = False
        Me.txtCarNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCarNumber.SetInputAutoComma = False
        Me.txtCarNumber.SetInputDecimalPoint = False
        Me.txtCarNumber.SetInputMinus = False
        Me.txtCarNumber.SetInputNumber = False
        Me.txtCarNumber.SetInputPlus = False
        Me.txtCarNumber.Size = New System.Drawing.Size(120, 25)
        Me.txtCarNumber.TabIndex = 31
        Me.txtCarNumber.TextDefault = ""
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label70.ForeColor = System.Drawing.Color.DimGray
        Me.Label70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.Location = New System.Drawing.Point(472, 64)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 24)
        Me.Label70.TabIndex = 28
        Me.Label70.Text = "자동차"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCarName
        '
        Me.txtCarName.BackColor = System.Drawing.Color.White
        Me.txtCarName.ForeColor = System.Drawing.Color.Black
        Me.txtCarName.Location = New System.Drawing.Point(568, 64)
        Me.txtCarName.MaxLength = 10
        Me.txtCarName.Name = "txtCarName"
        Me.txtCarName.SetBackColor = System.Drawing.Color.White
        Me.txtCarName.SetBackColorChange = True
        Me.txtCarName.SetEnterToTabTF = False
        Me.txtCarName.SetForeColor = System.Drawing.Color.Black
        Me.txtCarName.SetInputAutoComma = False
        Me.txtCarName.SetInputDecimalPoint = False
        Me.txtCarName.SetInputMinus = False
        Me.txtCarName.SetInputNumber = False
        Me.txtCarName.SetInputPlus = False
        Me.txtCarName.Size = New System.Drawing.Size(120, 25)
        Me.txtCarName.TabIndex = 29
        Me.txtCarName.TextDefault = ""
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label69.ForeColor = System.Drawing.Color.DimGray
        Me.Label69.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.Location = New System.Drawing.Point(240, 192)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(88, 24)
        Me.Label69.TabIndex = 20
        Me.Label69.Text = "전화 메모"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelMemo
        '
        Me.txtTelMemo.BackColor = System.Drawing.Color.White
        Me.txtTelMemo.ForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.Location = New System.Drawing.Point(336, 192)
        Me.txtTelMemo.MaxLength = 10
        Me.txtTelMemo.Name = "txtTelMemo"
        Me.txtTelMemo.SetBackColor = System.Drawing.Color.White
        Me.txtTelMemo.SetBackColorChange = True
        Me.txtTelMemo.SetEnterToTabTF = False
        Me.txtTelMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtTelMemo.SetInputAutoComma = False
        Me.txtTelMemo.SetInputDecimalPoint = False
        Me.txtTelMemo.SetInputMinus = False
        Me.txtTelMemo.SetInputNumber = False
        Me.txtTelMemo.SetInputPlus = False
        Me.txtTelMemo.Size = New System.Drawing.Size(120, 25)
        Me.txtTelMemo.TabIndex = 21
        Me.txtTelMemo.TextDefault = ""
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label68.ForeColor = System.Drawing.Color.DimGray
        Me.Label68.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.Location = New System.Drawing.Point(240, 160)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(88, 24)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = "팩스"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFax
        '
        Me.txtFax.BackColor = System.Drawing.Color.White
        Me.txtFax.ForeColor = System.Drawing.Color.Black
        Me.txtFax.Location = New System.Drawing.Point(336, 160)
        Me.txtFax.MaxLength = 10
        Me.txtFax.Name = "txtFax"
        Me.txtFax.SetBackColor = System.Drawing.Color.White
        Me.txtFax.SetBackColorChange = True
        Me.txtFax.SetEnterToTabTF = False
        Me.txtFax.SetForeColor = System.Drawing.Color.Black
        Me.txtFax.SetInputAutoComma = False
        Me.txtFax.SetInputDecimalPoint = False
        Me.txtFax.SetInputMinus = False
        Me.txtFax.SetInputNumber = False
        Me.txtFax.SetInputPlus = False
        Me.txtFax.Size = New System.Drawing.Size(120, 25)
        Me.txtFax.TabIndex = 19
        Me.txtFax.TextDefault = ""
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label67.ForeColor = System.Drawing.Color.DimGray
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label67.Location = New System.Drawing.Point(240, 128)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(88, 24)
        Me.Label67.TabIndex = 16
        Me.Label67.Text = "전화"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.White
        Me.txtTel.ForeColor = System.Drawing.Color.Black
        Me.txtTel.Location = New System.Drawing.Point(336, 128)
        Me.txtTel.MaxLength = 10
        Me.txtTel.Name = "txtTel"
        Me.txtTel.SetBackColor = System.Drawing.Color.White
        Me.txtTel.SetBackColorChange = True
        Me.txtTel.SetEnterToTabTF = False
        Me.txtTel.SetForeColor = System.Drawing.Color.Black
        Me.txtTel.SetInputAutoComma = False
        Me.txtTel.SetInputDecimalPoint = False
        Me.txtTel.SetInputMinus = False
        Me.txtTel.SetInputNumber = False
        Me.txtTel.SetInputPlus = False
        Me.txtTel.Size = New System.Drawing.Size(120, 25)
        Me.txtTel.TabIndex = 17
        Me.txtTel.TextDefault = ""
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label64.ForeColor = System.Drawing.Color.DimGray
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.Location = New System.Drawing.Point(240, 96)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(88, 24)
        Me.Label64.TabIndex = 14
        Me.Label64.Text = "휴대폰2"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile2
        '
        Me.txtMobile2.BackColor = System.Drawing.Color.White
        Me.txtMobile2.ForeColor = System.Drawing.Color.Black
        Me.txtMobile2.Location = New System.Drawing.Point(336, 96)
        Me.txtMobile2.MaxLength = 10
        Me.txtMobile2.Name = "txtMobile2"
        Me.txtMobile2.SetBackColor = System.Drawing.Color.White
        Me.txtMobile2.SetBackColorChange = True
        Me.txtMobile2.SetEnterToTabTF = False
        Me.txtMobile2.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile2.SetInputAutoComma = False
        Me.txtMobile2.SetInputDecimalPoint = False
        Me.txtMobile2.SetInputMinus = False
        Me.txtMobile2.SetInputNumber = False
        Me.txtMobile2.SetInputPlus = False
        Me.txtMobile2.Size = New System.Drawing.Size(120, 25)
        Me.txtMobile2.TabIndex = 15
        Me.txtMobile2.TextDefault = ""
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label63.ForeColor = System.Drawing.Color.DimGray
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(240, 64)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(88, 24)
        Me.Label63.TabIndex = 12
        Me.Label63.Text = "휴대폰1"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile1
        '
        Me.txtMobile1.BackColor = System.Drawing.Color.White
        Me.txtMobile1.ForeColor = System.Drawing.Color.Black
        Me.txtMobile1.Location = New System.Drawing.Point(336, 64)
        Me.txtMobile1.MaxLength = 10
        Me.txtMobile1.Name = "txtMobile1"
        Me.txtMobile1.SetBackColor = System.Drawing.Color.White
        Me.txtMobile1.SetBackColorChange = True
        Me.txtMobile1.SetEnterToTabTF = False
        Me.txtMobile1.SetForeColor = System.Drawing.Color.Black
        Me.txtMobile1.SetInputAutoComma = False
        Me.txtMobile1.SetInputDecimalPoint = False
        Me.txtMobile1.SetInputMinus = False
        Me.txtMobile1.SetInputNumber = False
        Me.txtMobile1.SetInputPlus = False
        Me.txtMobile1.Size = New System.Drawing.Size(120, 25)
        Me.txtMobile1.TabIndex = 13
        Me.txtMobile1.TextDefault = ""
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label62.ForeColor = System.Drawing.Color.DimGray
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.Location = New System.Drawing.Point(240, 256)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 24)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = "유입 경로"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAdverChannel
        '
        Me.txtAdverChannel.BackColor = System.Drawing.Color.White
        Me.txtAdverChannel.ForeColor = System.Drawing.Color.Black
        Me.txtAdverChannel.Location = New System.Drawing.Point(336, 256)
        Me.txtAdverChannel.MaxLength = 10
        Me.txtAdverChannel.Name = "txtAdverChannel"
        Me.txtAdverChannel.SetBackColor = System.Drawing.Color.White
        Me.txtAdverChannel.SetBackColorChange = True
        Me.txtAdverChannel.SetEnterToTabTF = False
        Me.txtAdverChannel.SetForeColor = System.Drawing.Color.Black
    End Sub


End Class

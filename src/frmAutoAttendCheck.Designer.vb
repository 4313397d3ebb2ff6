<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoAttendCheck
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoAttendCheck))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvAttendList = New RiverControl.RiverLsitView()
        Me.chMemberNo = New System.Windows.Forms.ColumnHeader()
        Me.chMemberName = New System.Windows.Forms.ColumnHeader()
        Me.chNickName = New System.Windows.Forms.ColumnHeader()
        Me.chMemberGroup = New System.Windows.Forms.ColumnHeader()
        Me.chMobile1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnAttendModify = New RiverControl.RiverButton()
        Me.btnMemberInfo = New RiverControl.RiverButton()
        Me.txtOutCount = New System.Windows.Forms.Label()
        Me.lblAttendOut = New System.Windows.Forms.Label()
        Me.txtInCount = New System.Windows.Forms.Label()
        Me.lblAttendIn = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.txtCardNumber = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.txtProgramName = New System.Windows.Forms.Label()
        Me.txtProgramInfo = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMemberPoint = New System.Windows.Forms.Label()
        Me.lblMemberPoint = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.lblMemberGroup = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.txtNickname = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(664, 648)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.TabStop = False
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(552, 648)
        Me.btnOk.TabIndex = 3
        Me.btnOk.TabStop = False
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtCardNumber)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(760, 120)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(744, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출석 체크"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvAttendList
        '
        Me.lvAttendList.AllowColumnReorder = True
        Me.lvAttendList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvAttendList.AutoNoResult = False
        Me.lvAttendList.AutoSort = True
        Me.lvAttendList.AutoSortEndUpdate = True
        Me.lvAttendList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.chNickName, Me.chMemberGroup, Me.chMobile1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader1})
        Me.lvAttendList.fnSetColumnSizeSaveTF = True
        Me.lvAttendList.fnUseFilterTF = False
        Me.lvAttendList.FullRowSelect = True
        Me.lvAttendList.GridLines = True
        Me.lvAttendList.HideSelection = False
        Me.lvAttendList.Location = New System.Drawing.Point(8, 288)
        Me.lvAttendList.Name = "lvAttendList"
        Me.lvAttendList.Size = New System.Drawing.Size(760, 344)
        Me.lvAttendList.TabIndex = 1
        Me.lvAttendList.TabStop = False
        Me.lvAttendList.UseCompatibleStateImageBehavior = False
        Me.lvAttendList.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'chNickName
        '
        Me.chNickName.Text = "별명"
        Me.chNickName.Width = 100
        '
        'chMemberGroup
        '
        Me.chMemberGroup.Text = "그룹"
        '
        'chMobile1
        '
        Me.chMobile1.Text = "휴대폰"
        Me.chMobile1.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "출입 시간"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "기록"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "체온"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 80
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Location = New System.Drawing.Point(8, 32)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(744, 23)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "카드 또는 바코드를 통한 출입 처리시 이 창이 활성화된 상태여야 합니다."
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.btnAttendModify)
        Me.Panel4.Controls.Add(Me.btnMemberInfo)
        Me.Panel4.Controls.Add(Me.txtOutCount)
        Me.Panel4.Controls.Add(Me.lblAttendOut)
        Me.Panel4.Controls.Add(Me.txtInCount)
        Me.Panel4.Controls.Add(Me.lblAttendIn)
        Me.Panel4.Location = New System.Drawing.Point(8, 640)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(760, 40)
        Me.Panel4.TabIndex = 2
        '
        'btnAttendModify
        '
        Me.btnAttendModify.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAttendModify.ForeColor = System.Drawing.Color.Black
        Me.btnAttendModify.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAttendModify.Location = New System.Drawing.Point(672, 8)
        Me.btnAttendModify.Name = "btnAttendModify"
        Me.btnAttendModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Popup
        Me.btnAttendModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAttendModify.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnAttendModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAttendModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAttendModify.SetImageXGap = 0
        Me.btnAttendModify.SetImageYGap = 0
        Me.btnAttendModify.SetLeftRounding = True
        Me.btnAttendModify.SetOnOff = True
        Me.btnAttendModify.SetRightRounding = True
        Me.btnAttendModify.SetSubTextMode = False
        Me.btnAttendModify.SetXGap = 0
        Me.btnAttendModify.SetYGap = 0
        Me.btnAttendModify.Size = New System.Drawing.Size(80, 24)
        Me.btnAttendModify.TabIndex = 28
        Me.btnAttendModify.TabStop = False
        Me.btnAttendModify.Text = "출석 수정"
        Me.btnAttendModify.UseVisualStyleBackColor = True
        '
        'btnMemberInfo
        '
        Me.btnMemberInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnMemberInfo.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMemberInfo.Location = New System.Drawing.Point(584, 8)
        Me.btnMemberInfo.Name = "btnMemberInfo"
        Me.btnMemberInfo.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Popup
        Me.btnMemberInfo.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfo.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnMemberInfo.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfo.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfo.SetImageXGap = 0
        Me.btnMemberInfo.SetImageYGap = 0
        Me.btnMemberInfo.SetLeftRounding = True
        Me.btnMemberInfo.SetOnOff = True
        Me.btnMemberInfo.SetRightRounding = True
        Me.btnMemberInfo.SetSubTextMode = False
        Me.btnMemberInfo.SetXGap = 0
        Me.btnMemberInfo.SetYGap = 0
        Me.btnMemberInfo.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberInfo.TabIndex = 27
        Me.btnMemberInfo.TabStop = False
        Me.btnMemberInfo.Text = "회원 정보"
        Me.btnMemberInfo.UseVisualStyleBackColor = True
        '
        'txtOutCount
        '
        Me.txtOutCount.BackColor = System.Drawing.Color.Transparent
        Me.txtOutCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOutCount.ForeColor = System.Drawing.Color.Gold
        Me.txtOutCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOutCount.Location = New System.Drawing.Point(320, 9)
        Me.txtOutCount.Name = "txtOutCount"
        Me.txtOutCount.Size = New System.Drawing.Size(80, 23)
        Me.txtOutCount.TabIndex = 3
        Me.txtOutCount.Text = "0명"
        Me.txtOutCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAttendOut
        '
        Me.lblAttendOut.BackColor = System.Drawing.Color.Transparent
        Me.lblAttendOut.ForeColor = System.Drawing.Color.White
        Me.lblAttendOut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAttendOut.Location = New System.Drawing.Point(208, 9)
        Me.lblAttendOut.Name = "lblAttendOut"
        Me.lblAttendOut.Size = New System.Drawing.Size(104, 23)
        Me.lblAttendOut.TabIndex = 2
        Me.lblAttendOut.Text = "퇴장"
        Me.lblAttendOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInCount
        '
        Me.txtInCount.BackColor = System.Drawing.Color.Transparent
        Me.txtInCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInCount.ForeColor = System.Drawing.Color.Gold
        Me.txtInCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtInCount.Location = New System.Drawing.Point(120, 9)
        Me.txtInCount.Name = "txtInCount"
        Me.txtInCount.Size = New System.Drawing.Size(80, 23)
        Me.txtInCount.TabIndex = 1
        Me.txtInCount.Text = "0명"
        Me.txtInCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAttendIn
        '
        Me.lblAttendIn.BackColor = System.Drawing.Color.Transparent
        Me.lblAttendIn.ForeColor = System.Drawing.Color.White
        Me.lblAttendIn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAttendIn.Location = New System.Drawing.Point(8, 9)
        Me.lblAttendIn.Name = "lblAttendIn"
        Me.lblAttendIn.Size = New System.Drawing.Size(104, 23)
        Me.lblAttendIn.TabIndex = 0
        Me.lblAttendIn.Text = "입장"
        Me.lblAttendIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SerialPort1
        '
        '
        'SerialPort2
        '
        '
        'txtCardNumber
        '
        Me.txtCardNumber.BackColor = System.Drawing.Color.Transparent
        Me.txtCardNumber.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCardNumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtCardNumber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCardNumber.Location = New System.Drawing.Point(8, 80)
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(744, 40)
        Me.txtCardNumber.TabIndex = 3
        Me.txtCardNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 64)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(744, 9)
        Me.RcDottedLine1.TabIndex = 2
        Me.RcDottedLine1.TabStop = False
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel2.Controls.Add(Me.UcMemberPhoto1)
        Me.RiverPanel2.Controls.Add(Me.txtProgramName)
        Me.RiverPanel2.Controls.Add(Me.txtProgramInfo)
        Me.RiverPanel2.Controls.Add(Me.Label18)
        Me.RiverPanel2.Controls.Add(Me.Label21)
        Me.RiverPanel2.Controls.Add(Me.txtMemberPoint)
        Me.RiverPanel2.Controls.Add(Me.lblMemberPoint)
        Me.RiverPanel2.Controls.Add(Me.txtMemberGroup)
        Me.RiverPanel2.Controls.Add(Me.lblMemberGroup)
        Me.RiverPanel2.Controls.Add(Me.txtMemberNo)
        Me.RiverPanel2.Controls.Add(Me.txtMemberMobile)
        Me.RiverPanel2.Controls.Add(Me.txtNickname)
        Me.RiverPanel2.Controls.Add(Me.txtMemberName)
        Me.RiverPanel2.Controls.Add(Me.lblMemberNo)
        Me.RiverPanel2.Controls.Add(Me.lblMobile1)
        Me.RiverPanel2.Controls.Add(Me.lblNickName)
        Me.RiverPanel2.Controls.Add(Me.lblMemberName)
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(8, 136)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Size = New System.Drawing.Size(760, 144)
        Me.RiverPanel2.TabIndex = 5
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.Black
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(8, 8)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(192, 128)
        Me.UcMemberPhoto1.TabIndex = 94
        '
        'txtProgramName
        '
        Me.txtProgramName.BackColor = System.Drawing.Color.Transparent
        Me.txtProgramName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProgramName.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtProgramName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProgramName.Location = New System.Drawing.Point(552, 76)
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Size = New System.Drawing.Size(200, 24)
        Me.txtProgramName.TabIndex = 33
        Me.txtProgramName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProgramInfo
        '
        Me.txtProgramInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtProgramInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProgramInfo.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtProgramInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProgramInfo.Location = New System.Drawing.Point(552, 110)
        Me.txtProgramInfo.Name = "txtProgramInfo"
        Me.txtProgramInfo.Size = New System.Drawing.Size(200, 24)
        Me.txtProgramInfo.TabIndex = 34
        Me.txtProgramInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(456, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 24)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "상품"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(456, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 24)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "이용 정보"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPoint.Location = New System.Drawing.Point(552, 42)
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.Size = New System.Drawing.Size(200, 24)
        Me.txtMemberPoint.TabIndex = 28
        Me.txtMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberPoint
        '
        Me.lblMemberPoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberPoint.Location = New System.Drawing.Point(456, 42)
        Me.lblMemberPoint.Name = "lblMemberPoint"
        Me.lblMemberPoint.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberPoint.TabIndex = 27
        Me.lblMemberPoint.Text = "포인트"
        Me.lblMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Location = New System.Drawing.Point(552, 8)
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.Size = New System.Drawing.Size(200, 24)
        Me.txtMemberGroup.TabIndex = 26
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberGroup
        '
        Me.lblMemberGroup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberGroup.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberGroup.Location = New System.Drawing.Point(456, 8)
        Me.lblMemberGroup.Name = "lblMemberGroup"
        Me.lblMemberGroup.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberGroup.TabIndex = 25
        Me.lblMemberGroup.Text = "그룹"
        Me.lblMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(304, 8)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(144, 24)
        Me.txtMemberNo.TabIndex = 21
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(304, 110)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(144, 24)
        Me.txtMemberMobile.TabIndex = 24
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickname
        '
        Me.txtNickname.BackColor = System.Drawing.Color.Transparent
        Me.txtNickname.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNickname.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtNickname.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNickname.Location = New System.Drawing.Point(304, 76)
        Me.txtNickname.Name = "txtNickname"
        Me.txtNickname.Size = New System.Drawing.Size(144, 24)
        Me.txtNickname.TabIndex = 23
        Me.txtNickname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(304, 42)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(144, 24)
        Me.txtMemberName.TabIndex = 22
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(208, 8)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberNo.TabIndex = 0
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(208, 110)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(88, 24)
        Me.lblMobile1.TabIndex = 7
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(208, 76)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(88, 24)
        Me.lblNickName.TabIndex = 5
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(208, 42)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(88, 24)
        Me.lblMemberName.TabIndex = 2
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAutoAttendCheck
        '
        Me.AcceptButton = Nothing
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(776, 688)
        Me.Controls.Add(Me.RiverPanel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lvAttendList)
        Me.KeyPreview = True
        Me.Name = "frmAutoAttendCheck"
        Me.Text = "출석 체크"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lvAttendList, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.RiverPanel2, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents lvAttendList As RiverControl.RiverLsitView
    Friend WithEvents chMemberName As ColumnHeader
    Friend WithEvents chNickName As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents txtMessage As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtInCount As Label
    Friend WithEvents lblAttendIn As Label
    Friend WithEvents txtOutCount As Label
    Friend WithEvents lblAttendOut As Label
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents SerialPort2 As IO.Ports.SerialPort
    Friend WithEvents txtCardNumber As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents lblNickName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents txtMemberNo As Label
    Friend WithEvents txtMemberMobile As Label
    Friend WithEvents txtNickname As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents chMemberNo As ColumnHeader
    Friend WithEvents chMemberGroup As ColumnHeader
    Friend WithEvents chMobile1 As ColumnHeader
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents lblMemberGroup As Label
    Friend WithEvents txtProgramName As Label
    Friend WithEvents txtProgramInfo As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents txtMemberPoint As Label
    Friend WithEvents lblMemberPoint As Label
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents UcMemberPhoto1 As ucMemberPhoto
    Friend WithEvents btnAttendModify As RiverControl.RiverButton
    Friend WithEvents btnMemberInfo As RiverControl.RiverButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucInstallSalePay
    Inherits RenriLia.uc00UserControl

    'UserControl은 디자이너에서 보기를 지원하기 위해 dispose 메서드를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '이 프로시저는 Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 이 프로시저를 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInstallSalePay))
        Me.pnlSales = New System.Windows.Forms.FlowLayoutPanel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlSearchOption = New System.Windows.Forms.Panel()
        Me.txtInitCount = New RiverControl.RiverTextBox()
        Me.txtEndCount = New RiverControl.RiverTextBox()
        Me.txtStopCount = New RiverControl.RiverTextBox()
        Me.txtStartCount = New RiverControl.RiverTextBox()
        Me.cboRoomDiv = New RiverControl.RiverCombo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnProductMinus = New RiverControl.RiverButtonTop()
        Me.btnMove = New RiverControl.RiverButtonTop()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnMemberNew = New RiverControl.RiverButtonTop()
        Me.btnReserveRoom = New RiverControl.RiverButtonTop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New RiverControl.RiverButtonTop()
        Me.btnMemoInput = New RiverControl.RiverButtonTop()
        Me.btnPay = New RiverControl.RiverButtonTop()
        Me.btnMemberSelect = New RiverControl.RiverButtonTop()
        Me.btnProductAdd = New RiverControl.RiverButtonTop()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnEnd = New RiverControl.RiverButtonTop()
        Me.btnStop = New RiverControl.RiverButtonTop()
        Me.btnStart = New RiverControl.RiverButtonTop()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnMemberPopup = New RiverControl.RiverButtonTop()
        Me.btnRefresh = New RiverControl.RiverButtonTop()
        Me.lvPaymentInstallSale = New RiverControl.RiverLsitView()
        Me.ColumnHeader142 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader143 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader144 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader149 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader150 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader151 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader152 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader153 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader154 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader155 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader156 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader157 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader160 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader158 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader159 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlProgress
        '
        Me.pnlProgress.Location = New System.Drawing.Point(594, 328)
        '
        'pnlSales
        '
        Me.pnlSales.AutoScroll = True
        Me.pnlSales.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSales.Location = New System.Drawing.Point(0, 88)
        Me.pnlSales.Name = "pnlSales"
        Me.pnlSales.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlSales.Size = New System.Drawing.Size(1516, 584)
        Me.pnlSales.TabIndex = 12
        Me.pnlSales.Visible = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 15000
        '
        'pnlSearchOption
        '
        Me.pnlSearchOption.BackColor = System.Drawing.Color.White
        Me.pnlSearchOption.BackgroundImage = My.Resources.Resources.tab_search
        Me.pnlSearchOption.Controls.Add(Me.txtInitCount)
        Me.pnlSearchOption.Controls.Add(Me.txtEndCount)
        Me.pnlSearchOption.Controls.Add(Me.txtStopCount)
        Me.pnlSearchOption.Controls.Add(Me.txtStartCount)
        Me.pnlSearchOption.Controls.Add(Me.cboRoomDiv)
        Me.pnlSearchOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSearchOption.Location = New System.Drawing.Point(0, 48)
        Me.pnlSearchOption.Name = "pnlSearchOption"
        Me.pnlSearchOption.Size = New System.Drawing.Size(1516, 40)
        Me.pnlSearchOption.TabIndex = 11
        '
        'txtInitCount
        '
        Me.txtInitCount.BackColor = System.Drawing.Color.Silver
        Me.txtInitCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInitCount.ForeColor = System.Drawing.Color.Black
        Me.txtInitCount.Location = New System.Drawing.Point(472, 8)
        Me.txtInitCount.MaxLength = 40
        Me.txtInitCount.Name = "txtInitCount"
        Me.txtInitCount.ReadOnly = True
        Me.txtInitCount.SetBackColor = System.Drawing.Color.Silver
        Me.txtInitCount.SetBackColorChange = False
        Me.txtInitCount.SetEnterToTabTF = False
        Me.txtInitCount.SetForeColor = System.Drawing.Color.Black
        Me.txtInitCount.SetInputAutoComma = False
        Me.txtInitCount.SetInputDecimalPoint = False
        Me.txtInitCount.SetInputMinus = False
        Me.txtInitCount.SetInputNumber = False
        Me.txtInitCount.SetInputPlus = False
        Me.txtInitCount.Size = New System.Drawing.Size(104, 25)
        Me.txtInitCount.TabIndex = 5
        Me.txtInitCount.Text = "미이용 0"
        Me.txtInitCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtInitCount.TextDefault = ""
        '
        'txtEndCount
        '
        Me.txtEndCount.BackColor = System.Drawing.Color.LightPink
        Me.txtEndCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEndCount.ForeColor = System.Drawing.Color.Black
        Me.txtEndCount.Location = New System.Drawing.Point(360, 8)
        Me.txtEndCount.MaxLength = 40
        Me.txtEndCount.Name = "txtEndCount"
        Me.txtEndCount.ReadOnly = True
        Me.txtEndCount.SetBackColor = System.Drawing.Color.LightPink
        Me.txtEndCount.SetBackColorChange = False
        Me.txtEndCount.SetEnterToTabTF = False
        Me.txtEndCount.SetForeColor = System.Drawing.Color.Black
        Me.txtEndCount.SetInputAutoComma = False
        Me.txtEndCount.SetInputDecimalPoint = False
        Me.txtEndCount.SetInputMinus = False
        Me.txtEndCount.SetInputNumber = False
        Me.txtEndCount.SetInputPlus = False
        Me.txtEndCount.Size = New System.Drawing.Size(104, 25)
        Me.txtEndCount.TabIndex = 4
        Me.txtEndCount.Text = "종료 0"
        Me.txtEndCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEndCount.TextDefault = ""
        '
        'txtStopCount
        '
        Me.txtStopCount.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.txtStopCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStopCount.ForeColor = System.Drawing.Color.Black
        Me.txtStopCount.Location = New System.Drawing.Point(248, 8)
        Me.txtStopCount.MaxLength = 40
        Me.txtStopCount.Name = "txtStopCount"
        Me.txtStopCount.ReadOnly = True
        Me.txtStopCount.SetBackColor = System.Drawing.Color.DarkSeaGreen
        Me.txtStopCount.SetBackColorChange = False
        Me.txtStopCount.SetEnterToTabTF = False
        Me.txtStopCount.SetForeColor = System.Drawing.Color.Black
        Me.txtStopCount.SetInputAutoComma = False
        Me.txtStopCount.SetInputDecimalPoint = False
        Me.txtStopCount.SetInputMinus = False
        Me.txtStopCount.SetInputNumber = False
        Me.txtStopCount.SetInputPlus = False
        Me.txtStopCount.Size = New System.Drawing.Size(104, 25)
        Me.txtStopCount.TabIndex = 3
        Me.txtStopCount.Text = "정지 0"
        Me.txtStopCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStopCount.TextDefault = ""
        '
        'txtStartCount
        '
        Me.txtStartCount.BackColor = System.Drawing.Color.PaleGreen
        Me.txtStartCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStartCount.ForeColor = System.Drawing.Color.Black
        Me.txtStartCount.Location = New System.Drawing.Point(136, 8)
        Me.txtStartCount.MaxLength = 40
        Me.txtStartCount.Name = "txtStartCount"
        Me.txtStartCount.ReadOnly = True
        Me.txtStartCount.SetBackColor = System.Drawing.Color.PaleGreen
        Me.txtStartCount.SetBackColorChange = False
        Me.txtStartCount.SetEnterToTabTF = False
        Me.txtStartCount.SetForeColor = System.Drawing.Color.Black
        Me.txtStartCount.SetInputAutoComma = False
        Me.txtStartCount.SetInputDecimalPoint = False
        Me.txtStartCount.SetInputMinus = False
        Me.txtStartCount.SetInputNumber = False
        Me.txtStartCount.SetInputPlus = False
        Me.txtStartCount.Size = New System.Drawing.Size(104, 25)
        Me.txtStartCount.TabIndex = 2
        Me.txtStartCount.Text = "이용 0"
        Me.txtStartCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStartCount.TextDefault = ""
        '
        'cboRoomDiv
        '
        Me.cboRoomDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboRoomDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRoomDiv.fnSetDefaultTextColor = False
        Me.cboRoomDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboRoomDiv.ItemHeight = 19
        Me.cboRoomDiv.Location = New System.Drawing.Point(8, 8)
        Me.cboRoomDiv.Name = "cboRoomDiv"
        Me.cboRoomDiv.Size = New System.Drawing.Size(120, 25)
        Me.cboRoomDiv.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.back_buttons
        Me.Panel1.Controls.Add(Me.btnProductMinus)
        Me.Panel1.Controls.Add(Me.btnMove)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnMemberNew)
        Me.Panel1.Controls.Add(Me.btnReserveRoom)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnMemoInput)
        Me.Panel1.Controls.Add(Me.btnPay)
        Me.Panel1.Controls.Add(Me.btnMemberSelect)
        Me.Panel1.Controls.Add(Me.btnProductAdd)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnEnd)
        Me.Panel1.Controls.Add(Me.btnStop)
        Me.Panel1.Controls.Add(Me.btnStart)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.btnMemberPopup)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(8)
        Me.Panel1.Size = New System.Drawing.Size(1516, 48)
        Me.Panel1.TabIndex = 10
        '
        'btnProductMinus
        '
        Me.btnProductMinus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductMinus.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnProductMinus.fnHelpButton = False
        Me.btnProductMinus.fnRightPadding = 0
        Me.btnProductMinus.fnSoftButton = True
        Me.btnProductMinus.Location = New System.Drawing.Point(896, 8)
        Me.btnProductMinus.Name = "btnProductMinus"
        Me.btnProductMinus.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnProductMinus.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductMinus.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductMinus.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductMinus.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductMinus.SetFocusMark = True
        Me.btnProductMinus.SetImageXGap = 0
        Me.btnProductMinus.SetImageYGap = 0
        Me.btnProductMinus.SetLeftRounding = True
        Me.btnProductMinus.SetOnOff = True
        Me.btnProductMinus.SetRightRounding = True
        Me.btnProductMinus.SetSubTextMode = False
        Me.btnProductMinus.SetXGap = 0
        Me.btnProductMinus.SetYGap = 0
        Me.btnProductMinus.Size = New System.Drawing.Size(88, 32)
        Me.btnProductMinus.TabIndex = 20
        Me.btnProductMinus.Text = "상품 취소"
        Me.btnProductMinus.UseVisualStyleBackColor = False
        '
        'btnMove
        '
        Me.btnMove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnMove.fnHelpButton = False
        Me.btnMove.fnRightPadding = 0
        Me.btnMove.fnSoftButton = True
        Me.btnMove.Location = New System.Drawing.Point(1080, 8)
        Me.btnMove.Name = "btnMove"
        Me.btnMove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnMove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMove.SetFocusMark = True
        Me.btnMove.SetImageXGap = 0
        Me.btnMove.SetImageYGap = 0
        Me.btnMove.SetLeftRounding = True
        Me.btnMove.SetOnOff = True
        Me.btnMove.SetRightRounding = True
        Me.btnMove.SetSubTextMode = False
        Me.btnMove.SetXGap = 0
        Me.btnMove.SetYGap = 0
        Me.btnMove.Size = New System.Drawing.Size(80, 32)
        Me.btnMove.TabIndex = 19
        Me.btnMove.Text = "이동"
        Me.btnMove.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(784, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 32)
        Me.Label3.TabIndex = 18
        '
        'btnMemberNew
        '
        Me.btnMemberNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberNew.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnMemberNew.fnHelpButton = False
        Me.btnMemberNew.fnRightPadding = 0
        Me.btnMemberNew.fnSoftButton = True
        Me.btnMemberNew.Location = New System.Drawing.Point(680, 8)
        Me.btnMemberNew.Name = "btnMemberNew"
        Me.btnMemberNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnMemberNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberNew.SetFocusMark = True
        Me.btnMemberNew.SetImageXGap = 0
        Me.btnMemberNew.SetImageYGap = 0
        Me.btnMemberNew.SetLeftRounding = True
        Me.btnMemberNew.SetOnOff = True
        Me.btnMemberNew.SetRightRounding = True
        Me.btnMemberNew.SetSubTextMode = False
        Me.btnMemberNew.SetXGap = 0
        Me.btnMemberNew.SetYGap = 0
        Me.btnMemberNew.Size = New System.Drawing.Size(96, 32)
        Me.btnMemberNew.TabIndex = 17
        Me.btnMemberNew.Text = "신규 회원 지정"
        Me.btnMemberNew.UseVisualStyleBackColor = False
        '
        'btnReserveRoom
        '
        Me.btnReserveRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveRoom.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.GuideReserve
        Me.btnReserveRoom.fnHelpButton = False
        Me.btnReserveRoom.fnRightPadding = 0
        Me.btnReserveRoom.fnSoftButton = True
        Me.btnReserveRoom.Location = New System.Drawing.Point(1184, 8)
        Me.btnReserveRoom.Name = "btnReserveRoom"
        Me.btnReserveRoom.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnReserveRoom.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRoom.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRoom.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRoom.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRoom.SetFocusMark = True
        Me.btnReserveRoom.SetImageXGap = 0
        Me.btnReserveRoom.SetImageYGap = 0
        Me.btnReserveRoom.SetLeftRounding = True
        Me.btnReserveRoom.SetOnOff = True
        Me.btnReserveRoom.SetRightRounding = True
        Me.btnReserveRoom.SetSubTextMode = False
        Me.btnReserveRoom.SetXGap = 0
        Me.btnReserveRoom.SetYGap = 0
        Me.btnReserveRoom.Size = New System.Drawing.Size(72, 32)
        Me.btnReserveRoom.TabIndex = 16
        Me.btnReserveRoom.Text = "호실 관리"
        Me.btnReserveRoom.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(1168, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 32)
        Me.Label2.TabIndex = 15
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainRed
        Me.btnCancel.fnHelpButton = False
        Me.btnCancel.fnRightPadding = 0
        Me.btnCancel.fnSoftButton = True
        Me.btnCancel.Location = New System.Drawing.Point(480, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCancel.SetFocusMark = True
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetLeftRounding = True
        Me.btnCancel.SetOnOff = True
        Me.btnCancel.SetRightRounding = True
        Me.btnCancel.SetSubTextMode = False
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnMemoInput
        '
        Me.btnMemoInput.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemoInput.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnMemoInput.fnHelpButton = False
        Me.btnMemoInput.fnRightPadding = 0
        Me.btnMemoInput.fnSoftButton = True
        Me.btnMemoInput.Location = New System.Drawing.Point(992, 8)
        Me.btnMemoInput.Name = "btnMemoInput"
        Me.btnMemoInput.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnMemoInput.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemoInput.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemoInput.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemoInput.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemoInput.SetFocusMark = True
        Me.btnMemoInput.SetImageXGap = 0
        Me.btnMemoInput.SetImageYGap = 0
        Me.btnMemoInput.SetLeftRounding = True
        Me.btnMemoInput.SetOnOff = True
        Me.btnMemoInput.SetRightRounding = True
        Me.btnMemoInput.SetSubTextMode = False
        Me.btnMemoInput.SetXGap = 0
        Me.btnMemoInput.SetYGap = 0
        Me.btnMemoInput.Size = New System.Drawing.Size(80, 32)
        Me.btnMemoInput.TabIndex = 13
        Me.btnMemoInput.Text = "메모 입력"
        Me.btnMemoInput.UseVisualStyleBackColor = False
        '
        'btnPay
        '
        Me.btnPay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPay.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainRed
        Me.btnPay.fnHelpButton = False
        Me.btnPay.fnRightPadding = 0
        Me.btnPay.fnSoftButton = True
        Me.btnPay.Location = New System.Drawing.Point(400, 8)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnPay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPay.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPay.SetFocusMark = True
        Me.btnPay.SetImageXGap = 0
        Me.btnPay.SetImageYGap = 0
        Me.btnPay.SetLeftRounding = True
        Me.btnPay.SetOnOff = True
        Me.btnPay.SetRightRounding = True
        Me.btnPay.SetSubTextMode = False
        Me.btnPay.SetXGap = 0
        Me.btnPay.SetYGap = 0
        Me.btnPay.Size = New System.Drawing.Size(72, 32)
        Me.btnPay.TabIndex = 12
        Me.btnPay.Text = "정산"
        Me.btnPay.UseVisualStyleBackColor = False
        '
        'btnMemberSelect
        '
        Me.btnMemberSelect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberSelect.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnMemberSelect.fnHelpButton = False
        Me.btnMemberSelect.fnRightPadding = 0
        Me.btnMemberSelect.fnSoftButton = True
        Me.btnMemberSelect.Location = New System.Drawing.Point(576, 8)
        Me.btnMemberSelect.Name = "btnMemberSelect"
        Me.btnMemberSelect.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnMemberSelect.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberSelect.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberSelect.SetFocusMark = True
        Me.btnMemberSelect.SetImageXGap = 0
        Me.btnMemberSelect.SetImageYGap = 0
        Me.btnMemberSelect.SetLeftRounding = True
        Me.btnMemberSelect.SetOnOff = True
        Me.btnMemberSelect.SetRightRounding = True
        Me.btnMemberSelect.SetSubTextMode = False
        Me.btnMemberSelect.SetXGap = 0
        Me.btnMemberSelect.SetYGap = 0
        Me.btnMemberSelect.Size = New System.Drawing.Size(96, 32)
        Me.btnMemberSelect.TabIndex = 10
        Me.btnMemberSelect.Text = "기존 회원 지정"
        Me.btnMemberSelect.UseVisualStyleBackColor = False
        '
        'btnProductAdd
        '
        Me.btnProductAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProductAdd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainGray
        Me.btnProductAdd.fnHelpButton = False
        Me.btnProductAdd.fnRightPadding = 0
        Me.btnProductAdd.fnSoftButton = True
        Me.btnProductAdd.Location = New System.Drawing.Point(800, 8)
        Me.btnProductAdd.Name = "btnProductAdd"
        Me.btnProductAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnProductAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductAdd.SetFocusMark = True
        Me.btnProductAdd.SetImageXGap = 0
        Me.btnProductAdd.SetImageYGap = 0
        Me.btnProductAdd.SetLeftRounding = True
        Me.btnProductAdd.SetOnOff = True
        Me.btnProductAdd.SetRightRounding = True
        Me.btnProductAdd.SetSubTextMode = False
        Me.btnProductAdd.SetXGap = 0
        Me.btnProductAdd.SetYGap = 0
        Me.btnProductAdd.Size = New System.Drawing.Size(88, 32)
        Me.btnProductAdd.TabIndex = 9
        Me.btnProductAdd.Text = "상품 추가"
        Me.btnProductAdd.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(560, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 8
        '
        'btnEnd
        '
        Me.btnEnd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEnd.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainRed
        Me.btnEnd.fnHelpButton = False
        Me.btnEnd.fnRightPadding = 0
        Me.btnEnd.fnSoftButton = True
        Me.btnEnd.Location = New System.Drawing.Point(320, 8)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnEnd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnEnd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnEnd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnEnd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEnd.SetFocusMark = True
        Me.btnEnd.SetImageXGap = 0
        Me.btnEnd.SetImageYGap = 0
        Me.btnEnd.SetLeftRounding = True
        Me.btnEnd.SetOnOff = True
        Me.btnEnd.SetRightRounding = True
        Me.btnEnd.SetSubTextMode = False
        Me.btnEnd.SetXGap = 0
        Me.btnEnd.SetYGap = 0
        Me.btnEnd.Size = New System.Drawing.Size(72, 32)
        Me.btnEnd.TabIndex = 7
        Me.btnEnd.Text = "종료"
        Me.btnEnd.UseVisualStyleBackColor = False
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStop.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainRed
        Me.btnStop.fnHelpButton = False
        Me.btnStop.fnRightPadding = 0
        Me.btnStop.fnSoftButton = True
        Me.btnStop.Location = New System.Drawing.Point(240, 8)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnStop.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStop.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStop.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStop.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStop.SetFocusMark = True
        Me.btnStop.SetImageXGap = 0
        Me.btnStop.SetImageYGap = 0
        Me.btnStop.SetLeftRounding = True
        Me.btnStop.SetOnOff = True
        Me.btnStop.SetRightRounding = True
        Me.btnStop.SetSubTextMode = False
        Me.btnStop.SetXGap = 0
        Me.btnStop.SetYGap = 0
        Me.btnStop.Size = New System.Drawing.Size(72, 32)
        Me.btnStop.TabIndex = 6
        Me.btnStop.Text = "정지"
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStart.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.MainRed
        Me.btnStart.fnHelpButton = False
        Me.btnStart.fnRightPadding = 0
        Me.btnStart.fnSoftButton = True
        Me.btnStart.Location = New System.Drawing.Point(160, 8)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnStart.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStart.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStart.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStart.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStart.SetFocusMark = True
        Me.btnStart.SetImageXGap = 0
        Me.btnStart.SetImageYGap = 0
        Me.btnStart.SetLeftRounding = True
        Me.btnStart.SetOnOff = True
        Me.btnStart.SetRightRounding = True
        Me.btnStart.SetSubTextMode = False
        Me.btnStart.SetXGap = 0
        Me.btnStart.SetYGap = 0
        Me.btnStart.Size = New System.Drawing.Size(72, 32)
        Me.btnStart.TabIndex = 5
        Me.btnStart.Text = "시작"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(144, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 32)
        Me.Label18.TabIndex = 4
        '
        'btnMemberPopup
        '
        Me.btnMemberPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SubPopup
        Me.btnMemberPopup.fnHelpButton = False
        Me.btnMemberPopup.fnRightPadding = 0
        Me.btnMemberPopup.fnSoftButton = True
        Me.btnMemberPopup.Image = My.Resources.Resources.application_double
        Me.btnMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnMemberPopup.Name = "btnMemberPopup"
        Me.btnMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
        Me.btnMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPopup.SetFocusMark = True
        Me.btnMemberPopup.SetImageXGap = 0
        Me.btnMemberPopup.SetImageYGap = 0
        Me.btnMemberPopup.SetLeftRounding = True
        Me.btnMemberPopup.SetOnOff = True
        Me.btnMemberPopup.SetRightRounding = True
        Me.btnMemberPopup.SetSubTextMode = False
        Me.btnMemberPopup.SetXGap = 0
        Me.btnMemberPopup.SetYGap = 0
        Me.btnMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnMemberPopup.TabIndex = 3
        Me.btnMemberPopup.Text = "회원정보"
        Me.btnMemberPopup.UseVisualStyleBackColor = False
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.SubPopup
        Me.btnRefresh.fnHelpButton = False
        Me.btnRefresh.fnRightPadding = 0
        Me.btnRefresh.fnSoftButton = True
        Me.btnRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.btnRefresh.Location = New System.Drawing.Point(8, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.PS_Normal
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
        Me.btnRefresh.Size = New System.Drawing.Size(32, 32)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = " "
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'lvPaymentInstallSale
        '
        Me.lvPaymentInstallSale.AllowColumnReorder = True
        Me.lvPaymentInstallSale.AutoNoResult = False
        Me.lvPaymentInstallSale.AutoSort = True
        Me.lvPaymentInstallSale.AutoSortEndUpdate = True
        Me.lvPaymentInstallSale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvPaymentInstallSale.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader142, Me.ColumnHeader143, Me.ColumnHeader144, Me.ColumnHeader149, Me.ColumnHeader150, Me.ColumnHeader151, Me.ColumnHeader152, Me.ColumnHeader153, Me.ColumnHeader154, Me.ColumnHeader155, Me.ColumnHeader156, Me.ColumnHeader157, Me.ColumnHeader160, Me.ColumnHeader158, Me.ColumnHeader159})
        Me.lvPaymentInstallSale.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lvPaymentInstallSale.fnSetColumnSizeSaveTF = True
        Me.lvPaymentInstallSale.fnSetCopyTF = True
        Me.lvPaymentInstallSale.fnSetDelTF = True
        Me.lvPaymentInstallSale.fnUseFilterTF = False
        Me.lvPaymentInstallSale.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvPaymentInstallSale.FullRowSelect = True
        Me.lvPaymentInstallSale.GridLines = True
        Me.lvPaymentInstallSale.HideSelection = False
        Me.lvPaymentInstallSale.Location = New System.Drawing.Point(0, 672)
        Me.lvPaymentInstallSale.MultiSelect = False
        Me.lvPaymentInstallSale.Name = "lvPaymentInstallSale"
        Me.lvPaymentInstallSale.Size = New System.Drawing.Size(1516, 143)
        Me.lvPaymentInstallSale.TabIndex = 13
        Me.lvPaymentInstallSale.UseCompatibleStateImageBehavior = False
        Me.lvPaymentInstallSale.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader142
        '
        Me.ColumnHeader142.Text = "시작일시"
        Me.ColumnHeader142.Width = 120
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "종료일시"
        Me.ColumnHeader143.Width = 120
        '
        'ColumnHeader144
        '
        Me.ColumnHeader144.Text = "정지시간"
        Me.ColumnHeader144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader144.Width = 80
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "사용시간"
        Me.ColumnHeader149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader149.Width = 80
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = "회원번호"
        Me.ColumnHeader150.Width = 80
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "이름"
        Me.ColumnHeader151.Width = 80
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "별명"
        Me.ColumnHeader152.Width = 100
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "휴대폰"
        Me.ColumnHeader153.Width = 100
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "판매상품"
        Me.ColumnHeader154.Width = 140
        '
        'ColumnHeader155
        '
        Me.ColumnHeader155.Text = "결제금액"
        Me.ColumnHeader155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader155.Width = 80
        '
        'ColumnHeader156
        '
        Me.ColumnHeader156.Text = "회원권"
        Me.ColumnHeader156.Width = 140
        '
        'ColumnHeader157
        '
        Me.ColumnHeader157.Text = "차감시간"
        Me.ColumnHeader157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader157.Width = 80
        '
        'ColumnHeader160
        '
        Me.ColumnHeader160.Text = "남은시간"
        Me.ColumnHeader160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader160.Width = 80
        '
        'ColumnHeader158
        '
        Me.ColumnHeader158.Text = "호실"
        Me.ColumnHeader158.Width = 100
        '
        'ColumnHeader159
        '
        Me.ColumnHeader159.Text = "기타메모"
        Me.ColumnHeader159.Width = 200
        '
        'ucInstallSalePay
        '
        Me.Controls.Add(Me.pnlSales)
        Me.Controls.Add(Me.lvPaymentInstallSale)
        Me.Controls.Add(Me.pnlSearchOption)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ucInstallSalePay"
        Me.Size = New System.Drawing.Size(1516, 815)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlSearchOption, 0)
        Me.Controls.SetChildIndex(Me.lvPaymentInstallSale, 0)
        Me.Controls.SetChildIndex(Me.pnlSales, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Panel1 As Panel
    Public WithEvents pnlSearchOption As Panel
    Public WithEvents btnMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label18 As Label
    Public WithEvents btnStart As RiverControl.RiverButtonTop
    Public WithEvents btnPay As RiverControl.RiverButtonTop
    Public WithEvents btnMemberSelect As RiverControl.RiverButtonTop
    Public WithEvents btnProductAdd As RiverControl.RiverButtonTop
    Public WithEvents Label1 As Label
    Public WithEvents btnEnd As RiverControl.RiverButtonTop
    Public WithEvents btnStop As RiverControl.RiverButtonTop
    Friend WithEvents pnlSales As FlowLayoutPanel
    Friend WithEvents cboRoomDiv As RiverControl.RiverCombo
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As Timer
    Public WithEvents btnMemoInput As RiverControl.RiverButtonTop
    Public WithEvents btnCancel As RiverControl.RiverButtonTop
    Friend WithEvents txtStartCount As RiverControl.RiverTextBox
    Friend WithEvents txtInitCount As RiverControl.RiverTextBox
    Friend WithEvents txtEndCount As RiverControl.RiverTextBox
    Friend WithEvents txtStopCount As RiverControl.RiverTextBox
    Public WithEvents btnReserveRoom As RiverControl.RiverButtonTop
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents btnMemberNew As RiverControl.RiverButtonTop
    Friend WithEvents lvPaymentInstallSale As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader142 As ColumnHeader
    Friend WithEvents ColumnHeader143 As ColumnHeader
    Friend WithEvents ColumnHeader144 As ColumnHeader
    Friend WithEvents ColumnHeader149 As ColumnHeader
    Friend WithEvents ColumnHeader150 As ColumnHeader
    Friend WithEvents ColumnHeader151 As ColumnHeader
    Friend WithEvents ColumnHeader152 As ColumnHeader
    Friend WithEvents ColumnHeader153 As ColumnHeader
    Friend WithEvents ColumnHeader154 As ColumnHeader
    Friend WithEvents ColumnHeader155 As ColumnHeader
    Friend WithEvents ColumnHeader156 As ColumnHeader
    Friend WithEvents ColumnHeader157 As ColumnHeader
    Friend WithEvents ColumnHeader160 As ColumnHeader
    Friend WithEvents ColumnHeader158 As ColumnHeader
    Friend WithEvents ColumnHeader159 As ColumnHeader
    Public WithEvents btnMove As RiverControl.RiverButtonTop
    Public WithEvents btnProductMinus As RiverControl.RiverButtonTop
End Class

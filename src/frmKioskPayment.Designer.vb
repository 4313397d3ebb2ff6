<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKioskPayment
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKioskPayment))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuWinNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWinMax = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuKioskConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuWinClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlKiosk = New System.Windows.Forms.Panel()
        Me.pnlOneLineNotice = New System.Windows.Forms.Panel()
        Me.txtOneLineNotice = New System.Windows.Forms.Label()
        Me.pnlKioskContents = New System.Windows.Forms.Panel()
        Me.pnlProducts = New RiverControl.RiverPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlCalcSum = New RiverControl.RiverPanel()
        Me.pnlUncollect = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RcDottedLine6 = New RiverControl.rcDottedLine()
        Me.txtUnCollectPrice = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlPay = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RcDottedLine4 = New RiverControl.rcDottedLine()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlPointUse = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.txtUsePoint = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlSale = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RcDottedLine8 = New RiverControl.rcDottedLine()
        Me.txtSalePrice = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlPointDeposit = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RcDottedLine5 = New RiverControl.rcDottedLine()
        Me.txtPointDeposit = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtOrderPrice = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlMemberInfo = New System.Windows.Forms.Panel()
        Me.txtPointUnit = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtMemberPoint = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.pnlCompanyTitle = New System.Windows.Forms.Panel()
        Me.txtCompanyTitle = New System.Windows.Forms.Label()
        Me.pnlHeadMove = New System.Windows.Forms.Panel()
        Me.pnlMessageIn = New System.Windows.Forms.Panel()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlCompanyTel = New System.Windows.Forms.Panel()
        Me.txtFooterTitle = New System.Windows.Forms.Label()
        Me.pnlMessage = New RiverControl.RiverPanel()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlKiosk.SuspendLayout()
        Me.pnlOneLineNotice.SuspendLayout()
        Me.pnlKioskContents.SuspendLayout()
        Me.pnlCalcSum.SuspendLayout()
        Me.pnlUncollect.SuspendLayout()
        Me.pnlPay.SuspendLayout()
        Me.pnlPointUse.SuspendLayout()
        Me.pnlSale.SuspendLayout()
        Me.pnlPointDeposit.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlMemberInfo.SuspendLayout()
        Me.pnlCompanyTitle.SuspendLayout()
        Me.pnlMessageIn.SuspendLayout()
        Me.pnlCompanyTel.SuspendLayout()
        Me.pnlMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1254, 992)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(1142, 992)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(1284, 912)
        Me.pnlMain.Size = New System.Drawing.Size(64, 32)
        Me.pnlMain.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWinNormal, Me.mnuWinMax, Me.ToolStripSeparator1, Me.mnuKioskConfig, Me.ToolStripSeparator2, Me.mnuWinClose})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(192, 104)
        '
        'mnuWinNormal
        '
        Me.mnuWinNormal.Name = "mnuWinNormal"
        Me.mnuWinNormal.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinNormal.Text = "이전 크기로 복원(Esc)"
        '
        'mnuWinMax
        '
        Me.mnuWinMax.Name = "mnuWinMax"
        Me.mnuWinMax.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinMax.Text = "최대화(Alter+Enter)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'mnuKioskConfig
        '
        Me.mnuKioskConfig.Name = "mnuKioskConfig"
        Me.mnuKioskConfig.Size = New System.Drawing.Size(191, 22)
        Me.mnuKioskConfig.Text = "환경설정"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'mnuWinClose
        '
        Me.mnuWinClose.Name = "mnuWinClose"
        Me.mnuWinClose.Size = New System.Drawing.Size(191, 22)
        Me.mnuWinClose.Text = "창닫기(Alt+F4)"
        '
        'pnlKiosk
        '
        Me.pnlKiosk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlKiosk.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlKiosk.Controls.Add(Me.pnlOneLineNotice)
        Me.pnlKiosk.Controls.Add(Me.pnlKioskContents)
        Me.pnlKiosk.Controls.Add(Me.pnlCompanyTitle)
        Me.pnlKiosk.Location = New System.Drawing.Point(8, 8)
        Me.pnlKiosk.Name = "pnlKiosk"
        Me.pnlKiosk.Size = New System.Drawing.Size(1176, 952)
        Me.pnlKiosk.TabIndex = 9
        '
        'pnlOneLineNotice
        '
        Me.pnlOneLineNotice.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.pnlOneLineNotice.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlOneLineNotice.Controls.Add(Me.txtOneLineNotice)
        Me.pnlOneLineNotice.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlOneLineNotice.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOneLineNotice.Location = New System.Drawing.Point(0, 96)
        Me.pnlOneLineNotice.Name = "pnlOneLineNotice"
        Me.pnlOneLineNotice.Size = New System.Drawing.Size(1176, 48)
        Me.pnlOneLineNotice.TabIndex = 12
        '
        'txtOneLineNotice
        '
        Me.txtOneLineNotice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOneLineNotice.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOneLineNotice.ForeColor = System.Drawing.Color.White
        Me.txtOneLineNotice.Location = New System.Drawing.Point(16, 8)
        Me.txtOneLineNotice.Name = "txtOneLineNotice"
        Me.txtOneLineNotice.Size = New System.Drawing.Size(1152, 32)
        Me.txtOneLineNotice.TabIndex = 8
        Me.txtOneLineNotice.Text = "{한줄공지}"
        '
        'pnlKioskContents
        '
        Me.pnlKioskContents.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.pnlKioskContents.BackColor = System.Drawing.Color.Transparent
        Me.pnlKioskContents.Controls.Add(Me.pnlProducts)
        Me.pnlKioskContents.Controls.Add(Me.Label1)
        Me.pnlKioskContents.Controls.Add(Me.pnlCalcSum)
        Me.pnlKioskContents.Location = New System.Drawing.Point(116, 152)
        Me.pnlKioskContents.Name = "pnlKioskContents"
        Me.pnlKioskContents.Size = New System.Drawing.Size(944, 792)
        Me.pnlKioskContents.TabIndex = 8
        Me.pnlKioskContents.Visible = False
        '
        'pnlProducts
        '
        Me.pnlProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProducts.fnSetDiameter = 0
        Me.pnlProducts.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlProducts.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlProducts.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlProducts.Location = New System.Drawing.Point(0, 0)
        Me.pnlProducts.Name = "pnlProducts"
        Me.pnlProducts.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlProducts.Size = New System.Drawing.Size(424, 792)
        Me.pnlProducts.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(424, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 792)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = " "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCalcSum
        '
        Me.pnlCalcSum.Controls.Add(Me.pnlUncollect)
        Me.pnlCalcSum.Controls.Add(Me.pnlPay)
        Me.pnlCalcSum.Controls.Add(Me.pnlPointUse)
        Me.pnlCalcSum.Controls.Add(Me.pnlSale)
        Me.pnlCalcSum.Controls.Add(Me.pnlPointDeposit)
        Me.pnlCalcSum.Controls.Add(Me.Panel2)
        Me.pnlCalcSum.Controls.Add(Me.pnlMemberInfo)
        Me.pnlCalcSum.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCalcSum.fnSetDiameter = 0
        Me.pnlCalcSum.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlCalcSum.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlCalcSum.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlCalcSum.Location = New System.Drawing.Point(432, 0)
        Me.pnlCalcSum.Name = "pnlCalcSum"
        Me.pnlCalcSum.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlCalcSum.Size = New System.Drawing.Size(512, 792)
        Me.pnlCalcSum.TabIndex = 7
        '
        'pnlUncollect
        '
        Me.pnlUncollect.Controls.Add(Me.Label9)
        Me.pnlUncollect.Controls.Add(Me.RcDottedLine6)
        Me.pnlUncollect.Controls.Add(Me.txtUnCollectPrice)
        Me.pnlUncollect.Controls.Add(Me.Label4)
        Me.pnlUncollect.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlUncollect.Location = New System.Drawing.Point(1, 663)
        Me.pnlUncollect.Name = "pnlUncollect"
        Me.pnlUncollect.Size = New System.Drawing.Size(510, 64)
        Me.pnlUncollect.TabIndex = 26
        Me.pnlUncollect.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(476, 24)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "원"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine6
        '
        Me.RcDottedLine6.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine6.BackgroundImage = CType(resources.GetObject("RcDottedLine6.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine6.Dock = System.Windows.Forms.DockStyle.Top
        Me.RcDottedLine6.Location = New System.Drawing.Point(0, 0)
        Me.RcDottedLine6.Name = "RcDottedLine6"
        Me.RcDottedLine6.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine6.TabIndex = 25
        Me.RcDottedLine6.TabStop = False
        '
        'txtUnCollectPrice
        '
        Me.txtUnCollectPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUnCollectPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtUnCollectPrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUnCollectPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtUnCollectPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnCollectPrice.Location = New System.Drawing.Point(334, 24)
        Me.txtUnCollectPrice.Name = "txtUnCollectPrice"
        Me.txtUnCollectPrice.Size = New System.Drawing.Size(144, 24)
        Me.txtUnCollectPrice.TabIndex = 6
        Me.txtUnCollectPrice.Text = "0"
        Me.txtUnCollectPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "미납 금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPay
        '
        Me.pnlPay.Controls.Add(Me.Label11)
        Me.pnlPay.Controls.Add(Me.RcDottedLine4)
        Me.pnlPay.Controls.Add(Me.txtPayPrice)
        Me.pnlPay.Controls.Add(Me.Label8)
        Me.pnlPay.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPay.Location = New System.Drawing.Point(1, 255)
        Me.pnlPay.Name = "pnlPay"
        Me.pnlPay.Size = New System.Drawing.Size(510, 64)
        Me.pnlPay.TabIndex = 15
        Me.pnlPay.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(476, 16)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 24)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "원"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine4
        '
        Me.RcDottedLine4.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine4.BackgroundImage = CType(resources.GetObject("RcDottedLine4.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine4.Location = New System.Drawing.Point(0, 55)
        Me.RcDottedLine4.Name = "RcDottedLine4"
        Me.RcDottedLine4.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine4.TabIndex = 24
        Me.RcDottedLine4.TabStop = False
        '
        'txtPayPrice
        '
        Me.txtPayPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(334, 16)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(144, 24)
        Me.txtPayPrice.TabIndex = 5
        Me.txtPayPrice.Text = "0"
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 24)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "결제할 금액"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPointUse
        '
        Me.pnlPointUse.Controls.Add(Me.Label6)
        Me.pnlPointUse.Controls.Add(Me.RcDottedLine3)
        Me.pnlPointUse.Controls.Add(Me.txtUsePoint)
        Me.pnlPointUse.Controls.Add(Me.Label10)
        Me.pnlPointUse.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPointUse.Location = New System.Drawing.Point(1, 191)
        Me.pnlPointUse.Name = "pnlPointUse"
        Me.pnlPointUse.Size = New System.Drawing.Size(510, 64)
        Me.pnlPointUse.TabIndex = 13
        Me.pnlPointUse.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(476, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 24)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "P"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine3.Location = New System.Drawing.Point(0, 55)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine3.TabIndex = 24
        Me.RcDottedLine3.TabStop = False
        '
        'txtUsePoint
        '
        Me.txtUsePoint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUsePoint.BackColor = System.Drawing.Color.Transparent
        Me.txtUsePoint.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtUsePoint.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtUsePoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUsePoint.Location = New System.Drawing.Point(334, 16)
        Me.txtUsePoint.Name = "txtUsePoint"
        Me.txtUsePoint.Size = New System.Drawing.Size(144, 24)
        Me.txtUsePoint.TabIndex = 5
        Me.txtUsePoint.Text = "0"
        Me.txtUsePoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 24)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "포인트 사용"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSale
        '
        Me.pnlSale.Controls.Add(Me.Label13)
        Me.pnlSale.Controls.Add(Me.RcDottedLine8)
        Me.pnlSale.Controls.Add(Me.txtSalePrice)
        Me.pnlSale.Controls.Add(Me.Label3)
        Me.pnlSale.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSale.Location = New System.Drawing.Point(1, 128)
        Me.pnlSale.Name = "pnlSale"
        Me.pnlSale.Size = New System.Drawing.Size(510, 63)
        Me.pnlSale.TabIndex = 21
        Me.pnlSale.Visible = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(476, 16)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 24)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "원"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine8
        '
        Me.RcDottedLine8.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine8.BackgroundImage = CType(resources.GetObject("RcDottedLine8.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine8.Location = New System.Drawing.Point(0, 54)
        Me.RcDottedLine8.Name = "RcDottedLine8"
        Me.RcDottedLine8.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine8.TabIndex = 23
        Me.RcDottedLine8.TabStop = False
        '
        'txtSalePrice
        '
        Me.txtSalePrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSalePrice.BackColor = System.Drawing.Color.Transparent
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSalePrice.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtSalePrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSalePrice.Location = New System.Drawing.Point(334, 16)
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Size = New System.Drawing.Size(144, 24)
        Me.txtSalePrice.TabIndex = 5
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "할인 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPointDeposit
        '
        Me.pnlPointDeposit.Controls.Add(Me.Label7)
        Me.pnlPointDeposit.Controls.Add(Me.RcDottedLine5)
        Me.pnlPointDeposit.Controls.Add(Me.txtPointDeposit)
        Me.pnlPointDeposit.Controls.Add(Me.Label12)
        Me.pnlPointDeposit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPointDeposit.Location = New System.Drawing.Point(1, 727)
        Me.pnlPointDeposit.Name = "pnlPointDeposit"
        Me.pnlPointDeposit.Size = New System.Drawing.Size(510, 64)
        Me.pnlPointDeposit.TabIndex = 17
        Me.pnlPointDeposit.Visible = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(476, 24)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 24)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "P"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine5
        '
        Me.RcDottedLine5.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine5.BackgroundImage = CType(resources.GetObject("RcDottedLine5.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine5.Dock = System.Windows.Forms.DockStyle.Top
        Me.RcDottedLine5.Location = New System.Drawing.Point(0, 0)
        Me.RcDottedLine5.Name = "RcDottedLine5"
        Me.RcDottedLine5.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine5.TabIndex = 24
        Me.RcDottedLine5.TabStop = False
        '
        'txtPointDeposit
        '
        Me.txtPointDeposit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPointDeposit.BackColor = System.Drawing.Color.Transparent
        Me.txtPointDeposit.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointDeposit.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.txtPointDeposit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPointDeposit.Location = New System.Drawing.Point(334, 24)
        Me.txtPointDeposit.Name = "txtPointDeposit"
        Me.txtPointDeposit.Size = New System.Drawing.Size(144, 24)
        Me.txtPointDeposit.TabIndex = 6
        Me.txtPointDeposit.Text = "0"
        Me.txtPointDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(16, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 24)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "포인트 적립"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.RcDottedLine2)
        Me.Panel2.Controls.Add(Me.txtOrderPrice)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(510, 63)
        Me.Panel2.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(476, 16)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 24)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "원"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine2.Location = New System.Drawing.Point(0, 54)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine2.TabIndex = 24
        Me.RcDottedLine2.TabStop = False
        '
        'txtOrderPrice
        '
        Me.txtOrderPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrderPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtOrderPrice.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOrderPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtOrderPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOrderPrice.Location = New System.Drawing.Point(334, 16)
        Me.txtOrderPrice.Name = "txtOrderPrice"
        Me.txtOrderPrice.Size = New System.Drawing.Size(144, 24)
        Me.txtOrderPrice.TabIndex = 5
        Me.txtOrderPrice.Text = "0"
        Me.txtOrderPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "합계 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMemberInfo
        '
        Me.pnlMemberInfo.Controls.Add(Me.txtPointUnit)
        Me.pnlMemberInfo.Controls.Add(Me.RcDottedLine1)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberPoint)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberName)
        Me.pnlMemberInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMemberInfo.Location = New System.Drawing.Point(1, 1)
        Me.pnlMemberInfo.Name = "pnlMemberInfo"
        Me.pnlMemberInfo.Size = New System.Drawing.Size(510, 64)
        Me.pnlMemberInfo.TabIndex = 18
        '
        'txtPointUnit
        '
        Me.txtPointUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPointUnit.BackColor = System.Drawing.Color.Transparent
        Me.txtPointUnit.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPointUnit.ForeColor = System.Drawing.Color.Gray
        Me.txtPointUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPointUnit.Location = New System.Drawing.Point(476, 16)
        Me.txtPointUnit.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPointUnit.Name = "txtPointUnit"
        Me.txtPointUnit.Size = New System.Drawing.Size(24, 24)
        Me.txtPointUnit.TabIndex = 25
        Me.txtPointUnit.Text = "P"
        Me.txtPointUnit.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.txtPointUnit.Visible = False
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 55)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(510, 9)
        Me.RcDottedLine1.TabIndex = 24
        Me.RcDottedLine1.TabStop = False
        '
        'txtMemberPoint
        '
        Me.txtMemberPoint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMemberPoint.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberPoint.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberPoint.ForeColor = System.Drawing.Color.Orange
        Me.txtMemberPoint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberPoint.Location = New System.Drawing.Point(334, 16)
        Me.txtMemberPoint.Name = "txtMemberPoint"
        Me.txtMemberPoint.Size = New System.Drawing.Size(144, 24)
        Me.txtMemberPoint.TabIndex = 5
        Me.txtMemberPoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(16, 16)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(136, 24)
        Me.txtMemberName.TabIndex = 4
        Me.txtMemberName.Text = "안녕하세요!"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCompanyTitle
        '
        Me.pnlCompanyTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.pnlCompanyTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlCompanyTitle.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlCompanyTitle.Controls.Add(Me.txtCompanyTitle)
        Me.pnlCompanyTitle.Controls.Add(Me.pnlHeadMove)
        Me.pnlCompanyTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlCompanyTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCompanyTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlCompanyTitle.Name = "pnlCompanyTitle"
        Me.pnlCompanyTitle.Size = New System.Drawing.Size(1176, 96)
        Me.pnlCompanyTitle.TabIndex = 6
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompanyTitle.Font = New System.Drawing.Font("맑은 고딕", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.White
        Me.txtCompanyTitle.Location = New System.Drawing.Point(16, 8)
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.Size = New System.Drawing.Size(1152, 88)
        Me.txtCompanyTitle.TabIndex = 9
        Me.txtCompanyTitle.Text = "{회사명}"
        Me.txtCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHeadMove
        '
        Me.pnlHeadMove.BackColor = System.Drawing.Color.Transparent
        Me.pnlHeadMove.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.pnlHeadMove.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeadMove.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeadMove.Name = "pnlHeadMove"
        Me.pnlHeadMove.Size = New System.Drawing.Size(1176, 16)
        Me.pnlHeadMove.TabIndex = 5
        '
        'pnlMessageIn
        '
        Me.pnlMessageIn.BackColor = System.Drawing.Color.LightYellow
        Me.pnlMessageIn.Controls.Add(Me.txtMessage)
        Me.pnlMessageIn.Controls.Add(Me.Label2)
        Me.pnlMessageIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMessageIn.Location = New System.Drawing.Point(1, 1)
        Me.pnlMessageIn.Name = "pnlMessageIn"
        Me.pnlMessageIn.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlMessageIn.Size = New System.Drawing.Size(770, 120)
        Me.pnlMessageIn.TabIndex = 0
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.Black
        Me.txtMessage.Location = New System.Drawing.Point(8, 48)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(754, 64)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "감사합니다."
        Me.txtMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Orange
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(754, 40)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "결제가 완료되었습니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlCompanyTel
        '
        Me.pnlCompanyTel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCompanyTel.ContextMenuStrip = Me.ContextMenuStrip1
        Me.pnlCompanyTel.Controls.Add(Me.txtFooterTitle)
        Me.pnlCompanyTel.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlCompanyTel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCompanyTel.Location = New System.Drawing.Point(0, 976)
        Me.pnlCompanyTel.Name = "pnlCompanyTel"
        Me.pnlCompanyTel.Size = New System.Drawing.Size(1366, 56)
        Me.pnlCompanyTel.TabIndex = 10
        '
        'txtFooterTitle
        '
        Me.txtFooterTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFooterTitle.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtFooterTitle.ForeColor = System.Drawing.Color.DimGray
        Me.txtFooterTitle.Location = New System.Drawing.Point(56, 8)
        Me.txtFooterTitle.Name = "txtFooterTitle"
        Me.txtFooterTitle.Size = New System.Drawing.Size(1278, 40)
        Me.txtFooterTitle.TabIndex = 9
        Me.txtFooterTitle.Text = "[슬로건]"
        Me.txtFooterTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMessage
        '
        Me.pnlMessage.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.pnlMessage.Controls.Add(Me.pnlMessageIn)
        Me.pnlMessage.fnSetDiameter = 0
        Me.pnlMessage.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMessage.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlMessage.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlMessage.Location = New System.Drawing.Point(297, 455)
        Me.pnlMessage.Name = "pnlMessage"
        Me.pnlMessage.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMessage.Size = New System.Drawing.Size(772, 122)
        Me.pnlMessage.TabIndex = 11
        Me.pnlMessage.Visible = False
        '
        'frmKioskPayment
        '
        Me.ClientSize = New System.Drawing.Size(1366, 1032)
        Me.Controls.Add(Me.pnlMessage)
        Me.Controls.Add(Me.pnlKiosk)
        Me.Controls.Add(Me.pnlCompanyTel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmKioskPayment"
        Me.Controls.SetChildIndex(Me.pnlCompanyTel, 0)
        Me.Controls.SetChildIndex(Me.pnlKiosk, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMessage, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlKiosk.ResumeLayout(False)
        Me.pnlOneLineNotice.ResumeLayout(False)
        Me.pnlKioskContents.ResumeLayout(False)
        Me.pnlCalcSum.ResumeLayout(False)
        Me.pnlUncollect.ResumeLayout(False)
        Me.pnlPay.ResumeLayout(False)
        Me.pnlPointUse.ResumeLayout(False)
        Me.pnlSale.ResumeLayout(False)
        Me.pnlPointDeposit.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlMemberInfo.ResumeLayout(False)
        Me.pnlCompanyTitle.ResumeLayout(False)
        Me.pnlMessageIn.ResumeLayout(False)
        Me.pnlCompanyTel.ResumeLayout(False)
        Me.pnlMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuWinNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWinMax As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuKioskConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuWinClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlKiosk As System.Windows.Forms.Panel
    Friend WithEvents pnlOneLineNotice As System.Windows.Forms.Panel
    Friend WithEvents txtOneLineNotice As System.Windows.Forms.Label
    Friend WithEvents pnlKioskContents As System.Windows.Forms.Panel
    Friend WithEvents pnlCompanyTitle As System.Windows.Forms.Panel
    Friend WithEvents txtCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents pnlHeadMove As System.Windows.Forms.Panel
    Friend WithEvents pnlProducts As RiverControl.RiverPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCalcSum As RiverControl.RiverPanel
    Friend WithEvents pnlPay As System.Windows.Forms.Panel
    Friend WithEvents txtPayPrice As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnlPointUse As System.Windows.Forms.Panel
    Friend WithEvents txtUsePoint As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtOrderPrice As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSalePrice As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlMemberInfo As System.Windows.Forms.Panel
    Friend WithEvents txtMemberPoint As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents pnlMessageIn As System.Windows.Forms.Panel
    Friend WithEvents txtMessage As System.Windows.Forms.Label
    Friend WithEvents pnlCompanyTel As System.Windows.Forms.Panel
    Friend WithEvents txtFooterTitle As System.Windows.Forms.Label
    Friend WithEvents pnlSale As System.Windows.Forms.Panel
    Friend WithEvents pnlUncollect As System.Windows.Forms.Panel
    Friend WithEvents txtUnCollectPrice As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine6 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine4 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine8 As RiverControl.rcDottedLine
    Friend WithEvents pnlPointDeposit As System.Windows.Forms.Panel
    Friend WithEvents RcDottedLine5 As RiverControl.rcDottedLine
    Friend WithEvents txtPointDeposit As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPointUnit As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlMessage As RiverControl.RiverPanel
End Class

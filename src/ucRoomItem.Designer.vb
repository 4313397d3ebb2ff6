<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRoomItem
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRoomItem))
        Me.pnlBackground = New RiverControl.RiverPanel()
        Me.pnlRoomStatus = New System.Windows.Forms.Panel()
        Me.pnlMemo = New RiverControl.RiverPanel()
        Me.txtEtcMemo = New System.Windows.Forms.Label()
        Me.txtRoomName = New System.Windows.Forms.Label()
        Me.txtPriceSum = New System.Windows.Forms.Label()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.txtProductList = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMemberInfo = New System.Windows.Forms.Panel()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtPeriodTime = New System.Windows.Forms.Label()
        Me.txtStartDate = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.pnlBackground.SuspendLayout()
        Me.pnlRoomStatus.SuspendLayout()
        Me.pnlMemo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlMemberInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackground
        '
        Me.pnlBackground.Controls.Add(Me.pnlRoomStatus)
        Me.pnlBackground.fnSetDiameter = 0
        Me.pnlBackground.fnSetGradientColor = System.Drawing.Color.Silver
        Me.pnlBackground.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlBackground.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlBackground.Location = New System.Drawing.Point(-2, -2)
        Me.pnlBackground.Name = "pnlBackground"
        Me.pnlBackground.Size = New System.Drawing.Size(324, 184)
        Me.pnlBackground.TabIndex = 4
        '
        'pnlRoomStatus
        '
        Me.pnlRoomStatus.BackColor = System.Drawing.Color.Transparent
        Me.pnlRoomStatus.BackgroundImage = My.Resources.Resources.counsel_gallery_top
        Me.pnlRoomStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlRoomStatus.Controls.Add(Me.pnlMemo)
        Me.pnlRoomStatus.Controls.Add(Me.txtRoomName)
        Me.pnlRoomStatus.Controls.Add(Me.txtPriceSum)
        Me.pnlRoomStatus.Controls.Add(Me.txtNickName)
        Me.pnlRoomStatus.Controls.Add(Me.txtProductList)
        Me.pnlRoomStatus.Controls.Add(Me.RcDottedLine1)
        Me.pnlRoomStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRoomStatus.Location = New System.Drawing.Point(0, 0)
        Me.pnlRoomStatus.Name = "pnlRoomStatus"
        Me.pnlRoomStatus.Size = New System.Drawing.Size(324, 184)
        Me.pnlRoomStatus.TabIndex = 2
        '
        'pnlMemo
        '
        Me.pnlMemo.Controls.Add(Me.txtEtcMemo)
        Me.pnlMemo.fnSetDiameter = 12
        Me.pnlMemo.fnSetGradientColor = System.Drawing.Color.LightYellow
        Me.pnlMemo.fnSetGradientColorEnd = System.Drawing.Color.LightYellow
        Me.pnlMemo.fnSetOutLineColor = System.Drawing.Color.PaleGoldenrod
        Me.pnlMemo.Location = New System.Drawing.Point(10, 96)
        Me.pnlMemo.Name = "pnlMemo"
        Me.pnlMemo.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMemo.Size = New System.Drawing.Size(304, 40)
        Me.pnlMemo.TabIndex = 6
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtEtcMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(1, 1)
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.txtEtcMemo.Size = New System.Drawing.Size(302, 38)
        Me.txtEtcMemo.TabIndex = 2
        Me.txtEtcMemo.Text = "관리자메모"
        Me.txtEtcMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRoomName
        '
        Me.txtRoomName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtRoomName.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRoomName.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtRoomName.Location = New System.Drawing.Point(8, 16)
        Me.txtRoomName.Name = "txtRoomName"
        Me.txtRoomName.Size = New System.Drawing.Size(304, 24)
        Me.txtRoomName.TabIndex = 5
        Me.txtRoomName.Text = "[룸]"
        '
        'txtPriceSum
        '
        Me.txtPriceSum.BackColor = System.Drawing.Color.Transparent
        Me.txtPriceSum.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPriceSum.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPriceSum.Location = New System.Drawing.Point(176, 145)
        Me.txtPriceSum.Name = "txtPriceSum"
        Me.txtPriceSum.Size = New System.Drawing.Size(136, 23)
        Me.txtPriceSum.TabIndex = 3
        Me.txtPriceSum.Text = "0원"
        Me.txtPriceSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtNickName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtNickName.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.Location = New System.Drawing.Point(0, 143)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Size = New System.Drawing.Size(324, 32)
        Me.txtNickName.TabIndex = 2
        Me.txtNickName.Text = "  합계금액"
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductList
        '
        Me.txtProductList.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtProductList.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductList.ForeColor = System.Drawing.Color.DimGray
        Me.txtProductList.Location = New System.Drawing.Point(8, 40)
        Me.txtProductList.Name = "txtProductList"
        Me.txtProductList.Size = New System.Drawing.Size(304, 104)
        Me.txtProductList.TabIndex = 1
        Me.txtProductList.Text = "[판매된 메뉴 목록]"
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 175)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(324, 9)
        Me.RcDottedLine1.TabIndex = 4
        Me.RcDottedLine1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlBackground)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 180)
        Me.Panel1.TabIndex = 5
        '
        'pnlMemberInfo
        '
        Me.pnlMemberInfo.BackgroundImage = My.Resources.Resources.counsel_gallery_bottom
        Me.pnlMemberInfo.Controls.Add(Me.txtPeriodTime)
        Me.pnlMemberInfo.Controls.Add(Me.txtStartDate)
        Me.pnlMemberInfo.Controls.Add(Me.txtMemberName)
        Me.pnlMemberInfo.Controls.Add(Me.txtProductName)
        Me.pnlMemberInfo.Location = New System.Drawing.Point(0, 180)
        Me.pnlMemberInfo.Name = "pnlMemberInfo"
        Me.pnlMemberInfo.Size = New System.Drawing.Size(320, 60)
        Me.pnlMemberInfo.TabIndex = 3
        '
        'txtProductName
        '
        Me.txtProductName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.Location = New System.Drawing.Point(72, 8)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(240, 23)
        Me.txtProductName.TabIndex = 3
        Me.txtProductName.Text = "[상품]"
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPeriodTime
        '
        Me.txtPeriodTime.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPeriodTime.Location = New System.Drawing.Point(120, 30)
        Me.txtPeriodTime.Name = "txtPeriodTime"
        Me.txtPeriodTime.Size = New System.Drawing.Size(192, 23)
        Me.txtPeriodTime.TabIndex = 2
        Me.txtPeriodTime.Text = "0시간"
        Me.txtPeriodTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStartDate
        '
        Me.txtStartDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStartDate.Location = New System.Drawing.Point(8, 30)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(128, 23)
        Me.txtStartDate.TabIndex = 1
        Me.txtStartDate.Text = "[시작시간]"
        Me.txtStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.Location = New System.Drawing.Point(8, 6)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(112, 23)
        Me.txtMemberName.TabIndex = 0
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucRoomItem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlMemberInfo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucRoomItem"
        Me.Size = New System.Drawing.Size(320, 240)
        Me.pnlBackground.ResumeLayout(False)
        Me.pnlRoomStatus.ResumeLayout(False)
        Me.pnlMemo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.pnlMemberInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMemberInfo As System.Windows.Forms.Panel
    Friend WithEvents txtNickName As System.Windows.Forms.Label
    Friend WithEvents txtStartDate As System.Windows.Forms.Label
    Friend WithEvents txtMemberName As System.Windows.Forms.Label
    Friend WithEvents pnlRoomStatus As System.Windows.Forms.Panel
    Friend WithEvents txtProductList As System.Windows.Forms.Label
    Friend WithEvents txtPeriodTime As System.Windows.Forms.Label
    Friend WithEvents txtPriceSum As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents pnlBackground As RiverControl.RiverPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtRoomName As System.Windows.Forms.Label
    Friend WithEvents pnlMemo As RiverControl.RiverPanel
    Friend WithEvents txtEtcMemo As System.Windows.Forms.Label
    Friend WithEvents txtProductName As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServiceList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServiceList))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnService3Friends = New RiverControl.RiverButton()
        Me.btnServiceInnoPay = New RiverControl.RiverButton()
        Me.btnServiceKsNet = New RiverControl.RiverButton()
        Me.btnServiceInternet = New RiverControl.RiverButton()
        Me.btnServiceRecordOn = New RiverControl.RiverButton()
        Me.btnServiceInsurance = New RiverControl.RiverButton()
        Me.lblService3Friends = New System.Windows.Forms.Label()
        Me.lblServiceInternet = New System.Windows.Forms.Label()
        Me.lblServiceRecordOn = New System.Windows.Forms.Label()
        Me.lblServiceInnoPay = New System.Windows.Forms.Label()
        Me.lblServiceInsurance = New System.Windows.Forms.Label()
        Me.lblServiceKsNet = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(504, 552)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(392, 552)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblServiceInsurance)
        Me.pnlMain.Controls.Add(Me.lblServiceKsNet)
        Me.pnlMain.Controls.Add(Me.lblServiceRecordOn)
        Me.pnlMain.Controls.Add(Me.lblService3Friends)
        Me.pnlMain.Controls.Add(Me.btnService3Friends)
        Me.pnlMain.Controls.Add(Me.lblServiceInnoPay)
        Me.pnlMain.Controls.Add(Me.lblServiceInternet)
        Me.pnlMain.Controls.Add(Me.btnServiceInsurance)
        Me.pnlMain.Controls.Add(Me.btnServiceRecordOn)
        Me.pnlMain.Controls.Add(Me.btnServiceInternet)
        Me.pnlMain.Controls.Add(Me.btnServiceKsNet)
        Me.pnlMain.Controls.Add(Me.btnServiceInnoPay)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.Label79)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(600, 536)
        Me.pnlMain.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "제휴서비스"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(8, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(376, 23)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "비타민CRM에서 제공하는 특별한 혜택을 만나보세요."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 64)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(584, 9)
        Me.RcDottedLine1.TabIndex = 2
        Me.RcDottedLine1.TabStop = False
        '
        'btnService3Friends
        '
        Me.btnService3Friends.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnService3Friends.ForeColor = System.Drawing.Color.Black
        Me.btnService3Friends.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnService3Friends.Location = New System.Drawing.Point(648, 448)
        Me.btnService3Friends.Name = "btnService3Friends"
        Me.btnService3Friends.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnService3Friends.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnService3Friends.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnService3Friends.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnService3Friends.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnService3Friends.SetFocusMark = True
        Me.btnService3Friends.SetImageXGap = 0
        Me.btnService3Friends.SetImageYGap = 0
        Me.btnService3Friends.SetLeftRounding = False
        Me.btnService3Friends.SetOnOff = True
        Me.btnService3Friends.SetRightRounding = False
        Me.btnService3Friends.SetSubTextMode = True
        Me.btnService3Friends.SetXGap = 0
        Me.btnService3Friends.SetYGap = 0
        Me.btnService3Friends.Size = New System.Drawing.Size(256, 64)
        Me.btnService3Friends.TabIndex = 4
        Me.btnService3Friends.Text = "기프트샵" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "간편하게 모바일쿠폰 전송"
        Me.btnService3Friends.UseVisualStyleBackColor = True
        '
        'btnServiceInnoPay
        '
        Me.btnServiceInnoPay.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnServiceInnoPay.ForeColor = System.Drawing.Color.Black
        Me.btnServiceInnoPay.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServiceInnoPay.Location = New System.Drawing.Point(24, 224)
        Me.btnServiceInnoPay.Name = "btnServiceInnoPay"
        Me.btnServiceInnoPay.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnServiceInnoPay.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnServiceInnoPay.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnServiceInnoPay.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnServiceInnoPay.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnServiceInnoPay.SetFocusMark = True
        Me.btnServiceInnoPay.SetImageXGap = 0
        Me.btnServiceInnoPay.SetImageYGap = 0
        Me.btnServiceInnoPay.SetLeftRounding = False
        Me.btnServiceInnoPay.SetOnOff = True
        Me.btnServiceInnoPay.SetRightRounding = False
        Me.btnServiceInnoPay.SetSubTextMode = True
        Me.btnServiceInnoPay.SetXGap = 0
        Me.btnServiceInnoPay.SetYGap = 0
        Me.btnServiceInnoPay.Size = New System.Drawing.Size(256, 64)
        Me.btnServiceInnoPay.TabIndex = 6
        Me.btnServiceInnoPay.Text = "이노페이" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "비대면 카드 결제 서비스"
        Me.btnServiceInnoPay.UseVisualStyleBackColor = True
        '
        'btnServiceKsNet
        '
        Me.btnServiceKsNet.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnServiceKsNet.ForeColor = System.Drawing.Color.Black
        Me.btnServiceKsNet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServiceKsNet.Location = New System.Drawing.Point(648, 224)
        Me.btnServiceKsNet.Name = "btnServiceKsNet"
        Me.btnServiceKsNet.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnServiceKsNet.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnServiceKsNet.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnServiceKsNet.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnServiceKsNet.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnServiceKsNet.SetFocusMark = True
        Me.btnServiceKsNet.SetImageXGap = 0
        Me.btnServiceKsNet.SetImageYGap = 0
        Me.btnServiceKsNet.SetLeftRounding = False
        Me.btnServiceKsNet.SetOnOff = True
        Me.btnServiceKsNet.SetRightRounding = False
        Me.btnServiceKsNet.SetSubTextMode = True
        Me.btnServiceKsNet.SetXGap = 0
        Me.btnServiceKsNet.SetYGap = 0
        Me.btnServiceKsNet.Size = New System.Drawing.Size(256, 64)
        Me.btnServiceKsNet.TabIndex = 8
        Me.btnServiceKsNet.Text = "KSNET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "신용카드 결제 연동 서비스"
        Me.btnServiceKsNet.UseVisualStyleBackColor = True
        Me.btnServiceKsNet.Visible = False
        '
        'btnServiceInternet
        '
        Me.btnServiceInternet.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnServiceInternet.ForeColor = System.Drawing.Color.Black
        Me.btnServiceInternet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServiceInternet.Location = New System.Drawing.Point(24, 448)
        Me.btnServiceInternet.Name = "btnServiceInternet"
        Me.btnServiceInternet.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnServiceInternet.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnServiceInternet.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnServiceInternet.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnServiceInternet.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnServiceInternet.SetFocusMark = True
        Me.btnServiceInternet.SetImageXGap = 0
        Me.btnServiceInternet.SetImageYGap = 0
        Me.btnServiceInternet.SetLeftRounding = False
        Me.btnServiceInternet.SetOnOff = True
        Me.btnServiceInternet.SetRightRounding = False
        Me.btnServiceInternet.SetSubTextMode = True
        Me.btnServiceInternet.SetXGap = 0
        Me.btnServiceInternet.SetYGap = 0
        Me.btnServiceInternet.Size = New System.Drawing.Size(256, 64)
        Me.btnServiceInternet.TabIndex = 10
        Me.btnServiceInternet.Text = "인터넷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "사장님을 위한 LG U+ 통신비 절감 패키지"
        Me.btnServiceInternet.UseVisualStyleBackColor = True
        '
        'btnServiceRecordOn
        '
        Me.btnServiceRecordOn.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnServiceRecordOn.ForeColor = System.Drawing.Color.Black
        Me.btnServiceRecordOn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServiceRecordOn.Location = New System.Drawing.Point(320, 224)
        Me.btnServiceRecordOn.Name = "btnServiceRecordOn"
        Me.btnServiceRecordOn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnServiceRecordOn.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnServiceRecordOn.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnServiceRecordOn.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnServiceRecordOn.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnServiceRecordOn.SetFocusMark = True
        Me.btnServiceRecordOn.SetImageXGap = 0
        Me.btnServiceRecordOn.SetImageYGap = 0
        Me.btnServiceRecordOn.SetLeftRounding = False
        Me.btnServiceRecordOn.SetOnOff = True
        Me.btnServiceRecordOn.SetRightRounding = False
        Me.btnServiceRecordOn.SetSubTextMode = True
        Me.btnServiceRecordOn.SetXGap = 0
        Me.btnServiceRecordOn.SetYGap = 0
        Me.btnServiceRecordOn.Size = New System.Drawing.Size(256, 64)
        Me.btnServiceRecordOn.TabIndex = 12
        Me.btnServiceRecordOn.Text = "녹취" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "비플 레코드온 녹취 서비스"
        Me.btnServiceRecordOn.UseVisualStyleBackColor = True
        '
        'btnServiceInsurance
        '
        Me.btnServiceInsurance.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnServiceInsurance.ForeColor = System.Drawing.Color.Black
        Me.btnServiceInsurance.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnServiceInsurance.Location = New System.Drawing.Point(320, 448)
        Me.btnServiceInsurance.Name = "btnServiceInsurance"
        Me.btnServiceInsurance.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.btn_WhiteBlue
        Me.btnServiceInsurance.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnServiceInsurance.SetFlatColorNormal = System.Drawing.Color.White
        Me.btnServiceInsurance.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnServiceInsurance.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnServiceInsurance.SetFocusMark = True
        Me.btnServiceInsurance.SetImageXGap = 0
        Me.btnServiceInsurance.SetImageYGap = 0
        Me.btnServiceInsurance.SetLeftRounding = False
        Me.btnServiceInsurance.SetOnOff = True
        Me.btnServiceInsurance.SetRightRounding = False
        Me.btnServiceInsurance.SetSubTextMode = True
        Me.btnServiceInsurance.SetXGap = 0
        Me.btnServiceInsurance.SetYGap = 0
        Me.btnServiceInsurance.Size = New System.Drawing.Size(256, 64)
        Me.btnServiceInsurance.TabIndex = 14
        Me.btnServiceInsurance.Text = "보험" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "개인정보보호배상책임보험"
        Me.btnServiceInsurance.UseVisualStyleBackColor = True
        '
        'lblService3Friends
        '
        Me.lblService3Friends.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblService3Friends.Image = CType(resources.GetObject("lblService3Friends.Image"), System.Drawing.Image)
        Me.lblService3Friends.Location = New System.Drawing.Point(648, 320)
        Me.lblService3Friends.Name = "lblService3Friends"
        Me.lblService3Friends.Size = New System.Drawing.Size(256, 128)
        Me.lblService3Friends.TabIndex = 3
        Me.lblService3Friends.Text = " "
        Me.lblService3Friends.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblServiceInternet
        '
        Me.lblServiceInternet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblServiceInternet.Image = CType(resources.GetObject("lblServiceInternet.Image"), System.Drawing.Image)
        Me.lblServiceInternet.Location = New System.Drawing.Point(24, 320)
        Me.lblServiceInternet.Name = "lblServiceInternet"
        Me.lblServiceInternet.Size = New System.Drawing.Size(256, 128)
        Me.lblServiceInternet.TabIndex = 9
        Me.lblServiceInternet.Text = " "
        Me.lblServiceInternet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblServiceRecordOn
        '
        Me.lblServiceRecordOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblServiceRecordOn.Image = CType(resources.GetObject("lblServiceRecordOn.Image"), System.Drawing.Image)
        Me.lblServiceRecordOn.Location = New System.Drawing.Point(320, 96)
        Me.lblServiceRecordOn.Name = "lblServiceRecordOn"
        Me.lblServiceRecordOn.Size = New System.Drawing.Size(256, 128)
        Me.lblServiceRecordOn.TabIndex = 11
        Me.lblServiceRecordOn.Text = " "
        Me.lblServiceRecordOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblServiceInnoPay
        '
        Me.lblServiceInnoPay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblServiceInnoPay.Image = CType(resources.GetObject("lblServiceInnoPay.Image"), System.Drawing.Image)
        Me.lblServiceInnoPay.Location = New System.Drawing.Point(24, 96)
        Me.lblServiceInnoPay.Name = "lblServiceInnoPay"
        Me.lblServiceInnoPay.Size = New System.Drawing.Size(256, 128)
        Me.lblServiceInnoPay.TabIndex = 5
        Me.lblServiceInnoPay.Text = " "
        Me.lblServiceInnoPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblServiceInsurance
        '
        Me.lblServiceInsurance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblServiceInsurance.Image = CType(resources.GetObject("lblServiceInsurance.Image"), System.Drawing.Image)
        Me.lblServiceInsurance.Location = New System.Drawing.Point(320, 320)
        Me.lblServiceInsurance.Name = "lblServiceInsurance"
        Me.lblServiceInsurance.Size = New System.Drawing.Size(256, 128)
        Me.lblServiceInsurance.TabIndex = 13
        Me.lblServiceInsurance.Text = " "
        Me.lblServiceInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblServiceKsNet
        '
        Me.lblServiceKsNet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblServiceKsNet.Image = CType(resources.GetObject("lblServiceKsNet.Image"), System.Drawing.Image)
        Me.lblServiceKsNet.Location = New System.Drawing.Point(648, 96)
        Me.lblServiceKsNet.Name = "lblServiceKsNet"
        Me.lblServiceKsNet.Size = New System.Drawing.Size(256, 128)
        Me.lblServiceKsNet.TabIndex = 7
        Me.lblServiceKsNet.Text = " "
        Me.lblServiceKsNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServiceKsNet.Visible = False
        '
        'frmServiceList
        '
        Me.ClientSize = New System.Drawing.Size(616, 592)
        Me.Name = "frmServiceList"
        Me.Text = "제휴서비스"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label79 As Label
    Friend WithEvents btnService3Friends As RiverControl.RiverButton
    Friend WithEvents btnServiceRecordOn As RiverControl.RiverButton
    Friend WithEvents btnServiceInternet As RiverControl.RiverButton
    Friend WithEvents btnServiceKsNet As RiverControl.RiverButton
    Friend WithEvents btnServiceInnoPay As RiverControl.RiverButton
    Friend WithEvents btnServiceInsurance As RiverControl.RiverButton
    Friend WithEvents lblServiceInsurance As Label
    Friend WithEvents lblServiceKsNet As Label
    Friend WithEvents lblServiceRecordOn As Label
    Friend WithEvents lblServiceInnoPay As Label
    Friend WithEvents lblServiceInternet As Label
    Friend WithEvents lblService3Friends As Label
End Class

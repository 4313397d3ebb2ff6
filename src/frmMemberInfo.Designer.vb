<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberInfo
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
        Me.UcMemberInfoDetail1 = New RenriLia.ucMemberInfoDetail()
        Me.pnlMainArea = New System.Windows.Forms.Panel()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.pnlHidden = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClose = New RiverControl.RiverButton()
        Me.btnCouponSmsSend = New RiverControl.RiverButton()
        Me.btnMemberAuth = New RiverControl.RiverButton()
        Me.btnSmsSend = New RiverControl.RiverButton()
        Me.btnMemberPoint = New RiverControl.RiverButton()
        Me.btnMemberAttend = New RiverControl.RiverButton()
        Me.btnCounselAdd = New RiverControl.RiverButton()
        Me.btnReserveAdd = New RiverControl.RiverButton()
        Me.btnPaymentAdd = New RiverControl.RiverButton()
        Me.btnPaymentAddService = New RiverControl.RiverButton()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.btnMemberModify = New RiverControl.RiverButton()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMainArea.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(912, 729)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(816, 729)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(808, 912)
        Me.pnlMain.Size = New System.Drawing.Size(128, 24)
        Me.pnlMain.Visible = False
        '
        'UcMemberInfoDetail1
        '
        Me.UcMemberInfoDetail1.BackColor = System.Drawing.Color.White
        Me.UcMemberInfoDetail1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcMemberInfoDetail1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.UcMemberInfoDetail1.Location = New System.Drawing.Point(0, 40)
        Me.UcMemberInfoDetail1.Name = "UcMemberInfoDetail1"
        Me.UcMemberInfoDetail1.Size = New System.Drawing.Size(1008, 720)
        Me.UcMemberInfoDetail1.TabIndex = 1
        '
        'pnlMainArea
        '
        Me.pnlMainArea.Controls.Add(Me.UcMemberInfoDetail1)
        Me.pnlMainArea.Controls.Add(Me.pnlButtons)
        Me.pnlMainArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainArea.Location = New System.Drawing.Point(0, 1)
        Me.pnlMainArea.Name = "pnlMainArea"
        Me.pnlMainArea.Size = New System.Drawing.Size(1008, 760)
        Me.pnlMainArea.TabIndex = 8
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.pnlButtons.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlButtons.Controls.Add(Me.pnlHidden)
        Me.pnlButtons.Controls.Add(Me.Label2)
        Me.pnlButtons.Controls.Add(Me.Label1)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlButtons.Controls.Add(Me.btnCouponSmsSend)
        Me.pnlButtons.Controls.Add(Me.btnMemberAuth)
        Me.pnlButtons.Controls.Add(Me.btnSmsSend)
        Me.pnlButtons.Controls.Add(Me.btnMemberPoint)
        Me.pnlButtons.Controls.Add(Me.btnMemberAttend)
        Me.pnlButtons.Controls.Add(Me.btnCounselAdd)
        Me.pnlButtons.Controls.Add(Me.btnReserveAdd)
        Me.pnlButtons.Controls.Add(Me.btnPaymentAdd)
        Me.pnlButtons.Controls.Add(Me.btnPaymentAddService)
        Me.pnlButtons.Controls.Add(Me.lblLine1)
        Me.pnlButtons.Controls.Add(Me.btnMemberModify)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlButtons.Size = New System.Drawing.Size(1008, 40)
        Me.pnlButtons.TabIndex = 0
        '
        'pnlHidden
        '
        Me.pnlHidden.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.pnlHidden.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pnlHidden.ForeColor = System.Drawing.Color.Black
        Me.pnlHidden.Location = New System.Drawing.Point(880, 8)
        Me.pnlHidden.Name = "pnlHidden"
        Me.pnlHidden.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.pnlHidden.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.pnlHidden.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.pnlHidden.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlHidden.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlHidden.SetFocusMark = True
        Me.pnlHidden.SetImageXGap = 0
        Me.pnlHidden.SetImageYGap = 0
        Me.pnlHidden.SetLeftRounding = True
        Me.pnlHidden.SetOnOff = True
        Me.pnlHidden.SetRightRounding = True
        Me.pnlHidden.SetSubTextMode = False
        Me.pnlHidden.SetXGap = 0
        Me.pnlHidden.SetYGap = 0
        Me.pnlHidden.Size = New System.Drawing.Size(72, 25)
        Me.pnlHidden.TabIndex = 14
        Me.pnlHidden.Text = "숨기기"
        Me.pnlHidden.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(864, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label2.Size = New System.Drawing.Size(1, 16)
        Me.Label2.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(600, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Label1.Size = New System.Drawing.Size(1, 16)
        Me.Label1.TabIndex = 15
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(960, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnClose.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnClose.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnClose.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnClose.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnClose.SetFocusMark = True
        Me.btnClose.SetImageXGap = 0
        Me.btnClose.SetImageYGap = 0
        Me.btnClose.SetLeftRounding = True
        Me.btnClose.SetOnOff = True
        Me.btnClose.SetRightRounding = True
        Me.btnClose.SetSubTextMode = False
        Me.btnClose.SetXGap = 0
        Me.btnClose.SetYGap = 0
        Me.btnClose.Size = New System.Drawing.Size(72, 25)
        Me.btnClose.TabIndex = 15
        Me.btnClose.Text = "창 닫기"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnCouponSmsSend
        '
        Me.btnCouponSmsSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnCouponSmsSend.ForeColor = System.Drawing.Color.Black
        Me.btnCouponSmsSend.Location = New System.Drawing.Point(776, 8)
        Me.btnCouponSmsSend.Name = "btnCouponSmsSend"
        Me.btnCouponSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnCouponSmsSend.Size = New System.Drawing.Size(72, 25)
        Me.btnCouponSmsSend.TabIndex = 12
        Me.btnCouponSmsSend.Text = "할인쿠폰"
        Me.btnCouponSmsSend.UseVisualStyleBackColor = False
        '
        'btnMemberAuth
        '
        Me.btnMemberAuth.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnMemberAuth.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAuth.Location = New System.Drawing.Point(696, 8)
        Me.btnMemberAuth.Name = "btnMemberAuth"
        Me.btnMemberAuth.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnMemberAuth.Size = New System.Drawing.Size(72, 25)
        Me.btnMemberAuth.TabIndex = 11
        Me.btnMemberAuth.Text = "회원인증"
        Me.btnMemberAuth.UseVisualStyleBackColor = False
        '
        'btnSmsSend
        '
        Me.btnSmsSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnSmsSend.ForeColor = System.Drawing.Color.Black
        Me.btnSmsSend.Location = New System.Drawing.Point(616, 8)
        Me.btnSmsSend.Name = "btnSmsSend"
        Me.btnSmsSend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnSmsSend.Size = New System.Drawing.Size(72, 25)
        Me.btnSmsSend.TabIndex = 10
        Me.btnSmsSend.Text = "메시지(M)"
        Me.btnSmsSend.UseVisualStyleBackColor = False
        '
        'btnMemberPoint
        '
        Me.btnMemberPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnMemberPoint.ForeColor = System.Drawing.Color.Black
        Me.btnMemberPoint.Location = New System.Drawing.Point(512, 8)
        Me.btnMemberPoint.Name = "btnMemberPoint"
        Me.btnMemberPoint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnMemberPoint.Size = New System.Drawing.Size(72, 25)
        Me.btnMemberPoint.TabIndex = 7
        Me.btnMemberPoint.Text = "포인트(P)"
        Me.btnMemberPoint.UseVisualStyleBackColor = False
        '
        'btnMemberAttend
        '
        Me.btnMemberAttend.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnMemberAttend.ForeColor = System.Drawing.Color.Black
        Me.btnMemberAttend.Location = New System.Drawing.Point(432, 8)
        Me.btnMemberAttend.Name = "btnMemberAttend"
        Me.btnMemberAttend.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnMemberAttend.Size = New System.Drawing.Size(72, 25)
        Me.btnMemberAttend.TabIndex = 6
        Me.btnMemberAttend.Text = "출입(A)"
        Me.btnMemberAttend.UseVisualStyleBackColor = False
        '
        'btnCounselAdd
        '
        Me.btnCounselAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnCounselAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCounselAdd.Location = New System.Drawing.Point(352, 8)
        Me.btnCounselAdd.Name = "btnCounselAdd"
        Me.btnCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnCounselAdd.Size = New System.Drawing.Size(72, 25)
        Me.btnCounselAdd.TabIndex = 5
        Me.btnCounselAdd.Text = "상담(F)"
        Me.btnCounselAdd.UseVisualStyleBackColor = False
        '
        'btnReserveAdd
        '
        Me.btnReserveAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnReserveAdd.ForeColor = System.Drawing.Color.Black
        Me.btnReserveAdd.Location = New System.Drawing.Point(272, 8)
        Me.btnReserveAdd.Name = "btnReserveAdd"
        Me.btnReserveAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnReserveAdd.Size = New System.Drawing.Size(72, 25)
        Me.btnReserveAdd.TabIndex = 4
        Me.btnReserveAdd.Text = "예약(B)"
        Me.btnReserveAdd.UseVisualStyleBackColor = False
        '
        'btnPaymentAdd
        '
        Me.btnPaymentAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnPaymentAdd.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentAdd.Location = New System.Drawing.Point(192, 8)
        Me.btnPaymentAdd.Name = "btnPaymentAdd"
        Me.btnPaymentAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnPaymentAdd.Size = New System.Drawing.Size(72, 25)
        Me.btnPaymentAdd.TabIndex = 3
        Me.btnPaymentAdd.Text = "판매(D)"
        Me.btnPaymentAdd.UseVisualStyleBackColor = False
        '
        'btnPaymentAddService
        '
        Me.btnPaymentAddService.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnPaymentAddService.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentAddService.Location = New System.Drawing.Point(112, 8)
        Me.btnPaymentAddService.Name = "btnPaymentAddService"
        Me.btnPaymentAddService.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnPaymentAddService.Size = New System.Drawing.Size(72, 25)
        Me.btnPaymentAddService.TabIndex = 2
        Me.btnPaymentAddService.Text = "회원권(W)"
        Me.btnPaymentAddService.UseVisualStyleBackColor = False
        '
        'lblLine1
        '
        Me.lblLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lblLine1.Location = New System.Drawing.Point(96, 12)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Padding = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.lblLine1.Size = New System.Drawing.Size(1, 16)
        Me.lblLine1.TabIndex = 1
        '
        'btnMemberModify
        '
        Me.btnMemberModify.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.btnMemberModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberModify.Location = New System.Drawing.Point(8, 8)
        Me.btnMemberModify.Name = "btnMemberModify"
        Me.btnMemberModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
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
        Me.btnMemberModify.Size = New System.Drawing.Size(72, 25)
        Me.btnMemberModify.TabIndex = 0
        Me.btnMemberModify.Text = "수정(E)"
        Me.btnMemberModify.UseVisualStyleBackColor = False
        '
        'frmMemberInfo
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.pnlMainArea)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.KeyPreview = True
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.MinimumSize = New System.Drawing.Size(1000, 600)
        Me.Name = "frmMemberInfo"
        Me.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Text = "회원 정보"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlMainArea, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMainArea.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcMemberInfoDetail1 As ucMemberInfoDetail
    Friend WithEvents pnlMainArea As Panel
    Public WithEvents pnlButtons As Panel
    Friend WithEvents btnMemberModify As RiverControl.RiverButton
    Public WithEvents lblLine1 As Label
    Friend WithEvents btnMemberAuth As RiverControl.RiverButton
    Friend WithEvents btnSmsSend As RiverControl.RiverButton
    Friend WithEvents btnMemberPoint As RiverControl.RiverButton
    Friend WithEvents btnMemberAttend As RiverControl.RiverButton
    Friend WithEvents btnCounselAdd As RiverControl.RiverButton
    Friend WithEvents btnReserveAdd As RiverControl.RiverButton
    Friend WithEvents btnPaymentAdd As RiverControl.RiverButton
    Friend WithEvents btnPaymentAddService As RiverControl.RiverButton
    Friend WithEvents btnCouponSmsSend As RiverControl.RiverButton
    Friend WithEvents btnClose As RiverControl.RiverButton
    Public WithEvents Label2 As Label
    Public WithEvents Label1 As Label
    Friend WithEvents pnlHidden As RiverControl.RiverButton
End Class

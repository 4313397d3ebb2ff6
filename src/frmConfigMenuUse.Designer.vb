<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigMenuUse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigMenuUse))
        Me.chkUseAttendTF = New RiverControl.rcSwitch()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.chkUseCounselTF = New RiverControl.rcSwitch()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.chkUseReserveTF = New RiverControl.rcSwitch()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.txtMessage = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkUseStockTF = New RiverControl.rcCheckBox()
        Me.chkUsePointTF = New RiverControl.rcCheckBox()
        Me.chkUseLogisTF = New RiverControl.rcCheckBox()
        Me.chkUseUnMemberTF = New RiverControl.rcCheckBox()
        Me.chkUseLockerTF = New RiverControl.rcCheckBox()
        Me.chkUseAgentTF = New RiverControl.rcCheckBox()
        Me.chkUseBizTF = New RiverControl.rcCheckBox()
        Me.chkUsePhotoTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(480, 584)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(480, 552)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkUsePhotoTF)
        Me.pnlMain.Controls.Add(Me.chkUseBizTF)
        Me.pnlMain.Controls.Add(Me.chkUseAgentTF)
        Me.pnlMain.Controls.Add(Me.chkUseUnMemberTF)
        Me.pnlMain.Controls.Add(Me.chkUseLockerTF)
        Me.pnlMain.Controls.Add(Me.chkUseStockTF)
        Me.pnlMain.Controls.Add(Me.chkUsePointTF)
        Me.pnlMain.Controls.Add(Me.chkUseLogisTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.chkUseAttendTF)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.chkUseCounselTF)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.chkUseReserveTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtMessage)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 536)
        '
        'chkUseAttendTF
        '
        Me.chkUseAttendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAttendTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkUseAttendTF.Checked = True
        Me.chkUseAttendTF.fn3rdStatus = False
        Me.chkUseAttendTF.fnChecked = True
        Me.chkUseAttendTF.fnSelected = CType(0, Byte)
        Me.chkUseAttendTF.fnSet3rdText = "Center"
        Me.chkUseAttendTF.fnSet3rdValue = "1"
        Me.chkUseAttendTF.fnSetOffText = "미사용"
        Me.chkUseAttendTF.fnSetOffValue = "2"
        Me.chkUseAttendTF.fnSetOnText = "사용"
        Me.chkUseAttendTF.fnSetOnValue = "0"
        Me.chkUseAttendTF.Location = New System.Drawing.Point(440, 360)
        Me.chkUseAttendTF.Name = "chkUseAttendTF"
        Me.chkUseAttendTF.Selected = CType(0, Byte)
        Me.chkUseAttendTF.Size = New System.Drawing.Size(128, 24)
        Me.chkUseAttendTF.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 32)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "비타민CRM으로 회원의 출석 체크를 하고 출결 사항을 기록 및 관리 하시겠습니까?"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 332)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(456, 23)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "출입"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(304, 368)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(128, 9)
        Me.RcDottedLine3.TabIndex = 16
        Me.RcDottedLine3.TabStop = False
        '
        'chkUseCounselTF
        '
        Me.chkUseCounselTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseCounselTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkUseCounselTF.Checked = True
        Me.chkUseCounselTF.fn3rdStatus = False
        Me.chkUseCounselTF.fnChecked = True
        Me.chkUseCounselTF.fnSelected = CType(0, Byte)
        Me.chkUseCounselTF.fnSet3rdText = "Center"
        Me.chkUseCounselTF.fnSet3rdValue = "1"
        Me.chkUseCounselTF.fnSetOffText = "미사용"
        Me.chkUseCounselTF.fnSetOffValue = "2"
        Me.chkUseCounselTF.fnSetOnText = "사용"
        Me.chkUseCounselTF.fnSetOnValue = "0"
        Me.chkUseCounselTF.Location = New System.Drawing.Point(440, 264)
        Me.chkUseCounselTF.Name = "chkUseCounselTF"
        Me.chkUseCounselTF.Selected = CType(0, Byte)
        Me.chkUseCounselTF.Size = New System.Drawing.Size(128, 24)
        Me.chkUseCounselTF.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 32)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "고객 상담 정보를 비타민CRM에 등록하여 상담 관리를 하시겠습니까?"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 236)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(456, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "상담"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(304, 272)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(128, 9)
        Me.RcDottedLine2.TabIndex = 11
        Me.RcDottedLine2.TabStop = False
        '
        'chkUseReserveTF
        '
        Me.chkUseReserveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseReserveTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkUseReserveTF.Checked = True
        Me.chkUseReserveTF.fn3rdStatus = False
        Me.chkUseReserveTF.fnChecked = True
        Me.chkUseReserveTF.fnSelected = CType(0, Byte)
        Me.chkUseReserveTF.fnSet3rdText = "Center"
        Me.chkUseReserveTF.fnSet3rdValue = "1"
        Me.chkUseReserveTF.fnSetOffText = "미사용"
        Me.chkUseReserveTF.fnSetOffValue = "2"
        Me.chkUseReserveTF.fnSetOnText = "사용"
        Me.chkUseReserveTF.fnSetOnValue = "0"
        Me.chkUseReserveTF.Location = New System.Drawing.Point(440, 168)
        Me.chkUseReserveTF.Name = "chkUseReserveTF"
        Me.chkUseReserveTF.Selected = CType(0, Byte)
        Me.chkUseReserveTF.Size = New System.Drawing.Size(128, 24)
        Me.chkUseReserveTF.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "예약 내역을 비타민CRM에 등록하여 예약 관리 및 예약 알림 발송을 하시겠습니까?"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "예약"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(304, 176)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(128, 9)
        Me.RcDottedLine1.TabIndex = 6
        Me.RcDottedLine1.TabStop = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "지금 숨긴 기능은 언제든지 활성화할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 72)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel1.TabIndex = 2
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtMessage.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMessage.Location = New System.Drawing.Point(8, 32)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(560, 40)
        Me.txtMessage.TabIndex = 1
        Me.txtMessage.Text = "비타민CRM은 예약, 상담, 출석 등의 다양한 기능을 제공합니다. 많은 기능은 강력한 도구가 되지만, 복잡함을 유발하기 때문에 사용하" &
    "지 않는 기능을 숨김 처리할 수가 있습니다."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "사용 환경 설정"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "환경설정 - 시스템설정 - [메뉴 사용 설정]에서 보다 많은 옵션을 확인할 수 있습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 104)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel2.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "(미용실, 네일, 애견샵 등 예약 운영 매장)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(360, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "(서비스센터, 고객상담센터, 계약 등의 관리가 필요한 매장)"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(360, 24)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "(학원, 헬쓰장, 요가, 수영 등 회원의 출석 체크가 필요한 매장)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 432)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(456, 23)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "추가 기능 옵션"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseStockTF
        '
        Me.chkUseStockTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseStockTF.Checked = False
        Me.chkUseStockTF.EventEnabled = True
        Me.chkUseStockTF.fnGetText = "재고"
        Me.chkUseStockTF.Location = New System.Drawing.Point(160, 496)
        Me.chkUseStockTF.Name = "chkUseStockTF"
        Me.chkUseStockTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseStockTF.TabIndex = 22
        '
        'chkUsePointTF
        '
        Me.chkUsePointTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePointTF.Checked = True
        Me.chkUsePointTF.EventEnabled = True
        Me.chkUsePointTF.fnGetText = "포인트"
        Me.chkUsePointTF.Location = New System.Drawing.Point(160, 464)
        Me.chkUsePointTF.Name = "chkUsePointTF"
        Me.chkUsePointTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePointTF.TabIndex = 20
        '
        'chkUseLogisTF
        '
        Me.chkUseLogisTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseLogisTF.Checked = False
        Me.chkUseLogisTF.EventEnabled = True
        Me.chkUseLogisTF.fnGetText = "배송"
        Me.chkUseLogisTF.Location = New System.Drawing.Point(24, 496)
        Me.chkUseLogisTF.Name = "chkUseLogisTF"
        Me.chkUseLogisTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseLogisTF.TabIndex = 21
        '
        'chkUseUnMemberTF
        '
        Me.chkUseUnMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseUnMemberTF.Checked = False
        Me.chkUseUnMemberTF.EventEnabled = True
        Me.chkUseUnMemberTF.fnGetText = "비회원"
        Me.chkUseUnMemberTF.Location = New System.Drawing.Point(296, 464)
        Me.chkUseUnMemberTF.Name = "chkUseUnMemberTF"
        Me.chkUseUnMemberTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseUnMemberTF.TabIndex = 29
        '
        'chkUseLockerTF
        '
        Me.chkUseLockerTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseLockerTF.Checked = True
        Me.chkUseLockerTF.EventEnabled = True
        Me.chkUseLockerTF.fnGetText = "사물함"
        Me.chkUseLockerTF.Location = New System.Drawing.Point(432, 464)
        Me.chkUseLockerTF.Name = "chkUseLockerTF"
        Me.chkUseLockerTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseLockerTF.TabIndex = 28
        '
        'chkUseAgentTF
        '
        Me.chkUseAgentTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseAgentTF.Checked = True
        Me.chkUseAgentTF.EventEnabled = True
        Me.chkUseAgentTF.fnGetText = "거래처"
        Me.chkUseAgentTF.Location = New System.Drawing.Point(296, 496)
        Me.chkUseAgentTF.Name = "chkUseAgentTF"
        Me.chkUseAgentTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseAgentTF.TabIndex = 90
        '
        'chkUseBizTF
        '
        Me.chkUseBizTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseBizTF.Checked = True
        Me.chkUseBizTF.EventEnabled = True
        Me.chkUseBizTF.fnGetText = "업무"
        Me.chkUseBizTF.Location = New System.Drawing.Point(432, 496)
        Me.chkUseBizTF.Name = "chkUseBizTF"
        Me.chkUseBizTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseBizTF.TabIndex = 91
        '
        'chkUsePhotoTF
        '
        Me.chkUsePhotoTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUsePhotoTF.Checked = True
        Me.chkUsePhotoTF.EventEnabled = True
        Me.chkUsePhotoTF.fnGetText = "사진"
        Me.chkUsePhotoTF.Location = New System.Drawing.Point(24, 464)
        Me.chkUsePhotoTF.Name = "chkUsePhotoTF"
        Me.chkUsePhotoTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUsePhotoTF.TabIndex = 92
        '
        'frmConfigMenuUse
        '
        Me.CancelButton = Nothing
        Me.ClientSize = New System.Drawing.Size(592, 592)
        Me.Name = "frmConfigMenuUse"
        Me.Text = "사용 환경 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chkUseAttendTF As RiverControl.rcSwitch
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents chkUseCounselTF As RiverControl.rcSwitch
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents chkUseReserveTF As RiverControl.rcSwitch
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents txtMessage As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents chkUseStockTF As RiverControl.rcCheckBox
    Friend WithEvents chkUsePointTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseLogisTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseUnMemberTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseLockerTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseAgentTF As RiverControl.rcCheckBox
    Friend WithEvents chkUseBizTF As RiverControl.rcCheckBox
    Friend WithEvents chkUsePhotoTF As RiverControl.rcCheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberReserveStatus
    Inherits frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberReserveStatus))
        Me.UcSideMemberInfo1 = New ucSideMemberInfo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtReserveCount = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtReserveNoShow = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtReserveCancel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtReserveCom = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtReserveCancelRate = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtReserveNoShowRate = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lvAnaBookingType = New RiverControl.RiverLsitView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvAnaBookingRoom = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvAnaBookingTime = New RiverControl.RiverLsitView()
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(624, 584)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(512, 584)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvAnaBookingTime)
        Me.pnlMain.Controls.Add(Me.lvAnaBookingRoom)
        Me.pnlMain.Controls.Add(Me.lvAnaBookingType)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtReserveCancelRate)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtReserveNoShowRate)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtReserveCom)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtReserveCancel)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtReserveNoShow)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtReserveCount)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Location = New System.Drawing.Point(248, 8)
        Me.pnlMain.Size = New System.Drawing.Size(480, 568)
        '
        'UcSideMemberInfo1
        '
        Me.UcSideMemberInfo1.BackColor = System.Drawing.Color.White
        Me.UcSideMemberInfo1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.UcSideMemberInfo1.Location = New System.Drawing.Point(8, 8)
        Me.UcSideMemberInfo1.Name = "UcSideMemberInfo1"
        Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 568)
        Me.UcSideMemberInfo1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 23)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "예약 통계"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCount
        '
        Me.txtReserveCount.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCount.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCount.Location = New System.Drawing.Point(120, 40)
        Me.txtReserveCount.Name = "txtReserveCount"
        Me.txtReserveCount.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveCount.TabIndex = 29
        Me.txtReserveCount.Text = "0건"
        Me.txtReserveCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "총 예약"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveNoShow
        '
        Me.txtReserveNoShow.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveNoShow.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveNoShow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveNoShow.Location = New System.Drawing.Point(120, 136)
        Me.txtReserveNoShow.Name = "txtReserveNoShow"
        Me.txtReserveNoShow.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveNoShow.TabIndex = 31
        Me.txtReserveNoShow.Text = "0건"
        Me.txtReserveNoShow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "취소"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCancel
        '
        Me.txtReserveCancel.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCancel.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCancel.Location = New System.Drawing.Point(120, 104)
        Me.txtReserveCancel.Name = "txtReserveCancel"
        Me.txtReserveCancel.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveCancel.TabIndex = 33
        Me.txtReserveCancel.Text = "0건"
        Me.txtReserveCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "부도"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCom
        '
        Me.txtReserveCom.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCom.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveCom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCom.Location = New System.Drawing.Point(120, 72)
        Me.txtReserveCom.Name = "txtReserveCom"
        Me.txtReserveCom.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveCom.TabIndex = 35
        Me.txtReserveCom.Text = "0건"
        Me.txtReserveCom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "완료"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveCancelRate
        '
        Me.txtReserveCancelRate.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveCancelRate.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveCancelRate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveCancelRate.Location = New System.Drawing.Point(368, 104)
        Me.txtReserveCancelRate.Name = "txtReserveCancelRate"
        Me.txtReserveCancelRate.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveCancelRate.TabIndex = 39
        Me.txtReserveCancelRate.Text = "0건"
        Me.txtReserveCancelRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(256, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "부도율"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReserveNoShowRate
        '
        Me.txtReserveNoShowRate.BackColor = System.Drawing.Color.Transparent
        Me.txtReserveNoShowRate.ForeColor = System.Drawing.Color.DimGray
        Me.txtReserveNoShowRate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReserveNoShowRate.Location = New System.Drawing.Point(368, 136)
        Me.txtReserveNoShowRate.Name = "txtReserveNoShowRate"
        Me.txtReserveNoShowRate.Size = New System.Drawing.Size(104, 24)
        Me.txtReserveNoShowRate.TabIndex = 37
        Me.txtReserveNoShowRate.Text = "0건"
        Me.txtReserveNoShowRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(256, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "취소율"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(464, 9)
        Me.RcDottedLine1.TabIndex = 40
        Me.RcDottedLine1.TabStop = False
        '
        'lvAnaBookingType
        '
        Me.lvAnaBookingType.AllowColumnReorder = True
        Me.lvAnaBookingType.AutoNoResult = False
        Me.lvAnaBookingType.AutoSort = True
        Me.lvAnaBookingType.AutoSortEndUpdate = True
        Me.lvAnaBookingType.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lvAnaBookingType.fnSetColumnSizeSaveTF = True
        Me.lvAnaBookingType.fnUseFilterTF = False
        Me.lvAnaBookingType.FullRowSelect = True
        Me.lvAnaBookingType.GridLines = True
        Me.lvAnaBookingType.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvAnaBookingType.HideSelection = False
        Me.lvAnaBookingType.Location = New System.Drawing.Point(8, 184)
        Me.lvAnaBookingType.Name = "lvAnaBookingType"
        Me.lvAnaBookingType.Size = New System.Drawing.Size(464, 120)
        Me.lvAnaBookingType.TabIndex = 42
        Me.lvAnaBookingType.UseCompatibleStateImageBehavior = False
        Me.lvAnaBookingType.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "유형"
        Me.ColumnHeader13.Width = 150
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "예약"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "방문"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader19.Width = 80
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "방문률"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader20.Width = 80
        '
        'lvAnaBookingRoom
        '
        Me.lvAnaBookingRoom.AllowColumnReorder = True
        Me.lvAnaBookingRoom.AutoNoResult = False
        Me.lvAnaBookingRoom.AutoSort = True
        Me.lvAnaBookingRoom.AutoSortEndUpdate = True
        Me.lvAnaBookingRoom.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvAnaBookingRoom.fnSetColumnSizeSaveTF = True
        Me.lvAnaBookingRoom.fnUseFilterTF = False
        Me.lvAnaBookingRoom.FullRowSelect = True
        Me.lvAnaBookingRoom.GridLines = True
        Me.lvAnaBookingRoom.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvAnaBookingRoom.HideSelection = False
        Me.lvAnaBookingRoom.Location = New System.Drawing.Point(8, 312)
        Me.lvAnaBookingRoom.Name = "lvAnaBookingRoom"
        Me.lvAnaBookingRoom.Size = New System.Drawing.Size(464, 120)
        Me.lvAnaBookingRoom.TabIndex = 43
        Me.lvAnaBookingRoom.UseCompatibleStateImageBehavior = False
        Me.lvAnaBookingRoom.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "호실"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "예약"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "방문"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "방문률"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'lvAnaBookingTime
        '
        Me.lvAnaBookingTime.AllowColumnReorder = True
        Me.lvAnaBookingTime.AutoNoResult = False
        Me.lvAnaBookingTime.AutoSort = True
        Me.lvAnaBookingTime.AutoSortEndUpdate = True
        Me.lvAnaBookingTime.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.lvAnaBookingTime.fnSetColumnSizeSaveTF = True
        Me.lvAnaBookingTime.fnUseFilterTF = False
        Me.lvAnaBookingTime.FullRowSelect = True
        Me.lvAnaBookingTime.GridLines = True
        Me.lvAnaBookingTime.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvAnaBookingTime.HideSelection = False
        Me.lvAnaBookingTime.Location = New System.Drawing.Point(8, 440)
        Me.lvAnaBookingTime.Name = "lvAnaBookingTime"
        Me.lvAnaBookingTime.Size = New System.Drawing.Size(464, 120)
        Me.lvAnaBookingTime.TabIndex = 44
        Me.lvAnaBookingTime.UseCompatibleStateImageBehavior = False
        Me.lvAnaBookingTime.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "시간대"
        Me.ColumnHeader21.Width = 150
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "예약"
        Me.ColumnHeader22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader22.Width = 80
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "방문"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader23.Width = 80
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "방문률"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader24.Width = 80
        '
        'frmMemberReserveStatus
        '
        Me.ClientSize = New System.Drawing.Size(736, 624)
        Me.Controls.Add(Me.UcSideMemberInfo1)
        Me.Name = "frmMemberReserveStatus"
        Me.Text = "회원 예약 통계"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.UcSideMemberInfo1, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UcSideMemberInfo1 As ucSideMemberInfo
    Friend WithEvents Label4 As Label
    Friend WithEvents txtReserveCount As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lvAnaBookingTime As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader24 As ColumnHeader
    Friend WithEvents lvAnaBookingRoom As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents lvAnaBookingType As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtReserveCancelRate As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtReserveNoShowRate As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtReserveCom As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtReserveCancel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtReserveNoShow As Label
    Friend WithEvents Label3 As Label
End Class

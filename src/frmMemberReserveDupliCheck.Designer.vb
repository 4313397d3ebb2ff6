<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberReserveDupliCheck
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lvReserve = New RiverControl.RiverLsitView()
        Me.chReserveDate = New System.Windows.Forms.ColumnHeader()
        Me.chReserveEnd = New System.Windows.Forms.ColumnHeader()
        Me.chMemberName = New System.Windows.Forms.ColumnHeader()
        Me.chReserveRoomName = New System.Windows.Forms.ColumnHeader()
        Me.chReserveUserName = New System.Windows.Forms.ColumnHeader()
        Me.chReserveProduct = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(576, 400)
        Me.btnOk.Text = "확인"
        Me.btnOk.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(688, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvReserve)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(784, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "중복 예약 확인"
        Me.lblTitle.Name = "lblTitle"
        '
        'lvReserve
        '
        Me.lvReserve.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chReserveDate, Me.chReserveEnd, Me.chMemberName, Me.chReserveRoomName, Me.chReserveUserName, Me.chReserveProduct})
        Me.lvReserve.Location = New System.Drawing.Point(8, 40)
        Me.lvReserve.Size = New System.Drawing.Size(768, 336)
        Me.lvReserve.MultiSelect = False
        Me.lvReserve.Name = "lvReserve"
        Me.lvReserve.TabIndex = 0
        Me.lvReserve.FullRowSelect = True
        Me.lvReserve.GridLines = True
        Me.lvReserve.HideSelection = False
        Me.lvReserve.View = System.Windows.Forms.View.Details
        Me.chReserveDate.Text = "예약일시"
        Me.chReserveDate.Width = 140
        Me.chReserveEnd.Text = "종료"
        Me.chReserveEnd.Width = 70
        Me.chMemberName.Text = "회원"
        Me.chMemberName.Width = 100
        Me.chReserveRoomName.Text = "예약실"
        Me.chReserveRoomName.Width = 120
        Me.chReserveUserName.Text = "담당자"
        Me.chReserveUserName.Width = 90
        Me.chReserveProduct.Text = "예약 내용"
        Me.chReserveProduct.Width = 220
        '
        'frmMemberReserveDupliCheck
        '
        Me.ClientSize = New System.Drawing.Size(800, 440)
        Me.Name = "frmMemberReserveDupliCheck"
        Me.Text = "중복 예약 확인"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lvReserve As RiverControl.RiverLsitView
    Friend WithEvents chReserveDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReserveEnd As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReserveRoomName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReserveUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReserveProduct As System.Windows.Forms.ColumnHeader
End Class

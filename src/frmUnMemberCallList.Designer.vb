<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnMemberCallList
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
        Me.lvCall = New RiverControl.RiverLsitView()
        Me.chRegDate = New System.Windows.Forms.ColumnHeader()
        Me.chReceiveTF = New System.Windows.Forms.ColumnHeader()
        Me.chPhoneNumber = New System.Windows.Forms.ColumnHeader()
        Me.chCallEtcMemo = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 400)
        Me.btnOk.Text = "수정"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvCall)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(576, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "비회원 통화 내역"
        Me.lblTitle.Name = "lblTitle"
        '
        'lvCall
        '
        Me.lvCall.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chRegDate, Me.chReceiveTF, Me.chPhoneNumber, Me.chCallEtcMemo})
        Me.lvCall.Location = New System.Drawing.Point(8, 40)
        Me.lvCall.Size = New System.Drawing.Size(560, 336)
        Me.lvCall.MultiSelect = False
        Me.lvCall.Name = "lvCall"
        Me.lvCall.TabIndex = 0
        Me.lvCall.FullRowSelect = True
        Me.lvCall.GridLines = True
        Me.lvCall.HideSelection = False
        Me.lvCall.View = System.Windows.Forms.View.Details
        Me.chRegDate.Text = "통화 일시"
        Me.chRegDate.Width = 140
        Me.chReceiveTF.Text = "구분"
        Me.chReceiveTF.Width = 70
        Me.chPhoneNumber.Text = "전화번호"
        Me.chPhoneNumber.Width = 120
        Me.chCallEtcMemo.Text = "메모"
        Me.chCallEtcMemo.Width = 220
        '
        'frmUnMemberCallList
        '
        Me.ClientSize = New System.Drawing.Size(592, 440)
        Me.Name = "frmUnMemberCallList"
        Me.Text = "비회원 통화 내역"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lvCall As RiverControl.RiverLsitView
    Friend WithEvents chRegDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents chReceiveTF As System.Windows.Forms.ColumnHeader
    Friend WithEvents chPhoneNumber As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCallEtcMemo As System.Windows.Forms.ColumnHeader
End Class

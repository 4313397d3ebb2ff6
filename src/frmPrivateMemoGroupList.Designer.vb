<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrivateMemoGroupList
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
        Me.lvMemoGroup = New RiverControl.RiverLsitView()
        Me.chMemoGroupName = New System.Windows.Forms.ColumnHeader()
        Me.btnMemoGroupAdd = New RiverControl.RiverButton()
        Me.btnMemoGroupModify = New RiverControl.RiverButton()
        Me.btnMemoGroupRemove = New RiverControl.RiverButton()
        Me.btnMemoGroupUp = New RiverControl.RiverButton()
        Me.btnMemoGroupDown = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(112, 400)
        Me.btnOk.Text = "확인"
        Me.btnOk.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(224, 400)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnMemoGroupDown)
        Me.pnlMain.Controls.Add(Me.btnMemoGroupUp)
        Me.pnlMain.Controls.Add(Me.btnMemoGroupRemove)
        Me.pnlMain.Controls.Add(Me.btnMemoGroupModify)
        Me.pnlMain.Controls.Add(Me.btnMemoGroupAdd)
        Me.pnlMain.Controls.Add(Me.lvMemoGroup)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(320, 384)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(300, 23)
        Me.lblTitle.Text = "메모 분류 관리"
        Me.lblTitle.Name = "lblTitle"
        '
        'lvMemoGroup
        '
        Me.lvMemoGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemoGroupName})
        Me.lvMemoGroup.Location = New System.Drawing.Point(8, 40)
        Me.lvMemoGroup.Size = New System.Drawing.Size(192, 336)
        Me.lvMemoGroup.MultiSelect = False
        Me.lvMemoGroup.Name = "lvMemoGroup"
        Me.lvMemoGroup.TabIndex = 0
        Me.lvMemoGroup.FullRowSelect = True
        Me.lvMemoGroup.GridLines = True
        Me.lvMemoGroup.HideSelection = False
        Me.lvMemoGroup.View = System.Windows.Forms.View.Details
        Me.chMemoGroupName.Text = "메모 분류"
        Me.chMemoGroupName.Width = 170
        '
        'btnMemoGroupAdd
        '
        Me.btnMemoGroupAdd.Location = New System.Drawing.Point(208, 40)
        Me.btnMemoGroupAdd.Size = New System.Drawing.Size(104, 32)
        Me.btnMemoGroupAdd.Text = "추가"
        Me.btnMemoGroupAdd.Name = "btnMemoGroupAdd"
        Me.btnMemoGroupAdd.TabIndex = 1
        '
        'btnMemoGroupModify
        '
        Me.btnMemoGroupModify.Location = New System.Drawing.Point(208, 80)
        Me.btnMemoGroupModify.Size = New System.Drawing.Size(104, 32)
        Me.btnMemoGroupModify.Text = "수정"
        Me.btnMemoGroupModify.Name = "btnMemoGroupModify"
        Me.btnMemoGroupModify.TabIndex = 2
        '
        'btnMemoGroupRemove
        '
        Me.btnMemoGroupRemove.Location = New System.Drawing.Point(208, 120)
        Me.btnMemoGroupRemove.Size = New System.Drawing.Size(104, 32)
        Me.btnMemoGroupRemove.Text = "삭제"
        Me.btnMemoGroupRemove.Name = "btnMemoGroupRemove"
        Me.btnMemoGroupRemove.TabIndex = 3
        '
        'btnMemoGroupUp
        '
        Me.btnMemoGroupUp.Location = New System.Drawing.Point(208, 176)
        Me.btnMemoGroupUp.Size = New System.Drawing.Size(104, 32)
        Me.btnMemoGroupUp.Text = "위로"
        Me.btnMemoGroupUp.Name = "btnMemoGroupUp"
        Me.btnMemoGroupUp.TabIndex = 4
        '
        'btnMemoGroupDown
        '
        Me.btnMemoGroupDown.Location = New System.Drawing.Point(208, 216)
        Me.btnMemoGroupDown.Size = New System.Drawing.Size(104, 32)
        Me.btnMemoGroupDown.Text = "아래로"
        Me.btnMemoGroupDown.Name = "btnMemoGroupDown"
        Me.btnMemoGroupDown.TabIndex = 5
        '
        'frmPrivateMemoGroupList
        '
        Me.ClientSize = New System.Drawing.Size(336, 440)
        Me.Name = "frmPrivateMemoGroupList"
        Me.Text = "메모 분류 관리"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lvMemoGroup As RiverControl.RiverLsitView
    Friend WithEvents chMemoGroupName As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMemoGroupAdd As RiverControl.RiverButton
    Friend WithEvents btnMemoGroupModify As RiverControl.RiverButton
    Friend WithEvents btnMemoGroupRemove As RiverControl.RiverButton
    Friend WithEvents btnMemoGroupUp As RiverControl.RiverButton
    Friend WithEvents btnMemoGroupDown As RiverControl.RiverButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbsenceCallList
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
        Me.btnMemberCall = New RiverControl.RiverButton()
        Me.btnMemberInfoPopup = New RiverControl.RiverButton()
        Me.btnCallModify = New RiverControl.RiverButton()
        Me.lvSmsCallList = New RiverControl.RiverLsitView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberNameCall = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNickNameCall = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberGroupCall = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(720, 416)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(608, 416)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.btnCallModify)
        Me.pnlMain.Controls.Add(Me.lvSmsCallList)
        Me.pnlMain.Controls.Add(Me.btnMemberInfoPopup)
        Me.pnlMain.Controls.Add(Me.btnMemberCall)
        Me.pnlMain.Size = New System.Drawing.Size(816, 400)
        '
        'btnMemberCall
        '
        Me.btnMemberCall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCall.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCall.Location = New System.Drawing.Point(200, 368)
        Me.btnMemberCall.Name = "btnMemberCall"
        Me.btnMemberCall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Mode_01
        Me.btnMemberCall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCall.SetImageXGap = 0
        Me.btnMemberCall.SetImageYGap = 0
        Me.btnMemberCall.SetLeftRounding = True
        Me.btnMemberCall.SetOnOff = True
        Me.btnMemberCall.SetRightRounding = True
        Me.btnMemberCall.SetSubTextMode = False
        Me.btnMemberCall.SetXGap = 0
        Me.btnMemberCall.SetYGap = 0
        Me.btnMemberCall.Size = New System.Drawing.Size(88, 24)
        Me.btnMemberCall.TabIndex = 4
        Me.btnMemberCall.Text = "전화걸기"
        Me.btnMemberCall.UseVisualStyleBackColor = False
        '
        'btnMemberInfoPopup
        '
        Me.btnMemberInfoPopup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberInfoPopup.ForeColor = System.Drawing.Color.Black
        Me.btnMemberInfoPopup.Location = New System.Drawing.Point(8, 368)
        Me.btnMemberInfoPopup.Name = "btnMemberInfoPopup"
        Me.btnMemberInfoPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Mode_01
        Me.btnMemberInfoPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberInfoPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberInfoPopup.SetImageXGap = 0
        Me.btnMemberInfoPopup.SetImageYGap = 0
        Me.btnMemberInfoPopup.SetLeftRounding = True
        Me.btnMemberInfoPopup.SetOnOff = True
        Me.btnMemberInfoPopup.SetRightRounding = True
        Me.btnMemberInfoPopup.SetSubTextMode = False
        Me.btnMemberInfoPopup.SetXGap = 0
        Me.btnMemberInfoPopup.SetYGap = 0
        Me.btnMemberInfoPopup.Size = New System.Drawing.Size(88, 24)
        Me.btnMemberInfoPopup.TabIndex = 2
        Me.btnMemberInfoPopup.Text = "회원정보"
        Me.btnMemberInfoPopup.UseVisualStyleBackColor = False
        '
        'btnCallModify
        '
        Me.btnCallModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCallModify.ForeColor = System.Drawing.Color.Black
        Me.btnCallModify.Location = New System.Drawing.Point(104, 368)
        Me.btnCallModify.Name = "btnCallModify"
        Me.btnCallModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Mode_01
        Me.btnCallModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCallModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCallModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCallModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCallModify.SetImageXGap = 0
        Me.btnCallModify.SetImageYGap = 0
        Me.btnCallModify.SetLeftRounding = True
        Me.btnCallModify.SetOnOff = True
        Me.btnCallModify.SetRightRounding = True
        Me.btnCallModify.SetSubTextMode = False
        Me.btnCallModify.SetXGap = 0
        Me.btnCallModify.SetYGap = 0
        Me.btnCallModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCallModify.TabIndex = 3
        Me.btnCallModify.Text = "수정"
        Me.btnCallModify.UseVisualStyleBackColor = False
        '
        'lvSmsCallList
        '
        Me.lvSmsCallList.AllowColumnReorder = True
        Me.lvSmsCallList.AutoNoResult = True
        Me.lvSmsCallList.AutoSort = False
        Me.lvSmsCallList.AutoSortEndUpdate = False
        Me.lvSmsCallList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader21, Me.ColumnHeader25, Me.ColumnHeader32, Me.chMemberNameCall, Me.chNickNameCall, Me.chMemberGroupCall})
        Me.lvSmsCallList.fnSetColumnSizeSaveTF = False
        Me.lvSmsCallList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSmsCallList.FullRowSelect = True
        Me.lvSmsCallList.GridLines = True
        Me.lvSmsCallList.HideSelection = False
        Me.lvSmsCallList.Location = New System.Drawing.Point(8, 40)
        Me.lvSmsCallList.MultiSelect = False
        Me.lvSmsCallList.Name = "lvSmsCallList"
        Me.lvSmsCallList.Size = New System.Drawing.Size(800, 320)
        Me.lvSmsCallList.TabIndex = 1
        Me.lvSmsCallList.UseCompatibleStateImageBehavior = False
        Me.lvSmsCallList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "전화번호"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "통화일자"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 100
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "시간"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "발신번호"
        Me.ColumnHeader32.Width = 100
        '
        'chMemberNameCall
        '
        Me.chMemberNameCall.Text = "이름"
        Me.chMemberNameCall.Width = 100
        '
        'chNickNameCall
        '
        Me.chNickNameCall.Text = "별명"
        Me.chNickNameCall.Width = 100
        '
        'chMemberGroupCall
        '
        Me.chMemberGroupCall.Text = "그룹"
        Me.chMemberGroupCall.Width = 100
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(448, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "부재중 통화 내역 확인"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAbsenceCallList
        '
        Me.ClientSize = New System.Drawing.Size(832, 456)
        Me.Name = "frmAbsenceCallList"
        Me.Text = "부재중 통화 내역 확인"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnMemberCall As RiverControl.RiverButton
    Friend WithEvents btnCallModify As RiverControl.RiverButton
    Friend WithEvents btnMemberInfoPopup As RiverControl.RiverButton
    Friend WithEvents lvSmsCallList As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNameCall As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickNameCall As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupCall As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class

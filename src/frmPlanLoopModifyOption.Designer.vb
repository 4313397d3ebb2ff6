<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanLoopModifyOption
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnSelectAll = New RiverControl.RiverButton()
        Me.btnSelectAfter = New RiverControl.RiverButton()
        Me.btnSelectThis = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(560, 264)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(448, 264)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnSelectAll)
        Me.pnlMain.Controls.Add(Me.btnSelectAfter)
        Me.pnlMain.Controls.Add(Me.btnSelectThis)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(656, 248)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(288, 23)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "변경 옵션"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.White
        Me.btnSelectAll.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSelectAll.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnSelectAll.Location = New System.Drawing.Point(424, 88)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetFocusMark = True
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = True
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(160, 88)
        Me.btnSelectAll.TabIndex = 11
        Me.btnSelectAll.Text = "모든 일정"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnSelectAfter
        '
        Me.btnSelectAfter.BackColor = System.Drawing.Color.White
        Me.btnSelectAfter.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSelectAfter.ForeColor = System.Drawing.Color.Orange
        Me.btnSelectAfter.Location = New System.Drawing.Point(248, 88)
        Me.btnSelectAfter.Name = "btnSelectAfter"
        Me.btnSelectAfter.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River
        Me.btnSelectAfter.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAfter.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAfter.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAfter.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAfter.SetFocusMark = True
        Me.btnSelectAfter.SetImageXGap = 0
        Me.btnSelectAfter.SetImageYGap = 0
        Me.btnSelectAfter.SetLeftRounding = True
        Me.btnSelectAfter.SetOnOff = True
        Me.btnSelectAfter.SetRightRounding = True
        Me.btnSelectAfter.SetSubTextMode = False
        Me.btnSelectAfter.SetXGap = 0
        Me.btnSelectAfter.SetYGap = 0
        Me.btnSelectAfter.Size = New System.Drawing.Size(160, 88)
        Me.btnSelectAfter.TabIndex = 10
        Me.btnSelectAfter.Text = "향후 일정"
        Me.btnSelectAfter.UseVisualStyleBackColor = False
        '
        'btnSelectThis
        '
        Me.btnSelectThis.BackColor = System.Drawing.Color.White
        Me.btnSelectThis.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSelectThis.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.btnSelectThis.Location = New System.Drawing.Point(72, 88)
        Me.btnSelectThis.Name = "btnSelectThis"
        Me.btnSelectThis.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.River
        Me.btnSelectThis.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectThis.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectThis.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectThis.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectThis.SetFocusMark = True
        Me.btnSelectThis.SetImageXGap = 0
        Me.btnSelectThis.SetImageYGap = 0
        Me.btnSelectThis.SetLeftRounding = True
        Me.btnSelectThis.SetOnOff = True
        Me.btnSelectThis.SetRightRounding = True
        Me.btnSelectThis.SetSubTextMode = False
        Me.btnSelectThis.SetXGap = 0
        Me.btnSelectThis.SetYGap = 0
        Me.btnSelectThis.Size = New System.Drawing.Size(160, 88)
        Me.btnSelectThis.TabIndex = 9
        Me.btnSelectThis.Text = "이 일정만"
        Me.btnSelectThis.UseVisualStyleBackColor = False
        '
        'frmPlanLoopModifyOption
        '
        Me.ClientSize = New System.Drawing.Size(672, 304)
        Me.Name = "frmPlanLoopModifyOption"
        Me.Text = "변경 옵션"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents btnSelectAll As RiverControl.RiverButton
    Friend WithEvents btnSelectAfter As RiverControl.RiverButton
    Friend WithEvents btnSelectThis As RiverControl.RiverButton
End Class

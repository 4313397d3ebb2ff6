<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberReserveStatusModify
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnStatusFix = New RiverControl.RiverButton()
        Me.btnStatusCencel = New RiverControl.RiverButton()
        Me.btnStatusNoShow = New RiverControl.RiverButton()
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
        Me.pnlMain.Controls.Add(Me.btnStatusNoShow)
        Me.pnlMain.Controls.Add(Me.btnStatusCencel)
        Me.pnlMain.Controls.Add(Me.btnStatusFix)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(656, 248)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(504, 23)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "예약 상태 변경"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStatusFix
        '
        Me.btnStatusFix.BackColor = System.Drawing.Color.White
        Me.btnStatusFix.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStatusFix.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.btnStatusFix.Location = New System.Drawing.Point(72, 88)
        Me.btnStatusFix.Name = "btnStatusFix"
        Me.btnStatusFix.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorOnOff
        Me.btnStatusFix.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStatusFix.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStatusFix.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStatusFix.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStatusFix.SetFocusMark = True
        Me.btnStatusFix.SetImageXGap = 0
        Me.btnStatusFix.SetImageYGap = 0
        Me.btnStatusFix.SetLeftRounding = True
        Me.btnStatusFix.SetOnOff = True
        Me.btnStatusFix.SetRightRounding = True
        Me.btnStatusFix.SetSubTextMode = False
        Me.btnStatusFix.SetXGap = 0
        Me.btnStatusFix.SetYGap = 0
        Me.btnStatusFix.Size = New System.Drawing.Size(160, 88)
        Me.btnStatusFix.TabIndex = 6
        Me.btnStatusFix.Text = "확정"
        Me.btnStatusFix.UseVisualStyleBackColor = False
        '
        'btnStatusCencel
        '
        Me.btnStatusCencel.BackColor = System.Drawing.Color.White
        Me.btnStatusCencel.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStatusCencel.ForeColor = System.Drawing.Color.Orange
        Me.btnStatusCencel.Location = New System.Drawing.Point(248, 88)
        Me.btnStatusCencel.Name = "btnStatusCencel"
        Me.btnStatusCencel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorOnOff
        Me.btnStatusCencel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStatusCencel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStatusCencel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStatusCencel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStatusCencel.SetFocusMark = True
        Me.btnStatusCencel.SetImageXGap = 0
        Me.btnStatusCencel.SetImageYGap = 0
        Me.btnStatusCencel.SetLeftRounding = True
        Me.btnStatusCencel.SetOnOff = True
        Me.btnStatusCencel.SetRightRounding = True
        Me.btnStatusCencel.SetSubTextMode = False
        Me.btnStatusCencel.SetXGap = 0
        Me.btnStatusCencel.SetYGap = 0
        Me.btnStatusCencel.Size = New System.Drawing.Size(160, 88)
        Me.btnStatusCencel.TabIndex = 7
        Me.btnStatusCencel.Text = "취소"
        Me.btnStatusCencel.UseVisualStyleBackColor = False
        '
        'btnStatusNoShow
        '
        Me.btnStatusNoShow.BackColor = System.Drawing.Color.White
        Me.btnStatusNoShow.Font = New System.Drawing.Font("맑은 고딕", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStatusNoShow.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnStatusNoShow.Location = New System.Drawing.Point(424, 88)
        Me.btnStatusNoShow.Name = "btnStatusNoShow"
        Me.btnStatusNoShow.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.ColorOnOff
        Me.btnStatusNoShow.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStatusNoShow.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStatusNoShow.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStatusNoShow.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStatusNoShow.SetFocusMark = True
        Me.btnStatusNoShow.SetImageXGap = 0
        Me.btnStatusNoShow.SetImageYGap = 0
        Me.btnStatusNoShow.SetLeftRounding = True
        Me.btnStatusNoShow.SetOnOff = True
        Me.btnStatusNoShow.SetRightRounding = True
        Me.btnStatusNoShow.SetSubTextMode = True
        Me.btnStatusNoShow.SetXGap = 0
        Me.btnStatusNoShow.SetYGap = 0
        Me.btnStatusNoShow.Size = New System.Drawing.Size(160, 88)
        Me.btnStatusNoShow.TabIndex = 8
        Me.btnStatusNoShow.Text = "부도"
        Me.btnStatusNoShow.UseVisualStyleBackColor = False
        '
        'frmMemberReserveStatusModify
        '
        Me.ClientSize = New System.Drawing.Size(672, 304)
        Me.Name = "frmMemberReserveStatusModify"
        Me.Text = "예약 상태 변경"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents btnStatusNoShow As RiverControl.RiverButton
    Friend WithEvents btnStatusCencel As RiverControl.RiverButton
    Friend WithEvents btnStatusFix As RiverControl.RiverButton
End Class

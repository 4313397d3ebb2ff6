<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmStaffPrint
    Inherits RenriLia.frm00ShowDialog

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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnPrintType1 = New RiverControl.RiverButton()
        Me.btnPrintType2 = New RiverControl.RiverButton()
        Me.btnPrintType3 = New RiverControl.RiverButton()
        Me.btnPrintType4 = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(304, 400)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(192, 400)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnPrintType4)
        Me.pnlMain.Controls.Add(Me.btnPrintType3)
        Me.pnlMain.Controls.Add(Me.btnPrintType2)
        Me.pnlMain.Controls.Add(Me.btnPrintType1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(400, 384)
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
        Me.Label14.Size = New System.Drawing.Size(384, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출력할 문서를 선택하세요."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrintType1
        '
        Me.btnPrintType1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrintType1.ForeColor = System.Drawing.Color.Black
        Me.btnPrintType1.Location = New System.Drawing.Point(64, 48)
        Me.btnPrintType1.Name = "btnPrintType1"
        Me.btnPrintType1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnPrintType1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintType1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintType1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintType1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintType1.SetImageXGap = 0
        Me.btnPrintType1.SetImageYGap = 0
        Me.btnPrintType1.SetLeftRounding = True
        Me.btnPrintType1.SetOnOff = True
        Me.btnPrintType1.SetRightRounding = True
        Me.btnPrintType1.SetSubTextMode = False
        Me.btnPrintType1.SetXGap = 0
        Me.btnPrintType1.SetYGap = 0
        Me.btnPrintType1.Size = New System.Drawing.Size(272, 48)
        Me.btnPrintType1.TabIndex = 1
        Me.btnPrintType1.TabStop = False
        Me.btnPrintType1.Text = "직원 목록"
        Me.btnPrintType1.UseVisualStyleBackColor = False
        '
        'btnPrintType2
        '
        Me.btnPrintType2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrintType2.ForeColor = System.Drawing.Color.Black
        Me.btnPrintType2.Location = New System.Drawing.Point(64, 112)
        Me.btnPrintType2.Name = "btnPrintType2"
        Me.btnPrintType2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnPrintType2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintType2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintType2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintType2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintType2.SetImageXGap = 0
        Me.btnPrintType2.SetImageYGap = 0
        Me.btnPrintType2.SetLeftRounding = True
        Me.btnPrintType2.SetOnOff = True
        Me.btnPrintType2.SetRightRounding = True
        Me.btnPrintType2.SetSubTextMode = False
        Me.btnPrintType2.SetXGap = 0
        Me.btnPrintType2.SetYGap = 0
        Me.btnPrintType2.Size = New System.Drawing.Size(272, 48)
        Me.btnPrintType2.TabIndex = 2
        Me.btnPrintType2.TabStop = False
        Me.btnPrintType2.Text = "재직증명서"
        Me.btnPrintType2.UseVisualStyleBackColor = False
        '
        'btnPrintType3
        '
        Me.btnPrintType3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrintType3.ForeColor = System.Drawing.Color.Black
        Me.btnPrintType3.Location = New System.Drawing.Point(64, 176)
        Me.btnPrintType3.Name = "btnPrintType3"
        Me.btnPrintType3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnPrintType3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintType3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintType3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintType3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintType3.SetImageXGap = 0
        Me.btnPrintType3.SetImageYGap = 0
        Me.btnPrintType3.SetLeftRounding = True
        Me.btnPrintType3.SetOnOff = True
        Me.btnPrintType3.SetRightRounding = True
        Me.btnPrintType3.SetSubTextMode = False
        Me.btnPrintType3.SetXGap = 0
        Me.btnPrintType3.SetYGap = 0
        Me.btnPrintType3.Size = New System.Drawing.Size(272, 48)
        Me.btnPrintType3.TabIndex = 3
        Me.btnPrintType3.TabStop = False
        Me.btnPrintType3.Text = "개인정보이용동의서"
        Me.btnPrintType3.UseVisualStyleBackColor = False
        '
        'btnPrintType4
        '
        Me.btnPrintType4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrintType4.ForeColor = System.Drawing.Color.Black
        Me.btnPrintType4.Location = New System.Drawing.Point(64, 240)
        Me.btnPrintType4.Name = "btnPrintType4"
        Me.btnPrintType4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnPrintType4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintType4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintType4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintType4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintType4.SetImageXGap = 0
        Me.btnPrintType4.SetImageYGap = 0
        Me.btnPrintType4.SetLeftRounding = True
        Me.btnPrintType4.SetOnOff = True
        Me.btnPrintType4.SetRightRounding = True
        Me.btnPrintType4.SetSubTextMode = False
        Me.btnPrintType4.SetXGap = 0
        Me.btnPrintType4.SetYGap = 0
        Me.btnPrintType4.Size = New System.Drawing.Size(272, 48)
        Me.btnPrintType4.TabIndex = 4
        Me.btnPrintType4.TabStop = False
        Me.btnPrintType4.Text = "비밀유지서약서"
        Me.btnPrintType4.UseVisualStyleBackColor = False
        Me.btnPrintType4.Visible = False
        '
        'frmStaffPrint
        '
        Me.ClientSize = New System.Drawing.Size(416, 440)
        Me.Name = "frmStaffPrint"
        Me.Text = "출력"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents btnPrintType1 As RiverControl.RiverButton
    Friend WithEvents btnPrintType2 As RiverControl.RiverButton
    Friend WithEvents btnPrintType3 As RiverControl.RiverButton
    Friend WithEvents btnPrintType4 As RiverControl.RiverButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCounselQues
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCounselQues))
        Me.txtNo = New System.Windows.Forms.Label()
        Me.txtQuesTitle = New System.Windows.Forms.Label()
        Me.cboAnswerText = New RiverControl.RiverCombo()
        Me.txtAnswerText = New RiverControl.RiverTextBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.SuspendLayout()
        '
        'txtNo
        '
        Me.txtNo.BackColor = System.Drawing.Color.Transparent
        Me.txtNo.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtNo.ForeColor = System.Drawing.Color.Black
        Me.txtNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNo.Location = New System.Drawing.Point(8, 8)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(32, 24)
        Me.txtNo.TabIndex = 3
        Me.txtNo.Text = "1."
        '
        'txtQuesTitle
        '
        Me.txtQuesTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuesTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtQuesTitle.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtQuesTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtQuesTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtQuesTitle.Location = New System.Drawing.Point(40, 6)
        Me.txtQuesTitle.Name = "txtQuesTitle"
        Me.txtQuesTitle.Size = New System.Drawing.Size(256, 32)
        Me.txtQuesTitle.TabIndex = 4
        Me.txtQuesTitle.Text = "[상담항목]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "두줄"
        Me.txtQuesTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAnswerText
        '
        Me.cboAnswerText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAnswerText.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAnswerText.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnswerText.fnSetDefaultTextColor = True
        Me.cboAnswerText.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAnswerText.ItemHeight = 19
        Me.cboAnswerText.Location = New System.Drawing.Point(120, 40)
        Me.cboAnswerText.Name = "cboAnswerText"
        Me.cboAnswerText.Size = New System.Drawing.Size(176, 25)
        Me.cboAnswerText.TabIndex = 10
        '
        'txtAnswerText
        '
        Me.txtAnswerText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnswerText.BackColor = System.Drawing.Color.White
        Me.txtAnswerText.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAnswerText.ForeColor = System.Drawing.Color.Black
        Me.txtAnswerText.Location = New System.Drawing.Point(120, 40)
        Me.txtAnswerText.MaxLength = 40
        Me.txtAnswerText.Name = "txtAnswerText"
        Me.txtAnswerText.SetBackColorChange = True
        Me.txtAnswerText.SetEnterToTabTF = False
        Me.txtAnswerText.SetForeColor = System.Drawing.Color.Black
        Me.txtAnswerText.SetInputAutoComma = False
        Me.txtAnswerText.SetInputDecimalPoint = False
        Me.txtAnswerText.SetInputMinus = False
        Me.txtAnswerText.SetInputNumber = False
        Me.txtAnswerText.SetInputPlus = False
        Me.txtAnswerText.Size = New System.Drawing.Size(176, 25)
        Me.txtAnswerText.TabIndex = 24
        Me.txtAnswerText.TextDefault = ""
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RcDottedLine1.Location = New System.Drawing.Point(0, 71)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(304, 9)
        Me.RcDottedLine1.TabIndex = 25
        Me.RcDottedLine1.TabStop = False
        '
        'ucCounselQues
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RcDottedLine1)
        Me.Controls.Add(Me.txtNo)
        Me.Controls.Add(Me.txtQuesTitle)
        Me.Controls.Add(Me.txtAnswerText)
        Me.Controls.Add(Me.cboAnswerText)
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Name = "ucCounselQues"
        Me.Size = New System.Drawing.Size(304, 80)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtNo As Label
    Friend WithEvents txtQuesTitle As Label
    Friend WithEvents cboAnswerText As RiverControl.RiverCombo
    Friend WithEvents txtAnswerText As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class

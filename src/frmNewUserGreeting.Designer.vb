<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewUserGreeting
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewUserGreeting))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblHelpMsg = New System.Windows.Forms.Label()
        Me.btnStep2 = New RiverControl.RiverButton()
        Me.btnStep5 = New RiverControl.RiverButton()
        Me.btnStep3 = New RiverControl.RiverButton()
        Me.btnStep4 = New RiverControl.RiverButton()
        Me.chkNewUserGreetingTF = New RiverControl.rcCheckBox()
        Me.btnStep1 = New RiverControl.RiverButton()
        Me.lblStepMsg = New RiverControl.rcCommentLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(720, 536)
        Me.btnCancel.Size = New System.Drawing.Size(184, 40)
        Me.btnCancel.Text = "설정 완료"
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(704, 600)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblHelpMsg)
        Me.pnlMain.Controls.Add(Me.lblStepMsg)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.btnStep1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkNewUserGreetingTF)
        Me.pnlMain.Controls.Add(Me.btnStep4)
        Me.pnlMain.Controls.Add(Me.btnStep3)
        Me.pnlMain.Controls.Add(Me.btnStep5)
        Me.pnlMain.Controls.Add(Me.btnStep2)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.fnSetOutLineColor = System.Drawing.Color.Black
        Me.pnlMain.Location = New System.Drawing.Point(4, 4)
        Me.pnlMain.Size = New System.Drawing.Size(912, 584)
        '
        'Label1
        '
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(296, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 178)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = " "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(102, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(708, 40)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "비타민CRM을 선택해 주셔서 대단히 감사합니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelpMsg
        '
        Me.lblHelpMsg.BackColor = System.Drawing.Color.White
        Me.lblHelpMsg.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblHelpMsg.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblHelpMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHelpMsg.Location = New System.Drawing.Point(61, 272)
        Me.lblHelpMsg.Name = "lblHelpMsg"
        Me.lblHelpMsg.Size = New System.Drawing.Size(790, 56)
        Me.lblHelpMsg.TabIndex = 5
        Me.lblHelpMsg.Text = "비타민CRM의 편리한 사용을 위해 처음 접속시 아래의 안내에 따라 설정을 완료하여 주세요."
        Me.lblHelpMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnStep2
        '
        Me.btnStep2.BackColor = System.Drawing.Color.White
        Me.btnStep2.Enabled = False
        Me.btnStep2.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStep2.Location = New System.Drawing.Point(212, 352)
        Me.btnStep2.Name = "btnStep2"
        Me.btnStep2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle
        Me.btnStep2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStep2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStep2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStep2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStep2.SetFocusMark = True
        Me.btnStep2.SetImageXGap = 0
        Me.btnStep2.SetImageYGap = 0
        Me.btnStep2.SetLeftRounding = True
        Me.btnStep2.SetOnOff = True
        Me.btnStep2.SetRightRounding = True
        Me.btnStep2.SetSubTextMode = True
        Me.btnStep2.SetXGap = 0
        Me.btnStep2.SetYGap = 0
        Me.btnStep2.Size = New System.Drawing.Size(140, 80)
        Me.btnStep2.TabIndex = 0
        Me.btnStep2.Text = "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "사업자 정보"
        Me.btnStep2.UseVisualStyleBackColor = False
        '
        'btnStep5
        '
        Me.btnStep5.BackColor = System.Drawing.Color.White
        Me.btnStep5.Enabled = False
        Me.btnStep5.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStep5.Location = New System.Drawing.Point(734, 352)
        Me.btnStep5.Name = "btnStep5"
        Me.btnStep5.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle
        Me.btnStep5.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStep5.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStep5.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStep5.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStep5.SetFocusMark = True
        Me.btnStep5.SetImageXGap = 0
        Me.btnStep5.SetImageYGap = 0
        Me.btnStep5.SetLeftRounding = True
        Me.btnStep5.SetOnOff = True
        Me.btnStep5.SetRightRounding = True
        Me.btnStep5.SetSubTextMode = True
        Me.btnStep5.SetXGap = 0
        Me.btnStep5.SetYGap = 0
        Me.btnStep5.Size = New System.Drawing.Size(140, 80)
        Me.btnStep5.TabIndex = 1
        Me.btnStep5.Text = "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "기초 자료 설정"
        Me.btnStep5.UseVisualStyleBackColor = False
        '
        'btnStep3
        '
        Me.btnStep3.BackColor = System.Drawing.Color.White
        Me.btnStep3.Enabled = False
        Me.btnStep3.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStep3.Location = New System.Drawing.Point(386, 352)
        Me.btnStep3.Name = "btnStep3"
        Me.btnStep3.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle
        Me.btnStep3.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStep3.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStep3.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStep3.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStep3.SetFocusMark = True
        Me.btnStep3.SetImageXGap = 0
        Me.btnStep3.SetImageYGap = 0
        Me.btnStep3.SetLeftRounding = True
        Me.btnStep3.SetOnOff = True
        Me.btnStep3.SetRightRounding = True
        Me.btnStep3.SetSubTextMode = True
        Me.btnStep3.SetXGap = 0
        Me.btnStep3.SetYGap = 0
        Me.btnStep3.Size = New System.Drawing.Size(140, 80)
        Me.btnStep3.TabIndex = 2
        Me.btnStep3.Text = "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "시스템 설정"
        Me.btnStep3.UseVisualStyleBackColor = False
        '
        'btnStep4
        '
        Me.btnStep4.BackColor = System.Drawing.Color.White
        Me.btnStep4.Enabled = False
        Me.btnStep4.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStep4.Location = New System.Drawing.Point(560, 352)
        Me.btnStep4.Name = "btnStep4"
        Me.btnStep4.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle
        Me.btnStep4.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStep4.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStep4.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStep4.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStep4.SetFocusMark = True
        Me.btnStep4.SetImageXGap = 0
        Me.btnStep4.SetImageYGap = 0
        Me.btnStep4.SetLeftRounding = True
        Me.btnStep4.SetOnOff = True
        Me.btnStep4.SetRightRounding = True
        Me.btnStep4.SetSubTextMode = True
        Me.btnStep4.SetXGap = 0
        Me.btnStep4.SetYGap = 0
        Me.btnStep4.Size = New System.Drawing.Size(140, 80)
        Me.btnStep4.TabIndex = 3
        Me.btnStep4.Text = "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "메시지 설정"
        Me.btnStep4.UseVisualStyleBackColor = False
        '
        'chkNewUserGreetingTF
        '
        Me.chkNewUserGreetingTF.BackColor = System.Drawing.Color.Transparent
        Me.chkNewUserGreetingTF.Checked = False
        Me.chkNewUserGreetingTF.Enabled = False
        Me.chkNewUserGreetingTF.EventEnabled = True
        Me.chkNewUserGreetingTF.fnGetText = "다시 열지 않음"
        Me.chkNewUserGreetingTF.Location = New System.Drawing.Point(16, 544)
        Me.chkNewUserGreetingTF.Name = "chkNewUserGreetingTF"
        Me.chkNewUserGreetingTF.Size = New System.Drawing.Size(208, 23)
        Me.chkNewUserGreetingTF.TabIndex = 5
        '
        'btnStep1
        '
        Me.btnStep1.BackColor = System.Drawing.Color.White
        Me.btnStep1.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnStep1.Location = New System.Drawing.Point(38, 352)
        Me.btnStep1.Name = "btnStep1"
        Me.btnStep1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.GrayStyle
        Me.btnStep1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnStep1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnStep1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnStep1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnStep1.SetFocusMark = True
        Me.btnStep1.SetImageXGap = 0
        Me.btnStep1.SetImageYGap = 0
        Me.btnStep1.SetLeftRounding = True
        Me.btnStep1.SetOnOff = True
        Me.btnStep1.SetRightRounding = True
        Me.btnStep1.SetSubTextMode = True
        Me.btnStep1.SetXGap = 0
        Me.btnStep1.SetYGap = 0
        Me.btnStep1.Size = New System.Drawing.Size(140, 80)
        Me.btnStep1.TabIndex = 6
        Me.btnStep1.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "매장 정보"
        Me.btnStep1.UseVisualStyleBackColor = False
        '
        'lblStepMsg
        '
        Me.lblStepMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblStepMsg.fnSetText = "우리 매장의 정보를 입력하여 주세요."
        Me.lblStepMsg.Location = New System.Drawing.Point(96, 464)
        Me.lblStepMsg.Name = "lblStepMsg"
        Me.lblStepMsg.Size = New System.Drawing.Size(720, 24)
        Me.lblStepMsg.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(183, 372)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 40)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "▶"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(357, 372)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 40)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "▶"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(531, 372)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 40)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "▶"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(705, 372)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 40)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "▶"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmNewUserGreeting
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(920, 592)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmNewUserGreeting"
        Me.Padding = New System.Windows.Forms.Padding(4)
        Me.Text = "비타민CRM 처음 시작하기"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lblHelpMsg As Label
    Friend WithEvents btnStep4 As RiverControl.RiverButton
    Friend WithEvents btnStep3 As RiverControl.RiverButton
    Friend WithEvents btnStep5 As RiverControl.RiverButton
    Friend WithEvents btnStep2 As RiverControl.RiverButton
    Friend WithEvents chkNewUserGreetingTF As RiverControl.rcCheckBox
    Friend WithEvents btnStep1 As RiverControl.RiverButton
    Friend WithEvents lblStepMsg As RiverControl.rcCommentLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBlackAdd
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
        Me.txtRegReason = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBlackNumber = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 336)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 336)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtRegReason)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtBlackNumber)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 320)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "블랙리스트 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegReason
        '
        Me.txtRegReason.AcceptsReturn = True
        Me.txtRegReason.BackColor = System.Drawing.Color.White
        Me.txtRegReason.ForeColor = System.Drawing.Color.Black
        Me.txtRegReason.Location = New System.Drawing.Point(120, 160)
        Me.txtRegReason.MaxLength = 100
        Me.txtRegReason.Multiline = True
        Me.txtRegReason.Name = "txtRegReason"
        Me.txtRegReason.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRegReason.SetBackColor = System.Drawing.Color.White
        Me.txtRegReason.SetBackColorChange = True
        Me.txtRegReason.SetEnterToTabTF = False
        Me.txtRegReason.SetForeColor = System.Drawing.Color.Black
        Me.txtRegReason.SetInputAutoComma = False
        Me.txtRegReason.SetInputDecimalPoint = False
        Me.txtRegReason.SetInputMinus = False
        Me.txtRegReason.SetInputNumber = False
        Me.txtRegReason.SetInputPlus = False
        Me.txtRegReason.Size = New System.Drawing.Size(448, 152)
        Me.txtRegReason.TabIndex = 14
        Me.txtRegReason.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "등록사유"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBlackNumber
        '
        Me.txtBlackNumber.BackColor = System.Drawing.Color.White
        Me.txtBlackNumber.ForeColor = System.Drawing.Color.Black
        Me.txtBlackNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBlackNumber.Location = New System.Drawing.Point(120, 128)
        Me.txtBlackNumber.MaxLength = 20
        Me.txtBlackNumber.Name = "txtBlackNumber"
        Me.txtBlackNumber.SetBackColor = System.Drawing.Color.White
        Me.txtBlackNumber.SetBackColorChange = True
        Me.txtBlackNumber.SetEnterToTabTF = False
        Me.txtBlackNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtBlackNumber.SetInputAutoComma = False
        Me.txtBlackNumber.SetInputDecimalPoint = False
        Me.txtBlackNumber.SetInputMinus = False
        Me.txtBlackNumber.SetInputNumber = True
        Me.txtBlackNumber.SetInputPlus = False
        Me.txtBlackNumber.ShortcutsEnabled = False
        Me.txtBlackNumber.Size = New System.Drawing.Size(160, 25)
        Me.txtBlackNumber.TabIndex = 12
        Me.txtBlackNumber.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "등록번호"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 23)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "비타민CRM의 서비스 이용 제한을 위한 번호를 등록할 수 있습니다."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "블랙리스트로 등록하면 외부 예약 및 외부 상담 등록이 불가합니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(8, 64)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel4.TabIndex = 16
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "전화 수신시 블랙리스트로 등록된 번호로 표시됩니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 96)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(560, 24)
        Me.RcCommentLabel1.TabIndex = 17
        '
        'frmBlackAdd
        '
        Me.ClientSize = New System.Drawing.Size(592, 376)
        Me.Name = "frmBlackAdd"
        Me.Text = "블랙리스트 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtRegReason As RiverControl.RiverTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBlackNumber As RiverControl.RiverTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaroErpTranInputAll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaroErpTranInputAll))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkAmountTF = New RiverControl.rcCheckBox()
        Me.txtAmount = New RiverControl.RiverTextBox()
        Me.chkEtcMemoTF = New RiverControl.rcCheckBox()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.chkAmountOverwriteTF = New RiverControl.rcCheckBox()
        Me.chkEtcMemoOverWriteTF = New RiverControl.rcCheckBox()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(360, 200)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 200)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.chkEtcMemoOverWriteTF)
        Me.pnlMain.Controls.Add(Me.chkAmountOverwriteTF)
        Me.pnlMain.Controls.Add(Me.chkEtcMemoTF)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.chkAmountTF)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(456, 184)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(392, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "일괄 입력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAmountTF
        '
        Me.chkAmountTF.AutoSize = True
        Me.chkAmountTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAmountTF.Checked = False
        Me.chkAmountTF.EventEnabled = True
        Me.chkAmountTF.fnGetText = "금액"
        Me.chkAmountTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAmountTF.Location = New System.Drawing.Point(8, 40)
        Me.chkAmountTF.Name = "chkAmountTF"
        Me.chkAmountTF.Size = New System.Drawing.Size(120, 24)
        Me.chkAmountTF.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Enabled = False
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAmount.Location = New System.Drawing.Point(136, 40)
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.SetBackColor = System.Drawing.Color.White
        Me.txtAmount.SetBackColorChange = True
        Me.txtAmount.SetEnterToTabTF = False
        Me.txtAmount.SetForeColor = System.Drawing.Color.Black
        Me.txtAmount.SetInputAutoComma = True
        Me.txtAmount.SetInputDecimalPoint = False
        Me.txtAmount.SetInputMinus = False
        Me.txtAmount.SetInputNumber = True
        Me.txtAmount.SetInputPlus = False
        Me.txtAmount.Size = New System.Drawing.Size(144, 25)
        Me.txtAmount.TabIndex = 2
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmount.TextDefault = ""
        '
        'chkEtcMemoTF
        '
        Me.chkEtcMemoTF.AutoSize = True
        Me.chkEtcMemoTF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkEtcMemoTF.Checked = False
        Me.chkEtcMemoTF.EventEnabled = True
        Me.chkEtcMemoTF.fnGetText = "메모"
        Me.chkEtcMemoTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEtcMemoTF.Location = New System.Drawing.Point(8, 120)
        Me.chkEtcMemoTF.Name = "chkEtcMemoTF"
        Me.chkEtcMemoTF.Size = New System.Drawing.Size(120, 24)
        Me.chkEtcMemoTF.TabIndex = 9
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Enabled = False
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(136, 120)
        Me.txtEtcMemo.MaxLength = 20
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(312, 25)
        Me.txtEtcMemo.TabIndex = 10
        Me.txtEtcMemo.TextDefault = ""
        '
        'chkAmountOverwriteTF
        '
        Me.chkAmountOverwriteTF.AutoSize = True
        Me.chkAmountOverwriteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAmountOverwriteTF.Checked = False
        Me.chkAmountOverwriteTF.Enabled = False
        Me.chkAmountOverwriteTF.EventEnabled = True
        Me.chkAmountOverwriteTF.fnGetText = "입력된 금액 덮어쓰기"
        Me.chkAmountOverwriteTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkAmountOverwriteTF.Location = New System.Drawing.Point(136, 72)
        Me.chkAmountOverwriteTF.Name = "chkAmountOverwriteTF"
        Me.chkAmountOverwriteTF.Size = New System.Drawing.Size(192, 24)
        Me.chkAmountOverwriteTF.TabIndex = 3
        '
        'chkEtcMemoOverWriteTF
        '
        Me.chkEtcMemoOverWriteTF.AutoSize = True
        Me.chkEtcMemoOverWriteTF.BackColor = System.Drawing.Color.Transparent
        Me.chkEtcMemoOverWriteTF.Checked = False
        Me.chkEtcMemoOverWriteTF.Enabled = False
        Me.chkEtcMemoOverWriteTF.EventEnabled = True
        Me.chkEtcMemoOverWriteTF.fnGetText = "입력된 메모 덮어쓰기"
        Me.chkEtcMemoOverWriteTF.ForeColor = System.Drawing.Color.DimGray
        Me.chkEtcMemoOverWriteTF.Location = New System.Drawing.Point(136, 152)
        Me.chkEtcMemoOverWriteTF.Name = "chkEtcMemoOverWriteTF"
        Me.chkEtcMemoOverWriteTF.Size = New System.Drawing.Size(192, 24)
        Me.chkEtcMemoOverWriteTF.TabIndex = 11
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(440, 9)
        Me.RcDottedLine2.TabIndex = 8
        Me.RcDottedLine2.TabStop = False
        '
        'frmBaroErpTranInputAll
        '
        Me.ClientSize = New System.Drawing.Size(472, 240)
        Me.Name = "frmBaroErpTranInputAll"
        Me.Text = "일괄 입력"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents chkAmountTF As RiverControl.rcCheckBox
    Friend WithEvents txtAmount As RiverControl.RiverTextBox
    Friend WithEvents chkEtcMemoTF As RiverControl.rcCheckBox
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents chkEtcMemoOverWriteTF As RiverControl.rcCheckBox
    Friend WithEvents chkAmountOverwriteTF As RiverControl.rcCheckBox
End Class

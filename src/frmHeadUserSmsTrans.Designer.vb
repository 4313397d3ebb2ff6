<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeadUserSmsTrans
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRefundStatus = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSmsMoney = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRcvSmsMoney = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAll = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRcvMoney = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 280)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 280)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtRcvSmsMoney)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.btnAll)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtRcvMoney)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtRefundStatus)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtSmsMoney)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 264)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 24)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "충전 잔액의 전부 또는 일부를 다른 스토어로 이전합니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "잔액 이전"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundStatus
        '
        Me.txtRefundStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtRefundStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRefundStatus.Location = New System.Drawing.Point(120, 128)
        Me.txtRefundStatus.Name = "txtRefundStatus"
        Me.txtRefundStatus.Size = New System.Drawing.Size(448, 24)
        Me.txtRefundStatus.TabIndex = 130
        Me.txtRefundStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "상태"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoney
        '
        Me.txtSmsMoney.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSmsMoney.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsMoney.Location = New System.Drawing.Point(120, 96)
        Me.txtSmsMoney.Name = "txtSmsMoney"
        Me.txtSmsMoney.Size = New System.Drawing.Size(152, 24)
        Me.txtSmsMoney.TabIndex = 128
        Me.txtSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 127
        Me.Label31.Text = "현금성 잔액"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 20)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "1 현재 잔액"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvSmsMoney
        '
        Me.txtRcvSmsMoney.BackColor = System.Drawing.Color.Transparent
        Me.txtRcvSmsMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRcvSmsMoney.ForeColor = System.Drawing.Color.Black
        Me.txtRcvSmsMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRcvSmsMoney.Location = New System.Drawing.Point(120, 232)
        Me.txtRcvSmsMoney.Name = "txtRcvSmsMoney"
        Me.txtRcvSmsMoney.Size = New System.Drawing.Size(152, 24)
        Me.txtRcvSmsMoney.TabIndex = 136
        Me.txtRcvSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "이전 후 잔액"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAll
        '
        Me.btnAll.ForeColor = System.Drawing.Color.Black
        Me.btnAll.Location = New System.Drawing.Point(280, 200)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.SetButtonStyle = CType(6, Byte)
        Me.btnAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAll.SetFocusMark = True
        Me.btnAll.SetImageXGap = 0
        Me.btnAll.SetImageYGap = 0
        Me.btnAll.SetLeftRounding = True
        Me.btnAll.SetOnOff = True
        Me.btnAll.SetRightRounding = True
        Me.btnAll.SetSubTextMode = False
        Me.btnAll.SetXGap = 0
        Me.btnAll.SetYGap = 0
        Me.btnAll.Size = New System.Drawing.Size(104, 24)
        Me.btnAll.TabIndex = 134
        Me.btnAll.Text = "잔액 전부"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "이전할 잔액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvMoney
        '
        Me.txtRcvMoney.BackColor = System.Drawing.Color.White
        Me.txtRcvMoney.ForeColor = System.Drawing.Color.Black
        Me.txtRcvMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRcvMoney.Location = New System.Drawing.Point(120, 200)
        Me.txtRcvMoney.MaxLength = 40
        Me.txtRcvMoney.Name = "txtRcvMoney"
        Me.txtRcvMoney.SetBackColor = System.Drawing.Color.White
        Me.txtRcvMoney.SetBackColorChange = True
        Me.txtRcvMoney.SetEnterToTabTF = False
        Me.txtRcvMoney.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvMoney.SetInputAutoComma = False
        Me.txtRcvMoney.SetInputDecimalPoint = False
        Me.txtRcvMoney.SetInputMinus = False
        Me.txtRcvMoney.SetInputNumber = True
        Me.txtRcvMoney.SetInputPlus = False
        Me.txtRcvMoney.Size = New System.Drawing.Size(152, 25)
        Me.txtRcvMoney.TabIndex = 133
        Me.txtRcvMoney.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 20)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "2 이전 내역"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHeadUserSmsTrans
        '
        Me.ClientSize = New System.Drawing.Size(592, 320)
        Me.Name = "frmHeadUserSmsTrans"
        Me.Text = "잔액 이전"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtRefundStatus As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtSmsMoney As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtRcvSmsMoney As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents btnAll As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents txtRcvMoney As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
End Class

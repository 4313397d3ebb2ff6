<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaySmsTransReq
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
        Me.txtSmsMoney = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnUserConfirm = New RiverControl.RiverButton()
        Me.txtRcvUserId = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRcvUserMobile = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRcvMoney = New RiverControl.RiverTextBox()
        Me.btnAll = New RiverControl.RiverButton()
        Me.txtRefundStatus = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRcvSmsMoney = New System.Windows.Forms.Label()
        Me.txtRcvUserName = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 424)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 424)
        Me.btnOk.Text = "잔액 이전"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtRcvUserName)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtRcvSmsMoney)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtRefundStatus)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.btnAll)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtRcvMoney)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtRcvUserMobile)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnUserConfirm)
        Me.pnlMain.Controls.Add(Me.txtRcvUserId)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtSmsMoney)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 408)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 32)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "충전 잔액의 전부 또는 일부를 다른 비타민CRM의 계정으로 이전합니다. 상대방의 계정 정보를 알고 있어야 이전이 가능합니다."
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
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "잔액 이전"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMoney
        '
        Me.txtSmsMoney.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSmsMoney.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSmsMoney.Location = New System.Drawing.Point(120, 104)
        Me.txtSmsMoney.Name = "txtSmsMoney"
        Me.txtSmsMoney.Size = New System.Drawing.Size(152, 24)
        Me.txtSmsMoney.TabIndex = 102
        Me.txtSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 101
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
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 20)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "1 현재 잔액"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "2 대상 계정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUserConfirm
        '
        Me.btnUserConfirm.Enabled = False
        Me.btnUserConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnUserConfirm.Location = New System.Drawing.Point(280, 240)
        Me.btnUserConfirm.Name = "btnUserConfirm"
        Me.btnUserConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftGray
        Me.btnUserConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnUserConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnUserConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnUserConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnUserConfirm.SetImageXGap = 0
        Me.btnUserConfirm.SetImageYGap = 0
        Me.btnUserConfirm.SetLeftRounding = True
        Me.btnUserConfirm.SetOnOff = True
        Me.btnUserConfirm.SetRightRounding = True
        Me.btnUserConfirm.SetSubTextMode = False
        Me.btnUserConfirm.SetXGap = 0
        Me.btnUserConfirm.SetYGap = 0
        Me.btnUserConfirm.Size = New System.Drawing.Size(104, 24)
        Me.btnUserConfirm.TabIndex = 117
        Me.btnUserConfirm.Text = "계정 확인"
        Me.btnUserConfirm.UseVisualStyleBackColor = True
        '
        'txtRcvUserId
        '
        Me.txtRcvUserId.BackColor = System.Drawing.Color.White
        Me.txtRcvUserId.ForeColor = System.Drawing.Color.Black
        Me.txtRcvUserId.Location = New System.Drawing.Point(120, 208)
        Me.txtRcvUserId.MaxLength = 16
        Me.txtRcvUserId.Name = "txtRcvUserId"
        Me.txtRcvUserId.SetBackColor = System.Drawing.Color.White
        Me.txtRcvUserId.SetBackColorChange = True
        Me.txtRcvUserId.SetEnterToTabTF = False
        Me.txtRcvUserId.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvUserId.SetInputAutoComma = False
        Me.txtRcvUserId.SetInputDecimalPoint = False
        Me.txtRcvUserId.SetInputMinus = False
        Me.txtRcvUserId.SetInputNumber = False
        Me.txtRcvUserId.SetInputPlus = False
        Me.txtRcvUserId.Size = New System.Drawing.Size(152, 25)
        Me.txtRcvUserId.TabIndex = 116
        Me.txtRcvUserId.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 115
        Me.Label9.Text = "아이디"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvUserMobile
        '
        Me.txtRcvUserMobile.BackColor = System.Drawing.Color.White
        Me.txtRcvUserMobile.ForeColor = System.Drawing.Color.Black
        Me.txtRcvUserMobile.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRcvUserMobile.Location = New System.Drawing.Point(120, 240)
        Me.txtRcvUserMobile.MaxLength = 16
        Me.txtRcvUserMobile.Name = "txtRcvUserMobile"
        Me.txtRcvUserMobile.SetBackColor = System.Drawing.Color.White
        Me.txtRcvUserMobile.SetBackColorChange = True
        Me.txtRcvUserMobile.SetEnterToTabTF = False
        Me.txtRcvUserMobile.SetForeColor = System.Drawing.Color.Black
        Me.txtRcvUserMobile.SetInputAutoComma = False
        Me.txtRcvUserMobile.SetInputDecimalPoint = False
        Me.txtRcvUserMobile.SetInputMinus = False
        Me.txtRcvUserMobile.SetInputNumber = True
        Me.txtRcvUserMobile.SetInputPlus = False
        Me.txtRcvUserMobile.Size = New System.Drawing.Size(152, 25)
        Me.txtRcvUserMobile.TabIndex = 119
        Me.txtRcvUserMobile.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "휴대폰"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 20)
        Me.Label4.TabIndex = 120
        Me.Label4.Text = "3 이전 내역"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "이전할 잔액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvMoney
        '
        Me.txtRcvMoney.BackColor = System.Drawing.Color.White
        Me.txtRcvMoney.Enabled = False
        Me.txtRcvMoney.ForeColor = System.Drawing.Color.Black
        Me.txtRcvMoney.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRcvMoney.Location = New System.Drawing.Point(120, 344)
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
        Me.txtRcvMoney.TabIndex = 122
        Me.txtRcvMoney.TextDefault = ""
        '
        'btnAll
        '
        Me.btnAll.Enabled = False
        Me.btnAll.ForeColor = System.Drawing.Color.Black
        Me.btnAll.Location = New System.Drawing.Point(280, 344)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.SoftGray
        Me.btnAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAll.SetImageXGap = 0
        Me.btnAll.SetImageYGap = 0
        Me.btnAll.SetLeftRounding = True
        Me.btnAll.SetOnOff = True
        Me.btnAll.SetRightRounding = True
        Me.btnAll.SetSubTextMode = False
        Me.btnAll.SetXGap = 0
        Me.btnAll.SetYGap = 0
        Me.btnAll.Size = New System.Drawing.Size(104, 24)
        Me.btnAll.TabIndex = 123
        Me.btnAll.Text = "잔액 전부"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'txtRefundStatus
        '
        Me.txtRefundStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtRefundStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRefundStatus.Location = New System.Drawing.Point(120, 136)
        Me.txtRefundStatus.Name = "txtRefundStatus"
        Me.txtRefundStatus.Size = New System.Drawing.Size(448, 24)
        Me.txtRefundStatus.TabIndex = 125
        Me.txtRefundStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "상태"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 376)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "이전 후 잔액"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvSmsMoney
        '
        Me.txtRcvSmsMoney.BackColor = System.Drawing.Color.Transparent
        Me.txtRcvSmsMoney.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRcvSmsMoney.ForeColor = System.Drawing.Color.Black
        Me.txtRcvSmsMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRcvSmsMoney.Location = New System.Drawing.Point(120, 376)
        Me.txtRcvSmsMoney.Name = "txtRcvSmsMoney"
        Me.txtRcvSmsMoney.Size = New System.Drawing.Size(152, 24)
        Me.txtRcvSmsMoney.TabIndex = 127
        Me.txtRcvSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRcvUserName
        '
        Me.txtRcvUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtRcvUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRcvUserName.ForeColor = System.Drawing.Color.Black
        Me.txtRcvUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRcvUserName.Location = New System.Drawing.Point(120, 272)
        Me.txtRcvUserName.Name = "txtRcvUserName"
        Me.txtRcvUserName.Size = New System.Drawing.Size(152, 24)
        Me.txtRcvUserName.TabIndex = 129
        Me.txtRcvUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 272)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 128
        Me.Label11.Text = "이름"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPaySmsTransReq
        '
        Me.ClientSize = New System.Drawing.Size(592, 464)
        Me.Name = "frmPaySmsTransReq"
        Me.Text = "잔액 이전"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtSmsMoney As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtRcvUserMobile As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btnUserConfirm As RiverControl.RiverButton
    Friend WithEvents txtRcvUserId As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnAll As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents txtRcvMoney As RiverControl.RiverTextBox
    Friend WithEvents txtRefundStatus As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtRcvSmsMoney As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtRcvUserName As Label
    Friend WithEvents Label11 As Label
End Class

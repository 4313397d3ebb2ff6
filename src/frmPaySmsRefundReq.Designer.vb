<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaySmsRefundReq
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
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRefundMethod = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboBankName = New RiverControl.RiverCombo()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.btnBankConfirm = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRefundStatus = New System.Windows.Forms.Label()
        Me.pnlSaveChildFund = New System.Windows.Forms.Panel()
        Me.txtSmsMoney = New System.Windows.Forms.Label()
        Me.txtPayPrice = New System.Windows.Forms.Label()
        Me.txtPayMethod = New System.Windows.Forms.Label()
        Me.txtPayDate = New System.Windows.Forms.Label()
        Me.txtDeductPrice = New System.Windows.Forms.Label()
        Me.txtRefundPrice = New System.Windows.Forms.Label()
        Me.btnRefundPolicy = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSaveChildFund.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 496)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 496)
        Me.btnOk.Text = "환불 신청"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnRefundPolicy)
        Me.pnlMain.Controls.Add(Me.txtRefundPrice)
        Me.pnlMain.Controls.Add(Me.txtDeductPrice)
        Me.pnlMain.Controls.Add(Me.txtPayDate)
        Me.pnlMain.Controls.Add(Me.txtPayMethod)
        Me.pnlMain.Controls.Add(Me.txtPayPrice)
        Me.pnlMain.Controls.Add(Me.txtSmsMoney)
        Me.pnlMain.Controls.Add(Me.pnlSaveChildFund)
        Me.pnlMain.Controls.Add(Me.txtRefundStatus)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 480)
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 32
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
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "1 현재 잔액"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 448)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "환불 계좌"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.ForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.Location = New System.Drawing.Point(160, 40)
        Me.txtAccountNumber.MaxLength = 40
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.SetBackColor = System.Drawing.Color.White
        Me.txtAccountNumber.SetBackColorChange = True
        Me.txtAccountNumber.SetEnterToTabTF = False
        Me.txtAccountNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountNumber.SetInputAutoComma = False
        Me.txtAccountNumber.SetInputDecimalPoint = False
        Me.txtAccountNumber.SetInputMinus = False
        Me.txtAccountNumber.SetInputNumber = False
        Me.txtAccountNumber.SetInputPlus = False
        Me.txtAccountNumber.Size = New System.Drawing.Size(152, 25)
        Me.txtAccountNumber.TabIndex = 27
        Me.txtAccountNumber.TextDefault = "계좌번호"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 416)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "환불 방법"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundMethod
        '
        Me.txtRefundMethod.BackColor = System.Drawing.Color.White
        Me.txtRefundMethod.ForeColor = System.Drawing.Color.Black
        Me.txtRefundMethod.Location = New System.Drawing.Point(0, 8)
        Me.txtRefundMethod.MaxLength = 40
        Me.txtRefundMethod.Name = "txtRefundMethod"
        Me.txtRefundMethod.ReadOnly = True
        Me.txtRefundMethod.SetBackColor = System.Drawing.Color.White
        Me.txtRefundMethod.SetBackColorChange = True
        Me.txtRefundMethod.SetEnterToTabTF = False
        Me.txtRefundMethod.SetForeColor = System.Drawing.Color.Black
        Me.txtRefundMethod.SetInputAutoComma = False
        Me.txtRefundMethod.SetInputDecimalPoint = False
        Me.txtRefundMethod.SetInputMinus = False
        Me.txtRefundMethod.SetInputNumber = False
        Me.txtRefundMethod.SetInputPlus = False
        Me.txtRefundMethod.Size = New System.Drawing.Size(152, 25)
        Me.txtRefundMethod.TabIndex = 25
        Me.txtRefundMethod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRefundMethod.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "3 환불 내역"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "2 결제 내역"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "현금성 결제 잔액에 대해서 더이상 필요하지 않을 경우 잔액에 대해서 환불이 가능합니다. 환불 금액에 대해서는 환불 정책을 참고하여 주세요."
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
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "잔액 환불"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "결제 금액"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(304, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "결제 방법"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "결제 일자"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "공제 금액"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(304, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "환불 금액"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 384)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 20)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "4 처리 방법"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankName
        '
        Me.cboBankName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.fnSetDefaultTextColor = True
        Me.cboBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankName.ItemHeight = 19
        Me.cboBankName.Location = New System.Drawing.Point(0, 40)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Size = New System.Drawing.Size(152, 25)
        Me.cboBankName.TabIndex = 82
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "환불 금액 = 현재 잔액 - (결제 금액 × 0.15)"
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 344)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 88
        '
        'btnBankConfirm
        '
        Me.btnBankConfirm.BackColor = System.Drawing.Color.White
        Me.btnBankConfirm.ForeColor = System.Drawing.Color.Black
        Me.btnBankConfirm.Location = New System.Drawing.Point(320, 40)
        Me.btnBankConfirm.Name = "btnBankConfirm"
        Me.btnBankConfirm.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style09
        Me.btnBankConfirm.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnBankConfirm.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnBankConfirm.SetFocusMark = True
        Me.btnBankConfirm.SetImageXGap = 0
        Me.btnBankConfirm.SetImageYGap = 0
        Me.btnBankConfirm.SetLeftRounding = True
        Me.btnBankConfirm.SetOnOff = True
        Me.btnBankConfirm.SetRightRounding = True
        Me.btnBankConfirm.SetSubTextMode = False
        Me.btnBankConfirm.SetXGap = 0
        Me.btnBankConfirm.SetYGap = 0
        Me.btnBankConfirm.Size = New System.Drawing.Size(128, 24)
        Me.btnBankConfirm.TabIndex = 95
        Me.btnBankConfirm.Text = "계좌 확인"
        Me.btnBankConfirm.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 280)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "상태"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundStatus
        '
        Me.txtRefundStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtRefundStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtRefundStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRefundStatus.Location = New System.Drawing.Point(120, 280)
        Me.txtRefundStatus.Name = "txtRefundStatus"
        Me.txtRefundStatus.Size = New System.Drawing.Size(448, 24)
        Me.txtRefundStatus.TabIndex = 97
        Me.txtRefundStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSaveChildFund
        '
        Me.pnlSaveChildFund.Controls.Add(Me.txtRefundMethod)
        Me.pnlSaveChildFund.Controls.Add(Me.txtAccountNumber)
        Me.pnlSaveChildFund.Controls.Add(Me.cboBankName)
        Me.pnlSaveChildFund.Controls.Add(Me.btnBankConfirm)
        Me.pnlSaveChildFund.Location = New System.Drawing.Point(120, 408)
        Me.pnlSaveChildFund.Name = "pnlSaveChildFund"
        Me.pnlSaveChildFund.Size = New System.Drawing.Size(448, 68)
        Me.pnlSaveChildFund.TabIndex = 98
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
        Me.txtSmsMoney.TabIndex = 99
        Me.txtSmsMoney.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayPrice
        '
        Me.txtPayPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPayPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayPrice.ForeColor = System.Drawing.Color.Black
        Me.txtPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayPrice.Location = New System.Drawing.Point(120, 176)
        Me.txtPayPrice.Name = "txtPayPrice"
        Me.txtPayPrice.Size = New System.Drawing.Size(152, 24)
        Me.txtPayPrice.TabIndex = 100
        Me.txtPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayMethod
        '
        Me.txtPayMethod.BackColor = System.Drawing.Color.Transparent
        Me.txtPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayMethod.ForeColor = System.Drawing.Color.Black
        Me.txtPayMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayMethod.Location = New System.Drawing.Point(416, 176)
        Me.txtPayMethod.Name = "txtPayMethod"
        Me.txtPayMethod.Size = New System.Drawing.Size(152, 24)
        Me.txtPayMethod.TabIndex = 101
        Me.txtPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayDate
        '
        Me.txtPayDate.BackColor = System.Drawing.Color.Transparent
        Me.txtPayDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayDate.ForeColor = System.Drawing.Color.Black
        Me.txtPayDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayDate.Location = New System.Drawing.Point(120, 208)
        Me.txtPayDate.Name = "txtPayDate"
        Me.txtPayDate.Size = New System.Drawing.Size(152, 24)
        Me.txtPayDate.TabIndex = 102
        Me.txtPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDeductPrice
        '
        Me.txtDeductPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtDeductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDeductPrice.ForeColor = System.Drawing.Color.Black
        Me.txtDeductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDeductPrice.Location = New System.Drawing.Point(120, 312)
        Me.txtDeductPrice.Name = "txtDeductPrice"
        Me.txtDeductPrice.Size = New System.Drawing.Size(152, 24)
        Me.txtDeductPrice.TabIndex = 103
        Me.txtDeductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRefundPrice
        '
        Me.txtRefundPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtRefundPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRefundPrice.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtRefundPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRefundPrice.Location = New System.Drawing.Point(416, 312)
        Me.txtRefundPrice.Name = "txtRefundPrice"
        Me.txtRefundPrice.Size = New System.Drawing.Size(152, 24)
        Me.txtRefundPrice.TabIndex = 104
        Me.txtRefundPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRefundPolicy
        '
        Me.btnRefundPolicy.AutoSize = True
        Me.btnRefundPolicy.BackColor = System.Drawing.Color.Transparent
        Me.btnRefundPolicy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefundPolicy.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnRefundPolicy.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnRefundPolicy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefundPolicy.Location = New System.Drawing.Point(224, 46)
        Me.btnRefundPolicy.Name = "btnRefundPolicy"
        Me.btnRefundPolicy.Size = New System.Drawing.Size(111, 15)
        Me.btnRefundPolicy.TabIndex = 133
        Me.btnRefundPolicy.Text = "환불 규정 바로가기"
        Me.btnRefundPolicy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPaySmsRefundReq
        '
        Me.ClientSize = New System.Drawing.Size(592, 536)
        Me.Name = "frmPaySmsRefundReq"
        Me.Text = "잔액 환불"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSaveChildFund.ResumeLayout(False)
        Me.pnlSaveChildFund.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label31 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAccountNumber As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtRefundMethod As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents cboBankName As RiverControl.RiverCombo
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents btnBankConfirm As RiverControl.RiverButton
    Friend WithEvents Label4 As Label
    Friend WithEvents txtRefundStatus As Label
    Friend WithEvents pnlSaveChildFund As Panel
    Friend WithEvents txtRefundPrice As Label
    Friend WithEvents txtDeductPrice As Label
    Friend WithEvents txtPayDate As Label
    Friend WithEvents txtPayMethod As Label
    Friend WithEvents txtPayPrice As Label
    Friend WithEvents txtSmsMoney As Label
    Friend WithEvents btnRefundPolicy As Label
End Class

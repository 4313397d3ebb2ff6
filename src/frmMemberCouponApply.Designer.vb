<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberCouponApply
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
        Me.txtCouponNumber = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnCouponValidate = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCouponStatus = New System.Windows.Forms.Label()
        Me.txtSalePrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSumPrice = New RiverControl.RiverTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkAnyMemberTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 208)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 208)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkAnyMemberTF)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.txtSumPrice)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtSalePrice)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtCouponStatus)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.btnCouponValidate)
        Me.pnlMain.Controls.Add(Me.txtCouponNumber)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 192)
        '
        'txtCouponNumber
        '
        Me.txtCouponNumber.BackColor = System.Drawing.Color.White
        Me.txtCouponNumber.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtCouponNumber.ForeColor = System.Drawing.Color.Black
        Me.txtCouponNumber.Location = New System.Drawing.Point(120, 65)
        Me.txtCouponNumber.MaxLength = 10
        Me.txtCouponNumber.Name = "txtCouponNumber"
        Me.txtCouponNumber.SetBackColorChange = True
        Me.txtCouponNumber.SetEnterToTabTF = False
        Me.txtCouponNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtCouponNumber.SetInputAutoComma = True
        Me.txtCouponNumber.SetInputDecimalPoint = False
        Me.txtCouponNumber.SetInputMinus = False
        Me.txtCouponNumber.SetInputNumber = False
        Me.txtCouponNumber.SetInputPlus = False
        Me.txtCouponNumber.Size = New System.Drawing.Size(128, 23)
        Me.txtCouponNumber.TabIndex = 3
        Me.txtCouponNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCouponNumber.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "쿠폰 번호 입력"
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
        Me.Label14.Size = New System.Drawing.Size(560, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "할인쿠폰 적용"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCouponValidate
        '
        Me.btnCouponValidate.ForeColor = System.Drawing.Color.Black
        Me.btnCouponValidate.Location = New System.Drawing.Point(256, 64)
        Me.btnCouponValidate.Name = "btnCouponValidate"
        Me.btnCouponValidate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RibbonOrange
        Me.btnCouponValidate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponValidate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponValidate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponValidate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponValidate.SetImageXGap = 0
        Me.btnCouponValidate.SetImageYGap = 0
        Me.btnCouponValidate.SetLeftRounding = True
        Me.btnCouponValidate.SetOnOff = True
        Me.btnCouponValidate.SetRightRounding = True
        Me.btnCouponValidate.SetSubTextMode = False
        Me.btnCouponValidate.SetXGap = 0
        Me.btnCouponValidate.SetYGap = 0
        Me.btnCouponValidate.Size = New System.Drawing.Size(104, 24)
        Me.btnCouponValidate.TabIndex = 4
        Me.btnCouponValidate.Text = "쿠폰 확인"
        Me.btnCouponValidate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "쿠폰 내용"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCouponStatus
        '
        Me.txtCouponStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtCouponStatus.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCouponStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtCouponStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCouponStatus.Location = New System.Drawing.Point(120, 96)
        Me.txtCouponStatus.Name = "txtCouponStatus"
        Me.txtCouponStatus.Size = New System.Drawing.Size(448, 24)
        Me.txtCouponStatus.TabIndex = 6
        Me.txtCouponStatus.Text = "쿠폰 번호를 입력하여 주세요."
        Me.txtCouponStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalePrice
        '
        Me.txtSalePrice.BackColor = System.Drawing.Color.White
        Me.txtSalePrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtSalePrice.ForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalePrice.Location = New System.Drawing.Point(120, 161)
        Me.txtSalePrice.MaxLength = 10
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.ReadOnly = True
        Me.txtSalePrice.SetBackColorChange = True
        Me.txtSalePrice.SetEnterToTabTF = False
        Me.txtSalePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSalePrice.SetInputAutoComma = True
        Me.txtSalePrice.SetInputDecimalPoint = False
        Me.txtSalePrice.SetInputMinus = False
        Me.txtSalePrice.SetInputNumber = True
        Me.txtSalePrice.SetInputPlus = False
        Me.txtSalePrice.Size = New System.Drawing.Size(128, 23)
        Me.txtSalePrice.TabIndex = 10
        Me.txtSalePrice.TabStop = False
        Me.txtSalePrice.Text = "0"
        Me.txtSalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalePrice.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "할인 금액"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "합계 금액"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSumPrice
        '
        Me.txtSumPrice.BackColor = System.Drawing.Color.White
        Me.txtSumPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtSumPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSumPrice.Location = New System.Drawing.Point(120, 129)
        Me.txtSumPrice.MaxLength = 10
        Me.txtSumPrice.Name = "txtSumPrice"
        Me.txtSumPrice.ReadOnly = True
        Me.txtSumPrice.SetBackColorChange = True
        Me.txtSumPrice.SetEnterToTabTF = False
        Me.txtSumPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSumPrice.SetInputAutoComma = True
        Me.txtSumPrice.SetInputDecimalPoint = False
        Me.txtSumPrice.SetInputMinus = False
        Me.txtSumPrice.SetInputNumber = True
        Me.txtSumPrice.SetInputPlus = False
        Me.txtSumPrice.Size = New System.Drawing.Size(128, 23)
        Me.txtSumPrice.TabIndex = 8
        Me.txtSumPrice.TabStop = False
        Me.txtSumPrice.Text = "0"
        Me.txtSumPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumPrice.TextDefault = ""
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(560, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "해당 회원에게 전송된 할인쿠폰 번호를 입력하여 주세요."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAnyMemberTF
        '
        Me.chkAnyMemberTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAnyMemberTF.Checked = True
        Me.chkAnyMemberTF.EventEnabled = True
        Me.chkAnyMemberTF.fnGetText = "다른 회원 쿠폰 사용 가능"
        Me.chkAnyMemberTF.Location = New System.Drawing.Point(368, 64)
        Me.chkAnyMemberTF.Name = "chkAnyMemberTF"
        Me.chkAnyMemberTF.Size = New System.Drawing.Size(192, 24)
        Me.chkAnyMemberTF.TabIndex = 11
        '
        'frmMemberCouponApply
        '
        Me.ClientSize = New System.Drawing.Size(592, 248)
        Me.Name = "frmMemberCouponApply"
        Me.Text = "할인쿠폰 적용"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCouponNumber As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnCouponValidate As RiverControl.RiverButton
    Friend WithEvents txtCouponStatus As Label
    Friend WithEvents txtSalePrice As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtSumPrice As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents chkAnyMemberTF As RiverControl.rcCheckBox
End Class

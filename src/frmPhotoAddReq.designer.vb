<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPhotoAddReq
    Inherits frm00ShowDialog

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
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpLimitDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtShopName = New RiverControl.RiverTextBox()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.btnShopModify = New RiverControl.RiverButton()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(424, 256)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(312, 256)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.btnShopModify)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.txtShopName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.dtpLimitDate)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(520, 240)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(504, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "사진 등록 요청"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(504, 23)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "회원에게 메시지를 전송하여 회원이 직접 사진을 등록할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "등록기한"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpLimitDate
        '
        Me.dtpLimitDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpLimitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLimitDate.Location = New System.Drawing.Point(120, 128)
        Me.dtpLimitDate.Name = "dtpLimitDate"
        Me.dtpLimitDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpLimitDate.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "매장명"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "발신번호"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtShopName
        '
        Me.txtShopName.BackColor = System.Drawing.Color.White
        Me.txtShopName.ForeColor = System.Drawing.Color.Black
        Me.txtShopName.Location = New System.Drawing.Point(120, 64)
        Me.txtShopName.MaxLength = 40
        Me.txtShopName.Name = "txtShopName"
        Me.txtShopName.ReadOnly = True
        Me.txtShopName.SetBackColor = System.Drawing.Color.White
        Me.txtShopName.SetBackColorChange = True
        Me.txtShopName.SetEnterToTabTF = False
        Me.txtShopName.SetForeColor = System.Drawing.Color.Black
        Me.txtShopName.SetInputAutoComma = False
        Me.txtShopName.SetInputDecimalPoint = False
        Me.txtShopName.SetInputMinus = False
        Me.txtShopName.SetInputNumber = False
        Me.txtShopName.SetInputPlus = False
        Me.txtShopName.Size = New System.Drawing.Size(144, 25)
        Me.txtShopName.TabIndex = 31
        Me.txtShopName.TabStop = False
        Me.txtShopName.TextDefault = ""
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(120, 96)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(144, 25)
        Me.cboSender.TabIndex = 32
        '
        'btnShopModify
        '
        Me.btnShopModify.ForeColor = System.Drawing.Color.Black
        Me.btnShopModify.Location = New System.Drawing.Point(272, 64)
        Me.btnShopModify.Name = "btnShopModify"
        Me.btnShopModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Silver
        Me.btnShopModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnShopModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnShopModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnShopModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShopModify.SetFocusMark = True
        Me.btnShopModify.SetImageXGap = 0
        Me.btnShopModify.SetImageYGap = 0
        Me.btnShopModify.SetLeftRounding = True
        Me.btnShopModify.SetOnOff = True
        Me.btnShopModify.SetRightRounding = True
        Me.btnShopModify.SetSubTextMode = False
        Me.btnShopModify.SetXGap = 0
        Me.btnShopModify.SetYGap = 0
        Me.btnShopModify.Size = New System.Drawing.Size(88, 24)
        Me.btnShopModify.TabIndex = 39
        Me.btnShopModify.Text = "매장명 변경"
        Me.btnShopModify.UseVisualStyleBackColor = True
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "메시지 발송 비용이 차감됩니다. 잔액이 없으면 발송되지 않습니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 208)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(504, 24)
        Me.RcCommentLabel2.TabIndex = 41
        '
        'frmPhotoAddReq
        '
        Me.ClientSize = New System.Drawing.Size(536, 296)
        Me.Name = "frmPhotoAddReq"
        Me.Text = "사진 등록 요청"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents dtpLimitDate As DateTimePicker
    Friend WithEvents txtShopName As RiverControl.RiverTextBox
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents btnShopModify As RiverControl.RiverButton
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
End Class

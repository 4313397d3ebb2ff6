<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberPaymentReturn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberPaymentReturn))
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpReturnTime = New System.Windows.Forms.DateTimePicker()
        Me.cboReturnUserName = New RiverControl.RiverCombo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpReturnDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.txtProductOption = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPayCount = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkReturnTF = New RiverControl.rcSwitch()
        Me.txtLimitDate = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(440, 360)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(328, 360)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.txtLimitDate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkReturnTF)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtPayCount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtProductOption)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.dtpReturnTime)
        Me.pnlMain.Controls.Add(Me.cboReturnUserName)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.dtpReturnDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(536, 344)
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(408, 24)
        Me.txtProductName.TabIndex = 2
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "상품"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "상품 반납"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReturnTime
        '
        Me.dtpReturnTime.CustomFormat = "HH:mm"
        Me.dtpReturnTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReturnTime.Location = New System.Drawing.Point(248, 216)
        Me.dtpReturnTime.Name = "dtpReturnTime"
        Me.dtpReturnTime.ShowUpDown = True
        Me.dtpReturnTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpReturnTime.TabIndex = 12
        '
        'cboReturnUserName
        '
        Me.cboReturnUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReturnUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReturnUserName.fnSetDefaultTextColor = True
        Me.cboReturnUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReturnUserName.ItemHeight = 19
        Me.cboReturnUserName.Location = New System.Drawing.Point(120, 248)
        Me.cboReturnUserName.Name = "cboReturnUserName"
        Me.cboReturnUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboReturnUserName.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 248)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "수령인"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReturnDate
        '
        Me.dtpReturnDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpReturnDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReturnDate.Location = New System.Drawing.Point(120, 216)
        Me.dtpReturnDate.Name = "dtpReturnDate"
        Me.dtpReturnDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpReturnDate.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "반납 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "판매 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 280)
        Me.txtEtcMemo.MaxLength = 200
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(408, 25)
        Me.txtEtcMemo.TabIndex = 16
        Me.txtEtcMemo.TextDefault = ""
        '
        'txtProductOption
        '
        Me.txtProductOption.BackColor = System.Drawing.Color.Transparent
        Me.txtProductOption.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductOption.ForeColor = System.Drawing.Color.Black
        Me.txtProductOption.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductOption.Location = New System.Drawing.Point(120, 72)
        Me.txtProductOption.Name = "txtProductOption"
        Me.txtProductOption.Size = New System.Drawing.Size(408, 24)
        Me.txtProductOption.TabIndex = 4
        Me.txtProductOption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "옵션"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayCount
        '
        Me.txtPayCount.BackColor = System.Drawing.Color.Transparent
        Me.txtPayCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPayCount.ForeColor = System.Drawing.Color.Black
        Me.txtPayCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPayCount.Location = New System.Drawing.Point(120, 104)
        Me.txtPayCount.Name = "txtPayCount"
        Me.txtPayCount.Size = New System.Drawing.Size(408, 24)
        Me.txtPayCount.TabIndex = 6
        Me.txtPayCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "수량"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(520, 9)
        Me.RcDottedLine1.TabIndex = 7
        Me.RcDottedLine1.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(8, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "상태"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkReturnTF
        '
        Me.chkReturnTF.BackColor = System.Drawing.Color.Transparent
        Me.chkReturnTF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkReturnTF.Checked = True
        Me.chkReturnTF.fnChecked = True
        Me.chkReturnTF.fnSetOffText = "대여중"
        Me.chkReturnTF.fnSetOnText = "반납완료"
        Me.chkReturnTF.Location = New System.Drawing.Point(120, 184)
        Me.chkReturnTF.Name = "chkReturnTF"
        Me.chkReturnTF.Size = New System.Drawing.Size(248, 24)
        Me.chkReturnTF.TabIndex = 9
        '
        'txtLimitDate
        '
        Me.txtLimitDate.BackColor = System.Drawing.Color.Transparent
        Me.txtLimitDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLimitDate.ForeColor = System.Drawing.Color.Black
        Me.txtLimitDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLimitDate.Location = New System.Drawing.Point(120, 136)
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.Size = New System.Drawing.Size(408, 24)
        Me.txtLimitDate.TabIndex = 18
        Me.txtLimitDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "대여기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 312)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "반납 알림"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "반납 알림"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(120, 313)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(168, 23)
        Me.chkSmsSendTF.TabIndex = 19
        '
        'frmMemberPaymentReturn
        '
        Me.ClientSize = New System.Drawing.Size(552, 400)
        Me.Name = "frmMemberPaymentReturn"
        Me.Text = "상품 반납"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents dtpReturnTime As DateTimePicker
    Friend WithEvents cboReturnUserName As RiverControl.RiverCombo
    Friend WithEvents Label16 As Label
    Friend WithEvents dtpReturnDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtPayCount As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtProductOption As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents chkReturnTF As RiverControl.rcSwitch
    Friend WithEvents Label21 As Label
    Friend WithEvents txtLimitDate As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
End Class

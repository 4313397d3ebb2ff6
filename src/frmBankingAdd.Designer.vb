<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankingAdd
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
        Me.rdoAccountType = New RiverControl.rcSwitch()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBankingUserName = New RiverControl.RiverTextBox()
        Me.lblBankingUserName = New System.Windows.Forms.Label()
        Me.cboAccountDiv = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBankingDetail = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPriceIn = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPriceOut = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpBankingTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpBankingDate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtBankingMemo = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboBankingBank = New RiverControl.RiverCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPriceBalance = New RiverControl.RiverTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(424, 408)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(312, 408)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtPriceBalance)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.cboBankingBank)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtBankingMemo)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.dtpBankingTime)
        Me.pnlMain.Controls.Add(Me.dtpBankingDate)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtPriceOut)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtPriceIn)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtBankingDetail)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboAccountDiv)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtBankingUserName)
        Me.pnlMain.Controls.Add(Me.lblBankingUserName)
        Me.pnlMain.Controls.Add(Me.rdoAccountType)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(520, 392)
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
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "통장 내역 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoAccountType
        '
        Me.rdoAccountType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAccountType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAccountType.Checked = True
        Me.rdoAccountType.fnChecked = True
        Me.rdoAccountType.fnSetOffText = "출금"
        Me.rdoAccountType.fnSetOnText = "입금"
        Me.rdoAccountType.Location = New System.Drawing.Point(120, 40)
        Me.rdoAccountType.Name = "rdoAccountType"
        Me.rdoAccountType.Size = New System.Drawing.Size(128, 24)
        Me.rdoAccountType.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "거래 구분"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankingUserName
        '
        Me.txtBankingUserName.BackColor = System.Drawing.Color.White
        Me.txtBankingUserName.ForeColor = System.Drawing.Color.Black
        Me.txtBankingUserName.Location = New System.Drawing.Point(120, 104)
        Me.txtBankingUserName.MaxLength = 100
        Me.txtBankingUserName.Name = "txtBankingUserName"
        Me.txtBankingUserName.SetBackColor = System.Drawing.Color.White
        Me.txtBankingUserName.SetBackColorChange = True
        Me.txtBankingUserName.SetEnterToTabTF = False
        Me.txtBankingUserName.SetForeColor = System.Drawing.Color.Black
        Me.txtBankingUserName.SetInputAutoComma = False
        Me.txtBankingUserName.SetInputDecimalPoint = False
        Me.txtBankingUserName.SetInputMinus = False
        Me.txtBankingUserName.SetInputNumber = False
        Me.txtBankingUserName.SetInputPlus = False
        Me.txtBankingUserName.Size = New System.Drawing.Size(128, 25)
        Me.txtBankingUserName.TabIndex = 6
        Me.txtBankingUserName.TextDefault = ""
        '
        'lblBankingUserName
        '
        Me.lblBankingUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBankingUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblBankingUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBankingUserName.Location = New System.Drawing.Point(8, 104)
        Me.lblBankingUserName.Name = "lblBankingUserName"
        Me.lblBankingUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblBankingUserName.TabIndex = 5
        Me.lblBankingUserName.Text = "보낸분"
        Me.lblBankingUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboAccountDiv
        '
        Me.cboAccountDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAccountDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountDiv.fnSetDefaultTextColor = True
        Me.cboAccountDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAccountDiv.ItemHeight = 19
        Me.cboAccountDiv.Location = New System.Drawing.Point(120, 136)
        Me.cboAccountDiv.Name = "cboAccountDiv"
        Me.cboAccountDiv.Size = New System.Drawing.Size(128, 25)
        Me.cboAccountDiv.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "계정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankingDetail
        '
        Me.txtBankingDetail.BackColor = System.Drawing.Color.White
        Me.txtBankingDetail.ForeColor = System.Drawing.Color.Black
        Me.txtBankingDetail.Location = New System.Drawing.Point(120, 168)
        Me.txtBankingDetail.MaxLength = 20
        Me.txtBankingDetail.Name = "txtBankingDetail"
        Me.txtBankingDetail.SetBackColor = System.Drawing.Color.White
        Me.txtBankingDetail.SetBackColorChange = True
        Me.txtBankingDetail.SetEnterToTabTF = False
        Me.txtBankingDetail.SetForeColor = System.Drawing.Color.Black
        Me.txtBankingDetail.SetInputAutoComma = False
        Me.txtBankingDetail.SetInputDecimalPoint = False
        Me.txtBankingDetail.SetInputMinus = False
        Me.txtBankingDetail.SetInputNumber = False
        Me.txtBankingDetail.SetInputPlus = False
        Me.txtBankingDetail.Size = New System.Drawing.Size(128, 25)
        Me.txtBankingDetail.TabIndex = 10
        Me.txtBankingDetail.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "세부 내역"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(248, 200)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "원"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceIn
        '
        Me.txtPriceIn.BackColor = System.Drawing.Color.White
        Me.txtPriceIn.ForeColor = System.Drawing.Color.Black
        Me.txtPriceIn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceIn.Location = New System.Drawing.Point(120, 200)
        Me.txtPriceIn.MaxLength = 10
        Me.txtPriceIn.Name = "txtPriceIn"
        Me.txtPriceIn.SetBackColor = System.Drawing.Color.White
        Me.txtPriceIn.SetBackColorChange = True
        Me.txtPriceIn.SetEnterToTabTF = False
        Me.txtPriceIn.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceIn.SetInputAutoComma = True
        Me.txtPriceIn.SetInputDecimalPoint = False
        Me.txtPriceIn.SetInputMinus = False
        Me.txtPriceIn.SetInputNumber = True
        Me.txtPriceIn.SetInputPlus = False
        Me.txtPriceIn.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceIn.TabIndex = 12
        Me.txtPriceIn.Text = "0"
        Me.txtPriceIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceIn.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "입금"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(248, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 24)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "원"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceOut
        '
        Me.txtPriceOut.BackColor = System.Drawing.Color.White
        Me.txtPriceOut.ForeColor = System.Drawing.Color.Black
        Me.txtPriceOut.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceOut.Location = New System.Drawing.Point(120, 232)
        Me.txtPriceOut.MaxLength = 10
        Me.txtPriceOut.Name = "txtPriceOut"
        Me.txtPriceOut.SetBackColor = System.Drawing.Color.White
        Me.txtPriceOut.SetBackColorChange = True
        Me.txtPriceOut.SetEnterToTabTF = False
        Me.txtPriceOut.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceOut.SetInputAutoComma = True
        Me.txtPriceOut.SetInputDecimalPoint = False
        Me.txtPriceOut.SetInputMinus = False
        Me.txtPriceOut.SetInputNumber = True
        Me.txtPriceOut.SetInputPlus = False
        Me.txtPriceOut.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceOut.TabIndex = 15
        Me.txtPriceOut.Text = "0"
        Me.txtPriceOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceOut.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "출금"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpBankingTime
        '
        Me.dtpBankingTime.CustomFormat = "HH:mm:ss"
        Me.dtpBankingTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBankingTime.Location = New System.Drawing.Point(256, 296)
        Me.dtpBankingTime.Name = "dtpBankingTime"
        Me.dtpBankingTime.ShowUpDown = True
        Me.dtpBankingTime.Size = New System.Drawing.Size(128, 25)
        Me.dtpBankingTime.TabIndex = 19
        '
        'dtpBankingDate
        '
        Me.dtpBankingDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpBankingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBankingDate.Location = New System.Drawing.Point(120, 296)
        Me.dtpBankingDate.Name = "dtpBankingDate"
        Me.dtpBankingDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpBankingDate.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "거래 일자"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankingMemo
        '
        Me.txtBankingMemo.BackColor = System.Drawing.Color.White
        Me.txtBankingMemo.ForeColor = System.Drawing.Color.Black
        Me.txtBankingMemo.Location = New System.Drawing.Point(120, 328)
        Me.txtBankingMemo.MaxLength = 100
        Me.txtBankingMemo.Name = "txtBankingMemo"
        Me.txtBankingMemo.SetBackColor = System.Drawing.Color.White
        Me.txtBankingMemo.SetBackColorChange = True
        Me.txtBankingMemo.SetEnterToTabTF = False
        Me.txtBankingMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtBankingMemo.SetInputAutoComma = False
        Me.txtBankingMemo.SetInputDecimalPoint = False
        Me.txtBankingMemo.SetInputMinus = False
        Me.txtBankingMemo.SetInputNumber = False
        Me.txtBankingMemo.SetInputPlus = False
        Me.txtBankingMemo.Size = New System.Drawing.Size(392, 25)
        Me.txtBankingMemo.TabIndex = 21
        Me.txtBankingMemo.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "송금 메모"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 360)
        Me.txtEtcMemo.MaxLength = 100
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
        Me.txtEtcMemo.Size = New System.Drawing.Size(392, 25)
        Me.txtEtcMemo.TabIndex = 23
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "기타 메모"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "은행"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBankingBank
        '
        Me.cboBankingBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingBank.fnSetDefaultTextColor = True
        Me.cboBankingBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingBank.ItemHeight = 19
        Me.cboBankingBank.Location = New System.Drawing.Point(120, 72)
        Me.cboBankingBank.Name = "cboBankingBank"
        Me.cboBankingBank.Size = New System.Drawing.Size(128, 25)
        Me.cboBankingBank.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(248, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 24)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "원"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPriceBalance
        '
        Me.txtPriceBalance.BackColor = System.Drawing.Color.White
        Me.txtPriceBalance.ForeColor = System.Drawing.Color.Black
        Me.txtPriceBalance.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceBalance.Location = New System.Drawing.Point(120, 264)
        Me.txtPriceBalance.MaxLength = 10
        Me.txtPriceBalance.Name = "txtPriceBalance"
        Me.txtPriceBalance.SetBackColor = System.Drawing.Color.White
        Me.txtPriceBalance.SetBackColorChange = True
        Me.txtPriceBalance.SetEnterToTabTF = False
        Me.txtPriceBalance.SetForeColor = System.Drawing.Color.Black
        Me.txtPriceBalance.SetInputAutoComma = True
        Me.txtPriceBalance.SetInputDecimalPoint = False
        Me.txtPriceBalance.SetInputMinus = False
        Me.txtPriceBalance.SetInputNumber = True
        Me.txtPriceBalance.SetInputPlus = False
        Me.txtPriceBalance.Size = New System.Drawing.Size(128, 25)
        Me.txtPriceBalance.TabIndex = 25
        Me.txtPriceBalance.Text = "0"
        Me.txtPriceBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPriceBalance.TextDefault = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "잔액"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBankingAdd
        '
        Me.ClientSize = New System.Drawing.Size(536, 448)
        Me.Name = "frmBankingAdd"
        Me.Text = "통장 내역 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents rdoAccountType As RiverControl.rcSwitch
    Friend WithEvents Label2 As Label
    Friend WithEvents txtBankingUserName As RiverControl.RiverTextBox
    Friend WithEvents lblBankingUserName As Label
    Friend WithEvents cboAccountDiv As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents txtBankingDetail As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPriceOut As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txtPriceIn As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents dtpBankingTime As DateTimePicker
    Friend WithEvents dtpBankingDate As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtBankingMemo As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents cboBankingBank As RiverControl.RiverCombo
    Friend WithEvents Label8 As Label
    Friend WithEvents txtPriceBalance As RiverControl.RiverTextBox
    Friend WithEvents Label12 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmStaffSalaryAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffSalaryAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboSalaryType = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSalaryPrice = New RiverControl.RiverTextBox()
        Me.txtSalaryDay = New RiverControl.RiverTextBox()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtSalaryMethod = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.txtStaffCode = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.txtLoginGroupName = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSalaryBase = New RiverControl.RiverTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(328, 496)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(216, 496)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtSalaryBase)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtLoginGroupName)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtStaffCode)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtLoginName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.dtpStartDate)
        Me.pnlMain.Controls.Add(Me.dtpEndDate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtSalaryMethod)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtSalaryDay)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.txtSalaryPrice)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboSalaryType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(424, 480)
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
        Me.Label14.Text = "급여 계약"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSalaryType
        '
        Me.cboSalaryType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSalaryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSalaryType.fnSetDefaultTextColor = True
        Me.cboSalaryType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSalaryType.ItemHeight = 19
        Me.cboSalaryType.Location = New System.Drawing.Point(120, 152)
        Me.cboSalaryType.Name = "cboSalaryType"
        Me.cboSalaryType.Size = New System.Drawing.Size(136, 25)
        Me.cboSalaryType.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "연봉"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalaryPrice
        '
        Me.txtSalaryPrice.BackColor = System.Drawing.Color.White
        Me.txtSalaryPrice.ForeColor = System.Drawing.Color.Black
        Me.txtSalaryPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalaryPrice.Location = New System.Drawing.Point(120, 216)
        Me.txtSalaryPrice.MaxLength = 16
        Me.txtSalaryPrice.Name = "txtSalaryPrice"
        Me.txtSalaryPrice.SetBackColor = System.Drawing.Color.White
        Me.txtSalaryPrice.SetBackColorChange = True
        Me.txtSalaryPrice.SetEnterToTabTF = False
        Me.txtSalaryPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtSalaryPrice.SetInputAutoComma = True
        Me.txtSalaryPrice.SetInputDecimalPoint = False
        Me.txtSalaryPrice.SetInputMinus = False
        Me.txtSalaryPrice.SetInputNumber = True
        Me.txtSalaryPrice.SetInputPlus = False
        Me.txtSalaryPrice.Size = New System.Drawing.Size(136, 25)
        Me.txtSalaryPrice.TabIndex = 13
        Me.txtSalaryPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalaryPrice.TextDefault = ""
        '
        'txtSalaryDay
        '
        Me.txtSalaryDay.BackColor = System.Drawing.Color.White
        Me.txtSalaryDay.ForeColor = System.Drawing.Color.Black
        Me.txtSalaryDay.Location = New System.Drawing.Point(120, 248)
        Me.txtSalaryDay.MaxLength = 40
        Me.txtSalaryDay.Name = "txtSalaryDay"
        Me.txtSalaryDay.SetBackColor = System.Drawing.Color.White
        Me.txtSalaryDay.SetBackColorChange = True
        Me.txtSalaryDay.SetEnterToTabTF = False
        Me.txtSalaryDay.SetForeColor = System.Drawing.Color.Black
        Me.txtSalaryDay.SetInputAutoComma = False
        Me.txtSalaryDay.SetInputDecimalPoint = False
        Me.txtSalaryDay.SetInputMinus = False
        Me.txtSalaryDay.SetInputNumber = False
        Me.txtSalaryDay.SetInputPlus = False
        Me.txtSalaryDay.Size = New System.Drawing.Size(296, 25)
        Me.txtSalaryDay.TabIndex = 15
        Me.txtSalaryDay.TextDefault = ""
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 248)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 14
        Me.lblMemberNo.Text = "지급 일자"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalaryMethod
        '
        Me.txtSalaryMethod.BackColor = System.Drawing.Color.White
        Me.txtSalaryMethod.ForeColor = System.Drawing.Color.Black
        Me.txtSalaryMethod.Location = New System.Drawing.Point(120, 280)
        Me.txtSalaryMethod.MaxLength = 40
        Me.txtSalaryMethod.Name = "txtSalaryMethod"
        Me.txtSalaryMethod.SetBackColor = System.Drawing.Color.White
        Me.txtSalaryMethod.SetBackColorChange = True
        Me.txtSalaryMethod.SetEnterToTabTF = False
        Me.txtSalaryMethod.SetForeColor = System.Drawing.Color.Black
        Me.txtSalaryMethod.SetInputAutoComma = False
        Me.txtSalaryMethod.SetInputDecimalPoint = False
        Me.txtSalaryMethod.SetInputMinus = False
        Me.txtSalaryMethod.SetInputNumber = False
        Me.txtSalaryMethod.SetInputPlus = False
        Me.txtSalaryMethod.Size = New System.Drawing.Size(296, 25)
        Me.txtSalaryMethod.TabIndex = 17
        Me.txtSalaryMethod.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 280)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "지급 방법"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "적용 기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(120, 312)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpStartDate.TabIndex = 19
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(280, 312)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(136, 25)
        Me.dtpEndDate.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(256, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "기타 메모"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.AcceptsReturn = True
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 344)
        Me.txtEtcMemo.MaxLength = 1000
        Me.txtEtcMemo.Multiline = True
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = False
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(296, 128)
        Me.txtEtcMemo.TabIndex = 23
        Me.txtEtcMemo.TextDefault = ""
        '
        'txtStaffCode
        '
        Me.txtStaffCode.BackColor = System.Drawing.Color.Transparent
        Me.txtStaffCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStaffCode.ForeColor = System.Drawing.Color.Black
        Me.txtStaffCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStaffCode.Location = New System.Drawing.Point(120, 40)
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.Size = New System.Drawing.Size(232, 24)
        Me.txtStaffCode.TabIndex = 2
        Me.txtStaffCode.Text = "[직원 코드]"
        Me.txtStaffCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 40)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 24)
        Me.lblMobile1.TabIndex = 1
        Me.lblMobile1.Text = "직원 코드"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLoginName
        '
        Me.txtLoginName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginName.Location = New System.Drawing.Point(120, 104)
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.Size = New System.Drawing.Size(232, 24)
        Me.txtLoginName.TabIndex = 6
        Me.txtLoginName.Text = "[이름]"
        Me.txtLoginName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 104)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 5
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(408, 9)
        Me.RcDottedLine2.TabIndex = 7
        Me.RcDottedLine2.TabStop = False
        '
        'txtLoginGroupName
        '
        Me.txtLoginGroupName.BackColor = System.Drawing.Color.Transparent
        Me.txtLoginGroupName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtLoginGroupName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGroupName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLoginGroupName.Location = New System.Drawing.Point(120, 72)
        Me.txtLoginGroupName.Name = "txtLoginGroupName"
        Me.txtLoginGroupName.Size = New System.Drawing.Size(232, 24)
        Me.txtLoginGroupName.TabIndex = 4
        Me.txtLoginGroupName.Text = "[부서]"
        Me.txtLoginGroupName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "부서"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalaryBase
        '
        Me.txtSalaryBase.BackColor = System.Drawing.Color.White
        Me.txtSalaryBase.ForeColor = System.Drawing.Color.Black
        Me.txtSalaryBase.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalaryBase.Location = New System.Drawing.Point(120, 184)
        Me.txtSalaryBase.MaxLength = 16
        Me.txtSalaryBase.Name = "txtSalaryBase"
        Me.txtSalaryBase.SetBackColor = System.Drawing.Color.White
        Me.txtSalaryBase.SetBackColorChange = True
        Me.txtSalaryBase.SetEnterToTabTF = False
        Me.txtSalaryBase.SetForeColor = System.Drawing.Color.Black
        Me.txtSalaryBase.SetInputAutoComma = True
        Me.txtSalaryBase.SetInputDecimalPoint = False
        Me.txtSalaryBase.SetInputMinus = False
        Me.txtSalaryBase.SetInputNumber = True
        Me.txtSalaryBase.SetInputPlus = False
        Me.txtSalaryBase.Size = New System.Drawing.Size(136, 25)
        Me.txtSalaryBase.TabIndex = 11
        Me.txtSalaryBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalaryBase.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "기본급"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffSalaryAdd
        '
        Me.ClientSize = New System.Drawing.Size(440, 536)
        Me.Name = "frmStaffSalaryAdd"
        Me.Text = "급여 계약"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cboSalaryType As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents txtSalaryPrice As RiverControl.RiverTextBox
    Friend WithEvents txtSalaryMethod As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtSalaryDay As RiverControl.RiverTextBox
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents dtpEndDate As DateTimePicker
    Friend WithEvents Label12 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents txtLoginGroupName As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtStaffCode As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtLoginName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents txtSalaryBase As RiverControl.RiverTextBox
    Friend WithEvents Label6 As Label
End Class

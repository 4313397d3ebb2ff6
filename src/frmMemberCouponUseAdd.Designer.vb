<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCouponUseAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberCouponUseAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtProductType = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProductLimitInfo = New System.Windows.Forms.Label()
        Me.RcDottedLine2 = New RiverControl.rcDottedLine()
        Me.dtpAttendTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpAttendDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nudMinusCount = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudMinusTime = New System.Windows.Forms.NumericUpDown()
        Me.txtMinusTime = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAttendResult = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtProductUseInfo = New System.Windows.Forms.Label()
        Me.lblProductUseInfo = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(448, 320)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(336, 320)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtProductUseInfo)
        Me.pnlMain.Controls.Add(Me.lblProductUseInfo)
        Me.pnlMain.Controls.Add(Me.txtAttendResult)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.nudMinusTime)
        Me.pnlMain.Controls.Add(Me.txtMinusTime)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.nudMinusCount)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.dtpAttendTime)
        Me.pnlMain.Controls.Add(Me.dtpAttendDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.RcDottedLine2)
        Me.pnlMain.Controls.Add(Me.txtProductLimitInfo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.txtProductType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(544, 304)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "쿠폰 차감"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(160, 64)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(368, 24)
        Me.txtProductName.TabIndex = 4
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductType
        '
        Me.txtProductType.BackColor = System.Drawing.Color.Transparent
        Me.txtProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductType.ForeColor = System.Drawing.Color.Black
        Me.txtProductType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductType.Location = New System.Drawing.Point(120, 64)
        Me.txtProductType.Name = "txtProductType"
        Me.txtProductType.Size = New System.Drawing.Size(48, 24)
        Me.txtProductType.TabIndex = 3
        Me.txtProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "상품"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(528, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "상품 등록시 쿠폰 및 시간형으로 설정된 상품의 남은 이용 기간을 차감합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "이용 기간"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductLimitInfo
        '
        Me.txtProductLimitInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtProductLimitInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductLimitInfo.ForeColor = System.Drawing.Color.Black
        Me.txtProductLimitInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductLimitInfo.Location = New System.Drawing.Point(120, 96)
        Me.txtProductLimitInfo.Name = "txtProductLimitInfo"
        Me.txtProductLimitInfo.Size = New System.Drawing.Size(408, 24)
        Me.txtProductLimitInfo.TabIndex = 6
        Me.txtProductLimitInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine2
        '
        Me.RcDottedLine2.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine2.BackgroundImage = CType(resources.GetObject("RcDottedLine2.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine2.Location = New System.Drawing.Point(8, 160)
        Me.RcDottedLine2.Name = "RcDottedLine2"
        Me.RcDottedLine2.Size = New System.Drawing.Size(528, 9)
        Me.RcDottedLine2.TabIndex = 7
        Me.RcDottedLine2.TabStop = False
        '
        'dtpAttendTime
        '
        Me.dtpAttendTime.CustomFormat = "HH:mm"
        Me.dtpAttendTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendTime.Location = New System.Drawing.Point(248, 176)
        Me.dtpAttendTime.Name = "dtpAttendTime"
        Me.dtpAttendTime.ShowUpDown = True
        Me.dtpAttendTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpAttendTime.TabIndex = 10
        '
        'dtpAttendDate
        '
        Me.dtpAttendDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpAttendDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAttendDate.Location = New System.Drawing.Point(120, 176)
        Me.dtpAttendDate.Name = "dtpAttendDate"
        Me.dtpAttendDate.Size = New System.Drawing.Size(120, 25)
        Me.dtpAttendDate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "사용 일시"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudMinusCount
        '
        Me.nudMinusCount.Enabled = False
        Me.nudMinusCount.Location = New System.Drawing.Point(120, 208)
        Me.nudMinusCount.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusCount.Name = "nudMinusCount"
        Me.nudMinusCount.Size = New System.Drawing.Size(80, 25)
        Me.nudMinusCount.TabIndex = 12
        Me.nudMinusCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(200, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 23)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "회 차감"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "쿠폰 사용"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudMinusTime
        '
        Me.nudMinusTime.Enabled = False
        Me.nudMinusTime.Location = New System.Drawing.Point(120, 240)
        Me.nudMinusTime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudMinusTime.Name = "nudMinusTime"
        Me.nudMinusTime.Size = New System.Drawing.Size(80, 25)
        Me.nudMinusTime.TabIndex = 15
        Me.nudMinusTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMinusTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtMinusTime
        '
        Me.txtMinusTime.BackColor = System.Drawing.Color.Transparent
        Me.txtMinusTime.ForeColor = System.Drawing.Color.DimGray
        Me.txtMinusTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMinusTime.Location = New System.Drawing.Point(200, 241)
        Me.txtMinusTime.Name = "txtMinusTime"
        Me.txtMinusTime.Size = New System.Drawing.Size(104, 23)
        Me.txtMinusTime.TabIndex = 16
        Me.txtMinusTime.Text = "시간 차감"
        Me.txtMinusTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "시간 사용"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttendResult
        '
        Me.txtAttendResult.BackColor = System.Drawing.Color.White
        Me.txtAttendResult.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendResult.ForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.Location = New System.Drawing.Point(120, 272)
        Me.txtAttendResult.MaxLength = 200
        Me.txtAttendResult.Name = "txtAttendResult"
        Me.txtAttendResult.SetBackColor = System.Drawing.Color.White
        Me.txtAttendResult.SetBackColorChange = True
        Me.txtAttendResult.SetEnterToTabTF = False
        Me.txtAttendResult.SetForeColor = System.Drawing.Color.Black
        Me.txtAttendResult.SetInputAutoComma = True
        Me.txtAttendResult.SetInputDecimalPoint = False
        Me.txtAttendResult.SetInputMinus = False
        Me.txtAttendResult.SetInputNumber = False
        Me.txtAttendResult.SetInputPlus = False
        Me.txtAttendResult.Size = New System.Drawing.Size(416, 25)
        Me.txtAttendResult.TabIndex = 18
        Me.txtAttendResult.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "메모"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductUseInfo
        '
        Me.txtProductUseInfo.BackColor = System.Drawing.Color.Transparent
        Me.txtProductUseInfo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductUseInfo.ForeColor = System.Drawing.Color.Black
        Me.txtProductUseInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductUseInfo.Location = New System.Drawing.Point(120, 128)
        Me.txtProductUseInfo.Name = "txtProductUseInfo"
        Me.txtProductUseInfo.Size = New System.Drawing.Size(408, 24)
        Me.txtProductUseInfo.TabIndex = 20
        Me.txtProductUseInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductUseInfo
        '
        Me.lblProductUseInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProductUseInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblProductUseInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductUseInfo.Location = New System.Drawing.Point(8, 128)
        Me.lblProductUseInfo.Name = "lblProductUseInfo"
        Me.lblProductUseInfo.Size = New System.Drawing.Size(104, 24)
        Me.lblProductUseInfo.TabIndex = 19
        Me.lblProductUseInfo.Text = "남은 쿠폰"
        Me.lblProductUseInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberCouponUseAdd
        '
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Name = "frmMemberCouponUseAdd"
        Me.Text = "쿠폰 차감"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinusTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents txtProductType As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtProductLimitInfo As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RcDottedLine2 As RiverControl.rcDottedLine
    Friend WithEvents dtpAttendTime As DateTimePicker
    Friend WithEvents dtpAttendDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents nudMinusCount As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents nudMinusTime As NumericUpDown
    Friend WithEvents txtMinusTime As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtAttendResult As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtProductUseInfo As Label
    Friend WithEvents lblProductUseInfo As Label
End Class

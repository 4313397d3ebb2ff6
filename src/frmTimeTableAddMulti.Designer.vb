<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeTableAddMulti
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
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.dtpStartTime = New System.Windows.Forms.DateTimePicker()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.nudRunTime = New System.Windows.Forms.NumericUpDown()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.nudRestTime = New System.Windows.Forms.NumericUpDown()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.nudLoopCount = New System.Windows.Forms.NumericUpDown()
		Me.cboStartBellType = New RiverControl.RiverCombo()
		Me.cboRestBellType = New RiverControl.RiverCombo()
		Me.cboRunBellType = New RiverControl.RiverCombo()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.chkSunTF = New RiverControl.rcCheckBox()
		Me.chkMonTF = New RiverControl.rcCheckBox()
		Me.chkTueTF = New RiverControl.rcCheckBox()
		Me.chkWedTF = New RiverControl.rcCheckBox()
		Me.chkThuTF = New RiverControl.rcCheckBox()
		Me.chkFriTF = New RiverControl.rcCheckBox()
		Me.chkSatTF = New RiverControl.rcCheckBox()
		Me.Panel4 = New System.Windows.Forms.Panel()
		Me.txtTimeTableDesc = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.pnlMain.SuspendLayout()
		CType(dt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nudRunTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nudRestTime, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nudLoopCount, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel4.SuspendLayout()
		Me.SuspendLayout()
		'
		'btnCancel
		'
		Me.btnCancel.Location = New System.Drawing.Point(360, 424)
		'
		'btnOk
		'
		Me.btnOk.Location = New System.Drawing.Point(248, 424)
		'
		'pnlMain
		'
		Me.pnlMain.Controls.Add(Me.Label5)
		Me.pnlMain.Controls.Add(Me.nudLoopCount)
		Me.pnlMain.Controls.Add(Me.Label10)
		Me.pnlMain.Controls.Add(Me.cboStartBellType)
		Me.pnlMain.Controls.Add(Me.Label9)
		Me.pnlMain.Controls.Add(Me.cboRestBellType)
		Me.pnlMain.Controls.Add(Me.Panel4)
		Me.pnlMain.Controls.Add(Me.cboRunBellType)
		Me.pnlMain.Controls.Add(Me.chkSatTF)
		Me.pnlMain.Controls.Add(Me.Label6)
		Me.pnlMain.Controls.Add(Me.dtpStartTime)
		Me.pnlMain.Controls.Add(Me.chkFriTF)
		Me.pnlMain.Controls.Add(Me.Label1)
		Me.pnlMain.Controls.Add(Me.chkThuTF)
		Me.pnlMain.Controls.Add(Me.Label4)
		Me.pnlMain.Controls.Add(Me.chkWedTF)
		Me.pnlMain.Controls.Add(Me.nudRestTime)
		Me.pnlMain.Controls.Add(Me.chkTueTF)
		Me.pnlMain.Controls.Add(Me.nudRunTime)
		Me.pnlMain.Controls.Add(Me.chkMonTF)
		Me.pnlMain.Controls.Add(Me.Label2)
		Me.pnlMain.Controls.Add(Me.chkSunTF)
		Me.pnlMain.Controls.Add(Me.Label3)
		Me.pnlMain.Controls.Add(Me.Label7)
		Me.pnlMain.Controls.Add(Me.Label14)
		Me.pnlMain.Size = New System.Drawing.Size(456, 408)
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
		Me.Label14.Text = "시간 일괄 등록"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label6.ForeColor = System.Drawing.Color.DimGray
		Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label6.Location = New System.Drawing.Point(8, 72)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(104, 23)
		Me.Label6.TabIndex = 0
		Me.Label6.Text = "업무 시작"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'dtpStartTime
		'
		Me.dtpStartTime.CustomFormat = "tt hh시 mm분"
		Me.dtpStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpStartTime.Location = New System.Drawing.Point(248, 71)
		Me.dtpStartTime.Name = "dtpStartTime"
		Me.dtpStartTime.ShowUpDown = True
		Me.dtpStartTime.Size = New System.Drawing.Size(136, 25)
		Me.dtpStartTime.TabIndex = 2
		Me.dtpStartTime.Value = New Date(2017, 10, 17, 9, 0, 0, 0)
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label1.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Location = New System.Drawing.Point(8, 104)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(104, 23)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "업무 시간"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'nudRunTime
		'
		Me.nudRunTime.Location = New System.Drawing.Point(248, 103)
		Me.nudRunTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
		Me.nudRunTime.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
		Me.nudRunTime.Name = "nudRunTime"
		Me.nudRunTime.Size = New System.Drawing.Size(64, 25)
		Me.nudRunTime.TabIndex = 5
		Me.nudRunTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nudRunTime.Value = New Decimal(New Integer() {50, 0, 0, 0})
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.ForeColor = System.Drawing.Color.DimGray
		Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label4.Location = New System.Drawing.Point(312, 104)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(56, 23)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "분"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'nudRestTime
		'
		Me.nudRestTime.Location = New System.Drawing.Point(248, 135)
		Me.nudRestTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
		Me.nudRestTime.Name = "nudRestTime"
		Me.nudRestTime.Size = New System.Drawing.Size(64, 25)
		Me.nudRestTime.TabIndex = 9
		Me.nudRestTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nudRestTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.ForeColor = System.Drawing.Color.DimGray
		Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label2.Location = New System.Drawing.Point(312, 136)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(56, 23)
		Me.Label2.TabIndex = 10
		Me.Label2.Text = "분"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label3.ForeColor = System.Drawing.Color.DimGray
		Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label3.Location = New System.Drawing.Point(8, 136)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(104, 23)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "쉬는 시간"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'nudLoopCount
		'
		Me.nudLoopCount.Location = New System.Drawing.Point(120, 167)
		Me.nudLoopCount.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.nudLoopCount.Name = "nudLoopCount"
		Me.nudLoopCount.Size = New System.Drawing.Size(64, 25)
		Me.nudLoopCount.TabIndex = 1
		Me.nudLoopCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nudLoopCount.Value = New Decimal(New Integer() {6, 0, 0, 0})
		'
		'cboStartBellType
		'
		Me.cboStartBellType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboStartBellType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboStartBellType.fnSetDefaultTextColor = True
		Me.cboStartBellType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
		Me.cboStartBellType.ItemHeight = 19
		Me.cboStartBellType.Location = New System.Drawing.Point(120, 71)
		Me.cboStartBellType.Name = "cboStartBellType"
		Me.cboStartBellType.Size = New System.Drawing.Size(120, 25)
		Me.cboStartBellType.TabIndex = 1
		'
		'cboRestBellType
		'
		Me.cboRestBellType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboRestBellType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboRestBellType.fnSetDefaultTextColor = True
		Me.cboRestBellType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
		Me.cboRestBellType.ItemHeight = 19
		Me.cboRestBellType.Location = New System.Drawing.Point(120, 135)
		Me.cboRestBellType.Name = "cboRestBellType"
		Me.cboRestBellType.Size = New System.Drawing.Size(120, 25)
		Me.cboRestBellType.TabIndex = 8
		'
		'cboRunBellType
		'
		Me.cboRunBellType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboRunBellType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboRunBellType.fnSetDefaultTextColor = True
		Me.cboRunBellType.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
		Me.cboRunBellType.ItemHeight = 19
		Me.cboRunBellType.Location = New System.Drawing.Point(120, 103)
		Me.cboRunBellType.Name = "cboRunBellType"
		Me.cboRunBellType.Size = New System.Drawing.Size(120, 25)
		Me.cboRunBellType.TabIndex = 4
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label7.Location = New System.Drawing.Point(8, 224)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(104, 23)
		Me.Label7.TabIndex = 4
		Me.Label7.Text = "적용 요일"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'chkSunTF
		'
		Me.chkSunTF.BackColor = System.Drawing.Color.Transparent
		Me.chkSunTF.Checked = False
		Me.chkSunTF.EventEnabled = True
		Me.chkSunTF.fnGetText = "일"
		Me.chkSunTF.ForeColor = System.Drawing.Color.OrangeRed
		Me.chkSunTF.Location = New System.Drawing.Point(8, 256)
		Me.chkSunTF.Name = "chkSunTF"
		Me.chkSunTF.Size = New System.Drawing.Size(56, 24)
		Me.chkSunTF.TabIndex = 5
		'
		'chkMonTF
		'
		Me.chkMonTF.BackColor = System.Drawing.Color.Transparent
		Me.chkMonTF.Checked = True
		Me.chkMonTF.EventEnabled = True
		Me.chkMonTF.fnGetText = "월"
		Me.chkMonTF.Location = New System.Drawing.Point(72, 256)
		Me.chkMonTF.Name = "chkMonTF"
		Me.chkMonTF.Size = New System.Drawing.Size(56, 24)
		Me.chkMonTF.TabIndex = 6
		'
		'chkTueTF
		'
		Me.chkTueTF.BackColor = System.Drawing.Color.Transparent
		Me.chkTueTF.Checked = True
		Me.chkTueTF.EventEnabled = True
		Me.chkTueTF.fnGetText = "화"
		Me.chkTueTF.Location = New System.Drawing.Point(136, 256)
		Me.chkTueTF.Name = "chkTueTF"
		Me.chkTueTF.Size = New System.Drawing.Size(56, 24)
		Me.chkTueTF.TabIndex = 7
		'
		'chkWedTF
		'
		Me.chkWedTF.BackColor = System.Drawing.Color.Transparent
		Me.chkWedTF.Checked = True
		Me.chkWedTF.EventEnabled = True
		Me.chkWedTF.fnGetText = "수"
		Me.chkWedTF.Location = New System.Drawing.Point(200, 256)
		Me.chkWedTF.Name = "chkWedTF"
		Me.chkWedTF.Size = New System.Drawing.Size(56, 24)
		Me.chkWedTF.TabIndex = 8
		'
		'chkThuTF
		'
		Me.chkThuTF.BackColor = System.Drawing.Color.Transparent
		Me.chkThuTF.Checked = True
		Me.chkThuTF.EventEnabled = True
		Me.chkThuTF.fnGetText = "목"
		Me.chkThuTF.Location = New System.Drawing.Point(264, 256)
		Me.chkThuTF.Name = "chkThuTF"
		Me.chkThuTF.Size = New System.Drawing.Size(56, 24)
		Me.chkThuTF.TabIndex = 9
		'
		'chkFriTF
		'
		Me.chkFriTF.BackColor = System.Drawing.Color.Transparent
		Me.chkFriTF.Checked = True
		Me.chkFriTF.EventEnabled = True
		Me.chkFriTF.fnGetText = "금"
		Me.chkFriTF.Location = New System.Drawing.Point(328, 256)
		Me.chkFriTF.Name = "chkFriTF"
		Me.chkFriTF.Size = New System.Drawing.Size(56, 24)
		Me.chkFriTF.TabIndex = 10
		'
		'chkSatTF
		'
		Me.chkSatTF.BackColor = System.Drawing.Color.Transparent
		Me.chkSatTF.Checked = False
		Me.chkSatTF.EventEnabled = True
		Me.chkSatTF.fnGetText = "토"
		Me.chkSatTF.ForeColor = System.Drawing.Color.DodgerBlue
		Me.chkSatTF.Location = New System.Drawing.Point(392, 256)
		Me.chkSatTF.Name = "chkSatTF"
		Me.chkSatTF.Size = New System.Drawing.Size(56, 24)
		Me.chkSatTF.TabIndex = 11
		'
		'Panel4
		'
		Me.Panel4.BackColor = System.Drawing.Color.DimGray
		Me.Panel4.Controls.Add(Me.txtTimeTableDesc)
		Me.Panel4.Location = New System.Drawing.Point(8, 312)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(440, 88)
		Me.Panel4.TabIndex = 12
		'
		'txtTimeTableDesc
		'
		Me.txtTimeTableDesc.BackColor = System.Drawing.Color.Transparent
		Me.txtTimeTableDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
		Me.txtTimeTableDesc.ForeColor = System.Drawing.Color.Gold
		Me.txtTimeTableDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtTimeTableDesc.Location = New System.Drawing.Point(8, 8)
		Me.txtTimeTableDesc.Name = "txtTimeTableDesc"
		Me.txtTimeTableDesc.Size = New System.Drawing.Size(424, 72)
		Me.txtTimeTableDesc.TabIndex = 0
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label9.Location = New System.Drawing.Point(8, 40)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(104, 23)
		Me.Label9.TabIndex = 1
		Me.Label9.Text = "일정 설정"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label10.ForeColor = System.Drawing.Color.DimGray
		Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label10.Location = New System.Drawing.Point(8, 168)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(104, 23)
		Me.Label10.TabIndex = 13
		Me.Label10.Text = "패턴 반복"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.ForeColor = System.Drawing.Color.DimGray
		Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label5.Location = New System.Drawing.Point(192, 168)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(56, 23)
		Me.Label5.TabIndex = 14
		Me.Label5.Text = "회 반복"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'frmTimeTableAddMulti
		'
		Me.ClientSize = New System.Drawing.Size(472, 464)
		Me.Name = "frmTimeTableAddMulti"
		Me.Text = "시간 일괄 등록"
		Me.pnlMain.ResumeLayout(False)
		CType(dt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudRunTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudRestTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nudLoopCount, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel4.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents nudLoopCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudRestTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nudRunTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkSatTF As RiverControl.rcCheckBox
    Friend WithEvents chkFriTF As RiverControl.rcCheckBox
    Friend WithEvents chkThuTF As RiverControl.rcCheckBox
    Friend WithEvents chkWedTF As RiverControl.rcCheckBox
    Friend WithEvents chkTueTF As RiverControl.rcCheckBox
    Friend WithEvents chkMonTF As RiverControl.rcCheckBox
    Friend WithEvents chkSunTF As RiverControl.rcCheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboRestBellType As RiverControl.RiverCombo
    Friend WithEvents cboRunBellType As RiverControl.RiverCombo
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtTimeTableDesc As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboStartBellType As RiverControl.RiverCombo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class

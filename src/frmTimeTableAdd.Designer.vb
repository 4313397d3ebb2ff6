<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeTableAdd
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTimeTableName = New RiverControl.RiverTextBox()
        Me.cboBellTypeKey = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpChimeTime = New System.Windows.Forms.DateTimePicker()
        Me.cboWeekDate = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(304, 184)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(192, 184)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboWeekDate)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.dtpChimeTime)
        Me.pnlMain.Controls.Add(Me.cboBellTypeKey)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtTimeTableName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(400, 168)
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
        Me.Label14.Text = "시간 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "알림명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimeTableName
        '
        Me.txtTimeTableName.BackColor = System.Drawing.Color.White
        Me.txtTimeTableName.ForeColor = System.Drawing.Color.Black
        Me.txtTimeTableName.Location = New System.Drawing.Point(120, 40)
        Me.txtTimeTableName.MaxLength = 40
        Me.txtTimeTableName.Name = "txtTimeTableName"
        Me.txtTimeTableName.SetBackColor = System.Drawing.Color.White
        Me.txtTimeTableName.SetBackColorChange = True
        Me.txtTimeTableName.SetEnterToTabTF = False
        Me.txtTimeTableName.SetForeColor = System.Drawing.Color.Black
        Me.txtTimeTableName.SetInputAutoComma = False
        Me.txtTimeTableName.SetInputDecimalPoint = False
        Me.txtTimeTableName.SetInputMinus = False
        Me.txtTimeTableName.SetInputNumber = False
        Me.txtTimeTableName.SetInputPlus = False
        Me.txtTimeTableName.Size = New System.Drawing.Size(152, 25)
        Me.txtTimeTableName.TabIndex = 2
        Me.txtTimeTableName.TextDefault = ""
        '
        'cboBellTypeKey
        '
        Me.cboBellTypeKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBellTypeKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBellTypeKey.fnSetDefaultTextColor = True
        Me.cboBellTypeKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBellTypeKey.ItemHeight = 19
        Me.cboBellTypeKey.Location = New System.Drawing.Point(120, 72)
        Me.cboBellTypeKey.Name = "cboBellTypeKey"
        Me.cboBellTypeKey.Size = New System.Drawing.Size(152, 25)
        Me.cboBellTypeKey.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "벨소리"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "시간"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpChimeTime
        '
        Me.dtpChimeTime.CustomFormat = "tt hh시 mm분"
        Me.dtpChimeTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpChimeTime.Location = New System.Drawing.Point(120, 104)
        Me.dtpChimeTime.Name = "dtpChimeTime"
        Me.dtpChimeTime.ShowUpDown = True
        Me.dtpChimeTime.Size = New System.Drawing.Size(152, 25)
        Me.dtpChimeTime.TabIndex = 6
        Me.dtpChimeTime.Value = New Date(2017, 10, 17, 9, 0, 0, 0)
        '
        'cboWeekDate
        '
        Me.cboWeekDate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWeekDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeekDate.fnSetDefaultTextColor = True
        Me.cboWeekDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboWeekDate.ItemHeight = 19
        Me.cboWeekDate.Location = New System.Drawing.Point(120, 136)
        Me.cboWeekDate.Name = "cboWeekDate"
        Me.cboWeekDate.Size = New System.Drawing.Size(152, 25)
        Me.cboWeekDate.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "요일"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmTimeTableAdd
        '
        Me.ClientSize = New System.Drawing.Size(416, 224)
        Me.Name = "frmTimeTableAdd"
        Me.Text = "시간 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtTimeTableName As RiverControl.RiverTextBox
    Friend WithEvents cboBellTypeKey As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents dtpChimeTime As DateTimePicker
    Friend WithEvents cboWeekDate As RiverControl.RiverCombo
    Friend WithEvents Label3 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReserveCloseAdd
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
    '코드 편집기에서는 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dtpReserveDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboReserveRoom = New RiverControl.RiverCombo()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblReserveTimeTindle = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEtcMemo = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpReserveTimeStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpReserveTimeEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rsCloseType = New RiverControl.rcSwitch()
        Me.cboReserveUserName = New RiverControl.RiverCombo()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(368, 248)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(256, 248)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lblUserName)
        Me.pnlMain.Controls.Add(Me.cboReserveUserName)
        Me.pnlMain.Controls.Add(Me.rsCloseType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpReserveTimeEnd)
        Me.pnlMain.Controls.Add(Me.dtpReserveTimeStart)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblReserveTimeTindle)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.cboReserveRoom)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.dtpReserveDate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(464, 232)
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
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "예약 불가 호실 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveDate
        '
        Me.dtpReserveDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpReserveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveDate.Location = New System.Drawing.Point(120, 40)
        Me.dtpReserveDate.Name = "dtpReserveDate"
        Me.dtpReserveDate.Size = New System.Drawing.Size(144, 25)
        Me.dtpReserveDate.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "등록 일자"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboReserveRoom
        '
        Me.cboReserveRoom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveRoom.fnSetDefaultTextColor = True
        Me.cboReserveRoom.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveRoom.ItemHeight = 19
        Me.cboReserveRoom.Location = New System.Drawing.Point(120, 136)
        Me.cboReserveRoom.Name = "cboReserveRoom"
        Me.cboReserveRoom.Size = New System.Drawing.Size(144, 25)
        Me.cboReserveRoom.TabIndex = 46
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "호실"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReserveTimeTindle
        '
        Me.lblReserveTimeTindle.BackColor = System.Drawing.Color.Transparent
        Me.lblReserveTimeTindle.ForeColor = System.Drawing.Color.DimGray
        Me.lblReserveTimeTindle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReserveTimeTindle.Location = New System.Drawing.Point(272, 73)
        Me.lblReserveTimeTindle.Name = "lblReserveTimeTindle"
        Me.lblReserveTimeTindle.Size = New System.Drawing.Size(32, 23)
        Me.lblReserveTimeTindle.TabIndex = 50
        Me.lblReserveTimeTindle.Text = "~"
        Me.lblReserveTimeTindle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "등록 시간"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 200)
        Me.txtEtcMemo.MaxLength = 500
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtEtcMemo.SetBackColorChange = True
        Me.txtEtcMemo.SetEnterToTabTF = False
        Me.txtEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.SetInputAutoComma = True
        Me.txtEtcMemo.SetInputDecimalPoint = False
        Me.txtEtcMemo.SetInputMinus = False
        Me.txtEtcMemo.SetInputNumber = False
        Me.txtEtcMemo.SetInputPlus = False
        Me.txtEtcMemo.Size = New System.Drawing.Size(336, 25)
        Me.txtEtcMemo.TabIndex = 54
        Me.txtEtcMemo.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "등록 메모"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveTimeStart
        '
        Me.dtpReserveTimeStart.CustomFormat = "HH:mm"
        Me.dtpReserveTimeStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTimeStart.Location = New System.Drawing.Point(120, 72)
        Me.dtpReserveTimeStart.Name = "dtpReserveTimeStart"
        Me.dtpReserveTimeStart.Size = New System.Drawing.Size(144, 25)
        Me.dtpReserveTimeStart.TabIndex = 55
        '
        'dtpReserveTimeEnd
        '
        Me.dtpReserveTimeEnd.CustomFormat = "HH:mm"
        Me.dtpReserveTimeEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTimeEnd.Location = New System.Drawing.Point(312, 72)
        Me.dtpReserveTimeEnd.Name = "dtpReserveTimeEnd"
        Me.dtpReserveTimeEnd.Size = New System.Drawing.Size(144, 25)
        Me.dtpReserveTimeEnd.TabIndex = 56
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsCloseType
        '
        Me.rsCloseType.BackColor = System.Drawing.Color.Transparent
        Me.rsCloseType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsCloseType.Checked = True
        Me.rsCloseType.fn3rdStatus = True
        Me.rsCloseType.fnChecked = True
        Me.rsCloseType.fnSelected = 0
        Me.rsCloseType.fnSet3rdText = "담당자"
        Me.rsCloseType.fnSet3rdValue = "1"
        Me.rsCloseType.fnSetOffText = "시간"
        Me.rsCloseType.fnSetOffValue = "2"
        Me.rsCloseType.fnSetOnText = "호실"
        Me.rsCloseType.fnSetOnValue = "0"
        Me.rsCloseType.Location = New System.Drawing.Point(120, 104)
        Me.rsCloseType.Name = "rsCloseType"
        Me.rsCloseType.Selected = 0
        Me.rsCloseType.Size = New System.Drawing.Size(336, 24)
        Me.rsCloseType.TabIndex = 58
        '
        'cboReserveUserName
        '
        Me.cboReserveUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboReserveUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReserveUserName.Enabled = False
        Me.cboReserveUserName.fnSetDefaultTextColor = True
        Me.cboReserveUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboReserveUserName.ItemHeight = 19
        Me.cboReserveUserName.Location = New System.Drawing.Point(120, 168)
        Me.cboReserveUserName.Name = "cboReserveUserName"
        Me.cboReserveUserName.Size = New System.Drawing.Size(144, 25)
        Me.cboReserveUserName.TabIndex = 59
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 168)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblUserName.TabIndex = 60
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmReserveCloseAdd
        '
        Me.ClientSize = New System.Drawing.Size(480, 288)
        Me.Name = "frmReserveCloseAdd"
        Me.Text = "예약 불가 호실 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents dtpReserveDate As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents cboReserveRoom As RiverControl.RiverCombo
    Friend WithEvents Label12 As Label
    Friend WithEvents lblReserveTimeTindle As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents txtEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpReserveTimeEnd As DateTimePicker
    Friend WithEvents dtpReserveTimeStart As DateTimePicker
    Friend WithEvents rsCloseType As RiverControl.rcSwitch
    Friend WithEvents Label1 As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents cboReserveUserName As RiverControl.RiverCombo
End Class

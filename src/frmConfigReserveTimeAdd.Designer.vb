<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmConfigReserveTimeAdd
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
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chkOutReserveSunTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveMonTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTueTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveWedTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveThuTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveFriTF = New RiverControl.rcCheckBox()
        Me.chkOutReserveSatTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpReserveTime = New System.Windows.Forms.DateTimePicker()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 184)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(360, 184)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpReserveTime)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label57)
        Me.pnlMain.Controls.Add(Me.chkOutReserveSunTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveMonTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTueTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveWedTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveThuTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveFriTF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveSatTF)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Size = New System.Drawing.Size(568, 168)
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(552, 23)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "예약 시간 등록"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label57.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.DimGray
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.Location = New System.Drawing.Point(8, 72)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(104, 24)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "적용 요일"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveSunTF
        '
        Me.chkOutReserveSunTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveSunTF.Checked = False
        Me.chkOutReserveSunTF.EventEnabled = True
        Me.chkOutReserveSunTF.fnGetText = "일"
        Me.chkOutReserveSunTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveSunTF.ForeColor = System.Drawing.Color.OrangeRed
        Me.chkOutReserveSunTF.Location = New System.Drawing.Point(120, 72)
        Me.chkOutReserveSunTF.Name = "chkOutReserveSunTF"
        Me.chkOutReserveSunTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveSunTF.TabIndex = 4
        '
        'chkOutReserveMonTF
        '
        Me.chkOutReserveMonTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveMonTF.Checked = False
        Me.chkOutReserveMonTF.EventEnabled = True
        Me.chkOutReserveMonTF.fnGetText = "월"
        Me.chkOutReserveMonTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveMonTF.Location = New System.Drawing.Point(184, 72)
        Me.chkOutReserveMonTF.Name = "chkOutReserveMonTF"
        Me.chkOutReserveMonTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveMonTF.TabIndex = 5
        '
        'chkOutReserveTueTF
        '
        Me.chkOutReserveTueTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTueTF.Checked = False
        Me.chkOutReserveTueTF.EventEnabled = True
        Me.chkOutReserveTueTF.fnGetText = "화"
        Me.chkOutReserveTueTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTueTF.Location = New System.Drawing.Point(248, 72)
        Me.chkOutReserveTueTF.Name = "chkOutReserveTueTF"
        Me.chkOutReserveTueTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTueTF.TabIndex = 6
        '
        'chkOutReserveWedTF
        '
        Me.chkOutReserveWedTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveWedTF.Checked = False
        Me.chkOutReserveWedTF.EventEnabled = True
        Me.chkOutReserveWedTF.fnGetText = "수"
        Me.chkOutReserveWedTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveWedTF.Location = New System.Drawing.Point(312, 72)
        Me.chkOutReserveWedTF.Name = "chkOutReserveWedTF"
        Me.chkOutReserveWedTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveWedTF.TabIndex = 7
        '
        'chkOutReserveThuTF
        '
        Me.chkOutReserveThuTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveThuTF.Checked = False
        Me.chkOutReserveThuTF.EventEnabled = True
        Me.chkOutReserveThuTF.fnGetText = "목"
        Me.chkOutReserveThuTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveThuTF.Location = New System.Drawing.Point(376, 72)
        Me.chkOutReserveThuTF.Name = "chkOutReserveThuTF"
        Me.chkOutReserveThuTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveThuTF.TabIndex = 8
        '
        'chkOutReserveFriTF
        '
        Me.chkOutReserveFriTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveFriTF.Checked = False
        Me.chkOutReserveFriTF.EventEnabled = True
        Me.chkOutReserveFriTF.fnGetText = "금"
        Me.chkOutReserveFriTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveFriTF.Location = New System.Drawing.Point(440, 72)
        Me.chkOutReserveFriTF.Name = "chkOutReserveFriTF"
        Me.chkOutReserveFriTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveFriTF.TabIndex = 9
        '
        'chkOutReserveSatTF
        '
        Me.chkOutReserveSatTF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveSatTF.Checked = False
        Me.chkOutReserveSatTF.EventEnabled = True
        Me.chkOutReserveSatTF.fnGetText = "토"
        Me.chkOutReserveSatTF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveSatTF.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkOutReserveSatTF.Location = New System.Drawing.Point(504, 72)
        Me.chkOutReserveSatTF.Name = "chkOutReserveSatTF"
        Me.chkOutReserveSatTF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveSatTF.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "시간"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpReserveTime
        '
        Me.dtpReserveTime.CustomFormat = "HH시 mm분"
        Me.dtpReserveTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReserveTime.Location = New System.Drawing.Point(120, 40)
        Me.dtpReserveTime.Name = "dtpReserveTime"
        Me.dtpReserveTime.ShowUpDown = True
        Me.dtpReserveTime.Size = New System.Drawing.Size(120, 25)
        Me.dtpReserveTime.TabIndex = 2
        '
        'frmConfigReserveTimeAdd
        '
        Me.ClientSize = New System.Drawing.Size(584, 224)
        Me.Name = "frmConfigReserveTimeAdd"
        Me.Text = "예약 시간 등록"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label29 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents chkOutReserveSunTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveMonTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTueTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveWedTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveThuTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveFriTF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveSatTF As RiverControl.rcCheckBox
    Friend WithEvents dtpReserveTime As DateTimePicker
    Friend WithEvents Label1 As Label
End Class

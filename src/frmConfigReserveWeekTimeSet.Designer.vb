<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigReserveWeekTimeSet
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
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.chkOutReserveTime13TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime14TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime12TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime15TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime11TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime16TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime10TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime17TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime09TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime18TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime08TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime19TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime07TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime20TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime06TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime21TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime05TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime22TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime04TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime23TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime03TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime02TF = New RiverControl.rcCheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkOutReserveTime01TF = New RiverControl.rcCheckBox()
        Me.chkOutReserveTime00TF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboWeek = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(536, 208)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(424, 208)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboWeek)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime13TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime14TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime12TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime15TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime11TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime16TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime10TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime17TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime09TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime18TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime08TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime19TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime07TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime20TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime06TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime21TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime05TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime22TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime04TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime23TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime03TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime02TF)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime01TF)
        Me.pnlMain.Controls.Add(Me.chkOutReserveTime00TF)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Size = New System.Drawing.Size(632, 192)
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(560, 23)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "요일별 예약 시간 설정"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(560, 23)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "요일별로 업무 시간이 다를 경우 설정합니다."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveTime13TF
        '
        Me.chkOutReserveTime13TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime13TF.Checked = True
        Me.chkOutReserveTime13TF.EventEnabled = True
        Me.chkOutReserveTime13TF.fnGetText = "13시"
        Me.chkOutReserveTime13TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime13TF.Location = New System.Drawing.Point(440, 128)
        Me.chkOutReserveTime13TF.Name = "chkOutReserveTime13TF"
        Me.chkOutReserveTime13TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime13TF.TabIndex = 66
        '
        'chkOutReserveTime14TF
        '
        Me.chkOutReserveTime14TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime14TF.Checked = True
        Me.chkOutReserveTime14TF.EventEnabled = True
        Me.chkOutReserveTime14TF.fnGetText = "14시"
        Me.chkOutReserveTime14TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime14TF.Location = New System.Drawing.Point(504, 128)
        Me.chkOutReserveTime14TF.Name = "chkOutReserveTime14TF"
        Me.chkOutReserveTime14TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime14TF.TabIndex = 67
        '
        'chkOutReserveTime12TF
        '
        Me.chkOutReserveTime12TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime12TF.Checked = True
        Me.chkOutReserveTime12TF.EventEnabled = True
        Me.chkOutReserveTime12TF.fnGetText = "12시"
        Me.chkOutReserveTime12TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime12TF.Location = New System.Drawing.Point(376, 128)
        Me.chkOutReserveTime12TF.Name = "chkOutReserveTime12TF"
        Me.chkOutReserveTime12TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime12TF.TabIndex = 65
        '
        'chkOutReserveTime15TF
        '
        Me.chkOutReserveTime15TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime15TF.Checked = True
        Me.chkOutReserveTime15TF.EventEnabled = True
        Me.chkOutReserveTime15TF.fnGetText = "15시"
        Me.chkOutReserveTime15TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime15TF.Location = New System.Drawing.Point(568, 128)
        Me.chkOutReserveTime15TF.Name = "chkOutReserveTime15TF"
        Me.chkOutReserveTime15TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime15TF.TabIndex = 68
        '
        'chkOutReserveTime11TF
        '
        Me.chkOutReserveTime11TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime11TF.Checked = True
        Me.chkOutReserveTime11TF.EventEnabled = True
        Me.chkOutReserveTime11TF.fnGetText = "11시"
        Me.chkOutReserveTime11TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime11TF.Location = New System.Drawing.Point(312, 128)
        Me.chkOutReserveTime11TF.Name = "chkOutReserveTime11TF"
        Me.chkOutReserveTime11TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime11TF.TabIndex = 64
        '
        'chkOutReserveTime16TF
        '
        Me.chkOutReserveTime16TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime16TF.Checked = True
        Me.chkOutReserveTime16TF.EventEnabled = True
        Me.chkOutReserveTime16TF.fnGetText = "16시"
        Me.chkOutReserveTime16TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime16TF.Location = New System.Drawing.Point(120, 160)
        Me.chkOutReserveTime16TF.Name = "chkOutReserveTime16TF"
        Me.chkOutReserveTime16TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime16TF.TabIndex = 69
        '
        'chkOutReserveTime10TF
        '
        Me.chkOutReserveTime10TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime10TF.Checked = True
        Me.chkOutReserveTime10TF.EventEnabled = True
        Me.chkOutReserveTime10TF.fnGetText = "10시"
        Me.chkOutReserveTime10TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime10TF.Location = New System.Drawing.Point(248, 128)
        Me.chkOutReserveTime10TF.Name = "chkOutReserveTime10TF"
        Me.chkOutReserveTime10TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime10TF.TabIndex = 63
        '
        'chkOutReserveTime17TF
        '
        Me.chkOutReserveTime17TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime17TF.Checked = True
        Me.chkOutReserveTime17TF.EventEnabled = True
        Me.chkOutReserveTime17TF.fnGetText = "17시"
        Me.chkOutReserveTime17TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime17TF.Location = New System.Drawing.Point(184, 160)
        Me.chkOutReserveTime17TF.Name = "chkOutReserveTime17TF"
        Me.chkOutReserveTime17TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime17TF.TabIndex = 70
        '
        'chkOutReserveTime09TF
        '
        Me.chkOutReserveTime09TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime09TF.Checked = True
        Me.chkOutReserveTime09TF.EventEnabled = True
        Me.chkOutReserveTime09TF.fnGetText = "09시"
        Me.chkOutReserveTime09TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime09TF.Location = New System.Drawing.Point(184, 128)
        Me.chkOutReserveTime09TF.Name = "chkOutReserveTime09TF"
        Me.chkOutReserveTime09TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime09TF.TabIndex = 62
        '
        'chkOutReserveTime18TF
        '
        Me.chkOutReserveTime18TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime18TF.Checked = False
        Me.chkOutReserveTime18TF.EventEnabled = True
        Me.chkOutReserveTime18TF.fnGetText = "18시"
        Me.chkOutReserveTime18TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime18TF.Location = New System.Drawing.Point(248, 160)
        Me.chkOutReserveTime18TF.Name = "chkOutReserveTime18TF"
        Me.chkOutReserveTime18TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime18TF.TabIndex = 71
        '
        'chkOutReserveTime08TF
        '
        Me.chkOutReserveTime08TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime08TF.Checked = False
        Me.chkOutReserveTime08TF.EventEnabled = True
        Me.chkOutReserveTime08TF.fnGetText = "08시"
        Me.chkOutReserveTime08TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime08TF.Location = New System.Drawing.Point(120, 128)
        Me.chkOutReserveTime08TF.Name = "chkOutReserveTime08TF"
        Me.chkOutReserveTime08TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime08TF.TabIndex = 61
        '
        'chkOutReserveTime19TF
        '
        Me.chkOutReserveTime19TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime19TF.Checked = False
        Me.chkOutReserveTime19TF.EventEnabled = True
        Me.chkOutReserveTime19TF.fnGetText = "19시"
        Me.chkOutReserveTime19TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime19TF.Location = New System.Drawing.Point(312, 160)
        Me.chkOutReserveTime19TF.Name = "chkOutReserveTime19TF"
        Me.chkOutReserveTime19TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime19TF.TabIndex = 72
        '
        'chkOutReserveTime07TF
        '
        Me.chkOutReserveTime07TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime07TF.Checked = False
        Me.chkOutReserveTime07TF.EventEnabled = True
        Me.chkOutReserveTime07TF.fnGetText = "07시"
        Me.chkOutReserveTime07TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime07TF.Location = New System.Drawing.Point(568, 96)
        Me.chkOutReserveTime07TF.Name = "chkOutReserveTime07TF"
        Me.chkOutReserveTime07TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime07TF.TabIndex = 60
        '
        'chkOutReserveTime20TF
        '
        Me.chkOutReserveTime20TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime20TF.Checked = False
        Me.chkOutReserveTime20TF.EventEnabled = True
        Me.chkOutReserveTime20TF.fnGetText = "20시"
        Me.chkOutReserveTime20TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime20TF.Location = New System.Drawing.Point(376, 160)
        Me.chkOutReserveTime20TF.Name = "chkOutReserveTime20TF"
        Me.chkOutReserveTime20TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime20TF.TabIndex = 73
        '
        'chkOutReserveTime06TF
        '
        Me.chkOutReserveTime06TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime06TF.Checked = False
        Me.chkOutReserveTime06TF.EventEnabled = True
        Me.chkOutReserveTime06TF.fnGetText = "06시"
        Me.chkOutReserveTime06TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime06TF.Location = New System.Drawing.Point(504, 96)
        Me.chkOutReserveTime06TF.Name = "chkOutReserveTime06TF"
        Me.chkOutReserveTime06TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime06TF.TabIndex = 59
        '
        'chkOutReserveTime21TF
        '
        Me.chkOutReserveTime21TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime21TF.Checked = False
        Me.chkOutReserveTime21TF.EventEnabled = True
        Me.chkOutReserveTime21TF.fnGetText = "21시"
        Me.chkOutReserveTime21TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime21TF.Location = New System.Drawing.Point(440, 160)
        Me.chkOutReserveTime21TF.Name = "chkOutReserveTime21TF"
        Me.chkOutReserveTime21TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime21TF.TabIndex = 74
        '
        'chkOutReserveTime05TF
        '
        Me.chkOutReserveTime05TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime05TF.Checked = False
        Me.chkOutReserveTime05TF.EventEnabled = True
        Me.chkOutReserveTime05TF.fnGetText = "05시"
        Me.chkOutReserveTime05TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime05TF.Location = New System.Drawing.Point(440, 96)
        Me.chkOutReserveTime05TF.Name = "chkOutReserveTime05TF"
        Me.chkOutReserveTime05TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime05TF.TabIndex = 58
        '
        'chkOutReserveTime22TF
        '
        Me.chkOutReserveTime22TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime22TF.Checked = False
        Me.chkOutReserveTime22TF.EventEnabled = True
        Me.chkOutReserveTime22TF.fnGetText = "22시"
        Me.chkOutReserveTime22TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime22TF.Location = New System.Drawing.Point(504, 160)
        Me.chkOutReserveTime22TF.Name = "chkOutReserveTime22TF"
        Me.chkOutReserveTime22TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime22TF.TabIndex = 75
        '
        'chkOutReserveTime04TF
        '
        Me.chkOutReserveTime04TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime04TF.Checked = False
        Me.chkOutReserveTime04TF.EventEnabled = True
        Me.chkOutReserveTime04TF.fnGetText = "04시"
        Me.chkOutReserveTime04TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime04TF.Location = New System.Drawing.Point(376, 96)
        Me.chkOutReserveTime04TF.Name = "chkOutReserveTime04TF"
        Me.chkOutReserveTime04TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime04TF.TabIndex = 57
        '
        'chkOutReserveTime23TF
        '
        Me.chkOutReserveTime23TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime23TF.Checked = False
        Me.chkOutReserveTime23TF.EventEnabled = True
        Me.chkOutReserveTime23TF.fnGetText = "23시"
        Me.chkOutReserveTime23TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime23TF.Location = New System.Drawing.Point(568, 160)
        Me.chkOutReserveTime23TF.Name = "chkOutReserveTime23TF"
        Me.chkOutReserveTime23TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime23TF.TabIndex = 76
        '
        'chkOutReserveTime03TF
        '
        Me.chkOutReserveTime03TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime03TF.Checked = False
        Me.chkOutReserveTime03TF.EventEnabled = True
        Me.chkOutReserveTime03TF.fnGetText = "03시"
        Me.chkOutReserveTime03TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime03TF.Location = New System.Drawing.Point(312, 96)
        Me.chkOutReserveTime03TF.Name = "chkOutReserveTime03TF"
        Me.chkOutReserveTime03TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime03TF.TabIndex = 56
        '
        'chkOutReserveTime02TF
        '
        Me.chkOutReserveTime02TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime02TF.Checked = False
        Me.chkOutReserveTime02TF.EventEnabled = True
        Me.chkOutReserveTime02TF.fnGetText = "02시"
        Me.chkOutReserveTime02TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime02TF.Location = New System.Drawing.Point(248, 96)
        Me.chkOutReserveTime02TF.Name = "chkOutReserveTime02TF"
        Me.chkOutReserveTime02TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime02TF.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "예약 가능 시간"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOutReserveTime01TF
        '
        Me.chkOutReserveTime01TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime01TF.Checked = False
        Me.chkOutReserveTime01TF.EventEnabled = True
        Me.chkOutReserveTime01TF.fnGetText = "01시"
        Me.chkOutReserveTime01TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime01TF.Location = New System.Drawing.Point(184, 96)
        Me.chkOutReserveTime01TF.Name = "chkOutReserveTime01TF"
        Me.chkOutReserveTime01TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime01TF.TabIndex = 54
        '
        'chkOutReserveTime00TF
        '
        Me.chkOutReserveTime00TF.BackColor = System.Drawing.Color.Transparent
        Me.chkOutReserveTime00TF.Checked = False
        Me.chkOutReserveTime00TF.EventEnabled = True
        Me.chkOutReserveTime00TF.fnGetText = "00시"
        Me.chkOutReserveTime00TF.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOutReserveTime00TF.Location = New System.Drawing.Point(120, 96)
        Me.chkOutReserveTime00TF.Name = "chkOutReserveTime00TF"
        Me.chkOutReserveTime00TF.Size = New System.Drawing.Size(56, 24)
        Me.chkOutReserveTime00TF.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "요일 선택"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWeek
        '
        Me.cboWeek.BackColor = System.Drawing.SystemColors.Window
        Me.cboWeek.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeek.fnSetDefaultTextColor = False
        Me.cboWeek.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboWeek.ItemHeight = 19
        Me.cboWeek.Location = New System.Drawing.Point(120, 64)
        Me.cboWeek.Name = "cboWeek"
        Me.cboWeek.Size = New System.Drawing.Size(112, 25)
        Me.cboWeek.TabIndex = 78
        '
        'frmConfigReserveWeekTimeSet
        '
        Me.ClientSize = New System.Drawing.Size(648, 248)
        Me.Name = "frmConfigReserveWeekTimeSet"
        Me.Text = "요일별 예약 시간 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkOutReserveTime13TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime14TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime12TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime15TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime11TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime16TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime10TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime17TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime09TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime18TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime08TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime19TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime07TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime20TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime06TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime21TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime05TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime22TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime04TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime23TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime03TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime02TF As RiverControl.rcCheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkOutReserveTime01TF As RiverControl.rcCheckBox
    Friend WithEvents chkOutReserveTime00TF As RiverControl.rcCheckBox
    Friend WithEvents cboWeek As RiverControl.RiverCombo
End Class

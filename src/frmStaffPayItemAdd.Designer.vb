<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffPayItemAdd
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
        Me.txtPayItemName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkPayItemType = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(336, 192)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(224, 192)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkPayItemType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtPayItemName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 176)
        '
        'txtPayItemName
        '
        Me.txtPayItemName.BackColor = System.Drawing.Color.White
        Me.txtPayItemName.ForeColor = System.Drawing.Color.Black
        Me.txtPayItemName.Location = New System.Drawing.Point(120, 71)
        Me.txtPayItemName.MaxLength = 20
        Me.txtPayItemName.Name = "txtPayItemName"
        Me.txtPayItemName.SetBackColor = System.Drawing.Color.White
        Me.txtPayItemName.SetBackColorChange = True
        Me.txtPayItemName.SetEnterToTabTF = False
        Me.txtPayItemName.SetForeColor = System.Drawing.Color.Black
        Me.txtPayItemName.SetInputAutoComma = False
        Me.txtPayItemName.SetInputDecimalPoint = False
        Me.txtPayItemName.SetInputMinus = False
        Me.txtPayItemName.SetInputNumber = False
        Me.txtPayItemName.SetInputPlus = False
        Me.txtPayItemName.Size = New System.Drawing.Size(304, 25)
        Me.txtPayItemName.TabIndex = 4
        Me.txtPayItemName.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "항목명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(416, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "급여 항목 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label1.Text = "구분"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPayItemType
        '
        Me.chkPayItemType.BackColor = System.Drawing.Color.Transparent
        Me.chkPayItemType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chkPayItemType.Checked = True
        Me.chkPayItemType.fnChecked = True
        Me.chkPayItemType.fnSetOffText = "공제"
        Me.chkPayItemType.fnSetOnText = "지급"
        Me.chkPayItemType.Location = New System.Drawing.Point(120, 40)
        Me.chkPayItemType.Name = "chkPayItemType"
        Me.chkPayItemType.Size = New System.Drawing.Size(128, 24)
        Me.chkPayItemType.TabIndex = 2
        '
        'frmStaffPayItemAdd
        '
        Me.ClientSize = New System.Drawing.Size(448, 232)
        Me.Name = "frmStaffPayItemAdd"
        Me.Text = "급여 항목 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtPayItemName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents chkPayItemType As RiverControl.rcSwitch
End Class

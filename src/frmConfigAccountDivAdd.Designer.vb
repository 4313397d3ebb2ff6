<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigAccountDivAdd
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
        Me.txtAccountDivName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoAccountType = New RiverControl.rcSwitch()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(312, 168)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(200, 168)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.rdoAccountType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtAccountDivName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'txtAccountDivName
        '
        Me.txtAccountDivName.BackColor = System.Drawing.Color.White
        Me.txtAccountDivName.ForeColor = System.Drawing.Color.Black
        Me.txtAccountDivName.Location = New System.Drawing.Point(120, 71)
        Me.txtAccountDivName.MaxLength = 10
        Me.txtAccountDivName.Name = "txtAccountDivName"
        Me.txtAccountDivName.SetBackColorChange = True
        Me.txtAccountDivName.SetEnterToTabTF = False
        Me.txtAccountDivName.SetForeColor = System.Drawing.Color.Black
        Me.txtAccountDivName.SetInputAutoComma = False
        Me.txtAccountDivName.SetInputDecimalPoint = False
        Me.txtAccountDivName.SetInputMinus = False
        Me.txtAccountDivName.SetInputNumber = False
        Me.txtAccountDivName.SetInputPlus = False
        Me.txtAccountDivName.Size = New System.Drawing.Size(280, 25)
        Me.txtAccountDivName.TabIndex = 4
        Me.txtAccountDivName.TextDefault = ""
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
        Me.Label14.Text = "계정 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "계정명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'rdoAccountType
        '
        Me.rdoAccountType.BackColor = System.Drawing.Color.Transparent
        Me.rdoAccountType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rdoAccountType.Checked = True
        Me.rdoAccountType.fnChecked = True
        Me.rdoAccountType.fnSetOffText = "지출"
        Me.rdoAccountType.fnSetOnText = "수입"
        Me.rdoAccountType.Location = New System.Drawing.Point(120, 40)
        Me.rdoAccountType.Name = "rdoAccountType"
        Me.rdoAccountType.Size = New System.Drawing.Size(128, 24)
        Me.rdoAccountType.TabIndex = 2
        '
        'frmConfigAccountDivAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigAccountDivAdd"
        Me.Text = "계정 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtAccountDivName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents rdoAccountType As RiverControl.rcSwitch
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffGroupAdd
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
        Me.txtLoginGroupName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.pnlMain.Controls.Add(Me.txtLoginGroupName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(432, 176)
        '
        'txtLoginGroupName
        '
        Me.txtLoginGroupName.BackColor = System.Drawing.Color.White
        Me.txtLoginGroupName.ForeColor = System.Drawing.Color.Black
        Me.txtLoginGroupName.Location = New System.Drawing.Point(120, 41)
        Me.txtLoginGroupName.MaxLength = 20
        Me.txtLoginGroupName.Name = "txtLoginGroupName"
        Me.txtLoginGroupName.SetBackColor = System.Drawing.Color.White
        Me.txtLoginGroupName.SetBackColorChange = True
        Me.txtLoginGroupName.SetEnterToTabTF = False
        Me.txtLoginGroupName.SetForeColor = System.Drawing.Color.Black
        Me.txtLoginGroupName.SetInputAutoComma = False
        Me.txtLoginGroupName.SetInputDecimalPoint = False
        Me.txtLoginGroupName.SetInputMinus = False
        Me.txtLoginGroupName.SetInputNumber = False
        Me.txtLoginGroupName.SetInputPlus = False
        Me.txtLoginGroupName.Size = New System.Drawing.Size(304, 25)
        Me.txtLoginGroupName.TabIndex = 11
        Me.txtLoginGroupName.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "부서명"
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
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "부서 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffGroupAdd
        '
        Me.ClientSize = New System.Drawing.Size(448, 232)
        Me.Name = "frmStaffGroupAdd"
        Me.Text = "부서 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtLoginGroupName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label14 As Windows.Forms.Label
End Class

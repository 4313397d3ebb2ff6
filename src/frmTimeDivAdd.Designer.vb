<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeDivAdd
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
        Me.txtTimeDivName = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.pnlMain.Controls.Add(Me.txtTimeDivName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'txtTimeDivName
        '
        Me.txtTimeDivName.BackColor = System.Drawing.Color.White
        Me.txtTimeDivName.ForeColor = System.Drawing.Color.Black
        Me.txtTimeDivName.Location = New System.Drawing.Point(120, 40)
        Me.txtTimeDivName.MaxLength = 20
        Me.txtTimeDivName.Name = "txtTimeDivName"
        Me.txtTimeDivName.SetBackColorChange = True
        Me.txtTimeDivName.SetEnterToTabTF = False
        Me.txtTimeDivName.SetForeColor = System.Drawing.Color.Black
        Me.txtTimeDivName.SetInputAutoComma = False
        Me.txtTimeDivName.SetInputDecimalPoint = False
        Me.txtTimeDivName.SetInputMinus = False
        Me.txtTimeDivName.SetInputNumber = False
        Me.txtTimeDivName.SetInputPlus = False
        Me.txtTimeDivName.Size = New System.Drawing.Size(280, 25)
        Me.txtTimeDivName.TabIndex = 2
        Me.txtTimeDivName.TextDefault = ""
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
        Me.Label2.Text = "시간 구성명"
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
        Me.Label14.Size = New System.Drawing.Size(384, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "시간 구성 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmTimeDivAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmTimeDivAdd"
        Me.Text = "시간 구성 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTimeDivName As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label14 As Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigReserveCancelReasonAdd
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
        Me.btnColorPicker = New RiverControl.rcColorPicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCancelReasonName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.pnlMain.Controls.Add(Me.btnColorPicker)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtCancelReasonName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'btnColorPicker
        '
        Me.btnColorPicker.BackColor = System.Drawing.SystemColors.Control
        Me.btnColorPicker.fnSetText = "변경"
        Me.btnColorPicker.Location = New System.Drawing.Point(120, 72)
        Me.btnColorPicker.Name = "btnColorPicker"
        Me.btnColorPicker.Size = New System.Drawing.Size(88, 24)
        Me.btnColorPicker.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "배경색"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCancelReasonName
        '
        Me.txtCancelReasonName.BackColor = System.Drawing.Color.White
        Me.txtCancelReasonName.ForeColor = System.Drawing.Color.Black
        Me.txtCancelReasonName.Location = New System.Drawing.Point(120, 40)
        Me.txtCancelReasonName.MaxLength = 10
        Me.txtCancelReasonName.Name = "txtCancelReasonName"
        Me.txtCancelReasonName.SetBackColor = System.Drawing.Color.White
        Me.txtCancelReasonName.SetBackColorChange = True
        Me.txtCancelReasonName.SetEnterToTabTF = False
        Me.txtCancelReasonName.SetForeColor = System.Drawing.Color.Black
        Me.txtCancelReasonName.SetInputAutoComma = False
        Me.txtCancelReasonName.SetInputDecimalPoint = False
        Me.txtCancelReasonName.SetInputMinus = False
        Me.txtCancelReasonName.SetInputNumber = False
        Me.txtCancelReasonName.SetInputPlus = False
        Me.txtCancelReasonName.Size = New System.Drawing.Size(280, 25)
        Me.txtCancelReasonName.TabIndex = 16
        Me.txtCancelReasonName.TextDefault = ""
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
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "취소 사유 등록"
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
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "취소사유"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigReserveCancelReasonAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigReserveCancelReasonAdd"
        Me.Text = "취소 사유 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnColorPicker As RiverControl.rcColorPicker
    Friend WithEvents Label1 As Label
    Friend WithEvents txtCancelReasonName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
End Class

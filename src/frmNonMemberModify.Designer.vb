<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNonMemberModify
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
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOldName = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtNewName = New RiverControl.RiverTextBox()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 200)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 200)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNewName)
        Me.pnlMain.Controls.Add(Me.lblMemberName)
        Me.pnlMain.Controls.Add(Me.txtOldName)
        Me.pnlMain.Controls.Add(Me.lblMemberNo)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 184)
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(456, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "화면에 표시할 비회원의 이름을 설정하여 주세요."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "비회원 표시명 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOldName
        '
        Me.txtOldName.BackColor = System.Drawing.Color.Transparent
        Me.txtOldName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtOldName.ForeColor = System.Drawing.Color.Black
        Me.txtOldName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtOldName.Location = New System.Drawing.Point(120, 64)
        Me.txtOldName.Name = "txtOldName"
        Me.txtOldName.Size = New System.Drawing.Size(160, 24)
        Me.txtOldName.TabIndex = 3
        Me.txtOldName.Text = "[회원번호]"
        Me.txtOldName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 64)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 2
        Me.lblMemberNo.Text = "표시명"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewName
        '
        Me.txtNewName.BackColor = System.Drawing.Color.White
        Me.txtNewName.ForeColor = System.Drawing.Color.Black
        Me.txtNewName.Location = New System.Drawing.Point(120, 96)
        Me.txtNewName.MaxLength = 40
        Me.txtNewName.Name = "txtNewName"
        Me.txtNewName.SetBackColor = System.Drawing.Color.White
        Me.txtNewName.SetBackColorChange = True
        Me.txtNewName.SetEnterToTabTF = False
        Me.txtNewName.SetForeColor = System.Drawing.Color.Black
        Me.txtNewName.SetInputAutoComma = False
        Me.txtNewName.SetInputDecimalPoint = False
        Me.txtNewName.SetInputMinus = False
        Me.txtNewName.SetInputNumber = False
        Me.txtNewName.SetInputPlus = False
        Me.txtNewName.Size = New System.Drawing.Size(136, 25)
        Me.txtNewName.TabIndex = 5
        Me.txtNewName.TextDefault = ""
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 96)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 4
        Me.lblMemberName.Text = "변경 표시명"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNonMemberModify
        '
        Me.ClientSize = New System.Drawing.Size(488, 240)
        Me.Name = "frmNonMemberModify"
        Me.Text = "비회원 표시명 변경"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label25 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtOldName As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtNewName As RiverControl.RiverTextBox
    Friend WithEvents lblMemberName As Label
End Class

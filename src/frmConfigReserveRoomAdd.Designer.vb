<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigReserveRoomAdd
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
        Me.txtReserveRoomName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRoomPwd = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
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
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.txtRoomPwd)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtReserveRoomName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'txtReserveRoomName
        '
        Me.txtReserveRoomName.BackColor = System.Drawing.Color.White
        Me.txtReserveRoomName.ForeColor = System.Drawing.Color.Black
        Me.txtReserveRoomName.Location = New System.Drawing.Point(120, 40)
        Me.txtReserveRoomName.MaxLength = 10
        Me.txtReserveRoomName.Name = "txtReserveRoomName"
        Me.txtReserveRoomName.SetBackColor = System.Drawing.Color.White
        Me.txtReserveRoomName.SetBackColorChange = True
        Me.txtReserveRoomName.SetEnterToTabTF = False
        Me.txtReserveRoomName.SetForeColor = System.Drawing.Color.Black
        Me.txtReserveRoomName.SetInputAutoComma = False
        Me.txtReserveRoomName.SetInputDecimalPoint = False
        Me.txtReserveRoomName.SetInputMinus = False
        Me.txtReserveRoomName.SetInputNumber = False
        Me.txtReserveRoomName.SetInputPlus = False
        Me.txtReserveRoomName.Size = New System.Drawing.Size(280, 25)
        Me.txtReserveRoomName.TabIndex = 5
        Me.txtReserveRoomName.TextDefault = ""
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
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "예약 호실 등록"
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
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "방이름"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRoomPwd
        '
        Me.txtRoomPwd.BackColor = System.Drawing.Color.White
        Me.txtRoomPwd.ForeColor = System.Drawing.Color.Black
        Me.txtRoomPwd.Location = New System.Drawing.Point(120, 72)
        Me.txtRoomPwd.MaxLength = 10
        Me.txtRoomPwd.Name = "txtRoomPwd"
        Me.txtRoomPwd.SetBackColor = System.Drawing.Color.White
        Me.txtRoomPwd.SetBackColorChange = True
        Me.txtRoomPwd.SetEnterToTabTF = False
        Me.txtRoomPwd.SetForeColor = System.Drawing.Color.Black
        Me.txtRoomPwd.SetInputAutoComma = False
        Me.txtRoomPwd.SetInputDecimalPoint = False
        Me.txtRoomPwd.SetInputMinus = False
        Me.txtRoomPwd.SetInputNumber = False
        Me.txtRoomPwd.SetInputPlus = False
        Me.txtRoomPwd.Size = New System.Drawing.Size(280, 25)
        Me.txtRoomPwd.TabIndex = 7
        Me.txtRoomPwd.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "비밀번호"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "비밀번호를 문자로 안내할 수 있습니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 104)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(280, 24)
        Me.RcCommentLabel1.TabIndex = 8
        '
        'frmConfigReserveRoomAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigReserveRoomAdd"
        Me.Text = "예약 호실 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtReserveRoomName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtRoomPwd As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

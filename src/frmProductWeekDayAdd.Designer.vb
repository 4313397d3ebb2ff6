<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductWeekDayAdd
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkSunTF = New RiverControl.rcCheckBox()
        Me.chkMonTF = New RiverControl.rcCheckBox()
        Me.chkTueTF = New RiverControl.rcCheckBox()
        Me.chkWedTF = New RiverControl.rcCheckBox()
        Me.chkThuTF = New RiverControl.rcCheckBox()
        Me.chkFriTF = New RiverControl.rcCheckBox()
        Me.chkSatTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 360)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 360)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.chkSatTF)
        Me.pnlMain.Controls.Add(Me.chkFriTF)
        Me.pnlMain.Controls.Add(Me.chkThuTF)
        Me.pnlMain.Controls.Add(Me.chkWedTF)
        Me.pnlMain.Controls.Add(Me.chkTueTF)
        Me.pnlMain.Controls.Add(Me.chkMonTF)
        Me.pnlMain.Controls.Add(Me.chkSunTF)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 344)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(448, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출입 요일 제한"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "요일 선택"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(448, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "회원권으로 출입 등록이 가능한 요일을 특정할 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSunTF
        '
        Me.chkSunTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSunTF.Checked = True
        Me.chkSunTF.EventEnabled = True
        Me.chkSunTF.fnGetText = "일요일"
        Me.chkSunTF.ForeColor = System.Drawing.Color.OrangeRed
        Me.chkSunTF.Location = New System.Drawing.Point(120, 64)
        Me.chkSunTF.Name = "chkSunTF"
        Me.chkSunTF.Size = New System.Drawing.Size(150, 24)
        Me.chkSunTF.TabIndex = 3
        '
        'chkMonTF
        '
        Me.chkMonTF.BackColor = System.Drawing.Color.Transparent
        Me.chkMonTF.Checked = True
        Me.chkMonTF.EventEnabled = True
        Me.chkMonTF.fnGetText = "월요일"
        Me.chkMonTF.Location = New System.Drawing.Point(120, 96)
        Me.chkMonTF.Name = "chkMonTF"
        Me.chkMonTF.Size = New System.Drawing.Size(150, 24)
        Me.chkMonTF.TabIndex = 4
        '
        'chkTueTF
        '
        Me.chkTueTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTueTF.Checked = True
        Me.chkTueTF.EventEnabled = True
        Me.chkTueTF.fnGetText = "화요일"
        Me.chkTueTF.Location = New System.Drawing.Point(120, 128)
        Me.chkTueTF.Name = "chkTueTF"
        Me.chkTueTF.Size = New System.Drawing.Size(150, 24)
        Me.chkTueTF.TabIndex = 5
        '
        'chkWedTF
        '
        Me.chkWedTF.BackColor = System.Drawing.Color.Transparent
        Me.chkWedTF.Checked = True
        Me.chkWedTF.EventEnabled = True
        Me.chkWedTF.fnGetText = "수요일"
        Me.chkWedTF.Location = New System.Drawing.Point(120, 160)
        Me.chkWedTF.Name = "chkWedTF"
        Me.chkWedTF.Size = New System.Drawing.Size(150, 24)
        Me.chkWedTF.TabIndex = 6
        '
        'chkThuTF
        '
        Me.chkThuTF.BackColor = System.Drawing.Color.Transparent
        Me.chkThuTF.Checked = True
        Me.chkThuTF.EventEnabled = True
        Me.chkThuTF.fnGetText = "목요일"
        Me.chkThuTF.Location = New System.Drawing.Point(120, 192)
        Me.chkThuTF.Name = "chkThuTF"
        Me.chkThuTF.Size = New System.Drawing.Size(150, 24)
        Me.chkThuTF.TabIndex = 7
        '
        'chkFriTF
        '
        Me.chkFriTF.BackColor = System.Drawing.Color.Transparent
        Me.chkFriTF.Checked = True
        Me.chkFriTF.EventEnabled = True
        Me.chkFriTF.fnGetText = "금요일"
        Me.chkFriTF.Location = New System.Drawing.Point(120, 224)
        Me.chkFriTF.Name = "chkFriTF"
        Me.chkFriTF.Size = New System.Drawing.Size(150, 24)
        Me.chkFriTF.TabIndex = 8
        '
        'chkSatTF
        '
        Me.chkSatTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSatTF.Checked = True
        Me.chkSatTF.EventEnabled = True
        Me.chkSatTF.fnGetText = "토요일"
        Me.chkSatTF.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkSatTF.Location = New System.Drawing.Point(120, 256)
        Me.chkSatTF.Name = "chkSatTF"
        Me.chkSatTF.Size = New System.Drawing.Size(150, 24)
        Me.chkSatTF.TabIndex = 9
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "출입 가능한 요일에 체크하여 주세요."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(8, 312)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(456, 24)
        Me.RcCommentLabel2.TabIndex = 10
        '
        'frmProductWeekDayAdd
        '
        Me.ClientSize = New System.Drawing.Size(488, 400)
        Me.Name = "frmProductWeekDayAdd"
        Me.Text = "출입 요일 제한"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents chkSunTF As RiverControl.rcCheckBox
    Friend WithEvents chkSatTF As RiverControl.rcCheckBox
    Friend WithEvents chkFriTF As RiverControl.rcCheckBox
    Friend WithEvents chkThuTF As RiverControl.rcCheckBox
    Friend WithEvents chkWedTF As RiverControl.rcCheckBox
    Friend WithEvents chkTueTF As RiverControl.rcCheckBox
    Friend WithEvents chkMonTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigCounselQuesAdd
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
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.lblHeadUserApply = New System.Windows.Forms.Label()
        Me.txtQuesTitle = New RiverControl.RiverTextBox()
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
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.lblHeadUserApply)
        Me.pnlMain.Controls.Add(Me.txtQuesTitle)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(408, 152)
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 72)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(120, 24)
        Me.chkUseTF.TabIndex = 4
        '
        'lblHeadUserApply
        '
        Me.lblHeadUserApply.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHeadUserApply.ForeColor = System.Drawing.Color.DimGray
        Me.lblHeadUserApply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadUserApply.Location = New System.Drawing.Point(8, 72)
        Me.lblHeadUserApply.Name = "lblHeadUserApply"
        Me.lblHeadUserApply.Size = New System.Drawing.Size(104, 24)
        Me.lblHeadUserApply.TabIndex = 3
        Me.lblHeadUserApply.Text = "사용"
        Me.lblHeadUserApply.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuesTitle
        '
        Me.txtQuesTitle.BackColor = System.Drawing.Color.White
        Me.txtQuesTitle.ForeColor = System.Drawing.Color.Black
        Me.txtQuesTitle.Location = New System.Drawing.Point(120, 40)
        Me.txtQuesTitle.MaxLength = 40
        Me.txtQuesTitle.Name = "txtQuesTitle"
        Me.txtQuesTitle.SetBackColor = System.Drawing.Color.White
        Me.txtQuesTitle.SetBackColorChange = True
        Me.txtQuesTitle.SetEnterToTabTF = False
        Me.txtQuesTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtQuesTitle.SetInputAutoComma = False
        Me.txtQuesTitle.SetInputDecimalPoint = False
        Me.txtQuesTitle.SetInputMinus = False
        Me.txtQuesTitle.SetInputNumber = False
        Me.txtQuesTitle.SetInputPlus = False
        Me.txtQuesTitle.Size = New System.Drawing.Size(280, 25)
        Me.txtQuesTitle.TabIndex = 2
        Me.txtQuesTitle.TextDefault = ""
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
        Me.Label14.Text = "상담 항목 등록"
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
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "상담항목질문"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigCounselQuesAdd
        '
        Me.ClientSize = New System.Drawing.Size(424, 208)
        Me.Name = "frmConfigCounselQuesAdd"
        Me.Text = "상담 항목 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents lblHeadUserApply As Label
    Friend WithEvents txtQuesTitle As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
End Class

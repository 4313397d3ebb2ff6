<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberAddByExcel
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.txtFileName = New RiverControl.RiverTextBox()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cboMemberGroup = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(784, 576)
        Me.btnOk.Text = "등록"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(896, 576)
        Me.btnCancel.Text = "창 닫기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboMemberGroup)
        Me.pnlMain.Controls.Add(Me.DataGrid1)
        Me.pnlMain.Controls.Add(Me.lblGuide)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.txtFileName)
        Me.pnlMain.Controls.Add(Me.lblFile)
        Me.pnlMain.Controls.Add(Me.lblTitle)
        Me.pnlMain.Size = New System.Drawing.Size(992, 560)
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(432, 23)
        Me.lblTitle.Text = "회원 엑셀 등록"
        Me.lblTitle.Name = "lblTitle"
        '
        'lblFile
        '
        Me.lblFile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFile.ForeColor = System.Drawing.Color.DimGray
        Me.lblFile.Location = New System.Drawing.Point(8, 40)
        Me.lblFile.Size = New System.Drawing.Size(104, 24)
        Me.lblFile.Text = "엑셀 파일"
        Me.lblFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFile.Name = "lblFile"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(120, 40)
        Me.txtFileName.Size = New System.Drawing.Size(640, 24)
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.TabIndex = 0
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(768, 36)
        Me.btnLoad.Size = New System.Drawing.Size(104, 32)
        Me.btnLoad.Text = "파일 선택"
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.TabIndex = 1
        '
        'lblGuide
        '
        Me.lblGuide.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide.ForeColor = System.Drawing.Color.DimGray
        Me.lblGuide.Location = New System.Drawing.Point(8, 72)
        Me.lblGuide.Size = New System.Drawing.Size(976, 24)
        Me.lblGuide.Text = "첫 줄의 열 제목: 회원번호, 이름(필수), 호칭, 별명, 그룹, 주소, 담당자, 휴대폰(휴대폰1), 휴대폰2, 메모 (회원 목록의 엑셀 파일도 읽습니다)"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGuide.Name = "lblGuide"
        '
        'DataGrid1
        '
        Me.DataGrid1.Location = New System.Drawing.Point(8, 104)
        Me.DataGrid1.Size = New System.Drawing.Size(976, 448)
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.TabIndex = 2
        '
        'OpenFileDialog1
        '
        '
        'cboMemberGroup
        '
        Me.cboMemberGroup.Location = New System.Drawing.Point(0, 0)
        Me.cboMemberGroup.Size = New System.Drawing.Size(10, 24)
        Me.cboMemberGroup.Visible = False
        Me.cboMemberGroup.Name = "cboMemberGroup"
        Me.cboMemberGroup.TabIndex = 3
        '
        'frmMemberAddByExcel
        '
        Me.ClientSize = New System.Drawing.Size(1008, 616)
        Me.Name = "frmMemberAddByExcel"
        Me.Text = "회원 엑셀 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtFileName As RiverControl.RiverTextBox
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents lblGuide As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboMemberGroup As RiverControl.RiverCombo
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabelPrintItemAdd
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboItem = New RiverControl.RiverCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboFont = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboSize = New RiverControl.RiverCombo()
        Me.chkBoldTF = New RiverControl.rcCheckBox()
        Me.cboItemAlign = New RiverControl.RiverCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(240, 216)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(128, 216)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboItemAlign)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.chkBoldTF)
        Me.pnlMain.Controls.Add(Me.cboSize)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboFont)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboItem)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(336, 200)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(320, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "출력 항목 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboItem
        '
        Me.cboItem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItem.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboItem.ItemHeight = 19
        Me.cboItem.Location = New System.Drawing.Point(120, 40)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Size = New System.Drawing.Size(128, 25)
        Me.cboItem.TabIndex = 2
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
        Me.Label2.Text = "항목"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFont
        '
        Me.cboFont.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFont.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboFont.ItemHeight = 19
        Me.cboFont.Location = New System.Drawing.Point(120, 72)
        Me.cboFont.Name = "cboFont"
        Me.cboFont.Size = New System.Drawing.Size(128, 25)
        Me.cboFont.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "글자체"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "크기"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "굵게"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSize
        '
        Me.cboSize.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSize.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboSize.ItemHeight = 19
        Me.cboSize.Location = New System.Drawing.Point(120, 104)
        Me.cboSize.Name = "cboSize"
        Me.cboSize.Size = New System.Drawing.Size(128, 25)
        Me.cboSize.TabIndex = 6
        '
        'chkBoldTF
        '
        Me.chkBoldTF.BackColor = System.Drawing.Color.Transparent
        Me.chkBoldTF.Checked = False
        Me.chkBoldTF.EventEnabled = True
        Me.chkBoldTF.fnGetText = "굵게"
        Me.chkBoldTF.Location = New System.Drawing.Point(120, 136)
        Me.chkBoldTF.Name = "chkBoldTF"
        Me.chkBoldTF.Size = New System.Drawing.Size(150, 24)
        Me.chkBoldTF.TabIndex = 8
        '
        'cboItemAlign
        '
        Me.cboItemAlign.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboItemAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItemAlign.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboItemAlign.ItemHeight = 19
        Me.cboItemAlign.Location = New System.Drawing.Point(120, 168)
        Me.cboItemAlign.Name = "cboItemAlign"
        Me.cboItemAlign.Size = New System.Drawing.Size(128, 25)
        Me.cboItemAlign.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "정렬"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmLabelPrintItemAdd
        '
        Me.ClientSize = New System.Drawing.Size(352, 256)
        Me.Name = "frmLabelPrintItemAdd"
        Me.Text = "출력 항목 등록"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents cboItem As RiverControl.RiverCombo
    Friend WithEvents Label2 As Label
    Friend WithEvents cboFont As RiverControl.RiverCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents chkBoldTF As RiverControl.rcCheckBox
    Friend WithEvents cboSize As RiverControl.RiverCombo
    Friend WithEvents cboItemAlign As RiverControl.RiverCombo
    Friend WithEvents Label5 As Label
End Class

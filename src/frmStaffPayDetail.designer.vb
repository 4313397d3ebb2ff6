<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaffPayDetail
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffPayDetail))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPayYearMonth = New RiverControl.RiverTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtPayDate = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSalaryRealPay = New RiverControl.RiverTextBox()
        Me.RcDottedLine3 = New RiverControl.rcDottedLine()
        Me.lvPayDetail = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(368, 600)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(256, 600)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lvPayDetail)
        Me.pnlMain.Controls.Add(Me.RcDottedLine3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtSalaryRealPay)
        Me.pnlMain.Controls.Add(Me.txtPayDate)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtPayYearMonth)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(464, 584)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(488, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "급여 상세"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(8, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 24)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "월분"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayYearMonth
        '
        Me.txtPayYearMonth.BackColor = System.Drawing.Color.White
        Me.txtPayYearMonth.ForeColor = System.Drawing.Color.Black
        Me.txtPayYearMonth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayYearMonth.Location = New System.Drawing.Point(120, 72)
        Me.txtPayYearMonth.MaxLength = 20
        Me.txtPayYearMonth.Name = "txtPayYearMonth"
        Me.txtPayYearMonth.ReadOnly = True
        Me.txtPayYearMonth.SetBackColor = System.Drawing.Color.White
        Me.txtPayYearMonth.SetBackColorChange = True
        Me.txtPayYearMonth.SetEnterToTabTF = False
        Me.txtPayYearMonth.SetForeColor = System.Drawing.Color.Black
        Me.txtPayYearMonth.SetInputAutoComma = False
        Me.txtPayYearMonth.SetInputDecimalPoint = False
        Me.txtPayYearMonth.SetInputMinus = True
        Me.txtPayYearMonth.SetInputNumber = True
        Me.txtPayYearMonth.SetInputPlus = False
        Me.txtPayYearMonth.Size = New System.Drawing.Size(136, 25)
        Me.txtPayYearMonth.TabIndex = 4
        Me.txtPayYearMonth.TabStop = False
        Me.txtPayYearMonth.TextDefault = ""
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "지급 일자"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayDate
        '
        Me.txtPayDate.BackColor = System.Drawing.Color.White
        Me.txtPayDate.ForeColor = System.Drawing.Color.Black
        Me.txtPayDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayDate.Location = New System.Drawing.Point(120, 40)
        Me.txtPayDate.MaxLength = 20
        Me.txtPayDate.Name = "txtPayDate"
        Me.txtPayDate.ReadOnly = True
        Me.txtPayDate.SetBackColor = System.Drawing.Color.White
        Me.txtPayDate.SetBackColorChange = True
        Me.txtPayDate.SetEnterToTabTF = False
        Me.txtPayDate.SetForeColor = System.Drawing.Color.Black
        Me.txtPayDate.SetInputAutoComma = False
        Me.txtPayDate.SetInputDecimalPoint = False
        Me.txtPayDate.SetInputMinus = True
        Me.txtPayDate.SetInputNumber = True
        Me.txtPayDate.SetInputPlus = False
        Me.txtPayDate.Size = New System.Drawing.Size(136, 25)
        Me.txtPayDate.TabIndex = 2
        Me.txtPayDate.TabStop = False
        Me.txtPayDate.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "차인지급액"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSalaryRealPay
        '
        Me.txtSalaryRealPay.BackColor = System.Drawing.Color.White
        Me.txtSalaryRealPay.ForeColor = System.Drawing.Color.Black
        Me.txtSalaryRealPay.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSalaryRealPay.Location = New System.Drawing.Point(120, 104)
        Me.txtSalaryRealPay.MaxLength = 20
        Me.txtSalaryRealPay.Name = "txtSalaryRealPay"
        Me.txtSalaryRealPay.ReadOnly = True
        Me.txtSalaryRealPay.SetBackColor = System.Drawing.Color.White
        Me.txtSalaryRealPay.SetBackColorChange = True
        Me.txtSalaryRealPay.SetEnterToTabTF = False
        Me.txtSalaryRealPay.SetForeColor = System.Drawing.Color.Black
        Me.txtSalaryRealPay.SetInputAutoComma = False
        Me.txtSalaryRealPay.SetInputDecimalPoint = False
        Me.txtSalaryRealPay.SetInputMinus = True
        Me.txtSalaryRealPay.SetInputNumber = True
        Me.txtSalaryRealPay.SetInputPlus = False
        Me.txtSalaryRealPay.Size = New System.Drawing.Size(136, 25)
        Me.txtSalaryRealPay.TabIndex = 6
        Me.txtSalaryRealPay.TabStop = False
        Me.txtSalaryRealPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSalaryRealPay.TextDefault = ""
        '
        'RcDottedLine3
        '
        Me.RcDottedLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RcDottedLine3.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine3.BackgroundImage = CType(resources.GetObject("RcDottedLine3.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine3.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine3.Name = "RcDottedLine3"
        Me.RcDottedLine3.Size = New System.Drawing.Size(448, 9)
        Me.RcDottedLine3.TabIndex = 7
        Me.RcDottedLine3.TabStop = False
        '
        'lvPayDetail
        '
        Me.lvPayDetail.AllowColumnReorder = True
        Me.lvPayDetail.AutoNoResult = False
        Me.lvPayDetail.AutoSort = True
        Me.lvPayDetail.AutoSortEndUpdate = True
        Me.lvPayDetail.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvPayDetail.fnSetColumnSizeSaveTF = True
        Me.lvPayDetail.FullRowSelect = True
        Me.lvPayDetail.GridLines = True
        Me.lvPayDetail.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvPayDetail.HideSelection = False
        Me.lvPayDetail.Location = New System.Drawing.Point(8, 184)
        Me.lvPayDetail.Name = "lvPayDetail"
        Me.lvPayDetail.Size = New System.Drawing.Size(448, 392)
        Me.lvPayDetail.TabIndex = 9
        Me.lvPayDetail.UseCompatibleStateImageBehavior = False
        Me.lvPayDetail.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "구분"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "내역"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "금액"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 100
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "세부 내역"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmStaffPayDetail
        '
        Me.ClientSize = New System.Drawing.Size(480, 640)
        Me.Name = "frmStaffPayDetail"
        Me.Text = "급여 상세"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents txtPayDate As RiverControl.RiverTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents txtPayYearMonth As RiverControl.RiverTextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtSalaryRealPay As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine3 As RiverControl.rcDottedLine
    Friend WithEvents Label2 As Label
    Friend WithEvents lvPayDetail As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankingAddByExcel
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.pnlProgress = New RiverControl.RiverPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtProgressMessage = New System.Windows.Forms.Label()
        Me.btnValidate = New RiverControl.RiverButton()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFileName = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnExcelError = New RiverControl.RiverButton()
        Me.cboBankingBank = New RiverControl.RiverCombo()
        Me.cboBankExcel = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(896, 631)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(784, 631)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboBankExcel)
        Me.pnlMain.Controls.Add(Me.cboBankingBank)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.btnValidate)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtFileName)
        Me.pnlMain.Controls.Add(Me.DataGrid1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(992, 616)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(904, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "은행에서 엑셀로 저장한 파일을 비타민CRM으로 일괄 등록합니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(904, 23)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "통장 내역 엑셀 입력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowUserToAddRows = False
        Me.DataGrid1.AllowUserToDeleteRows = False
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGrid1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGrid1.ColumnHeadersHeight = 24
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGrid1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGrid1.Location = New System.Drawing.Point(8, 128)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGrid1.RowHeadersWidth = 30
        Me.DataGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGrid1.RowTemplate.Height = 23
        Me.DataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid1.ShowCellToolTips = False
        Me.DataGrid1.ShowEditingIcon = False
        Me.DataGrid1.ShowRowErrors = False
        Me.DataGrid1.Size = New System.Drawing.Size(976, 480)
        Me.DataGrid1.TabIndex = 10
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'pnlProgress
        '
        Me.pnlProgress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlProgress.Controls.Add(Me.Label1)
        Me.pnlProgress.Controls.Add(Me.txtRate)
        Me.pnlProgress.Controls.Add(Me.ProgressBar1)
        Me.pnlProgress.Controls.Add(Me.txtProgressMessage)
        Me.pnlProgress.fnSetDiameter = 0
        Me.pnlProgress.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlProgress.fnSetGradientColorEnd = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlProgress.fnSetOutLineColor = System.Drawing.Color.Black
        Me.pnlProgress.Location = New System.Drawing.Point(340, 256)
        Me.pnlProgress.Name = "pnlProgress"
        Me.pnlProgress.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlProgress.Size = New System.Drawing.Size(328, 159)
        Me.pnlProgress.TabIndex = 8
        Me.pnlProgress.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(208, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 72)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRate
        '
        Me.txtRate.BackColor = System.Drawing.Color.Transparent
        Me.txtRate.Font = New System.Drawing.Font("맑은 고딕", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRate.ForeColor = System.Drawing.Color.Aquamarine
        Me.txtRate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRate.Location = New System.Drawing.Point(50, 56)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(164, 64)
        Me.txtRate.TabIndex = 6
        Me.txtRate.Text = "0"
        Me.txtRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(1, 154)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(326, 4)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 5
        '
        'txtProgressMessage
        '
        Me.txtProgressMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtProgressMessage.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtProgressMessage.ForeColor = System.Drawing.Color.White
        Me.txtProgressMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProgressMessage.Location = New System.Drawing.Point(40, 25)
        Me.txtProgressMessage.Name = "txtProgressMessage"
        Me.txtProgressMessage.Size = New System.Drawing.Size(248, 23)
        Me.txtProgressMessage.TabIndex = 4
        Me.txtProgressMessage.Text = "잠시만 기다려 주세요."
        Me.txtProgressMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.White
        Me.btnValidate.Enabled = False
        Me.btnValidate.ForeColor = System.Drawing.Color.Black
        Me.btnValidate.Location = New System.Drawing.Point(832, 96)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colors_style6
        Me.btnValidate.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnValidate.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnValidate.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnValidate.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnValidate.SetImageXGap = 0
        Me.btnValidate.SetImageYGap = 0
        Me.btnValidate.SetLeftRounding = True
        Me.btnValidate.SetOnOff = True
        Me.btnValidate.SetRightRounding = True
        Me.btnValidate.SetSubTextMode = False
        Me.btnValidate.SetXGap = 0
        Me.btnValidate.SetYGap = 0
        Me.btnValidate.Size = New System.Drawing.Size(152, 24)
        Me.btnValidate.TabIndex = 14
        Me.btnValidate.Text = "유효성 검증하기"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(672, 96)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colors_style6
        Me.btnLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoad.SetImageXGap = 0
        Me.btnLoad.SetImageYGap = 0
        Me.btnLoad.SetLeftRounding = True
        Me.btnLoad.SetOnOff = True
        Me.btnLoad.SetRightRounding = True
        Me.btnLoad.SetSubTextMode = False
        Me.btnLoad.SetXGap = 0
        Me.btnLoad.SetYGap = 0
        Me.btnLoad.Size = New System.Drawing.Size(152, 24)
        Me.btnLoad.TabIndex = 13
        Me.btnLoad.Text = "엑셀 파일 불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "파일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.White
        Me.txtFileName.ForeColor = System.Drawing.Color.Black
        Me.txtFileName.Location = New System.Drawing.Point(280, 96)
        Me.txtFileName.MaxLength = 40
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.SetBackColor = System.Drawing.Color.White
        Me.txtFileName.SetBackColorChange = True
        Me.txtFileName.SetEnterToTabTF = False
        Me.txtFileName.SetForeColor = System.Drawing.Color.Black
        Me.txtFileName.SetInputAutoComma = False
        Me.txtFileName.SetInputDecimalPoint = False
        Me.txtFileName.SetInputMinus = False
        Me.txtFileName.SetInputNumber = False
        Me.txtFileName.SetInputPlus = False
        Me.txtFileName.Size = New System.Drawing.Size(384, 25)
        Me.txtFileName.TabIndex = 12
        Me.txtFileName.TabStop = False
        Me.txtFileName.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "은행"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExcelError
        '
        Me.btnExcelError.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcelError.BackColor = System.Drawing.Color.White
        Me.btnExcelError.ForeColor = System.Drawing.Color.White
        Me.btnExcelError.Location = New System.Drawing.Point(8, 632)
        Me.btnExcelError.Name = "btnExcelError"
        Me.btnExcelError.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Colors_style2
        Me.btnExcelError.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnExcelError.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnExcelError.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnExcelError.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnExcelError.SetImageXGap = 0
        Me.btnExcelError.SetImageYGap = 0
        Me.btnExcelError.SetLeftRounding = True
        Me.btnExcelError.SetOnOff = True
        Me.btnExcelError.SetRightRounding = True
        Me.btnExcelError.SetSubTextMode = False
        Me.btnExcelError.SetXGap = 0
        Me.btnExcelError.SetYGap = 0
        Me.btnExcelError.Size = New System.Drawing.Size(152, 32)
        Me.btnExcelError.TabIndex = 9
        Me.btnExcelError.Text = "엑셀 등록이 안될 경우"
        Me.btnExcelError.UseVisualStyleBackColor = False
        '
        'cboBankingBank
        '
        Me.cboBankingBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankingBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankingBank.fnSetDefaultTextColor = True
        Me.cboBankingBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankingBank.ItemHeight = 19
        Me.cboBankingBank.Location = New System.Drawing.Point(120, 64)
        Me.cboBankingBank.Name = "cboBankingBank"
        Me.cboBankingBank.Size = New System.Drawing.Size(152, 25)
        Me.cboBankingBank.TabIndex = 18
        '
        'cboBankExcel
        '
        Me.cboBankExcel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboBankExcel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankExcel.fnSetDefaultTextColor = True
        Me.cboBankExcel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboBankExcel.ItemHeight = 19
        Me.cboBankExcel.Location = New System.Drawing.Point(120, 96)
        Me.cboBankExcel.Name = "cboBankExcel"
        Me.cboBankExcel.Size = New System.Drawing.Size(152, 25)
        Me.cboBankExcel.TabIndex = 19
        '
        'frmBankingAddByExcel
        '
        Me.ClientSize = New System.Drawing.Size(1008, 671)
        Me.Controls.Add(Me.btnExcelError)
        Me.Controls.Add(Me.pnlProgress)
        Me.Name = "frmBankingAddByExcel"
        Me.Text = "통장 내역 엑셀 입력"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        Me.Controls.SetChildIndex(Me.btnExcelError, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProgress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents DataGrid1 As DataGridView
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Public WithEvents pnlProgress As RiverControl.RiverPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents txtRate As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents txtProgressMessage As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnValidate As RiverControl.RiverButton
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents Label2 As Label
    Friend WithEvents txtFileName As RiverControl.RiverTextBox
    Friend WithEvents btnExcelError As RiverControl.RiverButton
    Friend WithEvents cboBankExcel As RiverControl.RiverCombo
    Friend WithEvents cboBankingBank As RiverControl.RiverCombo
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgentAddByExcel
    Inherits frm00ShowDialog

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
        Me.btnExcelError = New RiverControl.RiverButton()
        Me.btnFileDownload = New RiverControl.RiverButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFileName = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkDupliCheckTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkDupliCheckTF)
        Me.pnlMain.Controls.Add(Me.DataGrid1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtFileName)
        Me.pnlMain.Size = New System.Drawing.Size(992, 616)
        '
        'btnExcelError
        '
        Me.btnExcelError.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcelError.BackColor = System.Drawing.Color.White
        Me.btnExcelError.ForeColor = System.Drawing.Color.White
        Me.btnExcelError.Location = New System.Drawing.Point(168, 632)
        Me.btnExcelError.Name = "btnExcelError"
        Me.btnExcelError.SetButtonStyle = CType(2, RiverControl.RiverButton.ButtonColorStyle)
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
        Me.btnExcelError.TabIndex = 4
        Me.btnExcelError.Text = "엑셀 등록이 안될 경우"
        Me.btnExcelError.UseVisualStyleBackColor = False
        '
        'btnFileDownload
        '
        Me.btnFileDownload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFileDownload.BackColor = System.Drawing.Color.White
        Me.btnFileDownload.ForeColor = System.Drawing.Color.White
        Me.btnFileDownload.Location = New System.Drawing.Point(8, 632)
        Me.btnFileDownload.Name = "btnFileDownload"
        Me.btnFileDownload.SetButtonStyle = CType(2, RiverControl.RiverButton.ButtonColorStyle)
        Me.btnFileDownload.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFileDownload.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFileDownload.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFileDownload.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFileDownload.SetImageXGap = 0
        Me.btnFileDownload.SetImageYGap = 0
        Me.btnFileDownload.SetLeftRounding = True
        Me.btnFileDownload.SetOnOff = True
        Me.btnFileDownload.SetRightRounding = True
        Me.btnFileDownload.SetSubTextMode = False
        Me.btnFileDownload.SetXGap = 0
        Me.btnFileDownload.SetYGap = 0
        Me.btnFileDownload.Size = New System.Drawing.Size(152, 32)
        Me.btnFileDownload.TabIndex = 3
        Me.btnFileDownload.Text = "양식 파일 다운로드"
        Me.btnFileDownload.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "파일 선택"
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
        Me.DataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid1.ShowCellErrors = False
        Me.DataGrid1.ShowCellToolTips = False
        Me.DataGrid1.ShowEditingIcon = False
        Me.DataGrid1.ShowRowErrors = False
        Me.DataGrid1.Size = New System.Drawing.Size(976, 480)
        Me.DataGrid1.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(976, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "엑셀 파일을 이용하여 거래처를 일괄 등록합니다. 좌측하단의 지정된 파일 양식을 이용해주세요. 엑셀이 실행중이라면 종료해주세요."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(832, 64)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = CType(6, RiverControl.RiverButton.ButtonColorStyle)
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
        Me.btnLoad.TabIndex = 12
        Me.btnLoad.Text = "엑셀 파일 불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(976, 23)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "거래처 엑셀 입력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "파일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.White
        Me.txtFileName.ForeColor = System.Drawing.Color.Black
        Me.txtFileName.Location = New System.Drawing.Point(120, 64)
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
        Me.txtFileName.Size = New System.Drawing.Size(704, 25)
        Me.txtFileName.TabIndex = 11
        Me.txtFileName.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "옵션"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkDupliCheckTF
        '
        Me.chkDupliCheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkDupliCheckTF.Checked = True
        Me.chkDupliCheckTF.EventEnabled = True
        Me.chkDupliCheckTF.fnGetText = "사업자번호 중복 제외"
        Me.chkDupliCheckTF.Location = New System.Drawing.Point(120, 96)
        Me.chkDupliCheckTF.Name = "chkDupliCheckTF"
        Me.chkDupliCheckTF.Size = New System.Drawing.Size(176, 24)
        Me.chkDupliCheckTF.TabIndex = 17
        '
        'frmAgentAddByExcel
        '
        Me.ClientSize = New System.Drawing.Size(1008, 671)
        Me.Controls.Add(Me.btnExcelError)
        Me.Controls.Add(Me.btnFileDownload)
        Me.Name = "frmAgentAddByExcel"
        Me.Text = "거래처 엑셀 입력"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnFileDownload, 0)
        Me.Controls.SetChildIndex(Me.btnExcelError, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExcelError As RiverControl.RiverButton
    Friend WithEvents btnFileDownload As RiverControl.RiverButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFileName As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents chkDupliCheckTF As RiverControl.rcCheckBox
End Class

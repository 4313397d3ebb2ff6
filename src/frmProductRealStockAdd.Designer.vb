<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductRealStockAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductRealStockAdd))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStockCount = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtProductCode = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRealStockCount = New RiverControl.RiverTextBox()
        Me.txtRealEtcMemo = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpRealDate = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(456, 233)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(344, 233)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpRealDate)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.txtRealEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtRealStockCount)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtStockCount)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.txtProductCode)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(552, 216)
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
        Me.Label14.Text = "재고 실사"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(120, 40)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(424, 24)
        Me.txtProductName.TabIndex = 2
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "품목"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCount
        '
        Me.txtStockCount.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCount.ForeColor = System.Drawing.Color.Black
        Me.txtStockCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount.Location = New System.Drawing.Point(416, 72)
        Me.txtStockCount.Name = "txtStockCount"
        Me.txtStockCount.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCount.TabIndex = 6
        Me.txtStockCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(304, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "재고"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCode
        '
        Me.txtProductCode.BackColor = System.Drawing.Color.Transparent
        Me.txtProductCode.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCode.ForeColor = System.Drawing.Color.Black
        Me.txtProductCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCode.Location = New System.Drawing.Point(120, 72)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Size = New System.Drawing.Size(128, 24)
        Me.txtProductCode.TabIndex = 4
        Me.txtProductCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "품목코드"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(536, 9)
        Me.RcDottedLine1.TabIndex = 7
        Me.RcDottedLine1.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "실사 재고"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRealStockCount
        '
        Me.txtRealStockCount.BackColor = System.Drawing.Color.White
        Me.txtRealStockCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRealStockCount.ForeColor = System.Drawing.Color.Black
        Me.txtRealStockCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRealStockCount.Location = New System.Drawing.Point(120, 120)
        Me.txtRealStockCount.MaxLength = 6
        Me.txtRealStockCount.Name = "txtRealStockCount"
        Me.txtRealStockCount.SetBackColor = System.Drawing.Color.White
        Me.txtRealStockCount.SetBackColorChange = True
        Me.txtRealStockCount.SetEnterToTabTF = False
        Me.txtRealStockCount.SetForeColor = System.Drawing.Color.Black
        Me.txtRealStockCount.SetInputAutoComma = True
        Me.txtRealStockCount.SetInputDecimalPoint = False
        Me.txtRealStockCount.SetInputMinus = False
        Me.txtRealStockCount.SetInputNumber = True
        Me.txtRealStockCount.SetInputPlus = False
        Me.txtRealStockCount.Size = New System.Drawing.Size(128, 25)
        Me.txtRealStockCount.TabIndex = 9
        Me.txtRealStockCount.Text = "1"
        Me.txtRealStockCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRealStockCount.TextDefault = ""
        '
        'txtRealEtcMemo
        '
        Me.txtRealEtcMemo.BackColor = System.Drawing.Color.White
        Me.txtRealEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtRealEtcMemo.Location = New System.Drawing.Point(120, 152)
        Me.txtRealEtcMemo.MaxLength = 200
        Me.txtRealEtcMemo.Name = "txtRealEtcMemo"
        Me.txtRealEtcMemo.SetBackColor = System.Drawing.Color.White
        Me.txtRealEtcMemo.SetBackColorChange = True
        Me.txtRealEtcMemo.SetEnterToTabTF = False
        Me.txtRealEtcMemo.SetForeColor = System.Drawing.Color.Black
        Me.txtRealEtcMemo.SetInputAutoComma = False
        Me.txtRealEtcMemo.SetInputDecimalPoint = False
        Me.txtRealEtcMemo.SetInputMinus = False
        Me.txtRealEtcMemo.SetInputNumber = False
        Me.txtRealEtcMemo.SetInputPlus = False
        Me.txtRealEtcMemo.Size = New System.Drawing.Size(424, 25)
        Me.txtRealEtcMemo.TabIndex = 11
        Me.txtRealEtcMemo.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "기타 메모"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpRealDate
        '
        Me.dtpRealDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpRealDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRealDate.Location = New System.Drawing.Point(120, 184)
        Me.dtpRealDate.Name = "dtpRealDate"
        Me.dtpRealDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpRealDate.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(8, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "실사 일자"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmProductRealStockAdd
        '
        Me.ClientSize = New System.Drawing.Size(568, 273)
        Me.Name = "frmProductRealStockAdd"
        Me.Text = "재고 실사"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtStockCount As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents txtProductCode As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label11 As Label
    Friend WithEvents txtRealStockCount As RiverControl.RiverTextBox
    Friend WithEvents txtRealEtcMemo As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents dtpRealDate As DateTimePicker
    Friend WithEvents Label19 As Label
End Class

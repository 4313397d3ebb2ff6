<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductOptionAdd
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

    '참고: 다음에 Windows Form 디자이너가 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductOptionAdd))
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOptionPrice = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOptionName = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.chkUseTF = New RiverControl.rcCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblProductPrice = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(280, 264)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(168, 264)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.lblProductPrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkUseTF)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.lblProductName)
        Me.pnlMain.Controls.Add(Me.txtOptionName)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtOptionPrice)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(376, 248)
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(248, 152)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 23)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "원"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "판매 옵션 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOptionPrice
        '
        Me.txtOptionPrice.BackColor = System.Drawing.Color.White
        Me.txtOptionPrice.ForeColor = System.Drawing.Color.Black
        Me.txtOptionPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOptionPrice.Location = New System.Drawing.Point(120, 151)
        Me.txtOptionPrice.MaxLength = 10
        Me.txtOptionPrice.Name = "txtOptionPrice"
        Me.txtOptionPrice.SetBackColor = System.Drawing.Color.White
        Me.txtOptionPrice.SetBackColorChange = True
        Me.txtOptionPrice.SetEnterToTabTF = False
        Me.txtOptionPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtOptionPrice.SetInputAutoComma = True
        Me.txtOptionPrice.SetInputDecimalPoint = False
        Me.txtOptionPrice.SetInputMinus = True
        Me.txtOptionPrice.SetInputNumber = True
        Me.txtOptionPrice.SetInputPlus = False
        Me.txtOptionPrice.Size = New System.Drawing.Size(128, 25)
        Me.txtOptionPrice.TabIndex = 6
        Me.txtOptionPrice.Text = "0"
        Me.txtOptionPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOptionPrice.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "옵션 가격"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "선택한 상품"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOptionName
        '
        Me.txtOptionName.BackColor = System.Drawing.Color.White
        Me.txtOptionName.ForeColor = System.Drawing.Color.Black
        Me.txtOptionName.Location = New System.Drawing.Point(120, 120)
        Me.txtOptionName.MaxLength = 20
        Me.txtOptionName.Name = "txtOptionName"
        Me.txtOptionName.SetBackColor = System.Drawing.Color.White
        Me.txtOptionName.SetBackColorChange = True
        Me.txtOptionName.SetEnterToTabTF = False
        Me.txtOptionName.SetForeColor = System.Drawing.Color.Black
        Me.txtOptionName.SetInputAutoComma = False
        Me.txtOptionName.SetInputDecimalPoint = False
        Me.txtOptionName.SetInputMinus = False
        Me.txtOptionName.SetInputNumber = False
        Me.txtOptionName.SetInputPlus = False
        Me.txtOptionName.Size = New System.Drawing.Size(128, 25)
        Me.txtOptionName.TabIndex = 4
        Me.txtOptionName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "판매 옵션"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProductName.ForeColor = System.Drawing.Color.Black
        Me.lblProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductName.Location = New System.Drawing.Point(120, 40)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(248, 24)
        Me.lblProductName.TabIndex = 2
        Me.lblProductName.Text = "[상품명]"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseTF
        '
        Me.chkUseTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTF.Checked = True
        Me.chkUseTF.EventEnabled = True
        Me.chkUseTF.fnGetText = "사용"
        Me.chkUseTF.Location = New System.Drawing.Point(120, 217)
        Me.chkUseTF.Name = "chkUseTF"
        Me.chkUseTF.Size = New System.Drawing.Size(150, 23)
        Me.chkUseTF.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "판매 여부"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductPrice
        '
        Me.lblProductPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblProductPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProductPrice.ForeColor = System.Drawing.Color.Black
        Me.lblProductPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProductPrice.Location = New System.Drawing.Point(120, 72)
        Me.lblProductPrice.Name = "lblProductPrice"
        Me.lblProductPrice.Size = New System.Drawing.Size(248, 24)
        Me.lblProductPrice.TabIndex = 13
        Me.lblProductPrice.Text = "[상품명]"
        Me.lblProductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "기본 가격"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(360, 9)
        Me.RcDottedLine1.TabIndex = 14
        Me.RcDottedLine1.TabStop = False
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "최종 판매 가격을 입력하여 주세요."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 184)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(248, 24)
        Me.RcCommentLabel1.TabIndex = 34
        '
        'frmProductOptionAdd
        '
        Me.ClientSize = New System.Drawing.Size(392, 304)
        Me.HelpButton = True
        Me.Name = "frmProductOptionAdd"
        Me.Text = "판매 옵션 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblProductName As Label
    Friend WithEvents txtOptionName As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents txtOptionPrice As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkUseTF As RiverControl.rcCheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents lblProductPrice As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeadUserStockMove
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtProductName1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnProductSearch1 = New RiverControl.RiverButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtProductCount = New RiverControl.RiverTextBox()
        Me.txtStockCount1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboStoreUserKey = New RiverControl.RiverCombo()
        Me.btnProductSearch2 = New RiverControl.RiverButton()
        Me.txtProductName2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtStockCount2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtStockCountAfter2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtStockCountAfter1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 408)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 408)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtStockCountAfter1)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.txtStockCountAfter2)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtStockCount2)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.btnProductSearch2)
        Me.pnlMain.Controls.Add(Me.txtProductName2)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.cboStoreUserKey)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtStockCount1)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtProductCount)
        Me.pnlMain.Controls.Add(Me.btnProductSearch1)
        Me.pnlMain.Controls.Add(Me.txtProductName1)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 392)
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
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "재고 이동"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "스토어 간의 재고 이동은 거래가 생성되지 않으며 현재고 수량만 변경됩니다. (재고 실사 처리)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 20)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "1. 보낼 품목"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName1
        '
        Me.txtProductName1.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName1.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtProductName1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName1.Location = New System.Drawing.Point(120, 96)
        Me.txtProductName1.Name = "txtProductName1"
        Me.txtProductName1.Size = New System.Drawing.Size(368, 24)
        Me.txtProductName1.TabIndex = 129
        Me.txtProductName1.Text = "품목을 검색해 주세요."
        Me.txtProductName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "품목"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProductSearch1
        '
        Me.btnProductSearch1.BackColor = System.Drawing.Color.White
        Me.btnProductSearch1.ForeColor = System.Drawing.Color.Black
        Me.btnProductSearch1.Location = New System.Drawing.Point(488, 96)
        Me.btnProductSearch1.Name = "btnProductSearch1"
        Me.btnProductSearch1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BasicWhite
        Me.btnProductSearch1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductSearch1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductSearch1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductSearch1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductSearch1.SetFocusMark = True
        Me.btnProductSearch1.SetImageXGap = 0
        Me.btnProductSearch1.SetImageYGap = 0
        Me.btnProductSearch1.SetLeftRounding = True
        Me.btnProductSearch1.SetOnOff = True
        Me.btnProductSearch1.SetRightRounding = True
        Me.btnProductSearch1.SetSubTextMode = False
        Me.btnProductSearch1.SetXGap = 0
        Me.btnProductSearch1.SetYGap = 0
        Me.btnProductSearch1.Size = New System.Drawing.Size(80, 24)
        Me.btnProductSearch1.TabIndex = 130
        Me.btnProductSearch1.Text = "검색"
        Me.btnProductSearch1.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 131
        Me.Label11.Text = "이전 수량"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductCount
        '
        Me.txtProductCount.BackColor = System.Drawing.Color.White
        Me.txtProductCount.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductCount.ForeColor = System.Drawing.Color.Black
        Me.txtProductCount.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtProductCount.Location = New System.Drawing.Point(120, 160)
        Me.txtProductCount.MaxLength = 8
        Me.txtProductCount.Name = "txtProductCount"
        Me.txtProductCount.SetBackColor = System.Drawing.Color.White
        Me.txtProductCount.SetBackColorChange = True
        Me.txtProductCount.SetEnterToTabTF = False
        Me.txtProductCount.SetForeColor = System.Drawing.Color.Black
        Me.txtProductCount.SetInputAutoComma = True
        Me.txtProductCount.SetInputDecimalPoint = False
        Me.txtProductCount.SetInputMinus = False
        Me.txtProductCount.SetInputNumber = True
        Me.txtProductCount.SetInputPlus = False
        Me.txtProductCount.Size = New System.Drawing.Size(128, 25)
        Me.txtProductCount.TabIndex = 132
        Me.txtProductCount.Text = "0"
        Me.txtProductCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductCount.TextDefault = ""
        '
        'txtStockCount1
        '
        Me.txtStockCount1.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCount1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCount1.ForeColor = System.Drawing.Color.Black
        Me.txtStockCount1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount1.Location = New System.Drawing.Point(120, 128)
        Me.txtStockCount1.Name = "txtStockCount1"
        Me.txtStockCount1.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCount1.TabIndex = 134
        Me.txtStockCount1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(8, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 133
        Me.Label26.Text = "재고"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 20)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "2. 받을 품목"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "스토어"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboStoreUserKey
        '
        Me.cboStoreUserKey.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboStoreUserKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStoreUserKey.fnSetDefaultTextColor = True
        Me.cboStoreUserKey.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboStoreUserKey.ItemHeight = 19
        Me.cboStoreUserKey.Location = New System.Drawing.Point(120, 264)
        Me.cboStoreUserKey.Name = "cboStoreUserKey"
        Me.cboStoreUserKey.Size = New System.Drawing.Size(128, 25)
        Me.cboStoreUserKey.TabIndex = 137
        '
        'btnProductSearch2
        '
        Me.btnProductSearch2.BackColor = System.Drawing.Color.White
        Me.btnProductSearch2.ForeColor = System.Drawing.Color.Black
        Me.btnProductSearch2.Location = New System.Drawing.Point(488, 296)
        Me.btnProductSearch2.Name = "btnProductSearch2"
        Me.btnProductSearch2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BasicWhite
        Me.btnProductSearch2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnProductSearch2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnProductSearch2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnProductSearch2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnProductSearch2.SetFocusMark = True
        Me.btnProductSearch2.SetImageXGap = 0
        Me.btnProductSearch2.SetImageYGap = 0
        Me.btnProductSearch2.SetLeftRounding = True
        Me.btnProductSearch2.SetOnOff = True
        Me.btnProductSearch2.SetRightRounding = True
        Me.btnProductSearch2.SetSubTextMode = False
        Me.btnProductSearch2.SetXGap = 0
        Me.btnProductSearch2.SetYGap = 0
        Me.btnProductSearch2.Size = New System.Drawing.Size(80, 24)
        Me.btnProductSearch2.TabIndex = 140
        Me.btnProductSearch2.Text = "검색"
        Me.btnProductSearch2.UseVisualStyleBackColor = False
        '
        'txtProductName2
        '
        Me.txtProductName2.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName2.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtProductName2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName2.Location = New System.Drawing.Point(120, 296)
        Me.txtProductName2.Name = "txtProductName2"
        Me.txtProductName2.Size = New System.Drawing.Size(368, 24)
        Me.txtProductName2.TabIndex = 139
        Me.txtProductName2.Text = "품목을 검색해 주세요."
        Me.txtProductName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "품목"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCount2
        '
        Me.txtStockCount2.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCount2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCount2.ForeColor = System.Drawing.Color.Black
        Me.txtStockCount2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCount2.Location = New System.Drawing.Point(120, 328)
        Me.txtStockCount2.Name = "txtStockCount2"
        Me.txtStockCount2.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCount2.TabIndex = 144
        Me.txtStockCount2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "재고"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCountAfter2
        '
        Me.txtStockCountAfter2.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCountAfter2.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCountAfter2.ForeColor = System.Drawing.Color.Black
        Me.txtStockCountAfter2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCountAfter2.Location = New System.Drawing.Point(120, 360)
        Me.txtStockCountAfter2.Name = "txtStockCountAfter2"
        Me.txtStockCountAfter2.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCountAfter2.TabIndex = 146
        Me.txtStockCountAfter2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 360)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 145
        Me.Label12.Text = "이전 후 재고"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStockCountAfter1
        '
        Me.txtStockCountAfter1.BackColor = System.Drawing.Color.Transparent
        Me.txtStockCountAfter1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtStockCountAfter1.ForeColor = System.Drawing.Color.Black
        Me.txtStockCountAfter1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtStockCountAfter1.Location = New System.Drawing.Point(120, 192)
        Me.txtStockCountAfter1.Name = "txtStockCountAfter1"
        Me.txtStockCountAfter1.Size = New System.Drawing.Size(128, 24)
        Me.txtStockCountAfter1.TabIndex = 148
        Me.txtStockCountAfter1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 192)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "이전 후 재고"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmHeadUserStockMove
        '
        Me.ClientSize = New System.Drawing.Size(592, 448)
        Me.Name = "frmHeadUserStockMove"
        Me.Text = "재고 이동"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtProductName1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnProductSearch1 As RiverControl.RiverButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtProductCount As RiverControl.RiverTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtStockCount1 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtStockCountAfter2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtStockCount2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnProductSearch2 As RiverControl.RiverButton
    Friend WithEvents txtProductName2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboStoreUserKey As RiverControl.RiverCombo
    Friend WithEvents txtStockCountAfter1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class

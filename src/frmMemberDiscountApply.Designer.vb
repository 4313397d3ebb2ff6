<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberDiscountApply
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rsDiscountDiv1 = New RiverControl.rcSwitch()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDiscountPrice = New RiverControl.RiverTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtDiscountDesc = New System.Windows.Forms.Label()
        Me.rsDiscountDiv2 = New RiverControl.rcSwitch()
        Me.txtDiscountUnit = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(392, 240)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(280, 240)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.txtDiscountUnit)
        Me.pnlMain.Controls.Add(Me.rsDiscountDiv2)
        Me.pnlMain.Controls.Add(Me.Panel4)
        Me.pnlMain.Controls.Add(Me.txtDiscountPrice)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.rsDiscountDiv1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(488, 224)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(472, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "일괄 할인"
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
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "할인 방법"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rsDiscountDiv1
        '
        Me.rsDiscountDiv1.BackColor = System.Drawing.Color.Transparent
        Me.rsDiscountDiv1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsDiscountDiv1.Checked = True
        Me.rsDiscountDiv1.fnChecked = True
        Me.rsDiscountDiv1.fnSetOffText = "총액 할인"
        Me.rsDiscountDiv1.fnSetOnText = "각각 할인"
        Me.rsDiscountDiv1.Location = New System.Drawing.Point(120, 64)
        Me.rsDiscountDiv1.Name = "rsDiscountDiv1"
        Me.rsDiscountDiv1.Size = New System.Drawing.Size(176, 24)
        Me.rsDiscountDiv1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "적용 금액"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDiscountPrice
        '
        Me.txtDiscountPrice.BackColor = System.Drawing.Color.White
        Me.txtDiscountPrice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtDiscountPrice.ForeColor = System.Drawing.Color.Black
        Me.txtDiscountPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDiscountPrice.Location = New System.Drawing.Point(120, 192)
        Me.txtDiscountPrice.MaxLength = 10
        Me.txtDiscountPrice.Name = "txtDiscountPrice"
        Me.txtDiscountPrice.SetBackColorChange = True
        Me.txtDiscountPrice.SetEnterToTabTF = False
        Me.txtDiscountPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtDiscountPrice.SetInputAutoComma = True
        Me.txtDiscountPrice.SetInputDecimalPoint = False
        Me.txtDiscountPrice.SetInputMinus = False
        Me.txtDiscountPrice.SetInputNumber = True
        Me.txtDiscountPrice.SetInputPlus = False
        Me.txtDiscountPrice.Size = New System.Drawing.Size(128, 23)
        Me.txtDiscountPrice.TabIndex = 8
        Me.txtDiscountPrice.TabStop = False
        Me.txtDiscountPrice.Text = "0"
        Me.txtDiscountPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiscountPrice.TextDefault = ""
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.txtDiscountDesc)
        Me.Panel4.Location = New System.Drawing.Point(120, 96)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(360, 81)
        Me.Panel4.TabIndex = 6
        '
        'txtDiscountDesc
        '
        Me.txtDiscountDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtDiscountDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtDiscountDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtDiscountDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDiscountDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtDiscountDesc.Name = "txtDiscountDesc"
        Me.txtDiscountDesc.Size = New System.Drawing.Size(344, 64)
        Me.txtDiscountDesc.TabIndex = 0
        '
        'rsDiscountDiv2
        '
        Me.rsDiscountDiv2.BackColor = System.Drawing.Color.Transparent
        Me.rsDiscountDiv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsDiscountDiv2.Checked = True
        Me.rsDiscountDiv2.fnChecked = True
        Me.rsDiscountDiv2.fnSetOffText = "퍼센트"
        Me.rsDiscountDiv2.fnSetOnText = "금액"
        Me.rsDiscountDiv2.Location = New System.Drawing.Point(304, 64)
        Me.rsDiscountDiv2.Name = "rsDiscountDiv2"
        Me.rsDiscountDiv2.Size = New System.Drawing.Size(176, 24)
        Me.rsDiscountDiv2.TabIndex = 4
        '
        'txtDiscountUnit
        '
        Me.txtDiscountUnit.BackColor = System.Drawing.Color.Transparent
        Me.txtDiscountUnit.ForeColor = System.Drawing.Color.DimGray
        Me.txtDiscountUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDiscountUnit.Location = New System.Drawing.Point(248, 192)
        Me.txtDiscountUnit.Name = "txtDiscountUnit"
        Me.txtDiscountUnit.Size = New System.Drawing.Size(56, 23)
        Me.txtDiscountUnit.TabIndex = 9
        Me.txtDiscountUnit.Text = "원"
        Me.txtDiscountUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(472, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "판매할 상품에 할인을 일괄적으로 적용합니다. 적용할 방법을 선택하여 주세요."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "할인 내용"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMemberDiscountApply
        '
        Me.ClientSize = New System.Drawing.Size(504, 280)
        Me.Name = "frmMemberDiscountApply"
        Me.Text = "일괄 할인"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents rsDiscountDiv1 As RiverControl.rcSwitch
    Friend WithEvents txtDiscountPrice As RiverControl.RiverTextBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtDiscountDesc As Label
    Friend WithEvents rsDiscountDiv2 As RiverControl.rcSwitch
    Friend WithEvents txtDiscountUnit As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label3 As Label
End Class

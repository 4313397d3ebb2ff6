<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberTransactionDetail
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
        Me.components = New System.ComponentModel.Container()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lvReservePay = New RiverControl.RiverLsitView()
        Me.chProduct = New System.Windows.Forms.ColumnHeader()
        Me.chOption = New System.Windows.Forms.ColumnHeader()
        Me.chCount = New System.Windows.Forms.ColumnHeader()
        Me.chSale = New System.Windows.Forms.ColumnHeader()
        Me.btnPayRemove = New RiverControl.RiverButton()
        Me.btnPayModify = New RiverControl.RiverButton()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(712, 320)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(600, 320)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnPayRemove)
        Me.pnlMain.Controls.Add(Me.btnPayModify)
        Me.pnlMain.Controls.Add(Me.lvReservePay)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Size = New System.Drawing.Size(808, 304)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(504, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "결제 상세"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvReservePay
        '
        Me.lvReservePay.AllowColumnReorder = True
        Me.lvReservePay.AutoNoResult = False
        Me.lvReservePay.AutoSort = True
        Me.lvReservePay.AutoSortEndUpdate = True
        Me.lvReservePay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chProduct, Me.chOption, Me.chCount, Me.chSale, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvReservePay.fnSetColumnSizeSaveTF = True
        Me.lvReservePay.fnSetCopyTF = True
        Me.lvReservePay.fnSetDelTF = True
        Me.lvReservePay.fnUseFilterTF = False
        Me.lvReservePay.FullRowSelect = True
        Me.lvReservePay.GridLines = True
        Me.lvReservePay.HideSelection = False
        Me.lvReservePay.Location = New System.Drawing.Point(8, 40)
        Me.lvReservePay.Name = "lvReservePay"
        Me.lvReservePay.Size = New System.Drawing.Size(792, 224)
        Me.lvReservePay.TabIndex = 8
        Me.lvReservePay.UseCompatibleStateImageBehavior = False
        Me.lvReservePay.View = System.Windows.Forms.View.Details
        '
        'chProduct
        '
        Me.chProduct.Text = "상품"
        Me.chProduct.Width = 200
        '
        'chOption
        '
        Me.chOption.Text = "옵션"
        Me.chOption.Width = 100
        '
        'chCount
        '
        Me.chCount.Text = "수량"
        Me.chCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chSale
        '
        Me.chSale.Text = "할인"
        Me.chSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.chSale.Width = 80
        '
        'btnPayRemove
        '
        Me.btnPayRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayRemove.ForeColor = System.Drawing.Color.Black
        Me.btnPayRemove.Location = New System.Drawing.Point(96, 272)
        Me.btnPayRemove.Name = "btnPayRemove"
        Me.btnPayRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.font_2dot
        Me.btnPayRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayRemove.SetImageXGap = 0
        Me.btnPayRemove.SetImageYGap = 0
        Me.btnPayRemove.SetLeftRounding = True
        Me.btnPayRemove.SetOnOff = True
        Me.btnPayRemove.SetRightRounding = True
        Me.btnPayRemove.SetSubTextMode = False
        Me.btnPayRemove.SetXGap = 0
        Me.btnPayRemove.SetYGap = 0
        Me.btnPayRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnPayRemove.TabIndex = 10
        Me.btnPayRemove.Text = "삭제"
        Me.btnPayRemove.UseVisualStyleBackColor = False
        '
        'btnPayModify
        '
        Me.btnPayModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPayModify.ForeColor = System.Drawing.Color.Black
        Me.btnPayModify.Location = New System.Drawing.Point(8, 272)
        Me.btnPayModify.Name = "btnPayModify"
        Me.btnPayModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.font_2dot
        Me.btnPayModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPayModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPayModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPayModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayModify.SetImageXGap = 0
        Me.btnPayModify.SetImageYGap = 0
        Me.btnPayModify.SetLeftRounding = True
        Me.btnPayModify.SetOnOff = True
        Me.btnPayModify.SetRightRounding = True
        Me.btnPayModify.SetSubTextMode = False
        Me.btnPayModify.SetXGap = 0
        Me.btnPayModify.SetYGap = 0
        Me.btnPayModify.Size = New System.Drawing.Size(80, 24)
        Me.btnPayModify.TabIndex = 9
        Me.btnPayModify.Text = "수정"
        Me.btnPayModify.UseVisualStyleBackColor = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "미납"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "합계"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 80
        '
        'frmMemberTransactionDetail
        '
        Me.ClientSize = New System.Drawing.Size(824, 360)
        Me.Name = "frmMemberTransactionDetail"
        Me.Text = "결제 상세"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents lvReservePay As RiverControl.RiverLsitView
    Friend WithEvents chProduct As ColumnHeader
    Friend WithEvents chOption As ColumnHeader
    Friend WithEvents chCount As ColumnHeader
    Friend WithEvents chSale As ColumnHeader
    Friend WithEvents btnPayRemove As RiverControl.RiverButton
    Friend WithEvents btnPayModify As RiverControl.RiverButton
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNonMemberPaymentList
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnMemberNew = New RiverControl.RiverButton()
        Me.btnMemberOld = New RiverControl.RiverButton()
        Me.cboUserName = New RiverControl.RiverCombo()
        Me.cboPayMethod = New RiverControl.RiverCombo()
        Me.cboProduct = New RiverControl.RiverCombo()
        Me.btnPaymentModify = New RiverControl.RiverButton()
        Me.btnPaymentSearch = New RiverControl.RiverButton()
        Me.dtpPaymentDate = New RiverControl.rcDateTermSearch()
        Me.lvNonMemberPaymentList = New RiverControl.RiverLsitView()
        Me.ColumnHeader80 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader81 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader60 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader173 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1096, 704)
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(984, 704)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvNonMemberPaymentList)
        Me.pnlMain.Controls.Add(Me.Panel3)
        Me.pnlMain.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain.Size = New System.Drawing.Size(1192, 688)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.btnMemberNew)
        Me.Panel3.Controls.Add(Me.btnMemberOld)
        Me.Panel3.Controls.Add(Me.cboUserName)
        Me.Panel3.Controls.Add(Me.cboPayMethod)
        Me.Panel3.Controls.Add(Me.cboProduct)
        Me.Panel3.Controls.Add(Me.btnPaymentModify)
        Me.Panel3.Controls.Add(Me.btnPaymentSearch)
        Me.Panel3.Controls.Add(Me.dtpPaymentDate)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1190, 40)
        Me.Panel3.TabIndex = 2
        '
        'btnMemberNew
        '
        Me.btnMemberNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberNew.ForeColor = System.Drawing.Color.Black
        Me.btnMemberNew.Location = New System.Drawing.Point(984, 8)
        Me.btnMemberNew.Name = "btnMemberNew"
        Me.btnMemberNew.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style7
        Me.btnMemberNew.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberNew.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberNew.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberNew.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberNew.SetImageXGap = 0
        Me.btnMemberNew.SetImageYGap = 0
        Me.btnMemberNew.SetLeftRounding = True
        Me.btnMemberNew.SetOnOff = True
        Me.btnMemberNew.SetRightRounding = True
        Me.btnMemberNew.SetSubTextMode = False
        Me.btnMemberNew.SetXGap = 0
        Me.btnMemberNew.SetYGap = 0
        Me.btnMemberNew.Size = New System.Drawing.Size(104, 25)
        Me.btnMemberNew.TabIndex = 26
        Me.btnMemberNew.Text = "신규회원 변경"
        Me.btnMemberNew.UseVisualStyleBackColor = False
        '
        'btnMemberOld
        '
        Me.btnMemberOld.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberOld.ForeColor = System.Drawing.Color.Black
        Me.btnMemberOld.Location = New System.Drawing.Point(872, 8)
        Me.btnMemberOld.Name = "btnMemberOld"
        Me.btnMemberOld.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style7
        Me.btnMemberOld.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberOld.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberOld.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberOld.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberOld.SetImageXGap = 0
        Me.btnMemberOld.SetImageYGap = 0
        Me.btnMemberOld.SetLeftRounding = True
        Me.btnMemberOld.SetOnOff = True
        Me.btnMemberOld.SetRightRounding = True
        Me.btnMemberOld.SetSubTextMode = False
        Me.btnMemberOld.SetXGap = 0
        Me.btnMemberOld.SetYGap = 0
        Me.btnMemberOld.Size = New System.Drawing.Size(104, 25)
        Me.btnMemberOld.TabIndex = 25
        Me.btnMemberOld.Text = "기존회원 변경"
        Me.btnMemberOld.UseVisualStyleBackColor = False
        '
        'cboUserName
        '
        Me.cboUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.fnSetDefaultTextColor = True
        Me.cboUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserName.ItemHeight = 19
        Me.cboUserName.Location = New System.Drawing.Point(312, 8)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboUserName.TabIndex = 22
        '
        'cboPayMethod
        '
        Me.cboPayMethod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.fnSetDefaultTextColor = True
        Me.cboPayMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPayMethod.ItemHeight = 19
        Me.cboPayMethod.Location = New System.Drawing.Point(568, 8)
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(120, 25)
        Me.cboPayMethod.TabIndex = 24
        '
        'cboProduct
        '
        Me.cboProduct.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProduct.DropDownWidth = 248
        Me.cboProduct.fnSetDefaultTextColor = True
        Me.cboProduct.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboProduct.ItemHeight = 19
        Me.cboProduct.Location = New System.Drawing.Point(440, 8)
        Me.cboProduct.Name = "cboProduct"
        Me.cboProduct.Size = New System.Drawing.Size(120, 25)
        Me.cboProduct.TabIndex = 23
        '
        'btnPaymentModify
        '
        Me.btnPaymentModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentModify.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentModify.Location = New System.Drawing.Point(768, 8)
        Me.btnPaymentModify.Name = "btnPaymentModify"
        Me.btnPaymentModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style7
        Me.btnPaymentModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentModify.SetImageXGap = 0
        Me.btnPaymentModify.SetImageYGap = 0
        Me.btnPaymentModify.SetLeftRounding = True
        Me.btnPaymentModify.SetOnOff = True
        Me.btnPaymentModify.SetRightRounding = True
        Me.btnPaymentModify.SetSubTextMode = False
        Me.btnPaymentModify.SetXGap = 0
        Me.btnPaymentModify.SetYGap = 0
        Me.btnPaymentModify.Size = New System.Drawing.Size(96, 25)
        Me.btnPaymentModify.TabIndex = 21
        Me.btnPaymentModify.Text = "수정"
        Me.btnPaymentModify.UseVisualStyleBackColor = False
        '
        'btnPaymentSearch
        '
        Me.btnPaymentSearch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPaymentSearch.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentSearch.Image = My.Resources.Resources.magnifier
        Me.btnPaymentSearch.Location = New System.Drawing.Point(696, 8)
        Me.btnPaymentSearch.Name = "btnPaymentSearch"
        Me.btnPaymentSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Style7
        Me.btnPaymentSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPaymentSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPaymentSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPaymentSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPaymentSearch.SetImageXGap = 0
        Me.btnPaymentSearch.SetImageYGap = 0
        Me.btnPaymentSearch.SetLeftRounding = True
        Me.btnPaymentSearch.SetOnOff = True
        Me.btnPaymentSearch.SetRightRounding = True
        Me.btnPaymentSearch.SetSubTextMode = False
        Me.btnPaymentSearch.SetXGap = 0
        Me.btnPaymentSearch.SetYGap = 0
        Me.btnPaymentSearch.Size = New System.Drawing.Size(64, 25)
        Me.btnPaymentSearch.TabIndex = 18
        Me.btnPaymentSearch.Text = "찾기"
        Me.btnPaymentSearch.UseVisualStyleBackColor = False
        '
        'dtpPaymentDate
        '
        Me.dtpPaymentDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpPaymentDate.fnSetFastDateView = True
        Me.dtpPaymentDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.AllYear
        Me.dtpPaymentDate.Location = New System.Drawing.Point(8, 8)
        Me.dtpPaymentDate.Name = "dtpPaymentDate"
        Me.dtpPaymentDate.Size = New System.Drawing.Size(304, 25)
        Me.dtpPaymentDate.TabIndex = 19
        '
        'lvNonMemberPaymentList
        '
        Me.lvNonMemberPaymentList.AllowColumnReorder = True
        Me.lvNonMemberPaymentList.AutoNoResult = True
        Me.lvNonMemberPaymentList.AutoSort = True
        Me.lvNonMemberPaymentList.AutoSortEndUpdate = True
        Me.lvNonMemberPaymentList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvNonMemberPaymentList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader80, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader81, Me.ColumnHeader5, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader60, Me.ColumnHeader42, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader3, Me.ColumnHeader12, Me.ColumnHeader173, Me.ColumnHeader57})
        Me.lvNonMemberPaymentList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvNonMemberPaymentList.fnSetColumnSizeSaveTF = True
        Me.lvNonMemberPaymentList.fnUseFilterTF = False
        Me.lvNonMemberPaymentList.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvNonMemberPaymentList.FullRowSelect = True
        Me.lvNonMemberPaymentList.GridLines = True
        Me.lvNonMemberPaymentList.HideSelection = False
        Me.lvNonMemberPaymentList.Location = New System.Drawing.Point(1, 41)
        Me.lvNonMemberPaymentList.MultiSelect = False
        Me.lvNonMemberPaymentList.Name = "lvNonMemberPaymentList"
        Me.lvNonMemberPaymentList.Size = New System.Drawing.Size(1190, 646)
        Me.lvNonMemberPaymentList.TabIndex = 3
        Me.lvNonMemberPaymentList.UseCompatibleStateImageBehavior = False
        Me.lvNonMemberPaymentList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "판매일시"
        Me.ColumnHeader80.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "유형"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "판매 내역"
        Me.ColumnHeader4.Width = 150
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "옵션"
        Me.ColumnHeader81.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "수량"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "할인"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 80
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "미납"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 80
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "금액"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "납부 방법"
        Me.ColumnHeader8.Width = 80
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "금융 기관"
        Me.ColumnHeader60.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "할부"
        Me.ColumnHeader42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "납부일시"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 120
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "메모"
        Me.ColumnHeader10.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "전자영수증"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "현금영수증"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader173
        '
        Me.ColumnHeader173.Text = "세금계산서"
        Me.ColumnHeader173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader173.Width = 80
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "수납자"
        Me.ColumnHeader57.Width = 80
        '
        'frmNonMemberPaymentList
        '
        Me.ClientSize = New System.Drawing.Size(1208, 744)
        Me.Name = "frmNonMemberPaymentList"
        Me.Text = "비회원 판매 현황"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Panel3 As Panel
    Friend WithEvents btnPaymentModify As RiverControl.RiverButton
    Friend WithEvents btnPaymentSearch As RiverControl.RiverButton
    Friend WithEvents dtpPaymentDate As RiverControl.rcDateTermSearch
    Friend WithEvents lvNonMemberPaymentList As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader81 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader80 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader60 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader173 As ColumnHeader
    Friend WithEvents ColumnHeader57 As ColumnHeader
    Friend WithEvents cboUserName As RiverControl.RiverCombo
    Friend WithEvents cboPayMethod As RiverControl.RiverCombo
    Friend WithEvents cboProduct As RiverControl.RiverCombo
    Friend WithEvents btnMemberNew As RiverControl.RiverButton
    Friend WithEvents btnMemberOld As RiverControl.RiverButton
End Class

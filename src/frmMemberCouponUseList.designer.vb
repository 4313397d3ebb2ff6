<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMemberCouponUseList
    Inherits RenriLia.frm00ShowDialog

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberCouponUseList))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.Label()
        Me.txtProductType = New System.Windows.Forms.Label()
        Me.dtpCouponDate = New RiverControl.rcDateTermSearch()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.lvAttendCoupon = New RiverControl.RiverLsitView()
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCouponUseAdd = New RiverControl.RiverButton()
        Me.txtEtcMemo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCouponUseModify = New RiverControl.RiverButton()
        Me.btnCouponUseRemove = New RiverControl.RiverButton()
        Me.btnCouponUsePrint = New RiverControl.RiverButton()
        Me.btnCouponUseExcel = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(600, 640)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(488, 640)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnCouponUsePrint)
        Me.pnlMain.Controls.Add(Me.btnCouponUseExcel)
        Me.pnlMain.Controls.Add(Me.btnCouponUseRemove)
        Me.pnlMain.Controls.Add(Me.btnCouponUseModify)
        Me.pnlMain.Controls.Add(Me.txtEtcMemo)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnCouponUseAdd)
        Me.pnlMain.Controls.Add(Me.lvAttendCoupon)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.dtpCouponDate)
        Me.pnlMain.Controls.Add(Me.txtProductName)
        Me.pnlMain.Controls.Add(Me.txtProductType)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(696, 624)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(680, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "쿠폰 차감 내역"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(680, 23)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "상품 등록시 쿠폰 및 시간형으로 설정된 상품의 차감 내역을 확인합니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "조회기간"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "상품"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductName
        '
        Me.txtProductName.BackColor = System.Drawing.Color.Transparent
        Me.txtProductName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductName.ForeColor = System.Drawing.Color.Black
        Me.txtProductName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductName.Location = New System.Drawing.Point(160, 64)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(528, 24)
        Me.txtProductName.TabIndex = 5
        Me.txtProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProductType
        '
        Me.txtProductType.BackColor = System.Drawing.Color.Transparent
        Me.txtProductType.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtProductType.ForeColor = System.Drawing.Color.Black
        Me.txtProductType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductType.Location = New System.Drawing.Point(120, 64)
        Me.txtProductType.Name = "txtProductType"
        Me.txtProductType.Size = New System.Drawing.Size(48, 24)
        Me.txtProductType.TabIndex = 4
        Me.txtProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpCouponDate
        '
        Me.dtpCouponDate.BackColor = System.Drawing.Color.White
        Me.dtpCouponDate.fnSetFastDateView = True
        Me.dtpCouponDate.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.Day_Term
        Me.dtpCouponDate.Location = New System.Drawing.Point(120, 128)
        Me.dtpCouponDate.Name = "dtpCouponDate"
        Me.dtpCouponDate.Size = New System.Drawing.Size(408, 25)
        Me.dtpCouponDate.TabIndex = 9
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 160)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(680, 9)
        Me.RcDottedLine1.TabIndex = 10
        Me.RcDottedLine1.TabStop = False
        '
        'lvAttendCoupon
        '
        Me.lvAttendCoupon.AllowColumnReorder = True
        Me.lvAttendCoupon.AutoNoResult = True
        Me.lvAttendCoupon.AutoSort = True
        Me.lvAttendCoupon.AutoSortEndUpdate = True
        Me.lvAttendCoupon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader1, Me.ColumnHeader33, Me.ColumnHeader2})
        Me.lvAttendCoupon.fnSetColumnSizeSaveTF = True
        Me.lvAttendCoupon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvAttendCoupon.FullRowSelect = True
        Me.lvAttendCoupon.GridLines = True
        Me.lvAttendCoupon.HideSelection = False
        Me.lvAttendCoupon.Location = New System.Drawing.Point(8, 176)
        Me.lvAttendCoupon.Name = "lvAttendCoupon"
        Me.lvAttendCoupon.Size = New System.Drawing.Size(680, 408)
        Me.lvAttendCoupon.TabIndex = 11
        Me.lvAttendCoupon.UseCompatibleStateImageBehavior = False
        Me.lvAttendCoupon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "차감 일자"
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "시간"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "차감 횟수"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader33.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "메모"
        Me.ColumnHeader2.Width = 380
        '
        'btnCouponUseAdd
        '
        Me.btnCouponUseAdd.BackColor = System.Drawing.Color.White
        Me.btnCouponUseAdd.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseAdd.Location = New System.Drawing.Point(328, 592)
        Me.btnCouponUseAdd.Name = "btnCouponUseAdd"
        Me.btnCouponUseAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnCouponUseAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseAdd.SetImageXGap = 0
        Me.btnCouponUseAdd.SetImageYGap = 0
        Me.btnCouponUseAdd.SetLeftRounding = True
        Me.btnCouponUseAdd.SetOnOff = True
        Me.btnCouponUseAdd.SetRightRounding = True
        Me.btnCouponUseAdd.SetSubTextMode = False
        Me.btnCouponUseAdd.SetXGap = 0
        Me.btnCouponUseAdd.SetYGap = 0
        Me.btnCouponUseAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnCouponUseAdd.TabIndex = 0
        Me.btnCouponUseAdd.Text = "쿠폰 차감"
        Me.btnCouponUseAdd.UseVisualStyleBackColor = False
        '
        'txtEtcMemo
        '
        Me.txtEtcMemo.BackColor = System.Drawing.Color.Transparent
        Me.txtEtcMemo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtEtcMemo.ForeColor = System.Drawing.Color.Black
        Me.txtEtcMemo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtEtcMemo.Location = New System.Drawing.Point(120, 96)
        Me.txtEtcMemo.Name = "txtEtcMemo"
        Me.txtEtcMemo.Size = New System.Drawing.Size(568, 24)
        Me.txtEtcMemo.TabIndex = 7
        Me.txtEtcMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "판매 메모"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCouponUseModify
        '
        Me.btnCouponUseModify.BackColor = System.Drawing.Color.White
        Me.btnCouponUseModify.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseModify.Location = New System.Drawing.Point(424, 592)
        Me.btnCouponUseModify.Name = "btnCouponUseModify"
        Me.btnCouponUseModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnCouponUseModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseModify.SetImageXGap = 0
        Me.btnCouponUseModify.SetImageYGap = 0
        Me.btnCouponUseModify.SetLeftRounding = True
        Me.btnCouponUseModify.SetOnOff = True
        Me.btnCouponUseModify.SetRightRounding = True
        Me.btnCouponUseModify.SetSubTextMode = False
        Me.btnCouponUseModify.SetXGap = 0
        Me.btnCouponUseModify.SetYGap = 0
        Me.btnCouponUseModify.Size = New System.Drawing.Size(88, 24)
        Me.btnCouponUseModify.TabIndex = 12
        Me.btnCouponUseModify.Text = "수정"
        Me.btnCouponUseModify.UseVisualStyleBackColor = False
        '
        'btnCouponUseRemove
        '
        Me.btnCouponUseRemove.BackColor = System.Drawing.Color.White
        Me.btnCouponUseRemove.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseRemove.Location = New System.Drawing.Point(520, 592)
        Me.btnCouponUseRemove.Name = "btnCouponUseRemove"
        Me.btnCouponUseRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnCouponUseRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseRemove.SetImageXGap = 0
        Me.btnCouponUseRemove.SetImageYGap = 0
        Me.btnCouponUseRemove.SetLeftRounding = True
        Me.btnCouponUseRemove.SetOnOff = True
        Me.btnCouponUseRemove.SetRightRounding = True
        Me.btnCouponUseRemove.SetSubTextMode = False
        Me.btnCouponUseRemove.SetXGap = 0
        Me.btnCouponUseRemove.SetYGap = 0
        Me.btnCouponUseRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnCouponUseRemove.TabIndex = 13
        Me.btnCouponUseRemove.Text = "삭제"
        Me.btnCouponUseRemove.UseVisualStyleBackColor = False
        '
        'btnCouponUsePrint
        '
        Me.btnCouponUsePrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCouponUsePrint.BackColor = System.Drawing.Color.White
        Me.btnCouponUsePrint.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUsePrint.Image = My.Resources.Resources.printer
        Me.btnCouponUsePrint.Location = New System.Drawing.Point(656, 592)
        Me.btnCouponUsePrint.Name = "btnCouponUsePrint"
        Me.btnCouponUsePrint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnCouponUsePrint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUsePrint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUsePrint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUsePrint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUsePrint.SetImageXGap = 0
        Me.btnCouponUsePrint.SetImageYGap = 0
        Me.btnCouponUsePrint.SetLeftRounding = True
        Me.btnCouponUsePrint.SetOnOff = True
        Me.btnCouponUsePrint.SetRightRounding = True
        Me.btnCouponUsePrint.SetSubTextMode = False
        Me.btnCouponUsePrint.SetXGap = 0
        Me.btnCouponUsePrint.SetYGap = 0
        Me.btnCouponUsePrint.Size = New System.Drawing.Size(32, 24)
        Me.btnCouponUsePrint.TabIndex = 15
        Me.btnCouponUsePrint.Text = " "
        Me.btnCouponUsePrint.UseVisualStyleBackColor = False
        '
        'btnCouponUseExcel
        '
        Me.btnCouponUseExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCouponUseExcel.BackColor = System.Drawing.Color.White
        Me.btnCouponUseExcel.ForeColor = System.Drawing.Color.Black
        Me.btnCouponUseExcel.Image = My.Resources.Resources.excel
        Me.btnCouponUseExcel.Location = New System.Drawing.Point(616, 592)
        Me.btnCouponUseExcel.Name = "btnCouponUseExcel"
        Me.btnCouponUseExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Blue
        Me.btnCouponUseExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnCouponUseExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCouponUseExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnCouponUseExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCouponUseExcel.SetImageXGap = 0
        Me.btnCouponUseExcel.SetImageYGap = 0
        Me.btnCouponUseExcel.SetLeftRounding = True
        Me.btnCouponUseExcel.SetOnOff = True
        Me.btnCouponUseExcel.SetRightRounding = True
        Me.btnCouponUseExcel.SetSubTextMode = False
        Me.btnCouponUseExcel.SetXGap = 0
        Me.btnCouponUseExcel.SetYGap = 0
        Me.btnCouponUseExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnCouponUseExcel.TabIndex = 14
        Me.btnCouponUseExcel.Text = " "
        Me.btnCouponUseExcel.UseVisualStyleBackColor = False
        '
        'frmMemberCouponUseList
        '
        Me.ClientSize = New System.Drawing.Size(712, 680)
        Me.Name = "frmMemberCouponUseList"
        Me.Text = "쿠폰 차감 내역"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtProductName As Label
    Friend WithEvents txtProductType As Label
    Friend WithEvents dtpCouponDate As RiverControl.rcDateTermSearch
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents lvAttendCoupon As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader33 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents btnCouponUseAdd As RiverControl.RiverButton
    Friend WithEvents txtEtcMemo As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnCouponUseRemove As RiverControl.RiverButton
    Friend WithEvents btnCouponUseModify As RiverControl.RiverButton
    Friend WithEvents btnCouponUsePrint As RiverControl.RiverButton
    Friend WithEvents btnCouponUseExcel As RiverControl.RiverButton
End Class

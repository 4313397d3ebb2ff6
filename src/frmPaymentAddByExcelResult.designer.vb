<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentAddByExcelResult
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
        Me.btnFailExcel = New RiverControl.RiverButton()
        Me.btnSuccessExcel = New RiverControl.RiverButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvFail = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvSuccess = New RiverControl.RiverLsitView()
        Me.chMemberNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMemberName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(648, 560)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(536, 560)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnFailExcel)
        Me.pnlMain.Controls.Add(Me.btnSuccessExcel)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lvFail)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.lvSuccess)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(744, 544)
        '
        'btnFailExcel
        '
        Me.btnFailExcel.BackColor = System.Drawing.Color.White
        Me.btnFailExcel.ForeColor = System.Drawing.Color.Black
        Me.btnFailExcel.Location = New System.Drawing.Point(648, 368)
        Me.btnFailExcel.Name = "btnFailExcel"
        Me.btnFailExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnFailExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnFailExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnFailExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnFailExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnFailExcel.SetImageXGap = 0
        Me.btnFailExcel.SetImageYGap = 0
        Me.btnFailExcel.SetLeftRounding = True
        Me.btnFailExcel.SetOnOff = True
        Me.btnFailExcel.SetRightRounding = True
        Me.btnFailExcel.SetSubTextMode = False
        Me.btnFailExcel.SetXGap = 0
        Me.btnFailExcel.SetYGap = 0
        Me.btnFailExcel.Size = New System.Drawing.Size(88, 24)
        Me.btnFailExcel.TabIndex = 5
        Me.btnFailExcel.Text = "엑셀 저장"
        Me.btnFailExcel.UseVisualStyleBackColor = False
        '
        'btnSuccessExcel
        '
        Me.btnSuccessExcel.BackColor = System.Drawing.Color.White
        Me.btnSuccessExcel.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessExcel.Location = New System.Drawing.Point(648, 40)
        Me.btnSuccessExcel.Name = "btnSuccessExcel"
        Me.btnSuccessExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Custom
        Me.btnSuccessExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSuccessExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSuccessExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSuccessExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSuccessExcel.SetImageXGap = 0
        Me.btnSuccessExcel.SetImageYGap = 0
        Me.btnSuccessExcel.SetLeftRounding = True
        Me.btnSuccessExcel.SetOnOff = True
        Me.btnSuccessExcel.SetRightRounding = True
        Me.btnSuccessExcel.SetSubTextMode = False
        Me.btnSuccessExcel.SetXGap = 0
        Me.btnSuccessExcel.SetYGap = 0
        Me.btnSuccessExcel.Size = New System.Drawing.Size(88, 24)
        Me.btnSuccessExcel.TabIndex = 2
        Me.btnSuccessExcel.Text = "엑셀 저장"
        Me.btnSuccessExcel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "등록 실패"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvFail
        '
        Me.lvFail.AllowColumnReorder = True
        Me.lvFail.AutoNoResult = False
        Me.lvFail.AutoSort = True
        Me.lvFail.AutoSortEndUpdate = True
        Me.lvFail.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader4})
        Me.lvFail.fnSetColumnSizeSaveTF = True
        Me.lvFail.fnUseFilterTF = False
        Me.lvFail.FullRowSelect = True
        Me.lvFail.GridLines = True
        Me.lvFail.HideSelection = False
        Me.lvFail.Location = New System.Drawing.Point(8, 400)
        Me.lvFail.Name = "lvFail"
        Me.lvFail.Size = New System.Drawing.Size(728, 136)
        Me.lvFail.TabIndex = 6
        Me.lvFail.UseCompatibleStateImageBehavior = False
        Me.lvFail.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "회원번호"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "이름"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "상품명"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "납부금액"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "납부방법"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "납부일자"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 100
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "등록 완료"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvSuccess
        '
        Me.lvSuccess.AllowColumnReorder = True
        Me.lvSuccess.AutoNoResult = False
        Me.lvSuccess.AutoSort = True
        Me.lvSuccess.AutoSortEndUpdate = True
        Me.lvSuccess.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chMemberNo, Me.chMemberName, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvSuccess.fnSetColumnSizeSaveTF = True
        Me.lvSuccess.fnUseFilterTF = False
        Me.lvSuccess.FullRowSelect = True
        Me.lvSuccess.GridLines = True
        Me.lvSuccess.HideSelection = False
        Me.lvSuccess.Location = New System.Drawing.Point(8, 72)
        Me.lvSuccess.Name = "lvSuccess"
        Me.lvSuccess.Size = New System.Drawing.Size(728, 264)
        Me.lvSuccess.TabIndex = 3
        Me.lvSuccess.UseCompatibleStateImageBehavior = False
        Me.lvSuccess.View = System.Windows.Forms.View.Details
        '
        'chMemberNo
        '
        Me.chMemberNo.Text = "회원번호"
        Me.chMemberNo.Width = 100
        '
        'chMemberName
        '
        Me.chMemberName.Text = "이름"
        Me.chMemberName.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "상품명"
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "납부금액"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "납부방법"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "납부일자"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 100
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(624, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원 판매 엑셀 등록이 완료되었습니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "실패사유"
        Me.ColumnHeader4.Width = 100
        '
        'frmPaymentAddByExcelResult
        '
        Me.ClientSize = New System.Drawing.Size(760, 600)
        Me.Name = "frmPaymentAddByExcelResult"
        Me.Text = "회원 판매 엑셀 등록 완료"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnFailExcel As RiverControl.RiverButton
    Friend WithEvents btnSuccessExcel As RiverControl.RiverButton
    Friend WithEvents Label2 As Label
    Friend WithEvents lvFail As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents Label1 As Label
    Friend WithEvents lvSuccess As RiverControl.RiverLsitView
    Friend WithEvents chMemberNo As ColumnHeader
    Friend WithEvents chMemberName As ColumnHeader
    Friend WithEvents Label14 As Label
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
End Class

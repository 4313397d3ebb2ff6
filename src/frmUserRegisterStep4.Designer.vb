<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserRegisterStep4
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
        Me.pnlAutoMessage = New RiverControl.RiverPanel()
        Me.lvPricceTable2 = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtPlan2Title = New System.Windows.Forms.Label()
        Me.txtPlan2Price = New System.Windows.Forms.Label()
        Me.btnPlan2 = New RiverControl.RiverButton()
        Me.btnPlan1 = New RiverControl.RiverButton()
        Me.txtPlan1Price = New System.Windows.Forms.Label()
        Me.txtPlan1Title = New System.Windows.Forms.Label()
        Me.lvPricceTable1 = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAutoMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(616, 176)
        Me.btnCancel.Visible = False
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(504, 176)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.lvPricceTable1)
        Me.pnlMain.Controls.Add(Me.txtPlan1Price)
        Me.pnlMain.Controls.Add(Me.txtPlan1Title)
        Me.pnlMain.fnSetGradientColor = System.Drawing.Color.Honeydew
        Me.pnlMain.Size = New System.Drawing.Size(352, 296)
        '
        'pnlAutoMessage
        '
        Me.pnlAutoMessage.Controls.Add(Me.Label2)
        Me.pnlAutoMessage.Controls.Add(Me.lvPricceTable2)
        Me.pnlAutoMessage.Controls.Add(Me.txtPlan2Title)
        Me.pnlAutoMessage.Controls.Add(Me.txtPlan2Price)
        Me.pnlAutoMessage.fnSetDiameter = 0
        Me.pnlAutoMessage.fnSetGradientColor = System.Drawing.Color.LavenderBlush
        Me.pnlAutoMessage.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.pnlAutoMessage.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlAutoMessage.Location = New System.Drawing.Point(368, 8)
        Me.pnlAutoMessage.Name = "pnlAutoMessage"
        Me.pnlAutoMessage.Size = New System.Drawing.Size(352, 296)
        Me.pnlAutoMessage.TabIndex = 3
        '
        'lvPricceTable2
        '
        Me.lvPricceTable2.AllowColumnReorder = True
        Me.lvPricceTable2.AutoNoResult = False
        Me.lvPricceTable2.AutoSort = True
        Me.lvPricceTable2.AutoSortEndUpdate = True
        Me.lvPricceTable2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvPricceTable2.fnSetColumnSizeSaveTF = True
        Me.lvPricceTable2.fnSetCopyTF = True
        Me.lvPricceTable2.fnSetDelTF = True
        Me.lvPricceTable2.fnUseFilterTF = False
        Me.lvPricceTable2.FullRowSelect = True
        Me.lvPricceTable2.GridLines = True
        Me.lvPricceTable2.HideSelection = False
        Me.lvPricceTable2.Location = New System.Drawing.Point(16, 80)
        Me.lvPricceTable2.MultiSelect = False
        Me.lvPricceTable2.Name = "lvPricceTable2"
        Me.lvPricceTable2.Scrollable = False
        Me.lvPricceTable2.Size = New System.Drawing.Size(320, 176)
        Me.lvPricceTable2.TabIndex = 7
        Me.lvPricceTable2.UseCompatibleStateImageBehavior = False
        Me.lvPricceTable2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "구분"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "단가"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 90
        '
        'txtPlan2Title
        '
        Me.txtPlan2Title.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan2Title.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan2Title.ForeColor = System.Drawing.Color.Black
        Me.txtPlan2Title.Image = My.Resources.Resources.add
        Me.txtPlan2Title.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan2Title.Location = New System.Drawing.Point(16, 16)
        Me.txtPlan2Title.Name = "txtPlan2Title"
        Me.txtPlan2Title.Size = New System.Drawing.Size(144, 24)
        Me.txtPlan2Title.TabIndex = 0
        Me.txtPlan2Title.Text = "   요금제2"
        Me.txtPlan2Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlan2Price
        '
        Me.txtPlan2Price.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan2Price.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan2Price.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPlan2Price.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan2Price.Location = New System.Drawing.Point(16, 48)
        Me.txtPlan2Price.Name = "txtPlan2Price"
        Me.txtPlan2Price.Size = New System.Drawing.Size(320, 24)
        Me.txtPlan2Price.TabIndex = 1
        Me.txtPlan2Price.Text = "0원"
        Me.txtPlan2Price.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPlan2
        '
        Me.btnPlan2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlan2.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlan2.ForeColor = System.Drawing.Color.Black
        Me.btnPlan2.Location = New System.Drawing.Point(368, 312)
        Me.btnPlan2.Name = "btnPlan2"
        Me.btnPlan2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.OutLineGrayEx
        Me.btnPlan2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlan2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlan2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlan2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlan2.SetFocusMark = True
        Me.btnPlan2.SetImageXGap = 0
        Me.btnPlan2.SetImageYGap = 0
        Me.btnPlan2.SetLeftRounding = True
        Me.btnPlan2.SetOnOff = True
        Me.btnPlan2.SetRightRounding = True
        Me.btnPlan2.SetSubTextMode = False
        Me.btnPlan2.SetXGap = 0
        Me.btnPlan2.SetYGap = 0
        Me.btnPlan2.Size = New System.Drawing.Size(352, 40)
        Me.btnPlan2.TabIndex = 5
        Me.btnPlan2.Text = "요금제2 선택"
        Me.btnPlan2.UseVisualStyleBackColor = False
        '
        'btnPlan1
        '
        Me.btnPlan1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlan1.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPlan1.ForeColor = System.Drawing.Color.Black
        Me.btnPlan1.Location = New System.Drawing.Point(8, 312)
        Me.btnPlan1.Name = "btnPlan1"
        Me.btnPlan1.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.OutLineGrayEx
        Me.btnPlan1.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlan1.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlan1.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlan1.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlan1.SetFocusMark = True
        Me.btnPlan1.SetImageXGap = 0
        Me.btnPlan1.SetImageYGap = 0
        Me.btnPlan1.SetLeftRounding = True
        Me.btnPlan1.SetOnOff = True
        Me.btnPlan1.SetRightRounding = True
        Me.btnPlan1.SetSubTextMode = False
        Me.btnPlan1.SetXGap = 0
        Me.btnPlan1.SetYGap = 0
        Me.btnPlan1.Size = New System.Drawing.Size(352, 40)
        Me.btnPlan1.TabIndex = 4
        Me.btnPlan1.Text = "요금제1 선택"
        Me.btnPlan1.UseVisualStyleBackColor = False
        '
        'txtPlan1Price
        '
        Me.txtPlan1Price.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan1Price.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan1Price.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtPlan1Price.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan1Price.Location = New System.Drawing.Point(16, 48)
        Me.txtPlan1Price.Name = "txtPlan1Price"
        Me.txtPlan1Price.Size = New System.Drawing.Size(320, 24)
        Me.txtPlan1Price.TabIndex = 5
        Me.txtPlan1Price.Text = "0원"
        Me.txtPlan1Price.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPlan1Title
        '
        Me.txtPlan1Title.BackColor = System.Drawing.Color.Transparent
        Me.txtPlan1Title.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPlan1Title.ForeColor = System.Drawing.Color.Black
        Me.txtPlan1Title.Image = My.Resources.Resources.accept
        Me.txtPlan1Title.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPlan1Title.Location = New System.Drawing.Point(16, 16)
        Me.txtPlan1Title.Name = "txtPlan1Title"
        Me.txtPlan1Title.Size = New System.Drawing.Size(144, 24)
        Me.txtPlan1Title.TabIndex = 4
        Me.txtPlan1Title.Text = "   요금제1"
        Me.txtPlan1Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvPricceTable1
        '
        Me.lvPricceTable1.AllowColumnReorder = True
        Me.lvPricceTable1.AutoNoResult = False
        Me.lvPricceTable1.AutoSort = True
        Me.lvPricceTable1.AutoSortEndUpdate = True
        Me.lvPricceTable1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvPricceTable1.fnSetColumnSizeSaveTF = True
        Me.lvPricceTable1.fnSetCopyTF = True
        Me.lvPricceTable1.fnSetDelTF = True
        Me.lvPricceTable1.fnUseFilterTF = False
        Me.lvPricceTable1.FullRowSelect = True
        Me.lvPricceTable1.GridLines = True
        Me.lvPricceTable1.HideSelection = False
        Me.lvPricceTable1.Location = New System.Drawing.Point(16, 80)
        Me.lvPricceTable1.MultiSelect = False
        Me.lvPricceTable1.Name = "lvPricceTable1"
        Me.lvPricceTable1.Scrollable = False
        Me.lvPricceTable1.Size = New System.Drawing.Size(320, 176)
        Me.lvPricceTable1.TabIndex = 6
        Me.lvPricceTable1.UseCompatibleStateImageBehavior = False
        Me.lvPricceTable1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "구분"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "단가"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 90
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(16, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "*부가세 포함 단가입니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(16, 256)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "*부가세 포함 단가입니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUserRegisterStep4
        '
        Me.ClientSize = New System.Drawing.Size(728, 360)
        Me.Controls.Add(Me.btnPlan2)
        Me.Controls.Add(Me.btnPlan1)
        Me.Controls.Add(Me.pnlAutoMessage)
        Me.Name = "frmUserRegisterStep4"
        Me.Text = "플랜 선택"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlAutoMessage, 0)
        Me.Controls.SetChildIndex(Me.btnPlan1, 0)
        Me.Controls.SetChildIndex(Me.btnPlan2, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAutoMessage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlAutoMessage As RiverControl.RiverPanel
    Friend WithEvents txtPlan2Title As System.Windows.Forms.Label
    Friend WithEvents txtPlan2Price As System.Windows.Forms.Label
    Friend WithEvents txtPlan1Price As System.Windows.Forms.Label
    Friend WithEvents txtPlan1Title As System.Windows.Forms.Label
    Friend WithEvents btnPlan2 As RiverControl.RiverButton
    Friend WithEvents btnPlan1 As RiverControl.RiverButton
    Friend WithEvents lvPricceTable1 As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvPricceTable2 As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class

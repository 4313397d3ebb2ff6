<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigFormAddShare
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.lvForm = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chLandscape = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFormType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnLoadBackground = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(640, 520)
        Me.btnCancel.TabIndex = 3
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(408, 520)
        Me.btnOk.Text = "미리보기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lvForm)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(736, 504)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(600, 23)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "다른 사용자가 등록한 폼을 가져와서 나에게 맞게 편집하여 사용할 수 있습니다."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(600, 23)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "공유폼 가져오기"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvForm
        '
        Me.lvForm.AllowColumnReorder = True
        Me.lvForm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvForm.AutoNoResult = False
        Me.lvForm.AutoSort = True
        Me.lvForm.AutoSortEndUpdate = True
        Me.lvForm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.chLandscape, Me.chFormType, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvForm.fnSetColumnSizeSaveTF = True
        Me.lvForm.fnSetCopyTF = True
        Me.lvForm.fnSetDelTF = True
        Me.lvForm.fnUseFilterTF = False
        Me.lvForm.FullRowSelect = True
        Me.lvForm.GridLines = True
        Me.lvForm.HideSelection = False
        Me.lvForm.Location = New System.Drawing.Point(8, 64)
        Me.lvForm.Name = "lvForm"
        Me.lvForm.Size = New System.Drawing.Size(720, 432)
        Me.lvForm.TabIndex = 2
        Me.lvForm.UseCompatibleStateImageBehavior = False
        Me.lvForm.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "이름"
        Me.ColumnHeader1.Width = 200
        '
        'chLandscape
        '
        Me.chLandscape.Text = "출력방향"
        Me.chLandscape.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chLandscape.Width = 80
        '
        'chFormType
        '
        Me.chFormType.Text = "연동항목"
        Me.chFormType.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "공유"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "등록일자"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'btnLoadBackground
        '
        Me.btnLoadBackground.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoadBackground.ForeColor = System.Drawing.Color.White
        Me.btnLoadBackground.Location = New System.Drawing.Point(520, 520)
        Me.btnLoadBackground.Name = "btnLoadBackground"
        Me.btnLoadBackground.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Bootstrap_Info
        Me.btnLoadBackground.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoadBackground.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoadBackground.SetFocusMark = True
        Me.btnLoadBackground.SetImageXGap = 0
        Me.btnLoadBackground.SetImageYGap = 0
        Me.btnLoadBackground.SetLeftRounding = True
        Me.btnLoadBackground.SetOnOff = True
        Me.btnLoadBackground.SetRightRounding = True
        Me.btnLoadBackground.SetSubTextMode = False
        Me.btnLoadBackground.SetXGap = 0
        Me.btnLoadBackground.SetYGap = 0
        Me.btnLoadBackground.Size = New System.Drawing.Size(112, 32)
        Me.btnLoadBackground.TabIndex = 2
        Me.btnLoadBackground.Text = "가져오기"
        Me.btnLoadBackground.UseVisualStyleBackColor = True
        '
        'frmConfigFormAddShare
        '
        Me.ClientSize = New System.Drawing.Size(752, 560)
        Me.Controls.Add(Me.btnLoadBackground)
        Me.Name = "frmConfigFormAddShare"
        Me.Text = "공유폼 가져오기"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnLoadBackground, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents lblFormTitle As Windows.Forms.Label
    Friend WithEvents lvForm As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As Windows.Forms.ColumnHeader
    Friend WithEvents chLandscape As Windows.Forms.ColumnHeader
    Friend WithEvents chFormType As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As Windows.Forms.ColumnHeader
    Friend WithEvents btnLoadBackground As RiverControl.RiverButton
End Class

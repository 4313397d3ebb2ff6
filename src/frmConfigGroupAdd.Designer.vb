<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmConfigGroupAdd
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigGroupAdd))
        Me.txtGroupName = New RiverControl.RiverTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnColorPicker = New RiverControl.rcColorPicker()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lvMarketingSms = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnMarketingSmsRemove = New RiverControl.RiverButton()
        Me.btnMarketingSmsModify = New RiverControl.RiverButton()
        Me.btnMarketingSmsAdd = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(472, 472)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(360, 472)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnMarketingSmsRemove)
        Me.pnlMain.Controls.Add(Me.btnMarketingSmsModify)
        Me.pnlMain.Controls.Add(Me.btnMarketingSmsAdd)
        Me.pnlMain.Controls.Add(Me.lvMarketingSms)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.btnColorPicker)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtGroupName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Size = New System.Drawing.Size(568, 456)
        '
        'txtGroupName
        '
        Me.txtGroupName.BackColor = System.Drawing.Color.White
        Me.txtGroupName.ForeColor = System.Drawing.Color.Black
        Me.txtGroupName.Location = New System.Drawing.Point(120, 40)
        Me.txtGroupName.MaxLength = 20
        Me.txtGroupName.Name = "txtGroupName"
        Me.txtGroupName.SetBackColor = System.Drawing.Color.White
        Me.txtGroupName.SetBackColorChange = True
        Me.txtGroupName.SetEnterToTabTF = False
        Me.txtGroupName.SetForeColor = System.Drawing.Color.Black
        Me.txtGroupName.SetInputAutoComma = False
        Me.txtGroupName.SetInputDecimalPoint = False
        Me.txtGroupName.SetInputMinus = False
        Me.txtGroupName.SetInputNumber = False
        Me.txtGroupName.SetInputPlus = False
        Me.txtGroupName.Size = New System.Drawing.Size(280, 25)
        Me.txtGroupName.TabIndex = 2
        Me.txtGroupName.TextDefault = ""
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
        Me.Label14.Text = "회원 그룹 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "그룹명"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "배경색"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnColorPicker
        '
        Me.btnColorPicker.BackColor = System.Drawing.SystemColors.Control
        Me.btnColorPicker.fnSetText = "변경"
        Me.btnColorPicker.Location = New System.Drawing.Point(120, 72)
        Me.btnColorPicker.Name = "btnColorPicker"
        Me.btnColorPicker.Size = New System.Drawing.Size(88, 24)
        Me.btnColorPicker.TabIndex = 4
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 104)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(552, 9)
        Me.RcDottedLine1.TabIndex = 5
        Me.RcDottedLine1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "마케팅 문자"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(8, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(552, 40)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "회원 그룹별로 지정된 일자에 영업용 문자를 자동으로 발송할 수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "본인확인 미인증, 잔액 부족, 발신번호 미등록시 발송되지 않습니다."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMarketingSms
        '
        Me.lvMarketingSms.AllowColumnReorder = True
        Me.lvMarketingSms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMarketingSms.AutoNoResult = False
        Me.lvMarketingSms.AutoSort = True
        Me.lvMarketingSms.AutoSortEndUpdate = True
        Me.lvMarketingSms.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvMarketingSms.fnSetColumnSizeSaveTF = True
        Me.lvMarketingSms.fnSetCopyTF = True
        Me.lvMarketingSms.fnSetDelTF = True
        Me.lvMarketingSms.fnUseFilterTF = False
        Me.lvMarketingSms.FullRowSelect = True
        Me.lvMarketingSms.GridLines = True
        Me.lvMarketingSms.HideSelection = False
        Me.lvMarketingSms.Location = New System.Drawing.Point(8, 192)
        Me.lvMarketingSms.MultiSelect = False
        Me.lvMarketingSms.Name = "lvMarketingSms"
        Me.lvMarketingSms.Size = New System.Drawing.Size(552, 224)
        Me.lvMarketingSms.TabIndex = 40
        Me.lvMarketingSms.UseCompatibleStateImageBehavior = False
        Me.lvMarketingSms.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "D데이"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "시간"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "메시지"
        Me.ColumnHeader3.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "발신번호"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "사용"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 40
        '
        'btnMarketingSmsRemove
        '
        Me.btnMarketingSmsRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMarketingSmsRemove.Location = New System.Drawing.Point(472, 424)
        Me.btnMarketingSmsRemove.Name = "btnMarketingSmsRemove"
        Me.btnMarketingSmsRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.B_GreenGradation2
        Me.btnMarketingSmsRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMarketingSmsRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMarketingSmsRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMarketingSmsRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMarketingSmsRemove.SetImageXGap = 0
        Me.btnMarketingSmsRemove.SetImageYGap = 0
        Me.btnMarketingSmsRemove.SetLeftRounding = True
        Me.btnMarketingSmsRemove.SetOnOff = True
        Me.btnMarketingSmsRemove.SetRightRounding = True
        Me.btnMarketingSmsRemove.SetSubTextMode = False
        Me.btnMarketingSmsRemove.SetXGap = 0
        Me.btnMarketingSmsRemove.SetYGap = 0
        Me.btnMarketingSmsRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnMarketingSmsRemove.TabIndex = 43
        Me.btnMarketingSmsRemove.Text = "삭제"
        Me.btnMarketingSmsRemove.UseVisualStyleBackColor = True
        '
        'btnMarketingSmsModify
        '
        Me.btnMarketingSmsModify.ForeColor = System.Drawing.Color.Black
        Me.btnMarketingSmsModify.Location = New System.Drawing.Point(376, 424)
        Me.btnMarketingSmsModify.Name = "btnMarketingSmsModify"
        Me.btnMarketingSmsModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.B_GreenGradation2
        Me.btnMarketingSmsModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMarketingSmsModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMarketingSmsModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMarketingSmsModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMarketingSmsModify.SetImageXGap = 0
        Me.btnMarketingSmsModify.SetImageYGap = 0
        Me.btnMarketingSmsModify.SetLeftRounding = True
        Me.btnMarketingSmsModify.SetOnOff = True
        Me.btnMarketingSmsModify.SetRightRounding = True
        Me.btnMarketingSmsModify.SetSubTextMode = False
        Me.btnMarketingSmsModify.SetXGap = 0
        Me.btnMarketingSmsModify.SetYGap = 0
        Me.btnMarketingSmsModify.Size = New System.Drawing.Size(88, 24)
        Me.btnMarketingSmsModify.TabIndex = 42
        Me.btnMarketingSmsModify.Text = "수정"
        Me.btnMarketingSmsModify.UseVisualStyleBackColor = True
        '
        'btnMarketingSmsAdd
        '
        Me.btnMarketingSmsAdd.ForeColor = System.Drawing.Color.Black
        Me.btnMarketingSmsAdd.Location = New System.Drawing.Point(280, 424)
        Me.btnMarketingSmsAdd.Name = "btnMarketingSmsAdd"
        Me.btnMarketingSmsAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.B_GreenGradation2
        Me.btnMarketingSmsAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMarketingSmsAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMarketingSmsAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMarketingSmsAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMarketingSmsAdd.SetImageXGap = 0
        Me.btnMarketingSmsAdd.SetImageYGap = 0
        Me.btnMarketingSmsAdd.SetLeftRounding = True
        Me.btnMarketingSmsAdd.SetOnOff = True
        Me.btnMarketingSmsAdd.SetRightRounding = True
        Me.btnMarketingSmsAdd.SetSubTextMode = False
        Me.btnMarketingSmsAdd.SetXGap = 0
        Me.btnMarketingSmsAdd.SetYGap = 0
        Me.btnMarketingSmsAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnMarketingSmsAdd.TabIndex = 41
        Me.btnMarketingSmsAdd.Text = "등록"
        Me.btnMarketingSmsAdd.UseVisualStyleBackColor = True
        '
        'frmConfigGroupAdd
        '
        Me.ClientSize = New System.Drawing.Size(584, 512)
        Me.Name = "frmConfigGroupAdd"
        Me.Text = "회원 그룹 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtGroupName As RiverControl.RiverTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnColorPicker As RiverControl.rcColorPicker
    Friend WithEvents Label3 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lvMarketingSms As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMarketingSmsRemove As RiverControl.RiverButton
    Friend WithEvents btnMarketingSmsModify As RiverControl.RiverButton
    Friend WithEvents btnMarketingSmsAdd As RiverControl.RiverButton
End Class

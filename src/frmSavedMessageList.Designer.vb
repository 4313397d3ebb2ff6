<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSavedMessageList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSavedMessageList))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvMessage = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnSearch = New RiverControl.RiverButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSearchKeyword = New RiverControl.RiverTextBox()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.btnMessageAdd = New RiverControl.RiverButton()
        Me.btnMessageModify = New RiverControl.RiverButton()
        Me.btnMessageRemove = New RiverControl.RiverButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnSaveMessageDown = New RiverControl.RiverButton()
        Me.btnSaveMessageUp = New RiverControl.RiverButton()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(592, 480)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(480, 480)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnSaveMessageDown)
        Me.pnlMain.Controls.Add(Me.btnSaveMessageUp)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.btnMessageRemove)
        Me.pnlMain.Controls.Add(Me.btnMessageModify)
        Me.pnlMain.Controls.Add(Me.btnMessageAdd)
        Me.pnlMain.Controls.Add(Me.btnSearch)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtSearchKeyword)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.lvMessage)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(688, 464)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(608, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "저장 메시지"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvMessage
        '
        Me.lvMessage.AllowColumnReorder = True
        Me.lvMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvMessage.AutoNoResult = False
        Me.lvMessage.AutoSort = True
        Me.lvMessage.AutoSortEndUpdate = True
        Me.lvMessage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvMessage.fnSetColumnSizeSaveTF = True
        Me.lvMessage.fnSetCopyTF = True
        Me.lvMessage.fnSetDelTF = True
        Me.lvMessage.fnUseFilterTF = False
        Me.lvMessage.FullRowSelect = True
        Me.lvMessage.GridLines = True
        Me.lvMessage.HideSelection = False
        Me.lvMessage.Location = New System.Drawing.Point(8, 112)
        Me.lvMessage.Name = "lvMessage"
        Me.lvMessage.Size = New System.Drawing.Size(672, 312)
        Me.lvMessage.TabIndex = 2
        Me.lvMessage.UseCompatibleStateImageBehavior = False
        Me.lvMessage.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "저장 메시지"
        Me.ColumnHeader1.Width = 520
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "이미지"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.White
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Image = My.Resources.Resources.magnifier
        Me.btnSearch.Location = New System.Drawing.Point(256, 64)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSearch.SetFocusMark = True
        Me.btnSearch.SetImageXGap = 0
        Me.btnSearch.SetImageYGap = 0
        Me.btnSearch.SetLeftRounding = True
        Me.btnSearch.SetOnOff = True
        Me.btnSearch.SetRightRounding = True
        Me.btnSearch.SetSubTextMode = False
        Me.btnSearch.SetXGap = 0
        Me.btnSearch.SetYGap = 0
        Me.btnSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnSearch.TabIndex = 8
        Me.btnSearch.Text = "찾기"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "검색어"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearchKeyword
        '
        Me.txtSearchKeyword.BackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.ForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.Location = New System.Drawing.Point(120, 64)
        Me.txtSearchKeyword.MaxLength = 40
        Me.txtSearchKeyword.Name = "txtSearchKeyword"
        Me.txtSearchKeyword.SetBackColor = System.Drawing.Color.White
        Me.txtSearchKeyword.SetBackColorChange = True
        Me.txtSearchKeyword.SetEnterToTabTF = False
        Me.txtSearchKeyword.SetForeColor = System.Drawing.Color.Black
        Me.txtSearchKeyword.SetInputAutoComma = False
        Me.txtSearchKeyword.SetInputDecimalPoint = False
        Me.txtSearchKeyword.SetInputMinus = False
        Me.txtSearchKeyword.SetInputNumber = False
        Me.txtSearchKeyword.SetInputPlus = False
        Me.txtSearchKeyword.Size = New System.Drawing.Size(128, 25)
        Me.txtSearchKeyword.TabIndex = 7
        Me.txtSearchKeyword.TextDefault = "검색어"
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 96)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(672, 9)
        Me.RcDottedLine1.TabIndex = 9
        Me.RcDottedLine1.TabStop = False
        '
        'btnMessageAdd
        '
        Me.btnMessageAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMessageAdd.BackColor = System.Drawing.Color.White
        Me.btnMessageAdd.ForeColor = System.Drawing.Color.Black
        Me.btnMessageAdd.Location = New System.Drawing.Point(8, 432)
        Me.btnMessageAdd.Name = "btnMessageAdd"
        Me.btnMessageAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnMessageAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMessageAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMessageAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMessageAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMessageAdd.SetFocusMark = True
        Me.btnMessageAdd.SetImageXGap = 0
        Me.btnMessageAdd.SetImageYGap = 0
        Me.btnMessageAdd.SetLeftRounding = True
        Me.btnMessageAdd.SetOnOff = True
        Me.btnMessageAdd.SetRightRounding = True
        Me.btnMessageAdd.SetSubTextMode = False
        Me.btnMessageAdd.SetXGap = 0
        Me.btnMessageAdd.SetYGap = 0
        Me.btnMessageAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnMessageAdd.TabIndex = 10
        Me.btnMessageAdd.Text = "추가"
        Me.btnMessageAdd.UseVisualStyleBackColor = False
        '
        'btnMessageModify
        '
        Me.btnMessageModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMessageModify.BackColor = System.Drawing.Color.White
        Me.btnMessageModify.ForeColor = System.Drawing.Color.Black
        Me.btnMessageModify.Location = New System.Drawing.Point(104, 432)
        Me.btnMessageModify.Name = "btnMessageModify"
        Me.btnMessageModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnMessageModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMessageModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMessageModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMessageModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMessageModify.SetFocusMark = True
        Me.btnMessageModify.SetImageXGap = 0
        Me.btnMessageModify.SetImageYGap = 0
        Me.btnMessageModify.SetLeftRounding = True
        Me.btnMessageModify.SetOnOff = True
        Me.btnMessageModify.SetRightRounding = True
        Me.btnMessageModify.SetSubTextMode = False
        Me.btnMessageModify.SetXGap = 0
        Me.btnMessageModify.SetYGap = 0
        Me.btnMessageModify.Size = New System.Drawing.Size(88, 24)
        Me.btnMessageModify.TabIndex = 11
        Me.btnMessageModify.Text = "수정"
        Me.btnMessageModify.UseVisualStyleBackColor = False
        '
        'btnMessageRemove
        '
        Me.btnMessageRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMessageRemove.BackColor = System.Drawing.Color.White
        Me.btnMessageRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMessageRemove.Location = New System.Drawing.Point(200, 432)
        Me.btnMessageRemove.Name = "btnMessageRemove"
        Me.btnMessageRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnMessageRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMessageRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMessageRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMessageRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMessageRemove.SetFocusMark = True
        Me.btnMessageRemove.SetImageXGap = 0
        Me.btnMessageRemove.SetImageYGap = 0
        Me.btnMessageRemove.SetLeftRounding = True
        Me.btnMessageRemove.SetOnOff = True
        Me.btnMessageRemove.SetRightRounding = True
        Me.btnMessageRemove.SetSubTextMode = False
        Me.btnMessageRemove.SetXGap = 0
        Me.btnMessageRemove.SetYGap = 0
        Me.btnMessageRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnMessageRemove.TabIndex = 12
        Me.btnMessageRemove.Text = "삭제"
        Me.btnMessageRemove.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(8, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(608, 23)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "계좌번호 안내 등의 자주 사용하는 문구를 미리 등록하여서 더욱 편리하게 메시지를 보낼 수 있습니다."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSaveMessageDown
        '
        Me.btnSaveMessageDown.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageDown.Image = My.Resources.Resources.arrow_down
        Me.btnSaveMessageDown.Location = New System.Drawing.Point(648, 432)
        Me.btnSaveMessageDown.Name = "btnSaveMessageDown"
        Me.btnSaveMessageDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnSaveMessageDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveMessageDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveMessageDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveMessageDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveMessageDown.SetFocusMark = True
        Me.btnSaveMessageDown.SetImageXGap = 0
        Me.btnSaveMessageDown.SetImageYGap = 0
        Me.btnSaveMessageDown.SetLeftRounding = True
        Me.btnSaveMessageDown.SetOnOff = True
        Me.btnSaveMessageDown.SetRightRounding = True
        Me.btnSaveMessageDown.SetSubTextMode = False
        Me.btnSaveMessageDown.SetXGap = 0
        Me.btnSaveMessageDown.SetYGap = 0
        Me.btnSaveMessageDown.Size = New System.Drawing.Size(32, 24)
        Me.btnSaveMessageDown.TabIndex = 43
        Me.btnSaveMessageDown.Text = " "
        Me.btnSaveMessageDown.UseVisualStyleBackColor = True
        '
        'btnSaveMessageUp
        '
        Me.btnSaveMessageUp.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageUp.Image = My.Resources.Resources.arrow_up
        Me.btnSaveMessageUp.Location = New System.Drawing.Point(608, 432)
        Me.btnSaveMessageUp.Name = "btnSaveMessageUp"
        Me.btnSaveMessageUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.NoFrame
        Me.btnSaveMessageUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveMessageUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveMessageUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveMessageUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveMessageUp.SetFocusMark = True
        Me.btnSaveMessageUp.SetImageXGap = 0
        Me.btnSaveMessageUp.SetImageYGap = 0
        Me.btnSaveMessageUp.SetLeftRounding = True
        Me.btnSaveMessageUp.SetOnOff = True
        Me.btnSaveMessageUp.SetRightRounding = True
        Me.btnSaveMessageUp.SetSubTextMode = False
        Me.btnSaveMessageUp.SetXGap = 0
        Me.btnSaveMessageUp.SetYGap = 0
        Me.btnSaveMessageUp.Size = New System.Drawing.Size(32, 24)
        Me.btnSaveMessageUp.TabIndex = 42
        Me.btnSaveMessageUp.Text = " "
        Me.btnSaveMessageUp.UseVisualStyleBackColor = True
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "광고"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmSavedMessageList
        '
        Me.ClientSize = New System.Drawing.Size(704, 520)
        Me.Name = "frmSavedMessageList"
        Me.Text = "저장 메시지"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lvMessage As RiverControl.RiverLsitView
    Friend WithEvents btnSearch As RiverControl.RiverButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMessageRemove As RiverControl.RiverButton
    Friend WithEvents btnMessageModify As RiverControl.RiverButton
    Friend WithEvents btnMessageAdd As RiverControl.RiverButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnSaveMessageDown As RiverControl.RiverButton
    Friend WithEvents btnSaveMessageUp As RiverControl.RiverButton
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class

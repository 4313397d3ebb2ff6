<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabelPrint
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboLabel = New RiverControl.RiverCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtStartPosition = New RiverControl.RiverTextBox()
        Me.lvItems = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnItemDown = New RiverControl.RiverButton()
        Me.btnItemUp = New RiverControl.RiverButton()
        Me.btnItemModify = New RiverControl.RiverButton()
        Me.btnItemAdd = New RiverControl.RiverButton()
        Me.btnItemRemove = New RiverControl.RiverButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNameTail = New RiverControl.RiverTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkInnerMarginTF = New RiverControl.rcCheckBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 432)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 432)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkInnerMarginTF)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtNameTail)
        Me.pnlMain.Controls.Add(Me.btnItemRemove)
        Me.pnlMain.Controls.Add(Me.btnItemAdd)
        Me.pnlMain.Controls.Add(Me.btnItemModify)
        Me.pnlMain.Controls.Add(Me.btnItemDown)
        Me.pnlMain.Controls.Add(Me.btnItemUp)
        Me.pnlMain.Controls.Add(Me.lvItems)
        Me.pnlMain.Controls.Add(Me.txtStartPosition)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboLabel)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 416)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(432, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "라벨 출력"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "라벨"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLabel
        '
        Me.cboLabel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboLabel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLabel.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboLabel.ItemHeight = 19
        Me.cboLabel.Location = New System.Drawing.Point(120, 288)
        Me.cboLabel.Name = "cboLabel"
        Me.cboLabel.Size = New System.Drawing.Size(280, 25)
        Me.cboLabel.TabIndex = 9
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
        Me.Label1.Text = "출력 항목"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "시작 위치"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStartPosition
        '
        Me.txtStartPosition.BackColor = System.Drawing.Color.White
        Me.txtStartPosition.ForeColor = System.Drawing.Color.Black
        Me.txtStartPosition.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStartPosition.Location = New System.Drawing.Point(120, 352)
        Me.txtStartPosition.MaxLength = 3
        Me.txtStartPosition.Name = "txtStartPosition"
        Me.txtStartPosition.SetBackColorChange = True
        Me.txtStartPosition.SetEnterToTabTF = False
        Me.txtStartPosition.SetForeColor = System.Drawing.Color.Black
        Me.txtStartPosition.SetInputAutoComma = False
        Me.txtStartPosition.SetInputDecimalPoint = True
        Me.txtStartPosition.SetInputMinus = False
        Me.txtStartPosition.SetInputNumber = True
        Me.txtStartPosition.SetInputPlus = False
        Me.txtStartPosition.Size = New System.Drawing.Size(88, 25)
        Me.txtStartPosition.TabIndex = 14
        Me.txtStartPosition.Text = "1"
        Me.txtStartPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtStartPosition.TextDefault = ""
        '
        'lvItems
        '
        Me.lvItems.AllowColumnReorder = True
        Me.lvItems.AutoSort = True
        Me.lvItems.AutoSortEndUpdate = True
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvItems.fnSetColumnSizeSaveTF = True
        Me.lvItems.FullRowSelect = True
        Me.lvItems.GridLines = True
        Me.lvItems.HideSelection = False
        Me.lvItems.Location = New System.Drawing.Point(120, 40)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(448, 192)
        Me.lvItems.TabIndex = 2
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "항목"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "글자체"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "크기"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "굵게"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 40
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "정렬"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnItemDown
        '
        Me.btnItemDown.ForeColor = System.Drawing.Color.Black
        Me.btnItemDown.Image = My.Resources.Resources.arrow_down
        Me.btnItemDown.Location = New System.Drawing.Point(536, 240)
        Me.btnItemDown.Name = "btnItemDown"
        Me.btnItemDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.style_FatFlatHighlighter
        Me.btnItemDown.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnItemDown.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnItemDown.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnItemDown.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnItemDown.SetImageXGap = 0
        Me.btnItemDown.SetImageYGap = 0
        Me.btnItemDown.SetOnOff = True
        Me.btnItemDown.SetSubTextMode = False
        Me.btnItemDown.SetXGap = 0
        Me.btnItemDown.SetYGap = 0
        Me.btnItemDown.Size = New System.Drawing.Size(32, 24)
        Me.btnItemDown.TabIndex = 7
        Me.btnItemDown.Text = " "
        Me.btnItemDown.UseVisualStyleBackColor = True
        '
        'btnItemUp
        '
        Me.btnItemUp.ForeColor = System.Drawing.Color.Black
        Me.btnItemUp.Image = My.Resources.Resources.arrow_up
        Me.btnItemUp.Location = New System.Drawing.Point(496, 240)
        Me.btnItemUp.Name = "btnItemUp"
        Me.btnItemUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.style_FatFlatHighlighter
        Me.btnItemUp.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnItemUp.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnItemUp.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnItemUp.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnItemUp.SetImageXGap = 0
        Me.btnItemUp.SetImageYGap = 0
        Me.btnItemUp.SetOnOff = True
        Me.btnItemUp.SetSubTextMode = False
        Me.btnItemUp.SetXGap = 0
        Me.btnItemUp.SetYGap = 0
        Me.btnItemUp.Size = New System.Drawing.Size(32, 24)
        Me.btnItemUp.TabIndex = 6
        Me.btnItemUp.Text = " "
        Me.btnItemUp.UseVisualStyleBackColor = True
        '
        'btnItemModify
        '
        Me.btnItemModify.ForeColor = System.Drawing.Color.Black
        Me.btnItemModify.Location = New System.Drawing.Point(216, 240)
        Me.btnItemModify.Name = "btnItemModify"
        Me.btnItemModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.style_FatFlatHighlighter
        Me.btnItemModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnItemModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnItemModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnItemModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnItemModify.SetImageXGap = 0
        Me.btnItemModify.SetImageYGap = 0
        Me.btnItemModify.SetOnOff = True
        Me.btnItemModify.SetSubTextMode = False
        Me.btnItemModify.SetXGap = 0
        Me.btnItemModify.SetYGap = 0
        Me.btnItemModify.Size = New System.Drawing.Size(88, 24)
        Me.btnItemModify.TabIndex = 4
        Me.btnItemModify.Text = "수정"
        Me.btnItemModify.UseVisualStyleBackColor = True
        '
        'btnItemAdd
        '
        Me.btnItemAdd.ForeColor = System.Drawing.Color.Black
        Me.btnItemAdd.Location = New System.Drawing.Point(120, 240)
        Me.btnItemAdd.Name = "btnItemAdd"
        Me.btnItemAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.style_FatFlatHighlighter
        Me.btnItemAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnItemAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnItemAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnItemAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnItemAdd.SetImageXGap = 0
        Me.btnItemAdd.SetImageYGap = 0
        Me.btnItemAdd.SetOnOff = True
        Me.btnItemAdd.SetSubTextMode = False
        Me.btnItemAdd.SetXGap = 0
        Me.btnItemAdd.SetYGap = 0
        Me.btnItemAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnItemAdd.TabIndex = 3
        Me.btnItemAdd.Text = "항목 추가"
        Me.btnItemAdd.UseVisualStyleBackColor = True
        '
        'btnItemRemove
        '
        Me.btnItemRemove.ForeColor = System.Drawing.Color.Black
        Me.btnItemRemove.Location = New System.Drawing.Point(312, 240)
        Me.btnItemRemove.Name = "btnItemRemove"
        Me.btnItemRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.style_FatFlatHighlighter
        Me.btnItemRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnItemRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnItemRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnItemRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnItemRemove.SetImageXGap = 0
        Me.btnItemRemove.SetImageYGap = 0
        Me.btnItemRemove.SetOnOff = True
        Me.btnItemRemove.SetSubTextMode = False
        Me.btnItemRemove.SetXGap = 0
        Me.btnItemRemove.SetYGap = 0
        Me.btnItemRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnItemRemove.TabIndex = 5
        Me.btnItemRemove.Text = "삭제"
        Me.btnItemRemove.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "호칭"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNameTail
        '
        Me.txtNameTail.BackColor = System.Drawing.Color.White
        Me.txtNameTail.ForeColor = System.Drawing.Color.Black
        Me.txtNameTail.Location = New System.Drawing.Point(120, 320)
        Me.txtNameTail.MaxLength = 40
        Me.txtNameTail.Name = "txtNameTail"
        Me.txtNameTail.SetBackColorChange = True
        Me.txtNameTail.SetEnterToTabTF = False
        Me.txtNameTail.SetForeColor = System.Drawing.Color.Black
        Me.txtNameTail.SetInputAutoComma = False
        Me.txtNameTail.SetInputDecimalPoint = False
        Me.txtNameTail.SetInputMinus = False
        Me.txtNameTail.SetInputNumber = False
        Me.txtNameTail.SetInputPlus = False
        Me.txtNameTail.Size = New System.Drawing.Size(88, 25)
        Me.txtNameTail.TabIndex = 11
        Me.txtNameTail.Text = "님 귀하"
        Me.txtNameTail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNameTail.TextDefault = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 384)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "내부 여백"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkInnerMarginTF
        '
        Me.chkInnerMarginTF.BackColor = System.Drawing.Color.Transparent
        Me.chkInnerMarginTF.Checked = True
        Me.chkInnerMarginTF.EventEnabled = True
        Me.chkInnerMarginTF.fnGetText = "여백"
        Me.chkInnerMarginTF.Location = New System.Drawing.Point(120, 384)
        Me.chkInnerMarginTF.Name = "chkInnerMarginTF"
        Me.chkInnerMarginTF.Size = New System.Drawing.Size(88, 24)
        Me.chkInnerMarginTF.TabIndex = 20
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "출력시 이름 뒤에 붙는 말입니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(216, 320)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel1.TabIndex = 21
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "처음 출력하는 라벨의 위치를 지정합니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(216, 352)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel2.TabIndex = 22
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "라벨 크기 안쪽으로 2mm의 여백을 줍니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(216, 384)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(352, 24)
        Me.RcCommentLabel3.TabIndex = 23
        '
        'frmLabelPrint
        '
        Me.ClientSize = New System.Drawing.Size(592, 472)
        Me.Name = "frmLabelPrint"
        Me.Text = "라벨 출력"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cboLabel As RiverControl.RiverCombo
    Friend WithEvents Label3 As Label
    Friend WithEvents txtStartPosition As RiverControl.RiverTextBox
    Friend WithEvents lvItems As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents btnItemDown As RiverControl.RiverButton
    Friend WithEvents btnItemUp As RiverControl.RiverButton
    Friend WithEvents btnItemModify As RiverControl.RiverButton
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents btnItemRemove As RiverControl.RiverButton
    Friend WithEvents btnItemAdd As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents txtNameTail As RiverControl.RiverTextBox
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents Label7 As Label
    Friend WithEvents chkInnerMarginTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

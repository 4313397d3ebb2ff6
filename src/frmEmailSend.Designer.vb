<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailSend
    Inherits RenriLia.frm00ShowDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmailSend))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtEmailTitle = New RiverControl.RiverTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnLoad = New RiverControl.RiverButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAttachFile = New RiverControl.RiverTextBox()
        Me.txtContents = New RiverControl.RiverTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RiverPanel8 = New RiverControl.RiverPanel()
        Me.lvMember = New RiverControl.RiverLsitView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stMember = New RiverControl.rcStatusLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnSelectReverse = New RiverControl.RiverButton()
        Me.btnSelectAll = New RiverControl.RiverButton()
        Me.btnDeSelectAll = New RiverControl.RiverButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContentsTitle = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkAdverTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cboMailTemplate = New RiverControl.RiverCombo()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.pnlTemplatePreview = New System.Windows.Forms.Panel()
        Me.RiverPanel4 = New RiverControl.RiverPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.lvMessage = New RiverControl.RiverLsitView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSaveMessageDown = New RiverControl.RiverButton()
        Me.btnSaveMessageUp = New RiverControl.RiverButton()
        Me.btnSaveMessageModify = New RiverControl.RiverButton()
        Me.btnSaveMessageAdd = New RiverControl.RiverButton()
        Me.btnSaveMessageRemove = New RiverControl.RiverButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.lvMacro = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkSmsSendTF = New RiverControl.rcCheckBox()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSmsMessage = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.RiverPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.RiverPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.RiverPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(912, 624)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(736, 624)
        Me.btnOk.Size = New System.Drawing.Size(168, 32)
        Me.btnOk.Text = "이메일 전송"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtSmsMessage)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.chkSmsSendTF)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.cboMailTemplate)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.chkAdverTF)
        Me.pnlMain.Controls.Add(Me.txtContentsTitle)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtContents)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.btnLoad)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtAttachFile)
        Me.pnlMain.Controls.Add(Me.txtEmailTitle)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(528, 608)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(344, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "이메일 전송"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmailTitle
        '
        Me.txtEmailTitle.BackColor = System.Drawing.Color.White
        Me.txtEmailTitle.ForeColor = System.Drawing.Color.Black
        Me.txtEmailTitle.Location = New System.Drawing.Point(104, 40)
        Me.txtEmailTitle.MaxLength = 40
        Me.txtEmailTitle.Name = "txtEmailTitle"
        Me.txtEmailTitle.SetBackColor = System.Drawing.Color.White
        Me.txtEmailTitle.SetBackColorChange = True
        Me.txtEmailTitle.SetEnterToTabTF = False
        Me.txtEmailTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailTitle.SetInputAutoComma = False
        Me.txtEmailTitle.SetInputDecimalPoint = False
        Me.txtEmailTitle.SetInputMinus = False
        Me.txtEmailTitle.SetInputNumber = False
        Me.txtEmailTitle.SetInputPlus = False
        Me.txtEmailTitle.Size = New System.Drawing.Size(416, 25)
        Me.txtEmailTitle.TabIndex = 2
        Me.txtEmailTitle.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "제목"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Location = New System.Drawing.Point(424, 72)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnLoad.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnLoad.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnLoad.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnLoad.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnLoad.SetFocusMark = True
        Me.btnLoad.SetImageXGap = 0
        Me.btnLoad.SetImageYGap = 0
        Me.btnLoad.SetLeftRounding = True
        Me.btnLoad.SetOnOff = True
        Me.btnLoad.SetRightRounding = True
        Me.btnLoad.SetSubTextMode = False
        Me.btnLoad.SetXGap = 0
        Me.btnLoad.SetYGap = 0
        Me.btnLoad.Size = New System.Drawing.Size(96, 24)
        Me.btnLoad.TabIndex = 5
        Me.btnLoad.Text = "불러오기"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "파일 첨부"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttachFile
        '
        Me.txtAttachFile.BackColor = System.Drawing.Color.White
        Me.txtAttachFile.ForeColor = System.Drawing.Color.Black
        Me.txtAttachFile.Location = New System.Drawing.Point(104, 72)
        Me.txtAttachFile.MaxLength = 40
        Me.txtAttachFile.Name = "txtAttachFile"
        Me.txtAttachFile.ReadOnly = True
        Me.txtAttachFile.SetBackColor = System.Drawing.Color.White
        Me.txtAttachFile.SetBackColorChange = True
        Me.txtAttachFile.SetEnterToTabTF = False
        Me.txtAttachFile.SetForeColor = System.Drawing.Color.Black
        Me.txtAttachFile.SetInputAutoComma = False
        Me.txtAttachFile.SetInputDecimalPoint = False
        Me.txtAttachFile.SetInputMinus = False
        Me.txtAttachFile.SetInputNumber = False
        Me.txtAttachFile.SetInputPlus = False
        Me.txtAttachFile.Size = New System.Drawing.Size(312, 25)
        Me.txtAttachFile.TabIndex = 4
        Me.txtAttachFile.TabStop = False
        Me.txtAttachFile.TextDefault = ""
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.BackColor = System.Drawing.Color.White
        Me.txtContents.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtContents.ForeColor = System.Drawing.Color.Black
        Me.txtContents.Location = New System.Drawing.Point(104, 224)
        Me.txtContents.MaxLength = 1000
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.SetBackColor = System.Drawing.Color.White
        Me.txtContents.SetBackColorChange = True
        Me.txtContents.SetEnterToTabTF = False
        Me.txtContents.SetForeColor = System.Drawing.Color.Black
        Me.txtContents.SetInputAutoComma = True
        Me.txtContents.SetInputDecimalPoint = False
        Me.txtContents.SetInputMinus = False
        Me.txtContents.SetInputNumber = False
        Me.txtContents.SetInputPlus = False
        Me.txtContents.Size = New System.Drawing.Size(416, 248)
        Me.txtContents.TabIndex = 11
        Me.txtContents.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "본문"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel8
        '
        Me.RiverPanel8.Controls.Add(Me.lvMember)
        Me.RiverPanel8.Controls.Add(Me.stMember)
        Me.RiverPanel8.Controls.Add(Me.Panel3)
        Me.RiverPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel8.fnSetDiameter = 0
        Me.RiverPanel8.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel8.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel8.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel8.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel8.Name = "RiverPanel8"
        Me.RiverPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel8.Size = New System.Drawing.Size(454, 556)
        Me.RiverPanel8.TabIndex = 40
        '
        'lvMember
        '
        Me.lvMember.AllowColumnReorder = True
        Me.lvMember.AutoNoResult = False
        Me.lvMember.AutoSort = True
        Me.lvMember.AutoSortEndUpdate = True
        Me.lvMember.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMember.CheckBoxes = True
        Me.lvMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader31, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMember.fnSetColumnSizeSaveTF = True
        Me.lvMember.fnSetCopyTF = True
        Me.lvMember.fnSetDelTF = True
        Me.lvMember.fnUseFilterTF = False
        Me.lvMember.FullRowSelect = True
        Me.lvMember.GridLines = True
        Me.lvMember.HideSelection = False
        Me.lvMember.Location = New System.Drawing.Point(1, 41)
        Me.lvMember.Name = "lvMember"
        Me.lvMember.Size = New System.Drawing.Size(452, 491)
        Me.lvMember.TabIndex = 1
        Me.lvMember.UseCompatibleStateImageBehavior = False
        Me.lvMember.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "이름"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 100
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "이메일"
        Me.ColumnHeader31.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "수신"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "광고"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'stMember
        '
        Me.stMember.BackColor = System.Drawing.Color.Transparent
        Me.stMember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stMember.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.stMember.Location = New System.Drawing.Point(1, 532)
        Me.stMember.Name = "stMember"
        Me.stMember.Size = New System.Drawing.Size(452, 23)
        Me.stMember.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.btnSelectReverse)
        Me.Panel3.Controls.Add(Me.btnSelectAll)
        Me.Panel3.Controls.Add(Me.btnDeSelectAll)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(452, 40)
        Me.Panel3.TabIndex = 0
        '
        'btnSelectReverse
        '
        Me.btnSelectReverse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectReverse.ForeColor = System.Drawing.Color.Black
        Me.btnSelectReverse.Location = New System.Drawing.Point(200, 8)
        Me.btnSelectReverse.Name = "btnSelectReverse"
        Me.btnSelectReverse.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnSelectReverse.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectReverse.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectReverse.SetFocusMark = True
        Me.btnSelectReverse.SetImageXGap = 0
        Me.btnSelectReverse.SetImageYGap = 0
        Me.btnSelectReverse.SetLeftRounding = True
        Me.btnSelectReverse.SetOnOff = True
        Me.btnSelectReverse.SetRightRounding = True
        Me.btnSelectReverse.SetSubTextMode = False
        Me.btnSelectReverse.SetXGap = 0
        Me.btnSelectReverse.SetYGap = 0
        Me.btnSelectReverse.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectReverse.TabIndex = 2
        Me.btnSelectReverse.Text = "선택 반전"
        Me.btnSelectReverse.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnSelectAll.Location = New System.Drawing.Point(8, 8)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSelectAll.SetFocusMark = True
        Me.btnSelectAll.SetImageXGap = 0
        Me.btnSelectAll.SetImageYGap = 0
        Me.btnSelectAll.SetLeftRounding = True
        Me.btnSelectAll.SetOnOff = True
        Me.btnSelectAll.SetRightRounding = True
        Me.btnSelectAll.SetSubTextMode = False
        Me.btnSelectAll.SetXGap = 0
        Me.btnSelectAll.SetYGap = 0
        Me.btnSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.Text = "전체 선택"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeSelectAll.ForeColor = System.Drawing.Color.Black
        Me.btnDeSelectAll.Location = New System.Drawing.Point(104, 8)
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnDeSelectAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnDeSelectAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDeSelectAll.SetFocusMark = True
        Me.btnDeSelectAll.SetImageXGap = 0
        Me.btnDeSelectAll.SetImageYGap = 0
        Me.btnDeSelectAll.SetLeftRounding = True
        Me.btnDeSelectAll.SetOnOff = True
        Me.btnDeSelectAll.SetRightRounding = True
        Me.btnDeSelectAll.SetSubTextMode = False
        Me.btnDeSelectAll.SetXGap = 0
        Me.btnDeSelectAll.SetYGap = 0
        Me.btnDeSelectAll.Size = New System.Drawing.Size(88, 24)
        Me.btnDeSelectAll.TabIndex = 1
        Me.btnDeSelectAll.Text = "전체 해제"
        Me.btnDeSelectAll.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "템플릿"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtContentsTitle
        '
        Me.txtContentsTitle.BackColor = System.Drawing.Color.White
        Me.txtContentsTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtContentsTitle.ForeColor = System.Drawing.Color.Black
        Me.txtContentsTitle.Location = New System.Drawing.Point(104, 192)
        Me.txtContentsTitle.MaxLength = 40
        Me.txtContentsTitle.Name = "txtContentsTitle"
        Me.txtContentsTitle.SetBackColor = System.Drawing.Color.White
        Me.txtContentsTitle.SetBackColorChange = True
        Me.txtContentsTitle.SetEnterToTabTF = False
        Me.txtContentsTitle.SetForeColor = System.Drawing.Color.Black
        Me.txtContentsTitle.SetInputAutoComma = False
        Me.txtContentsTitle.SetInputDecimalPoint = False
        Me.txtContentsTitle.SetInputMinus = False
        Me.txtContentsTitle.SetInputNumber = False
        Me.txtContentsTitle.SetInputPlus = False
        Me.txtContentsTitle.Size = New System.Drawing.Size(416, 25)
        Me.txtContentsTitle.TabIndex = 9
        Me.txtContentsTitle.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "본문 강조"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAdverTF
        '
        Me.chkAdverTF.BackColor = System.Drawing.Color.Transparent
        Me.chkAdverTF.Checked = False
        Me.chkAdverTF.EventEnabled = True
        Me.chkAdverTF.fnGetText = "광고 메일"
        Me.chkAdverTF.Location = New System.Drawing.Point(104, 480)
        Me.chkAdverTF.Name = "chkAdverTF"
        Me.chkAdverTF.Size = New System.Drawing.Size(144, 24)
        Me.chkAdverTF.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 480)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "전송 옵션"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "모든 파일|*.*"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'cboMailTemplate
        '
        Me.cboMailTemplate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMailTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMailTemplate.fnSetDefaultTextColor = True
        Me.cboMailTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMailTemplate.ItemHeight = 19
        Me.cboMailTemplate.Location = New System.Drawing.Point(104, 104)
        Me.cboMailTemplate.Name = "cboMailTemplate"
        Me.cboMailTemplate.Size = New System.Drawing.Size(416, 25)
        Me.cboMailTemplate.TabIndex = 7
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.pnlTemplatePreview)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(104, 136)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(416, 48)
        Me.RiverPanel1.TabIndex = 53
        '
        'pnlTemplatePreview
        '
        Me.pnlTemplatePreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTemplatePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTemplatePreview.Location = New System.Drawing.Point(1, 1)
        Me.pnlTemplatePreview.Name = "pnlTemplatePreview"
        Me.pnlTemplatePreview.Size = New System.Drawing.Size(414, 46)
        Me.pnlTemplatePreview.TabIndex = 0
        '
        'RiverPanel4
        '
        Me.RiverPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RiverPanel4.Controls.Add(Me.Panel4)
        Me.RiverPanel4.fnSetDiameter = 0
        Me.RiverPanel4.fnSetGradientColor = System.Drawing.Color.White
        Me.RiverPanel4.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel4.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel4.Location = New System.Drawing.Point(544, 8)
        Me.RiverPanel4.Name = "RiverPanel4"
        Me.RiverPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel4.Size = New System.Drawing.Size(472, 608)
        Me.RiverPanel4.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TabControl2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(470, 606)
        Me.Panel4.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(12, 8)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(474, 609)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.RiverPanel8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 36)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage1.Size = New System.Drawing.Size(466, 569)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "전송 대상"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.RiverPanel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 36)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage2.Size = New System.Drawing.Size(466, 569)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "저장 메시지"
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.lvMessage)
        Me.RiverPanel3.Controls.Add(Me.Panel1)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel3.Size = New System.Drawing.Size(454, 556)
        Me.RiverPanel3.TabIndex = 42
        '
        'lvMessage
        '
        Me.lvMessage.AllowColumnReorder = True
        Me.lvMessage.AutoNoResult = False
        Me.lvMessage.AutoSort = True
        Me.lvMessage.AutoSortEndUpdate = True
        Me.lvMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMessage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMessage.fnSetColumnSizeSaveTF = True
        Me.lvMessage.fnSetCopyTF = True
        Me.lvMessage.fnSetDelTF = True
        Me.lvMessage.fnUseFilterTF = False
        Me.lvMessage.FullRowSelect = True
        Me.lvMessage.GridLines = True
        Me.lvMessage.HideSelection = False
        Me.lvMessage.Location = New System.Drawing.Point(1, 41)
        Me.lvMessage.Name = "lvMessage"
        Me.lvMessage.Size = New System.Drawing.Size(452, 514)
        Me.lvMessage.TabIndex = 12
        Me.lvMessage.UseCompatibleStateImageBehavior = False
        Me.lvMessage.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "제목"
        Me.ColumnHeader5.Width = 400
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.btnSaveMessageDown)
        Me.Panel1.Controls.Add(Me.btnSaveMessageUp)
        Me.Panel1.Controls.Add(Me.btnSaveMessageModify)
        Me.Panel1.Controls.Add(Me.btnSaveMessageAdd)
        Me.Panel1.Controls.Add(Me.btnSaveMessageRemove)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(452, 40)
        Me.Panel1.TabIndex = 0
        '
        'btnSaveMessageDown
        '
        Me.btnSaveMessageDown.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageDown.Image = My.Resources.Resources.arrow_down
        Me.btnSaveMessageDown.Location = New System.Drawing.Point(408, 8)
        Me.btnSaveMessageDown.Name = "btnSaveMessageDown"
        Me.btnSaveMessageDown.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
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
        Me.btnSaveMessageDown.TabIndex = 39
        Me.btnSaveMessageDown.Text = " "
        Me.btnSaveMessageDown.UseVisualStyleBackColor = True
        '
        'btnSaveMessageUp
        '
        Me.btnSaveMessageUp.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageUp.Image = My.Resources.Resources.arrow_up
        Me.btnSaveMessageUp.Location = New System.Drawing.Point(368, 8)
        Me.btnSaveMessageUp.Name = "btnSaveMessageUp"
        Me.btnSaveMessageUp.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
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
        Me.btnSaveMessageUp.TabIndex = 38
        Me.btnSaveMessageUp.Text = " "
        Me.btnSaveMessageUp.UseVisualStyleBackColor = True
        '
        'btnSaveMessageModify
        '
        Me.btnSaveMessageModify.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageModify.Location = New System.Drawing.Point(104, 8)
        Me.btnSaveMessageModify.Name = "btnSaveMessageModify"
        Me.btnSaveMessageModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnSaveMessageModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveMessageModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveMessageModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveMessageModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveMessageModify.SetFocusMark = True
        Me.btnSaveMessageModify.SetImageXGap = 0
        Me.btnSaveMessageModify.SetImageYGap = 0
        Me.btnSaveMessageModify.SetLeftRounding = True
        Me.btnSaveMessageModify.SetOnOff = True
        Me.btnSaveMessageModify.SetRightRounding = True
        Me.btnSaveMessageModify.SetSubTextMode = False
        Me.btnSaveMessageModify.SetXGap = 0
        Me.btnSaveMessageModify.SetYGap = 0
        Me.btnSaveMessageModify.Size = New System.Drawing.Size(88, 24)
        Me.btnSaveMessageModify.TabIndex = 37
        Me.btnSaveMessageModify.Text = "수정"
        Me.btnSaveMessageModify.UseVisualStyleBackColor = True
        '
        'btnSaveMessageAdd
        '
        Me.btnSaveMessageAdd.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnSaveMessageAdd.Name = "btnSaveMessageAdd"
        Me.btnSaveMessageAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnSaveMessageAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveMessageAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveMessageAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveMessageAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveMessageAdd.SetFocusMark = True
        Me.btnSaveMessageAdd.SetImageXGap = 0
        Me.btnSaveMessageAdd.SetImageYGap = 0
        Me.btnSaveMessageAdd.SetLeftRounding = True
        Me.btnSaveMessageAdd.SetOnOff = True
        Me.btnSaveMessageAdd.SetRightRounding = True
        Me.btnSaveMessageAdd.SetSubTextMode = False
        Me.btnSaveMessageAdd.SetXGap = 0
        Me.btnSaveMessageAdd.SetYGap = 0
        Me.btnSaveMessageAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnSaveMessageAdd.TabIndex = 35
        Me.btnSaveMessageAdd.Text = "메시지 등록"
        Me.btnSaveMessageAdd.UseVisualStyleBackColor = True
        '
        'btnSaveMessageRemove
        '
        Me.btnSaveMessageRemove.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMessageRemove.Location = New System.Drawing.Point(200, 8)
        Me.btnSaveMessageRemove.Name = "btnSaveMessageRemove"
        Me.btnSaveMessageRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.White
        Me.btnSaveMessageRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnSaveMessageRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnSaveMessageRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnSaveMessageRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveMessageRemove.SetFocusMark = True
        Me.btnSaveMessageRemove.SetImageXGap = 0
        Me.btnSaveMessageRemove.SetImageYGap = 0
        Me.btnSaveMessageRemove.SetLeftRounding = True
        Me.btnSaveMessageRemove.SetOnOff = True
        Me.btnSaveMessageRemove.SetRightRounding = True
        Me.btnSaveMessageRemove.SetSubTextMode = False
        Me.btnSaveMessageRemove.SetXGap = 0
        Me.btnSaveMessageRemove.SetYGap = 0
        Me.btnSaveMessageRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnSaveMessageRemove.TabIndex = 36
        Me.btnSaveMessageRemove.Text = "삭제"
        Me.btnSaveMessageRemove.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.RiverPanel2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 36)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(5, 7, 7, 6)
        Me.TabPage3.Size = New System.Drawing.Size(466, 569)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "매크로"
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.lvMacro)
        Me.RiverPanel2.Controls.Add(Me.Panel2)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(5, 7)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(454, 556)
        Me.RiverPanel2.TabIndex = 41
        '
        'lvMacro
        '
        Me.lvMacro.AllowColumnReorder = True
        Me.lvMacro.AutoNoResult = False
        Me.lvMacro.AutoSort = True
        Me.lvMacro.AutoSortEndUpdate = True
        Me.lvMacro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMacro.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvMacro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMacro.fnSetColumnSizeSaveTF = True
        Me.lvMacro.fnSetCopyTF = True
        Me.lvMacro.fnSetDelTF = True
        Me.lvMacro.fnUseFilterTF = False
        Me.lvMacro.FullRowSelect = True
        Me.lvMacro.GridLines = True
        Me.lvMacro.HideSelection = False
        Me.lvMacro.Location = New System.Drawing.Point(1, 41)
        Me.lvMacro.Name = "lvMacro"
        Me.lvMacro.Size = New System.Drawing.Size(452, 514)
        Me.lvMacro.TabIndex = 13
        Me.lvMacro.UseCompatibleStateImageBehavior = False
        Me.lvMacro.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "매크로"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "설명"
        Me.ColumnHeader2.Width = 200
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(452, 40)
        Me.Panel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(416, 23)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "매크로는 이메일 전송시 회원의 실데이터로 변경되어 전송됩니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 512)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "문자 알림"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSmsSendTF
        '
        Me.chkSmsSendTF.BackColor = System.Drawing.Color.Transparent
        Me.chkSmsSendTF.Checked = True
        Me.chkSmsSendTF.EventEnabled = True
        Me.chkSmsSendTF.fnGetText = "문자 알림 전송"
        Me.chkSmsSendTF.Location = New System.Drawing.Point(104, 512)
        Me.chkSmsSendTF.Name = "chkSmsSendTF"
        Me.chkSmsSendTF.Size = New System.Drawing.Size(144, 24)
        Me.chkSmsSendTF.TabIndex = 55
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(368, 512)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(152, 25)
        Me.cboSender.TabIndex = 56
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 544)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "문자 메시지"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSmsMessage
        '
        Me.txtSmsMessage.AcceptsReturn = True
        Me.txtSmsMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSmsMessage.BackColor = System.Drawing.Color.White
        Me.txtSmsMessage.ForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.Location = New System.Drawing.Point(104, 544)
        Me.txtSmsMessage.MaxLength = 1000
        Me.txtSmsMessage.Multiline = True
        Me.txtSmsMessage.Name = "txtSmsMessage"
        Me.txtSmsMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSmsMessage.SetBackColor = System.Drawing.Color.White
        Me.txtSmsMessage.SetBackColorChange = True
        Me.txtSmsMessage.SetEnterToTabTF = False
        Me.txtSmsMessage.SetForeColor = System.Drawing.Color.Black
        Me.txtSmsMessage.SetInputAutoComma = False
        Me.txtSmsMessage.SetInputDecimalPoint = False
        Me.txtSmsMessage.SetInputMinus = False
        Me.txtSmsMessage.SetInputNumber = False
        Me.txtSmsMessage.SetInputPlus = False
        Me.txtSmsMessage.Size = New System.Drawing.Size(416, 56)
        Me.txtSmsMessage.TabIndex = 58
        Me.txtSmsMessage.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(272, 512)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "발신 번호"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmEmailSend
        '
        Me.ClientSize = New System.Drawing.Size(1024, 664)
        Me.Controls.Add(Me.RiverPanel4)
        Me.Name = "frmEmailSend"
        Me.Text = "이메일 전송"
        Me.Controls.SetChildIndex(Me.RiverPanel4, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents txtEmailTitle As RiverControl.RiverTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnLoad As RiverControl.RiverButton
    Friend WithEvents Label13 As Label
    Friend WithEvents txtAttachFile As RiverControl.RiverTextBox
    Friend WithEvents txtContents As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RiverPanel8 As RiverControl.RiverPanel
    Friend WithEvents lvMember As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents stMember As RiverControl.rcStatusLabel
    Public WithEvents Panel3 As Panel
    Friend WithEvents btnSelectReverse As RiverControl.RiverButton
    Friend WithEvents btnSelectAll As RiverControl.RiverButton
    Friend WithEvents btnDeSelectAll As RiverControl.RiverButton
    Friend WithEvents txtContentsTitle As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents chkAdverTF As RiverControl.rcCheckBox
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents cboMailTemplate As RiverControl.RiverCombo
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents pnlTemplatePreview As Panel
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents lvMacro As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Public WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents chkSmsSendTF As RiverControl.rcCheckBox
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents Label9 As Label
    Friend WithEvents txtSmsMessage As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents lvMessage As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Public WithEvents Panel1 As Panel
    Friend WithEvents btnSaveMessageModify As RiverControl.RiverButton
    Friend WithEvents btnSaveMessageAdd As RiverControl.RiverButton
    Friend WithEvents btnSaveMessageRemove As RiverControl.RiverButton
    Friend WithEvents btnSaveMessageDown As RiverControl.RiverButton
    Friend WithEvents btnSaveMessageUp As RiverControl.RiverButton
End Class

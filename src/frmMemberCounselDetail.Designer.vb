<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCounselDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMemberCounselDetail))
        Me.lvMemberInfoCounsel = New RiverControl.RiverLsitView()
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.txtMemberName = New System.Windows.Forms.Label()
        Me.lblMemberName = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnNoticeSmall = New RiverControl.RiverButton()
        Me.btnNoticeLarge = New RiverControl.RiverButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCounselSolution = New RiverControl.RiverTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCounselContents = New RiverControl.RiverTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRegDate = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtCounselUserName = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCounselMethod = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCounselDiv = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCounselStatus = New System.Windows.Forms.Label()
        Me.RiverPanel2 = New RiverControl.RiverPanel()
        Me.pnlMemberPhotoContainer = New System.Windows.Forms.Panel()
        Me.picMemberPhoto = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.RiverPanel3 = New RiverControl.RiverPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMemberMobile = New System.Windows.Forms.Label()
        Me.btnCounselReply = New RiverControl.RiverButton()
        Me.btnCounselModifyCancel = New RiverControl.RiverButton()
        Me.btnCounselModifyComplete = New RiverControl.RiverButton()
        Me.btnCounselModifyProcess = New RiverControl.RiverButton()
        Me.txtCallName = New System.Windows.Forms.Label()
        Me.txtMemberGroup = New System.Windows.Forms.Label()
        Me.lblNickName = New System.Windows.Forms.Label()
        Me.txtNickName = New System.Windows.Forms.Label()
        Me.btnMemberCounselReserve = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCounselReserve = New System.Windows.Forms.Label()
        Me.btnMemberCounselRemove = New RiverControl.RiverButton()
        Me.btnMemberCounselAdd = New RiverControl.RiverButton()
        Me.btnMemberCounselModify = New RiverControl.RiverButton()
        Me.rsModal = New RiverControl.rcSwitch()
        Me.txtModalMsg = New RiverControl.rcCommentLabel()
        CType(Me.dt,System.ComponentModel.ISupportInitialize).BeginInit
        Me.RiverPanel1.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.RiverPanel2.SuspendLayout
        Me.pnlMemberPhotoContainer.SuspendLayout
        CType(Me.picMemberPhoto,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.RiverPanel3.SuspendLayout
        Me.SuspendLayout
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(1160, 656)
        '
        'btnOk
        '
        Me.btnOk.Enabled = false
        Me.btnOk.Location = New System.Drawing.Point(1048, 656)
        Me.btnOk.Visible = false
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(40, 800)
        Me.pnlMain.Size = New System.Drawing.Size(392, 24)
        Me.pnlMain.Visible = false
        '
        'lvMemberInfoCounsel
        '
        Me.lvMemberInfoCounsel.AllowColumnReorder = true
        Me.lvMemberInfoCounsel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvMemberInfoCounsel.AutoNoResult = false
        Me.lvMemberInfoCounsel.AutoSort = true
        Me.lvMemberInfoCounsel.AutoSortEndUpdate = true
        Me.lvMemberInfoCounsel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader2, Me.ColumnHeader20, Me.ColumnHeader1, Me.ColumnHeader57, Me.ColumnHeader56})
        Me.lvMemberInfoCounsel.fnSetColumnSizeSaveTF = True
        Me.lvMemberInfoCounsel.fnSetCopyTF = True
        Me.lvMemberInfoCounsel.fnSetDelTF = True
        Me.lvMemberInfoCounsel.fnUseFilterTF = false
        Me.lvMemberInfoCounsel.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.lvMemberInfoCounsel.FullRowSelect = true
        Me.lvMemberInfoCounsel.GridLines = true
        Me.lvMemberInfoCounsel.HideSelection = false
        Me.lvMemberInfoCounsel.Location = New System.Drawing.Point(8, 200)
        Me.lvMemberInfoCounsel.MultiSelect = false
        Me.lvMemberInfoCounsel.Name = "lvMemberInfoCounsel"
        Me.lvMemberInfoCounsel.Size = New System.Drawing.Size(496, 400)
        Me.lvMemberInfoCounsel.TabIndex = 3
        Me.lvMemberInfoCounsel.UseCompatibleStateImageBehavior = false
        Me.lvMemberInfoCounsel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "일자"
        Me.ColumnHeader23.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "상태"
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "구분"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "내용"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "첨부"
        Me.ColumnHeader57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader57.Width = 40
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "중요"
        Me.ColumnHeader56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader56.Width = 40
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberNo.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberNo.Location = New System.Drawing.Point(120, 40)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberNo.TabIndex = 7
        Me.txtMemberNo.Text = "[회원번호]"
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberNo
        '
        Me.lblMemberNo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberNo.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberNo.Location = New System.Drawing.Point(8, 40)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberNo.TabIndex = 6
        Me.lblMemberNo.Text = "회원번호"
        Me.lblMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberName
        '
        Me.txtMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberName.Location = New System.Drawing.Point(120, 72)
        Me.txtMemberName.Name = "txtMemberName"
        Me.txtMemberName.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberName.TabIndex = 9
        Me.txtMemberName.Text = "[이름]"
        Me.txtMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemberName
        '
        Me.lblMemberName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMemberName.ForeColor = System.Drawing.Color.DimGray
        Me.lblMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMemberName.Location = New System.Drawing.Point(8, 72)
        Me.lblMemberName.Name = "lblMemberName"
        Me.lblMemberName.Size = New System.Drawing.Size(104, 24)
        Me.lblMemberName.TabIndex = 8
        Me.lblMemberName.Text = "이름"
        Me.lblMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 23)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "회원 상담 차트"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.btnNoticeSmall)
        Me.RiverPanel1.Controls.Add(Me.btnNoticeLarge)
        Me.RiverPanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel1.Controls.Add(Me.Label15)
        Me.RiverPanel1.Controls.Add(Me.Label13)
        Me.RiverPanel1.Controls.Add(Me.txtRegDate)
        Me.RiverPanel1.Controls.Add(Me.lblUserName)
        Me.RiverPanel1.Controls.Add(Me.txtCounselUserName)
        Me.RiverPanel1.Controls.Add(Me.Label9)
        Me.RiverPanel1.Controls.Add(Me.txtCounselMethod)
        Me.RiverPanel1.Controls.Add(Me.Label4)
        Me.RiverPanel1.Controls.Add(Me.txtCounselDiv)
        Me.RiverPanel1.Controls.Add(Me.Label2)
        Me.RiverPanel1.Controls.Add(Me.txtCounselStatus)
        Me.RiverPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(520, 0)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(352, 640)
        Me.RiverPanel1.TabIndex = 4
        '
        'btnNoticeSmall
        '
        Me.btnNoticeSmall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnNoticeSmall.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnNoticeSmall.ForeColor = System.Drawing.Color.Black
        Me.btnNoticeSmall.Image = CType(resources.GetObject("btnNoticeSmall.Image"),System.Drawing.Image)
        Me.btnNoticeSmall.Location = New System.Drawing.Point(312, 7)
        Me.btnNoticeSmall.Name = "btnNoticeSmall"
        Me.btnNoticeSmall.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnNoticeSmall.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnNoticeSmall.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnNoticeSmall.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnNoticeSmall.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnNoticeSmall.SetFocusMark = true
        Me.btnNoticeSmall.SetImageXGap = 0
        Me.btnNoticeSmall.SetImageYGap = 0
        Me.btnNoticeSmall.SetLeftRounding = true
        Me.btnNoticeSmall.SetOnOff = true
        Me.btnNoticeSmall.SetRightRounding = true
        Me.btnNoticeSmall.SetSubTextMode = false
        Me.btnNoticeSmall.SetXGap = 0
        Me.btnNoticeSmall.SetYGap = 0
        Me.btnNoticeSmall.Size = New System.Drawing.Size(32, 24)
        Me.btnNoticeSmall.TabIndex = 92
        Me.btnNoticeSmall.TabStop = false
        Me.btnNoticeSmall.Text = " "
        Me.btnNoticeSmall.UseVisualStyleBackColor = false
        '
        'btnNoticeLarge
        '
        Me.btnNoticeLarge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnNoticeLarge.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnNoticeLarge.ForeColor = System.Drawing.Color.Black
        Me.btnNoticeLarge.Image = CType(resources.GetObject("btnNoticeLarge.Image"),System.Drawing.Image)
        Me.btnNoticeLarge.Location = New System.Drawing.Point(272, 7)
        Me.btnNoticeLarge.Name = "btnNoticeLarge"
        Me.btnNoticeLarge.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnNoticeLarge.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnNoticeLarge.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnNoticeLarge.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnNoticeLarge.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnNoticeLarge.SetFocusMark = true
        Me.btnNoticeLarge.SetImageXGap = 0
        Me.btnNoticeLarge.SetImageYGap = 0
        Me.btnNoticeLarge.SetLeftRounding = true
        Me.btnNoticeLarge.SetOnOff = true
        Me.btnNoticeLarge.SetRightRounding = true
        Me.btnNoticeLarge.SetSubTextMode = false
        Me.btnNoticeLarge.SetXGap = 0
        Me.btnNoticeLarge.SetYGap = 0
        Me.btnNoticeLarge.Size = New System.Drawing.Size(32, 24)
        Me.btnNoticeLarge.TabIndex = 91
        Me.btnNoticeLarge.TabStop = false
        Me.btnNoticeLarge.Text = " "
        Me.btnNoticeLarge.UseVisualStyleBackColor = false
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 193)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(350, 446)
        Me.TableLayoutPanel1.TabIndex = 90
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.txtCounselSolution)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(7, 227)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(7, 4, 7, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(336, 212)
        Me.Panel3.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 24)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "답변 내용"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselSolution
        '
        Me.txtCounselSolution.AcceptsReturn = true
        Me.txtCounselSolution.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtCounselSolution.BackColor = System.Drawing.Color.White
        Me.txtCounselSolution.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselSolution.ForeColor = System.Drawing.Color.Black
        Me.txtCounselSolution.Location = New System.Drawing.Point(96, 0)
        Me.txtCounselSolution.MaxLength = 1000
        Me.txtCounselSolution.Multiline = true
        Me.txtCounselSolution.Name = "txtCounselSolution"
        Me.txtCounselSolution.ReadOnly = true
        Me.txtCounselSolution.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCounselSolution.SetBackColor = System.Drawing.Color.White
        Me.txtCounselSolution.SetBackColorChange = true
        Me.txtCounselSolution.SetEnterToTabTF = false
        Me.txtCounselSolution.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselSolution.SetInputAutoComma = true
        Me.txtCounselSolution.SetInputDecimalPoint = false
        Me.txtCounselSolution.SetInputMinus = false
        Me.txtCounselSolution.SetInputNumber = false
        Me.txtCounselSolution.SetInputPlus = false
        Me.txtCounselSolution.Size = New System.Drawing.Size(240, 212)
        Me.txtCounselSolution.TabIndex = 75
        Me.txtCounselSolution.TextDefault = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txtCounselContents)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(7, 8)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(7, 8, 7, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(336, 211)
        Me.Panel2.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 24)
        Me.Label11.TabIndex = 87
        Me.Label11.Text = "상담 내용"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselContents
        '
        Me.txtCounselContents.AcceptsReturn = true
        Me.txtCounselContents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtCounselContents.BackColor = System.Drawing.Color.White
        Me.txtCounselContents.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselContents.ForeColor = System.Drawing.Color.Black
        Me.txtCounselContents.Location = New System.Drawing.Point(96, 0)
        Me.txtCounselContents.MaxLength = 1000
        Me.txtCounselContents.Multiline = true
        Me.txtCounselContents.Name = "txtCounselContents"
        Me.txtCounselContents.ReadOnly = true
        Me.txtCounselContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCounselContents.SetBackColor = System.Drawing.Color.White
        Me.txtCounselContents.SetBackColorChange = true
        Me.txtCounselContents.SetEnterToTabTF = false
        Me.txtCounselContents.SetForeColor = System.Drawing.Color.Black
        Me.txtCounselContents.SetInputAutoComma = true
        Me.txtCounselContents.SetInputDecimalPoint = false
        Me.txtCounselContents.SetInputMinus = false
        Me.txtCounselContents.SetInputNumber = false
        Me.txtCounselContents.SetInputPlus = false
        Me.txtCounselContents.Size = New System.Drawing.Size(240, 211)
        Me.txtCounselContents.TabIndex = 88
        Me.txtCounselContents.TextDefault = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(360, 23)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "상담 상세"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "상담 일시"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRegDate
        '
        Me.txtRegDate.BackColor = System.Drawing.Color.Transparent
        Me.txtRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtRegDate.ForeColor = System.Drawing.Color.Black
        Me.txtRegDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtRegDate.Location = New System.Drawing.Point(104, 168)
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Size = New System.Drawing.Size(328, 24)
        Me.txtRegDate.TabIndex = 86
        Me.txtRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(8, 136)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(88, 24)
        Me.lblUserName.TabIndex = 83
        Me.lblUserName.Text = "담당자"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselUserName
        '
        Me.txtCounselUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselUserName.ForeColor = System.Drawing.Color.Black
        Me.txtCounselUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselUserName.Location = New System.Drawing.Point(104, 136)
        Me.txtCounselUserName.Name = "txtCounselUserName"
        Me.txtCounselUserName.Size = New System.Drawing.Size(224, 24)
        Me.txtCounselUserName.TabIndex = 84
        Me.txtCounselUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "상담 방법"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselMethod
        '
        Me.txtCounselMethod.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselMethod.ForeColor = System.Drawing.Color.Black
        Me.txtCounselMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselMethod.Location = New System.Drawing.Point(104, 104)
        Me.txtCounselMethod.Name = "txtCounselMethod"
        Me.txtCounselMethod.Size = New System.Drawing.Size(224, 24)
        Me.txtCounselMethod.TabIndex = 82
        Me.txtCounselMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "상담 구분"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselDiv
        '
        Me.txtCounselDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselDiv.ForeColor = System.Drawing.Color.Black
        Me.txtCounselDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselDiv.Location = New System.Drawing.Point(104, 72)
        Me.txtCounselDiv.Name = "txtCounselDiv"
        Me.txtCounselDiv.Size = New System.Drawing.Size(224, 24)
        Me.txtCounselDiv.TabIndex = 80
        Me.txtCounselDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "접수 상태"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselStatus
        '
        Me.txtCounselStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselStatus.ForeColor = System.Drawing.Color.Black
        Me.txtCounselStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselStatus.Location = New System.Drawing.Point(104, 40)
        Me.txtCounselStatus.Name = "txtCounselStatus"
        Me.txtCounselStatus.Size = New System.Drawing.Size(224, 24)
        Me.txtCounselStatus.TabIndex = 78
        Me.txtCounselStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel2
        '
        Me.RiverPanel2.Controls.Add(Me.pnlMemberPhotoContainer)
        Me.RiverPanel2.Controls.Add(Me.Label16)
        Me.RiverPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RiverPanel2.fnSetDiameter = 0
        Me.RiverPanel2.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.RiverPanel2.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel2.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer))
        Me.RiverPanel2.Location = New System.Drawing.Point(880, 0)
        Me.RiverPanel2.Name = "RiverPanel2"
        Me.RiverPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel2.Size = New System.Drawing.Size(376, 640)
        Me.RiverPanel2.TabIndex = 18
        '
        'pnlMemberPhotoContainer
        '
        Me.pnlMemberPhotoContainer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlMemberPhotoContainer.Controls.Add(Me.picMemberPhoto)
        Me.pnlMemberPhotoContainer.Location = New System.Drawing.Point(1, 40)
        Me.pnlMemberPhotoContainer.Name = "pnlMemberPhotoContainer"
        Me.pnlMemberPhotoContainer.Size = New System.Drawing.Size(374, 599)
        Me.pnlMemberPhotoContainer.TabIndex = 0
        '
        'picMemberPhoto
        '
        Me.picMemberPhoto.Location = New System.Drawing.Point(16, 16)
        Me.picMemberPhoto.Name = "picMemberPhoto"
        Me.picMemberPhoto.Size = New System.Drawing.Size(296, 400)
        Me.picMemberPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMemberPhoto.TabIndex = 2
        Me.picMemberPhoto.TabStop = false
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(8, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(312, 23)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "첨부 사진"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.RiverPanel2)
        Me.Panel1.Controls.Add(Me.Splitter2)
        Me.Panel1.Controls.Add(Me.RiverPanel1)
        Me.Panel1.Controls.Add(Me.Splitter1)
        Me.Panel1.Controls.Add(Me.RiverPanel3)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1256, 640)
        Me.Panel1.TabIndex = 41
        '
        'Splitter2
        '
        Me.Splitter2.Location = New System.Drawing.Point(872, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(8, 640)
        Me.Splitter2.TabIndex = 20
        Me.Splitter2.TabStop = false
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(512, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(8, 640)
        Me.Splitter1.TabIndex = 19
        Me.Splitter1.TabStop = false
        '
        'RiverPanel3
        '
        Me.RiverPanel3.Controls.Add(Me.Label3)
        Me.RiverPanel3.Controls.Add(Me.txtMemberMobile)
        Me.RiverPanel3.Controls.Add(Me.btnCounselReply)
        Me.RiverPanel3.Controls.Add(Me.btnCounselModifyCancel)
        Me.RiverPanel3.Controls.Add(Me.btnCounselModifyComplete)
        Me.RiverPanel3.Controls.Add(Me.btnCounselModifyProcess)
        Me.RiverPanel3.Controls.Add(Me.txtCallName)
        Me.RiverPanel3.Controls.Add(Me.txtMemberGroup)
        Me.RiverPanel3.Controls.Add(Me.lblNickName)
        Me.RiverPanel3.Controls.Add(Me.txtNickName)
        Me.RiverPanel3.Controls.Add(Me.btnMemberCounselReserve)
        Me.RiverPanel3.Controls.Add(Me.Label1)
        Me.RiverPanel3.Controls.Add(Me.txtCounselReserve)
        Me.RiverPanel3.Controls.Add(Me.btnMemberCounselRemove)
        Me.RiverPanel3.Controls.Add(Me.btnMemberCounselAdd)
        Me.RiverPanel3.Controls.Add(Me.btnMemberCounselModify)
        Me.RiverPanel3.Controls.Add(Me.Label14)
        Me.RiverPanel3.Controls.Add(Me.txtMemberNo)
        Me.RiverPanel3.Controls.Add(Me.lblMemberName)
        Me.RiverPanel3.Controls.Add(Me.lblMemberNo)
        Me.RiverPanel3.Controls.Add(Me.lvMemberInfoCounsel)
        Me.RiverPanel3.Controls.Add(Me.txtMemberName)
        Me.RiverPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RiverPanel3.fnSetDiameter = 0
        Me.RiverPanel3.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.RiverPanel3.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel3.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer), CType(CType(180,Byte),Integer))
        Me.RiverPanel3.Location = New System.Drawing.Point(0, 0)
        Me.RiverPanel3.Name = "RiverPanel3"
        Me.RiverPanel3.Size = New System.Drawing.Size(512, 640)
        Me.RiverPanel3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "휴대폰"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberMobile
        '
        Me.txtMemberMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberMobile.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtMemberMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMemberMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberMobile.Location = New System.Drawing.Point(120, 104)
        Me.txtMemberMobile.Name = "txtMemberMobile"
        Me.txtMemberMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtMemberMobile.TabIndex = 54
        Me.txtMemberMobile.Text = "[이름]"
        Me.txtMemberMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCounselReply
        '
        Me.btnCounselReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnCounselReply.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselReply.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCounselReply.ForeColor = System.Drawing.Color.Orange
        Me.btnCounselReply.Location = New System.Drawing.Point(8, 608)
        Me.btnCounselReply.Name = "btnCounselReply"
        Me.btnCounselReply.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCounselReply.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnCounselReply.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnCounselReply.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnCounselReply.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnCounselReply.SetFocusMark = true
        Me.btnCounselReply.SetImageXGap = 0
        Me.btnCounselReply.SetImageYGap = 0
        Me.btnCounselReply.SetLeftRounding = true
        Me.btnCounselReply.SetOnOff = true
        Me.btnCounselReply.SetRightRounding = true
        Me.btnCounselReply.SetSubTextMode = false
        Me.btnCounselReply.SetXGap = 0
        Me.btnCounselReply.SetYGap = 0
        Me.btnCounselReply.Size = New System.Drawing.Size(80, 24)
        Me.btnCounselReply.TabIndex = 52
        Me.btnCounselReply.Text = "답변하기"
        Me.btnCounselReply.UseVisualStyleBackColor = false
        '
        'btnCounselModifyCancel
        '
        Me.btnCounselModifyCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnCounselModifyCancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselModifyCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCounselModifyCancel.Location = New System.Drawing.Point(224, 608)
        Me.btnCounselModifyCancel.Name = "btnCounselModifyCancel"
        Me.btnCounselModifyCancel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCounselModifyCancel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnCounselModifyCancel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnCounselModifyCancel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnCounselModifyCancel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnCounselModifyCancel.SetFocusMark = true
        Me.btnCounselModifyCancel.SetImageXGap = 0
        Me.btnCounselModifyCancel.SetImageYGap = 0
        Me.btnCounselModifyCancel.SetLeftRounding = true
        Me.btnCounselModifyCancel.SetOnOff = true
        Me.btnCounselModifyCancel.SetRightRounding = true
        Me.btnCounselModifyCancel.SetSubTextMode = false
        Me.btnCounselModifyCancel.SetXGap = 0
        Me.btnCounselModifyCancel.SetYGap = 0
        Me.btnCounselModifyCancel.Size = New System.Drawing.Size(56, 24)
        Me.btnCounselModifyCancel.TabIndex = 51
        Me.btnCounselModifyCancel.Text = "취소"
        Me.btnCounselModifyCancel.UseVisualStyleBackColor = false
        '
        'btnCounselModifyComplete
        '
        Me.btnCounselModifyComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnCounselModifyComplete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselModifyComplete.ForeColor = System.Drawing.Color.Black
        Me.btnCounselModifyComplete.Location = New System.Drawing.Point(160, 608)
        Me.btnCounselModifyComplete.Name = "btnCounselModifyComplete"
        Me.btnCounselModifyComplete.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCounselModifyComplete.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnCounselModifyComplete.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnCounselModifyComplete.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnCounselModifyComplete.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnCounselModifyComplete.SetFocusMark = true
        Me.btnCounselModifyComplete.SetImageXGap = 0
        Me.btnCounselModifyComplete.SetImageYGap = 0
        Me.btnCounselModifyComplete.SetLeftRounding = true
        Me.btnCounselModifyComplete.SetOnOff = true
        Me.btnCounselModifyComplete.SetRightRounding = true
        Me.btnCounselModifyComplete.SetSubTextMode = false
        Me.btnCounselModifyComplete.SetXGap = 0
        Me.btnCounselModifyComplete.SetYGap = 0
        Me.btnCounselModifyComplete.Size = New System.Drawing.Size(56, 24)
        Me.btnCounselModifyComplete.TabIndex = 50
        Me.btnCounselModifyComplete.Text = "완료"
        Me.btnCounselModifyComplete.UseVisualStyleBackColor = false
        '
        'btnCounselModifyProcess
        '
        Me.btnCounselModifyProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnCounselModifyProcess.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCounselModifyProcess.ForeColor = System.Drawing.Color.Black
        Me.btnCounselModifyProcess.Location = New System.Drawing.Point(96, 608)
        Me.btnCounselModifyProcess.Name = "btnCounselModifyProcess"
        Me.btnCounselModifyProcess.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnCounselModifyProcess.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnCounselModifyProcess.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnCounselModifyProcess.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnCounselModifyProcess.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnCounselModifyProcess.SetFocusMark = true
        Me.btnCounselModifyProcess.SetImageXGap = 0
        Me.btnCounselModifyProcess.SetImageYGap = 0
        Me.btnCounselModifyProcess.SetLeftRounding = true
        Me.btnCounselModifyProcess.SetOnOff = true
        Me.btnCounselModifyProcess.SetRightRounding = true
        Me.btnCounselModifyProcess.SetSubTextMode = false
        Me.btnCounselModifyProcess.SetXGap = 0
        Me.btnCounselModifyProcess.SetYGap = 0
        Me.btnCounselModifyProcess.Size = New System.Drawing.Size(56, 24)
        Me.btnCounselModifyProcess.TabIndex = 49
        Me.btnCounselModifyProcess.Text = "처리중"
        Me.btnCounselModifyProcess.UseVisualStyleBackColor = false
        '
        'txtCallName
        '
        Me.txtCallName.BackColor = System.Drawing.Color.Transparent
        Me.txtCallName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCallName.ForeColor = System.Drawing.Color.Black
        Me.txtCallName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCallName.Location = New System.Drawing.Point(264, 72)
        Me.txtCallName.Name = "txtCallName"
        Me.txtCallName.Size = New System.Drawing.Size(208, 24)
        Me.txtCallName.TabIndex = 48
        Me.txtCallName.Text = "[호칭]"
        Me.txtCallName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMemberGroup
        '
        Me.txtMemberGroup.BackColor = System.Drawing.Color.Transparent
        Me.txtMemberGroup.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtMemberGroup.ForeColor = System.Drawing.Color.Black
        Me.txtMemberGroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtMemberGroup.Location = New System.Drawing.Point(264, 136)
        Me.txtMemberGroup.Name = "txtMemberGroup"
        Me.txtMemberGroup.Size = New System.Drawing.Size(208, 24)
        Me.txtMemberGroup.TabIndex = 47
        Me.txtMemberGroup.Text = "[그룹]"
        Me.txtMemberGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNickName
        '
        Me.lblNickName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNickName.ForeColor = System.Drawing.Color.DimGray
        Me.lblNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNickName.Location = New System.Drawing.Point(8, 136)
        Me.lblNickName.Name = "lblNickName"
        Me.lblNickName.Size = New System.Drawing.Size(104, 24)
        Me.lblNickName.TabIndex = 45
        Me.lblNickName.Text = "별명"
        Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNickName
        '
        Me.txtNickName.BackColor = System.Drawing.Color.Transparent
        Me.txtNickName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtNickName.ForeColor = System.Drawing.Color.Black
        Me.txtNickName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNickName.Location = New System.Drawing.Point(120, 136)
        Me.txtNickName.Name = "txtNickName"
        Me.txtNickName.Size = New System.Drawing.Size(160, 24)
        Me.txtNickName.TabIndex = 46
        Me.txtNickName.Text = "[별명]"
        Me.txtNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberCounselReserve
        '
        Me.btnMemberCounselReserve.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselReserve.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCounselReserve.Location = New System.Drawing.Point(264, 168)
        Me.btnMemberCounselReserve.Name = "btnMemberCounselReserve"
        Me.btnMemberCounselReserve.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberCounselReserve.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnMemberCounselReserve.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnMemberCounselReserve.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnMemberCounselReserve.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnMemberCounselReserve.SetFocusMark = true
        Me.btnMemberCounselReserve.SetImageXGap = 0
        Me.btnMemberCounselReserve.SetImageYGap = 0
        Me.btnMemberCounselReserve.SetLeftRounding = true
        Me.btnMemberCounselReserve.SetOnOff = true
        Me.btnMemberCounselReserve.SetRightRounding = true
        Me.btnMemberCounselReserve.SetSubTextMode = false
        Me.btnMemberCounselReserve.SetXGap = 0
        Me.btnMemberCounselReserve.SetYGap = 0
        Me.btnMemberCounselReserve.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberCounselReserve.TabIndex = 44
        Me.btnMemberCounselReserve.Text = "변경"
        Me.btnMemberCounselReserve.UseVisualStyleBackColor = false
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "상담예정"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCounselReserve
        '
        Me.txtCounselReserve.BackColor = System.Drawing.Color.Transparent
        Me.txtCounselReserve.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.txtCounselReserve.ForeColor = System.Drawing.Color.Black
        Me.txtCounselReserve.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCounselReserve.Location = New System.Drawing.Point(120, 168)
        Me.txtCounselReserve.Name = "txtCounselReserve"
        Me.txtCounselReserve.Size = New System.Drawing.Size(160, 24)
        Me.txtCounselReserve.TabIndex = 43
        Me.txtCounselReserve.Text = "[상담예정일]"
        Me.txtCounselReserve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMemberCounselRemove
        '
        Me.btnMemberCounselRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselRemove.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCounselRemove.Location = New System.Drawing.Point(448, 608)
        Me.btnMemberCounselRemove.Name = "btnMemberCounselRemove"
        Me.btnMemberCounselRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberCounselRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnMemberCounselRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnMemberCounselRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnMemberCounselRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnMemberCounselRemove.SetFocusMark = true
        Me.btnMemberCounselRemove.SetImageXGap = 0
        Me.btnMemberCounselRemove.SetImageYGap = 0
        Me.btnMemberCounselRemove.SetLeftRounding = true
        Me.btnMemberCounselRemove.SetOnOff = true
        Me.btnMemberCounselRemove.SetRightRounding = true
        Me.btnMemberCounselRemove.SetSubTextMode = false
        Me.btnMemberCounselRemove.SetXGap = 0
        Me.btnMemberCounselRemove.SetYGap = 0
        Me.btnMemberCounselRemove.Size = New System.Drawing.Size(56, 24)
        Me.btnMemberCounselRemove.TabIndex = 13
        Me.btnMemberCounselRemove.Text = "삭제"
        Me.btnMemberCounselRemove.UseVisualStyleBackColor = false
        '
        'btnMemberCounselAdd
        '
        Me.btnMemberCounselAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselAdd.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnMemberCounselAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnMemberCounselAdd.Location = New System.Drawing.Point(296, 608)
        Me.btnMemberCounselAdd.Name = "btnMemberCounselAdd"
        Me.btnMemberCounselAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberCounselAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnMemberCounselAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnMemberCounselAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnMemberCounselAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnMemberCounselAdd.SetFocusMark = true
        Me.btnMemberCounselAdd.SetImageXGap = 0
        Me.btnMemberCounselAdd.SetImageYGap = 0
        Me.btnMemberCounselAdd.SetLeftRounding = true
        Me.btnMemberCounselAdd.SetOnOff = true
        Me.btnMemberCounselAdd.SetRightRounding = true
        Me.btnMemberCounselAdd.SetSubTextMode = false
        Me.btnMemberCounselAdd.SetXGap = 0
        Me.btnMemberCounselAdd.SetYGap = 0
        Me.btnMemberCounselAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberCounselAdd.TabIndex = 11
        Me.btnMemberCounselAdd.Text = "상담 등록"
        Me.btnMemberCounselAdd.UseVisualStyleBackColor = false
        '
        'btnMemberCounselModify
        '
        Me.btnMemberCounselModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnMemberCounselModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCounselModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCounselModify.Location = New System.Drawing.Point(384, 608)
        Me.btnMemberCounselModify.Name = "btnMemberCounselModify"
        Me.btnMemberCounselModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnMemberCounselModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
        Me.btnMemberCounselModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer), CType(CType(42,Byte),Integer))
        Me.btnMemberCounselModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
        Me.btnMemberCounselModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.btnMemberCounselModify.SetFocusMark = true
        Me.btnMemberCounselModify.SetImageXGap = 0
        Me.btnMemberCounselModify.SetImageYGap = 0
        Me.btnMemberCounselModify.SetLeftRounding = true
        Me.btnMemberCounselModify.SetOnOff = true
        Me.btnMemberCounselModify.SetRightRounding = true
        Me.btnMemberCounselModify.SetSubTextMode = false
        Me.btnMemberCounselModify.SetXGap = 0
        Me.btnMemberCounselModify.SetYGap = 0
        Me.btnMemberCounselModify.Size = New System.Drawing.Size(56, 24)
        Me.btnMemberCounselModify.TabIndex = 12
        Me.btnMemberCounselModify.Text = "수정"
        Me.btnMemberCounselModify.UseVisualStyleBackColor = false
        '
        'rsModal
        '
        Me.rsModal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.rsModal.BackColor = System.Drawing.Color.Transparent
        Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rsModal.Checked = true
        Me.rsModal.fn3rdStatus = false
        Me.rsModal.fnChecked = true
        Me.rsModal.fnSelected = 0
        Me.rsModal.fnSet3rdText = "Center"
        Me.rsModal.fnSet3rdValue = "1"
        Me.rsModal.fnSetOffText = "해제"
        Me.rsModal.fnSetOffValue = "2"
        Me.rsModal.fnSetOnText = "고정"
        Me.rsModal.fnSetOnValue = "0"
        Me.rsModal.Location = New System.Drawing.Point(8, 660)
        Me.rsModal.Name = "rsModal"
        Me.rsModal.Selected = 0
        Me.rsModal.Size = New System.Drawing.Size(80, 24)
        Me.rsModal.TabIndex = 43
        '
        'txtModalMsg
        '
        Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
        Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
        Me.txtModalMsg.Location = New System.Drawing.Point(8, 660)
        Me.txtModalMsg.Name = "txtModalMsg"
        Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
        Me.txtModalMsg.TabIndex = 44
        Me.txtModalMsg.Visible = false
        '
        'frmMemberCounselDetail
        '
        Me.ClientSize = New System.Drawing.Size(1272, 696)
        Me.Controls.Add(Me.rsModal)
        Me.Controls.Add(Me.txtModalMsg)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = true
        Me.Name = "frmMemberCounselDetail"
        Me.Text = "회원 상담 차트"
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
        Me.Controls.SetChildIndex(Me.rsModal, 0)
        CType(Me.dt,System.ComponentModel.ISupportInitialize).EndInit
        Me.RiverPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.RiverPanel2.ResumeLayout(false)
        Me.pnlMemberPhotoContainer.ResumeLayout(false)
        CType(Me.picMemberPhoto,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.RiverPanel3.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents lvMemberInfoCounsel As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader57 As ColumnHeader
    Friend WithEvents ColumnHeader56 As ColumnHeader
    Friend WithEvents txtMemberNo As Label
    Friend WithEvents lblMemberNo As Label
    Friend WithEvents txtMemberName As Label
    Friend WithEvents lblMemberName As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtCounselContents As RiverControl.RiverTextBox
    Friend WithEvents txtCounselSolution As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txtRegDate As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtCounselUserName As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCounselMethod As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCounselDiv As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCounselStatus As Label
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents pnlMemberPhotoContainer As Panel
    Friend WithEvents picMemberPhoto As PictureBox
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Splitter2 As Splitter
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnMemberCounselAdd As RiverControl.RiverButton
    Friend WithEvents btnMemberCounselModify As RiverControl.RiverButton
    Friend WithEvents btnMemberCounselRemove As RiverControl.RiverButton
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents btnMemberCounselReserve As RiverControl.RiverButton
    Friend WithEvents Label1 As Label
    Friend WithEvents txtCounselReserve As Label
    Friend WithEvents lblNickName As Label
    Friend WithEvents txtNickName As Label
    Friend WithEvents txtMemberGroup As Label
    Friend WithEvents txtCallName As Label
    Friend WithEvents btnNoticeSmall As RiverControl.RiverButton
    Friend WithEvents btnNoticeLarge As RiverControl.RiverButton
    Friend WithEvents btnCounselReply As RiverControl.RiverButton
    Friend WithEvents btnCounselModifyCancel As RiverControl.RiverButton
    Friend WithEvents btnCounselModifyComplete As RiverControl.RiverButton
    Friend WithEvents btnCounselModifyProcess As RiverControl.RiverButton
    Friend WithEvents Label3 As Label
    Friend WithEvents txtMemberMobile As Label
End Class

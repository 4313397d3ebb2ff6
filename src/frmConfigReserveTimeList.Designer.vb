<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigReserveTimeList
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
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lvSun = New RiverControl.RiverLsitView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chSun = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvWed = New RiverControl.RiverLsitView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chWed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvTue = New RiverControl.RiverLsitView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTue = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvMon = New RiverControl.RiverLsitView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvFri = New RiverControl.RiverLsitView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFri = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvThu = New RiverControl.RiverLsitView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chThu = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblSun = New System.Windows.Forms.Label()
        Me.lblMon = New System.Windows.Forms.Label()
        Me.lblTue = New System.Windows.Forms.Label()
        Me.lblWed = New System.Windows.Forms.Label()
        Me.lblThu = New System.Windows.Forms.Label()
        Me.lblFri = New System.Windows.Forms.Label()
        Me.lblSat = New System.Windows.Forms.Label()
        Me.lvSat = New RiverControl.RiverLsitView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chSat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.btnReserveTimeAdd = New RiverControl.RiverButton()
        Me.btnReserveTimeModify = New RiverControl.RiverButton()
        Me.btnReserveTimeRemove = New RiverControl.RiverButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(776, 568)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(664, 568)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.btnReserveTimeRemove)
        Me.pnlMain.Controls.Add(Me.btnReserveTimeModify)
        Me.pnlMain.Controls.Add(Me.btnReserveTimeAdd)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Size = New System.Drawing.Size(872, 552)
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(560, 23)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "예약 시간 설정"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(560, 23)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "예약 연동시 비타홈에서 예약 가능한 시간을 설정하여 주세요."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Controls.Add(Me.lvSun, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvWed, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvTue, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvMon, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvFri, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lvThu, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSun, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMon, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTue, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWed, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblThu, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFri, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSat, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lvSat, 6, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(854, 414)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'lvSun
        '
        Me.lvSun.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvSun.AllowColumnReorder = True
        Me.lvSun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvSun.AutoNoResult = False
        Me.lvSun.AutoSort = True
        Me.lvSun.AutoSortEndUpdate = True
        Me.lvSun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSun.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.chSun})
        Me.lvSun.fnSetColumnSizeSaveTF = True
        Me.lvSun.fnSetCopyTF = True
        Me.lvSun.fnSetDelTF = True
        Me.lvSun.fnUseFilterTF = False
        Me.lvSun.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSun.FullRowSelect = True
        Me.lvSun.GridLines = True
        Me.lvSun.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSun.HideSelection = False
        Me.lvSun.Location = New System.Drawing.Point(0, 28)
        Me.lvSun.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvSun.MultiSelect = False
        Me.lvSun.Name = "lvSun"
        Me.lvSun.Size = New System.Drawing.Size(120, 386)
        Me.lvSun.TabIndex = 7
        Me.lvSun.UseCompatibleStateImageBehavior = False
        Me.lvSun.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.DisplayIndex = 1
        Me.ColumnHeader1.Width = 0
        '
        'chSun
        '
        Me.chSun.DisplayIndex = 0
        Me.chSun.Text = "시간"
        Me.chSun.Width = 92
        '
        'lvWed
        '
        Me.lvWed.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvWed.AllowColumnReorder = True
        Me.lvWed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvWed.AutoNoResult = False
        Me.lvWed.AutoSort = True
        Me.lvWed.AutoSortEndUpdate = True
        Me.lvWed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvWed.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.chWed})
        Me.lvWed.fnSetColumnSizeSaveTF = True
        Me.lvWed.fnSetCopyTF = True
        Me.lvWed.fnSetDelTF = True
        Me.lvWed.fnUseFilterTF = False
        Me.lvWed.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvWed.FullRowSelect = True
        Me.lvWed.GridLines = True
        Me.lvWed.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvWed.HideSelection = False
        Me.lvWed.Location = New System.Drawing.Point(363, 28)
        Me.lvWed.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvWed.MultiSelect = False
        Me.lvWed.Name = "lvWed"
        Me.lvWed.Size = New System.Drawing.Size(120, 386)
        Me.lvWed.TabIndex = 10
        Me.lvWed.UseCompatibleStateImageBehavior = False
        Me.lvWed.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.DisplayIndex = 1
        Me.ColumnHeader4.Width = 0
        '
        'chWed
        '
        Me.chWed.DisplayIndex = 0
        Me.chWed.Text = "시간"
        Me.chWed.Width = 92
        '
        'lvTue
        '
        Me.lvTue.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvTue.AllowColumnReorder = True
        Me.lvTue.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTue.AutoNoResult = False
        Me.lvTue.AutoSort = True
        Me.lvTue.AutoSortEndUpdate = True
        Me.lvTue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvTue.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.chTue})
        Me.lvTue.fnSetColumnSizeSaveTF = True
        Me.lvTue.fnSetCopyTF = True
        Me.lvTue.fnSetDelTF = True
        Me.lvTue.fnUseFilterTF = False
        Me.lvTue.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvTue.FullRowSelect = True
        Me.lvTue.GridLines = True
        Me.lvTue.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvTue.HideSelection = False
        Me.lvTue.Location = New System.Drawing.Point(242, 28)
        Me.lvTue.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvTue.MultiSelect = False
        Me.lvTue.Name = "lvTue"
        Me.lvTue.Size = New System.Drawing.Size(120, 386)
        Me.lvTue.TabIndex = 9
        Me.lvTue.UseCompatibleStateImageBehavior = False
        Me.lvTue.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.DisplayIndex = 1
        Me.ColumnHeader3.Width = 0
        '
        'chTue
        '
        Me.chTue.DisplayIndex = 0
        Me.chTue.Text = "시간"
        Me.chTue.Width = 92
        '
        'lvMon
        '
        Me.lvMon.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvMon.AllowColumnReorder = True
        Me.lvMon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMon.AutoNoResult = False
        Me.lvMon.AutoSort = True
        Me.lvMon.AutoSortEndUpdate = True
        Me.lvMon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.chMon})
        Me.lvMon.fnSetColumnSizeSaveTF = True
        Me.lvMon.fnSetCopyTF = True
        Me.lvMon.fnSetDelTF = True
        Me.lvMon.fnUseFilterTF = False
        Me.lvMon.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvMon.FullRowSelect = True
        Me.lvMon.GridLines = True
        Me.lvMon.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvMon.HideSelection = False
        Me.lvMon.Location = New System.Drawing.Point(121, 28)
        Me.lvMon.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvMon.MultiSelect = False
        Me.lvMon.Name = "lvMon"
        Me.lvMon.Size = New System.Drawing.Size(120, 386)
        Me.lvMon.TabIndex = 8
        Me.lvMon.UseCompatibleStateImageBehavior = False
        Me.lvMon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.DisplayIndex = 1
        Me.ColumnHeader2.Width = 0
        '
        'chMon
        '
        Me.chMon.DisplayIndex = 0
        Me.chMon.Text = "시간"
        Me.chMon.Width = 92
        '
        'lvFri
        '
        Me.lvFri.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvFri.AllowColumnReorder = True
        Me.lvFri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFri.AutoNoResult = False
        Me.lvFri.AutoSort = True
        Me.lvFri.AutoSortEndUpdate = True
        Me.lvFri.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvFri.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.chFri})
        Me.lvFri.fnSetColumnSizeSaveTF = True
        Me.lvFri.fnSetCopyTF = True
        Me.lvFri.fnSetDelTF = True
        Me.lvFri.fnUseFilterTF = False
        Me.lvFri.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvFri.FullRowSelect = True
        Me.lvFri.GridLines = True
        Me.lvFri.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvFri.HideSelection = False
        Me.lvFri.Location = New System.Drawing.Point(605, 28)
        Me.lvFri.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvFri.MultiSelect = False
        Me.lvFri.Name = "lvFri"
        Me.lvFri.Size = New System.Drawing.Size(120, 386)
        Me.lvFri.TabIndex = 12
        Me.lvFri.UseCompatibleStateImageBehavior = False
        Me.lvFri.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.DisplayIndex = 1
        Me.ColumnHeader6.Width = 0
        '
        'chFri
        '
        Me.chFri.DisplayIndex = 0
        Me.chFri.Text = "시간"
        Me.chFri.Width = 92
        '
        'lvThu
        '
        Me.lvThu.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvThu.AllowColumnReorder = True
        Me.lvThu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvThu.AutoNoResult = False
        Me.lvThu.AutoSort = True
        Me.lvThu.AutoSortEndUpdate = True
        Me.lvThu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvThu.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.chThu})
        Me.lvThu.fnSetColumnSizeSaveTF = True
        Me.lvThu.fnSetCopyTF = True
        Me.lvThu.fnSetDelTF = True
        Me.lvThu.fnUseFilterTF = False
        Me.lvThu.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvThu.FullRowSelect = True
        Me.lvThu.GridLines = True
        Me.lvThu.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvThu.HideSelection = False
        Me.lvThu.Location = New System.Drawing.Point(484, 28)
        Me.lvThu.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.lvThu.MultiSelect = False
        Me.lvThu.Name = "lvThu"
        Me.lvThu.Size = New System.Drawing.Size(120, 386)
        Me.lvThu.TabIndex = 11
        Me.lvThu.UseCompatibleStateImageBehavior = False
        Me.lvThu.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.DisplayIndex = 1
        Me.ColumnHeader5.Width = 0
        '
        'chThu
        '
        Me.chThu.DisplayIndex = 0
        Me.chThu.Text = "시간"
        Me.chThu.Width = 92
        '
        'lblSun
        '
        Me.lblSun.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSun.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSun.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblSun.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSun.Location = New System.Drawing.Point(0, 0)
        Me.lblSun.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblSun.Name = "lblSun"
        Me.lblSun.Size = New System.Drawing.Size(120, 27)
        Me.lblSun.TabIndex = 0
        Me.lblSun.Text = "일"
        Me.lblSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMon
        '
        Me.lblMon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMon.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMon.ForeColor = System.Drawing.Color.DimGray
        Me.lblMon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMon.Location = New System.Drawing.Point(121, 0)
        Me.lblMon.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(120, 27)
        Me.lblMon.TabIndex = 1
        Me.lblMon.Text = "월"
        Me.lblMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTue
        '
        Me.lblTue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTue.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTue.ForeColor = System.Drawing.Color.DimGray
        Me.lblTue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTue.Location = New System.Drawing.Point(242, 0)
        Me.lblTue.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblTue.Name = "lblTue"
        Me.lblTue.Size = New System.Drawing.Size(120, 27)
        Me.lblTue.TabIndex = 2
        Me.lblTue.Text = "화"
        Me.lblTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWed
        '
        Me.lblWed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWed.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblWed.ForeColor = System.Drawing.Color.DimGray
        Me.lblWed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWed.Location = New System.Drawing.Point(363, 0)
        Me.lblWed.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Size = New System.Drawing.Size(120, 27)
        Me.lblWed.TabIndex = 3
        Me.lblWed.Text = "수"
        Me.lblWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThu
        '
        Me.lblThu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblThu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblThu.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblThu.ForeColor = System.Drawing.Color.DimGray
        Me.lblThu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThu.Location = New System.Drawing.Point(484, 0)
        Me.lblThu.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblThu.Name = "lblThu"
        Me.lblThu.Size = New System.Drawing.Size(120, 27)
        Me.lblThu.TabIndex = 4
        Me.lblThu.Text = "목"
        Me.lblThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFri
        '
        Me.lblFri.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFri.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFri.ForeColor = System.Drawing.Color.DimGray
        Me.lblFri.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFri.Location = New System.Drawing.Point(605, 0)
        Me.lblFri.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.lblFri.Name = "lblFri"
        Me.lblFri.Size = New System.Drawing.Size(120, 27)
        Me.lblFri.TabIndex = 5
        Me.lblFri.Text = "금"
        Me.lblFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSat
        '
        Me.lblSat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSat.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSat.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblSat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSat.Location = New System.Drawing.Point(726, 0)
        Me.lblSat.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(128, 27)
        Me.lblSat.TabIndex = 6
        Me.lblSat.Text = "토"
        Me.lblSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lvSat
        '
        Me.lvSat.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvSat.AllowColumnReorder = True
        Me.lvSat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvSat.AutoNoResult = False
        Me.lvSat.AutoSort = True
        Me.lvSat.AutoSortEndUpdate = True
        Me.lvSat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvSat.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.chSat})
        Me.lvSat.fnSetColumnSizeSaveTF = True
        Me.lvSat.fnSetCopyTF = True
        Me.lvSat.fnSetDelTF = True
        Me.lvSat.fnUseFilterTF = False
        Me.lvSat.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lvSat.FullRowSelect = True
        Me.lvSat.GridLines = True
        Me.lvSat.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSat.HideSelection = False
        Me.lvSat.Location = New System.Drawing.Point(726, 28)
        Me.lvSat.Margin = New System.Windows.Forms.Padding(0)
        Me.lvSat.MultiSelect = False
        Me.lvSat.Name = "lvSat"
        Me.lvSat.Size = New System.Drawing.Size(128, 386)
        Me.lvSat.TabIndex = 13
        Me.lvSat.UseCompatibleStateImageBehavior = False
        Me.lvSat.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.DisplayIndex = 1
        Me.ColumnHeader7.Width = 0
        '
        'chSat
        '
        Me.chSat.DisplayIndex = 0
        Me.chSat.Text = "시간"
        Me.chSat.Width = 92
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 96)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(856, 416)
        Me.RiverPanel1.TabIndex = 5
        '
        'btnReserveTimeAdd
        '
        Me.btnReserveTimeAdd.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTimeAdd.Location = New System.Drawing.Point(8, 520)
        Me.btnReserveTimeAdd.Name = "btnReserveTimeAdd"
        Me.btnReserveTimeAdd.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnReserveTimeAdd.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTimeAdd.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTimeAdd.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTimeAdd.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTimeAdd.SetFocusMark = True
        Me.btnReserveTimeAdd.SetImageXGap = 0
        Me.btnReserveTimeAdd.SetImageYGap = 0
        Me.btnReserveTimeAdd.SetLeftRounding = True
        Me.btnReserveTimeAdd.SetOnOff = True
        Me.btnReserveTimeAdd.SetRightRounding = True
        Me.btnReserveTimeAdd.SetSubTextMode = False
        Me.btnReserveTimeAdd.SetXGap = 0
        Me.btnReserveTimeAdd.SetYGap = 0
        Me.btnReserveTimeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTimeAdd.TabIndex = 18
        Me.btnReserveTimeAdd.Text = "시간 등록"
        Me.btnReserveTimeAdd.UseVisualStyleBackColor = True
        '
        'btnReserveTimeModify
        '
        Me.btnReserveTimeModify.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTimeModify.Location = New System.Drawing.Point(104, 520)
        Me.btnReserveTimeModify.Name = "btnReserveTimeModify"
        Me.btnReserveTimeModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnReserveTimeModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTimeModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTimeModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTimeModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTimeModify.SetFocusMark = True
        Me.btnReserveTimeModify.SetImageXGap = 0
        Me.btnReserveTimeModify.SetImageYGap = 0
        Me.btnReserveTimeModify.SetLeftRounding = True
        Me.btnReserveTimeModify.SetOnOff = True
        Me.btnReserveTimeModify.SetRightRounding = True
        Me.btnReserveTimeModify.SetSubTextMode = False
        Me.btnReserveTimeModify.SetXGap = 0
        Me.btnReserveTimeModify.SetYGap = 0
        Me.btnReserveTimeModify.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTimeModify.TabIndex = 19
        Me.btnReserveTimeModify.Text = "수정"
        Me.btnReserveTimeModify.UseVisualStyleBackColor = True
        '
        'btnReserveTimeRemove
        '
        Me.btnReserveTimeRemove.ForeColor = System.Drawing.Color.Black
        Me.btnReserveTimeRemove.Location = New System.Drawing.Point(200, 520)
        Me.btnReserveTimeRemove.Name = "btnReserveTimeRemove"
        Me.btnReserveTimeRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
        Me.btnReserveTimeRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveTimeRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveTimeRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveTimeRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveTimeRemove.SetFocusMark = True
        Me.btnReserveTimeRemove.SetImageXGap = 0
        Me.btnReserveTimeRemove.SetImageYGap = 0
        Me.btnReserveTimeRemove.SetLeftRounding = True
        Me.btnReserveTimeRemove.SetOnOff = True
        Me.btnReserveTimeRemove.SetRightRounding = True
        Me.btnReserveTimeRemove.SetSubTextMode = False
        Me.btnReserveTimeRemove.SetXGap = 0
        Me.btnReserveTimeRemove.SetYGap = 0
        Me.btnReserveTimeRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnReserveTimeRemove.TabIndex = 20
        Me.btnReserveTimeRemove.Text = "삭제"
        Me.btnReserveTimeRemove.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "가"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(40, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "정각"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(129, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 24)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "오전"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(97, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 24)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "가"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(225, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 24)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "오후"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(193, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "가"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmConfigReserveTimeList
        '
        Me.ClientSize = New System.Drawing.Size(888, 608)
        Me.Name = "frmConfigReserveTimeList"
        Me.Text = "예약 시간 설정"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label29 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lvSun As RiverControl.RiverLsitView
    Friend WithEvents chSun As ColumnHeader
    Friend WithEvents lvWed As RiverControl.RiverLsitView
    Friend WithEvents chWed As ColumnHeader
    Friend WithEvents lvTue As RiverControl.RiverLsitView
    Friend WithEvents chTue As ColumnHeader
    Friend WithEvents lvMon As RiverControl.RiverLsitView
    Friend WithEvents chMon As ColumnHeader
    Friend WithEvents lvFri As RiverControl.RiverLsitView
    Friend WithEvents chFri As ColumnHeader
    Friend WithEvents lvThu As RiverControl.RiverLsitView
    Friend WithEvents chThu As ColumnHeader
    Friend WithEvents lblSun As Label
    Friend WithEvents lblMon As Label
    Friend WithEvents lblTue As Label
    Friend WithEvents lblWed As Label
    Friend WithEvents lblThu As Label
    Friend WithEvents lblFri As Label
    Friend WithEvents lblSat As Label
    Friend WithEvents lvSat As RiverControl.RiverLsitView
    Friend WithEvents chSat As ColumnHeader
    Friend WithEvents btnReserveTimeRemove As RiverControl.RiverButton
    Friend WithEvents btnReserveTimeModify As RiverControl.RiverButton
    Friend WithEvents btnReserveTimeAdd As RiverControl.RiverButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
End Class

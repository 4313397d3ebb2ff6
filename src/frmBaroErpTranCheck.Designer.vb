<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaroErpTranCheck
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
	'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
	'코드 편집기를 사용하여 수정하지 마십시오.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.Label79 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.lvTranRecent = New RiverControl.RiverLsitView()
		Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.Label6 = New System.Windows.Forms.Label()
		Me.btnTranCheck = New RiverControl.RiverButton()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cboBankingBank = New RiverControl.RiverCombo()
		Me.btnBaroErpLogin = New RiverControl.RiverButton()
		Me.pnlMain.SuspendLayout()
		CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'btnCancel
		'
		Me.btnCancel.Location = New System.Drawing.Point(480, 360)
		'
		'btnOk
		'
		Me.btnOk.Enabled = false
		Me.btnOk.Location = New System.Drawing.Point(368, 360)
		Me.btnOk.Visible = false
		'
		'pnlMain
		'
		Me.pnlMain.Controls.Add(Me.btnBaroErpLogin)
		Me.pnlMain.Controls.Add(Me.cboBankingBank)
		Me.pnlMain.Controls.Add(Me.Label1)
		Me.pnlMain.Controls.Add(Me.btnTranCheck)
		Me.pnlMain.Controls.Add(Me.lvTranRecent)
		Me.pnlMain.Controls.Add(Me.Label6)
		Me.pnlMain.Controls.Add(Me.Label79)
		Me.pnlMain.Controls.Add(Me.Label14)
		Me.pnlMain.Size = New System.Drawing.Size(576, 344)
		'
		'Label79
		'
		Me.Label79.BackColor = System.Drawing.Color.Transparent
		Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label79.ForeColor = System.Drawing.Color.DimGray
		Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label79.Location = New System.Drawing.Point(8, 32)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(560, 23)
		Me.Label79.TabIndex = 3
		Me.Label79.Text = "KB국민은행의 바로ERP 서비스로 최근 입금된 내역을 확인합니다."
		Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
		Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label14.Location = New System.Drawing.Point(8, 8)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(376, 23)
		Me.Label14.TabIndex = 2
		Me.Label14.Text = "무통장 입금확인"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lvTranRecent
		'
		Me.lvTranRecent.AllowColumnReorder = True
		Me.lvTranRecent.AutoNoResult = False
		Me.lvTranRecent.AutoSort = True
		Me.lvTranRecent.AutoSortEndUpdate = True
		Me.lvTranRecent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader1})
		Me.lvTranRecent.fnSetColumnSizeSaveTF = True
		Me.lvTranRecent.fnUseFilterTF = False
		Me.lvTranRecent.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.lvTranRecent.FullRowSelect = True
		Me.lvTranRecent.GridLines = True
		Me.lvTranRecent.HideSelection = False
		Me.lvTranRecent.Location = New System.Drawing.Point(8, 160)
		Me.lvTranRecent.MultiSelect = False
		Me.lvTranRecent.Name = "lvTranRecent"
		Me.lvTranRecent.Size = New System.Drawing.Size(560, 176)
		Me.lvTranRecent.TabIndex = 22
		Me.lvTranRecent.UseCompatibleStateImageBehavior = False
		Me.lvTranRecent.View = System.Windows.Forms.View.Details
		'
		'ColumnHeader12
		'
		Me.ColumnHeader12.Text = "거래일자"
		Me.ColumnHeader12.Width = 100
		'
		'ColumnHeader15
		'
		Me.ColumnHeader15.Text = "거래시간"
		Me.ColumnHeader15.Width = 100
		'
		'ColumnHeader16
		'
		Me.ColumnHeader16.Text = "적요"
		Me.ColumnHeader16.Width = 100
		'
		'ColumnHeader17
		'
		Me.ColumnHeader17.Text = "입금금액"
		Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ColumnHeader17.Width = 100
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = "입금자"
		Me.ColumnHeader1.Width = 100
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label6.Location = New System.Drawing.Point(8, 128)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(208, 24)
		Me.Label6.TabIndex = 21
		Me.Label6.Text = "최근 입금 내역"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnTranCheck
		'
		Me.btnTranCheck.Enabled = false
		Me.btnTranCheck.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.btnTranCheck.ForeColor = System.Drawing.Color.Black
		Me.btnTranCheck.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.btnTranCheck.Location = New System.Drawing.Point(272, 88)
		Me.btnTranCheck.Name = "btnTranCheck"
		Me.btnTranCheck.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FillBlue1
		Me.btnTranCheck.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
		Me.btnTranCheck.SetFlatColorNormal = System.Drawing.Color.White
		Me.btnTranCheck.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
		Me.btnTranCheck.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
		Me.btnTranCheck.SetImageXGap = 0
		Me.btnTranCheck.SetImageYGap = 0
		Me.btnTranCheck.SetLeftRounding = true
		Me.btnTranCheck.SetOnOff = true
		Me.btnTranCheck.SetRightRounding = true
		Me.btnTranCheck.SetSubTextMode = false
		Me.btnTranCheck.SetXGap = 0
		Me.btnTranCheck.SetYGap = 0
		Me.btnTranCheck.Size = New System.Drawing.Size(144, 24)
		Me.btnTranCheck.TabIndex = 23
		Me.btnTranCheck.Text = "무통장 입금확인"
		Me.btnTranCheck.UseVisualStyleBackColor = true
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label1.Location = New System.Drawing.Point(8, 64)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(208, 24)
		Me.Label1.TabIndex = 24
		Me.Label1.Text = "계좌 선택"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cboBankingBank
		'
		Me.cboBankingBank.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
		Me.cboBankingBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboBankingBank.Enabled = false
		Me.cboBankingBank.fnSetDefaultTextColor = false
		Me.cboBankingBank.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
		Me.cboBankingBank.ItemHeight = 19
		Me.cboBankingBank.Location = New System.Drawing.Point(8, 88)
		Me.cboBankingBank.Name = "cboBankingBank"
		Me.cboBankingBank.Size = New System.Drawing.Size(256, 25)
		Me.cboBankingBank.TabIndex = 25
		'
		'btnBaroErpLogin
		'
		Me.btnBaroErpLogin.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
		Me.btnBaroErpLogin.ForeColor = System.Drawing.Color.Black
		Me.btnBaroErpLogin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.btnBaroErpLogin.Location = New System.Drawing.Point(424, 88)
		Me.btnBaroErpLogin.Name = "btnBaroErpLogin"
		Me.btnBaroErpLogin.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FillBlue1
		Me.btnBaroErpLogin.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(99,Byte),Integer), CType(CType(164,Byte),Integer))
		Me.btnBaroErpLogin.SetFlatColorNormal = System.Drawing.Color.White
		Me.btnBaroErpLogin.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(204,Byte),Integer))
		Me.btnBaroErpLogin.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70,Byte),Integer), CType(CType(146,Byte),Integer), CType(CType(216,Byte),Integer))
		Me.btnBaroErpLogin.SetImageXGap = 0
		Me.btnBaroErpLogin.SetImageYGap = 0
		Me.btnBaroErpLogin.SetLeftRounding = true
		Me.btnBaroErpLogin.SetOnOff = true
		Me.btnBaroErpLogin.SetRightRounding = true
		Me.btnBaroErpLogin.SetSubTextMode = false
		Me.btnBaroErpLogin.SetXGap = 0
		Me.btnBaroErpLogin.SetYGap = 0
		Me.btnBaroErpLogin.Size = New System.Drawing.Size(144, 24)
		Me.btnBaroErpLogin.TabIndex = 26
		Me.btnBaroErpLogin.Text = "바로ERP 로그인"
		Me.btnBaroErpLogin.UseVisualStyleBackColor = true
		'
		'frmBaroErpTranCheck
		'
		Me.ClientSize = New System.Drawing.Size(592, 400)
		Me.Name = "frmBaroErpTranCheck"
		Me.Text = "무통장 입금확인"
		Me.pnlMain.ResumeLayout(false)
		CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(false)

End Sub
	Friend WithEvents Label79 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents lvTranRecent As RiverControl.RiverLsitView
	Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents btnTranCheck As RiverControl.RiverButton
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents btnBaroErpLogin As RiverControl.RiverButton
	Friend WithEvents cboBankingBank As RiverControl.RiverCombo
End Class

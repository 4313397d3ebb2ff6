<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorlaLioAppMsgSend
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorlaLioAppMsgSend))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboMemberTagAll = New RiverControl.RiverCombo()
        Me.cboMemberStatusAll = New RiverControl.RiverCombo()
        Me.cboUserNameAll = New RiverControl.RiverCombo()
        Me.cboMemberGroupAll = New RiverControl.RiverCombo()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTargetResult = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.txtNorlaLioDesc = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.txtContents = New RiverControl.RiverTextBox()
        Me.btnTargetSearch = New RiverControl.RiverButton()
        Me.cboSender = New RiverControl.RiverCombo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(424, 584)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(288, 584)
        Me.btnOk.Size = New System.Drawing.Size(128, 32)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboSender)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.btnTargetSearch)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtTargetResult)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.cboMemberTagAll)
        Me.pnlMain.Controls.Add(Me.cboMemberStatusAll)
        Me.pnlMain.Controls.Add(Me.cboUserNameAll)
        Me.pnlMain.Controls.Add(Me.cboMemberGroupAll)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(520, 568)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(504, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "회원앱 알림"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(504, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "우리 매장이 비타라이프를 도입함을 회원에게 알리고, 비타라이프 모바일앱을 다운로드 받을 수 있도록 다운로드 URL을 전송합니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "회원앱 알림 메시지는 무료로 메시지가 전송됩니다."
        '
        'cboMemberTagAll
        '
        Me.cboMemberTagAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberTagAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberTagAll.fnSetDefaultTextColor = True
        Me.cboMemberTagAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberTagAll.ItemHeight = 19
        Me.cboMemberTagAll.Location = New System.Drawing.Point(264, 144)
        Me.cboMemberTagAll.Name = "cboMemberTagAll"
        Me.cboMemberTagAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberTagAll.TabIndex = 6
        '
        'cboMemberStatusAll
        '
        Me.cboMemberStatusAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberStatusAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberStatusAll.fnSetDefaultTextColor = False
        Me.cboMemberStatusAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberStatusAll.ItemHeight = 19
        Me.cboMemberStatusAll.Location = New System.Drawing.Point(8, 144)
        Me.cboMemberStatusAll.Name = "cboMemberStatusAll"
        Me.cboMemberStatusAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberStatusAll.TabIndex = 4
        '
        'cboUserNameAll
        '
        Me.cboUserNameAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserNameAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserNameAll.fnSetDefaultTextColor = True
        Me.cboUserNameAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboUserNameAll.ItemHeight = 19
        Me.cboUserNameAll.Location = New System.Drawing.Point(392, 144)
        Me.cboUserNameAll.Name = "cboUserNameAll"
        Me.cboUserNameAll.Size = New System.Drawing.Size(120, 25)
        Me.cboUserNameAll.TabIndex = 7
        '
        'cboMemberGroupAll
        '
        Me.cboMemberGroupAll.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboMemberGroupAll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberGroupAll.fnSetDefaultTextColor = True
        Me.cboMemberGroupAll.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboMemberGroupAll.ItemHeight = 19
        Me.cboMemberGroupAll.Location = New System.Drawing.Point(136, 144)
        Me.cboMemberGroupAll.Name = "cboMemberGroupAll"
        Me.cboMemberGroupAll.Size = New System.Drawing.Size(120, 25)
        Me.cboMemberGroupAll.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(8, 112)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 24)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "발송 조건"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "발송 대상"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTargetResult
        '
        Me.txtTargetResult.BackColor = System.Drawing.Color.Transparent
        Me.txtTargetResult.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTargetResult.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtTargetResult.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTargetResult.Location = New System.Drawing.Point(8, 256)
        Me.txtTargetResult.Name = "txtTargetResult"
        Me.txtTargetResult.Size = New System.Drawing.Size(504, 32)
        Me.txtTargetResult.TabIndex = 9
        Me.txtTargetResult.Text = "발송 대상을 확인해 주세요."
        Me.txtTargetResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "발송 메시지"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.txtNorlaLioDesc)
        Me.RiverPanel1.Controls.Add(Me.RcDottedLine1)
        Me.RiverPanel1.Controls.Add(Me.txtContents)
        Me.RiverPanel1.fnSetDiameter = 0
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(8, 344)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(504, 176)
        Me.RiverPanel1.TabIndex = 11
        '
        'txtNorlaLioDesc
        '
        Me.txtNorlaLioDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtNorlaLioDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNorlaLioDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNorlaLioDesc.ForeColor = System.Drawing.Color.Gray
        Me.txtNorlaLioDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtNorlaLioDesc.Location = New System.Drawing.Point(1, 65)
        Me.txtNorlaLioDesc.Name = "txtNorlaLioDesc"
        Me.txtNorlaLioDesc.Size = New System.Drawing.Size(502, 110)
        Me.txtNorlaLioDesc.TabIndex = 2
        Me.txtNorlaLioDesc.Text = "▶비타라이프 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "회원 인증을 통하여 우리 매장의 다양한 정보를 실시간으로 확인할 수 있어요! 아래 링크를 클릭하여 앱을 " &
    "설치해 주세요." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▶다운로드" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://download" &
    ".example/app"
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RcDottedLine1.Location = New System.Drawing.Point(1, 56)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(502, 9)
        Me.RcDottedLine1.TabIndex = 1
        Me.RcDottedLine1.TabStop = False
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.BackColor = System.Drawing.Color.White
        Me.txtContents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContents.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtContents.ForeColor = System.Drawing.Color.Black
        Me.txtContents.Location = New System.Drawing.Point(1, 1)
        Me.txtContents.MaxLength = 200
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.SetBackColor = System.Drawing.Color.White
        Me.txtContents.SetBackColorChange = True
        Me.txtContents.SetEnterToTabTF = False
        Me.txtContents.SetForeColor = System.Drawing.Color.Black
        Me.txtContents.SetInputAutoComma = False
        Me.txtContents.SetInputDecimalPoint = False
        Me.txtContents.SetInputMinus = False
        Me.txtContents.SetInputNumber = False
        Me.txtContents.SetInputPlus = False
        Me.txtContents.Size = New System.Drawing.Size(502, 55)
        Me.txtContents.TabIndex = 0
        Me.txtContents.TextDefault = "여기에 인사말을 입력해 주세요. 하단 내용은 고정됩니다."
        '
        'btnTargetSearch
        '
        Me.btnTargetSearch.BackColor = System.Drawing.Color.White
        Me.btnTargetSearch.ForeColor = System.Drawing.Color.Black
        Me.btnTargetSearch.Image = Global.RenriLia.My.Resources.Resources.arrow_down
        Me.btnTargetSearch.Location = New System.Drawing.Point(196, 184)
        Me.btnTargetSearch.Name = "btnTargetSearch"
        Me.btnTargetSearch.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.BUTTON_SKYBLUE
        Me.btnTargetSearch.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnTargetSearch.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnTargetSearch.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnTargetSearch.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnTargetSearch.SetImageXGap = 0
        Me.btnTargetSearch.SetImageYGap = 0
        Me.btnTargetSearch.SetLeftRounding = True
        Me.btnTargetSearch.SetOnOff = True
        Me.btnTargetSearch.SetRightRounding = True
        Me.btnTargetSearch.SetSubTextMode = False
        Me.btnTargetSearch.SetXGap = 0
        Me.btnTargetSearch.SetYGap = 0
        Me.btnTargetSearch.Size = New System.Drawing.Size(128, 32)
        Me.btnTargetSearch.TabIndex = 12
        Me.btnTargetSearch.Text = "발송 대상 확인"
        Me.btnTargetSearch.UseVisualStyleBackColor = False
        '
        'cboSender
        '
        Me.cboSender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboSender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSender.fnSetDefaultTextColor = True
        Me.cboSender.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboSender.FormattingEnabled = True
        Me.cboSender.ItemHeight = 19
        Me.cboSender.Location = New System.Drawing.Point(112, 536)
        Me.cboSender.Name = "cboSender"
        Me.cboSender.Size = New System.Drawing.Size(240, 25)
        Me.cboSender.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 536)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "발신번호"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNorlaLioAppMsgSend
        '
        Me.ClientSize = New System.Drawing.Size(536, 624)
        Me.Name = "frmNorlaLioAppMsgSend"
        Me.Text = "회원앱 알림"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.RiverPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cboMemberTagAll As RiverControl.RiverCombo
    Friend WithEvents cboMemberStatusAll As RiverControl.RiverCombo
    Friend WithEvents cboUserNameAll As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupAll As RiverControl.RiverCombo
    Friend WithEvents Label5 As Label
    Friend WithEvents txtTargetResult As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents txtNorlaLioDesc As Label
    Friend WithEvents txtContents As RiverControl.RiverTextBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents btnTargetSearch As RiverControl.RiverButton
    Friend WithEvents cboSender As RiverControl.RiverCombo
    Friend WithEvents Label7 As Label
End Class

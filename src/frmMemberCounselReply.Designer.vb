<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemberCounselReply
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
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.txtCounselStatus = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.txtCounselDiv = New System.Windows.Forms.Label()
    Me.lblUserName = New System.Windows.Forms.Label()
    Me.txtCounselUserName = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.txtCounselMethod = New System.Windows.Forms.Label()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.txtRegDate = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.txtCounselContents = New RiverControl.RiverTextBox()
    Me.txtCounselSolution = New RiverControl.RiverTextBox()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.chkEmailTF = New RiverControl.rcCheckBox()
    Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
    Me.rsModal = New RiverControl.rcSwitch()
    Me.txtModalMsg = New RiverControl.rcCommentLabel()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.txtEmailTitle = New RiverControl.RiverTextBox()
    Me.UcSideMemberInfo1 = New RenriLia.ucSideMemberInfo()
    Me.cboMailTemplate = New RiverControl.RiverCombo()
    Me.pnlMain.SuspendLayout()
    CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btnCancel
    '
    Me.btnCancel.Location = New System.Drawing.Point(664, 560)
    '
    'btnOk
    '
    Me.btnOk.Location = New System.Drawing.Point(552, 560)
    '
    'pnlMain
    '
    Me.pnlMain.Controls.Add(Me.cboMailTemplate)
    Me.pnlMain.Controls.Add(Me.txtEmailTitle)
    Me.pnlMain.Controls.Add(Me.Label3)
    Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
    Me.pnlMain.Controls.Add(Me.chkEmailTF)
    Me.pnlMain.Controls.Add(Me.txtCounselContents)
    Me.pnlMain.Controls.Add(Me.txtCounselSolution)
    Me.pnlMain.Controls.Add(Me.Label11)
    Me.pnlMain.Controls.Add(Me.Label19)
    Me.pnlMain.Controls.Add(Me.Label14)
    Me.pnlMain.Controls.Add(Me.Label13)
    Me.pnlMain.Controls.Add(Me.Label17)
    Me.pnlMain.Controls.Add(Me.txtRegDate)
    Me.pnlMain.Controls.Add(Me.lblUserName)
    Me.pnlMain.Controls.Add(Me.txtCounselUserName)
    Me.pnlMain.Controls.Add(Me.Label9)
    Me.pnlMain.Controls.Add(Me.txtCounselMethod)
    Me.pnlMain.Controls.Add(Me.Label4)
    Me.pnlMain.Controls.Add(Me.txtCounselDiv)
    Me.pnlMain.Controls.Add(Me.Label2)
    Me.pnlMain.Controls.Add(Me.txtCounselStatus)
    Me.pnlMain.Location = New System.Drawing.Point(248, 8)
    Me.pnlMain.Size = New System.Drawing.Size(520, 544)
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
    Me.Label14.TabIndex = 1
    Me.Label14.Text = "상담 답변하기"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label2.ForeColor = System.Drawing.Color.DimGray
    Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label2.Location = New System.Drawing.Point(8, 40)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(88, 24)
    Me.Label2.TabIndex = 63
    Me.Label2.Text = "접수 상태"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtCounselStatus
    '
    Me.txtCounselStatus.BackColor = System.Drawing.Color.Transparent
    Me.txtCounselStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselStatus.ForeColor = System.Drawing.Color.Black
    Me.txtCounselStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.txtCounselStatus.Location = New System.Drawing.Point(104, 40)
    Me.txtCounselStatus.Name = "txtCounselStatus"
    Me.txtCounselStatus.Size = New System.Drawing.Size(128, 24)
    Me.txtCounselStatus.TabIndex = 64
    Me.txtCounselStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label4.ForeColor = System.Drawing.Color.DimGray
    Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label4.Location = New System.Drawing.Point(264, 40)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(88, 24)
    Me.Label4.TabIndex = 65
    Me.Label4.Text = "상담 구분"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtCounselDiv
    '
    Me.txtCounselDiv.BackColor = System.Drawing.Color.Transparent
    Me.txtCounselDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselDiv.ForeColor = System.Drawing.Color.Black
    Me.txtCounselDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.txtCounselDiv.Location = New System.Drawing.Point(360, 40)
    Me.txtCounselDiv.Name = "txtCounselDiv"
    Me.txtCounselDiv.Size = New System.Drawing.Size(152, 24)
    Me.txtCounselDiv.TabIndex = 66
    Me.txtCounselDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lblUserName
    '
    Me.lblUserName.BackColor = System.Drawing.Color.WhiteSmoke
    Me.lblUserName.ForeColor = System.Drawing.Color.DimGray
    Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.lblUserName.Location = New System.Drawing.Point(264, 72)
    Me.lblUserName.Name = "lblUserName"
    Me.lblUserName.Size = New System.Drawing.Size(88, 24)
    Me.lblUserName.TabIndex = 69
    Me.lblUserName.Text = "담당자"
    Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtCounselUserName
    '
    Me.txtCounselUserName.BackColor = System.Drawing.Color.Transparent
    Me.txtCounselUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselUserName.ForeColor = System.Drawing.Color.Black
    Me.txtCounselUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.txtCounselUserName.Location = New System.Drawing.Point(360, 72)
    Me.txtCounselUserName.Name = "txtCounselUserName"
    Me.txtCounselUserName.Size = New System.Drawing.Size(152, 24)
    Me.txtCounselUserName.TabIndex = 70
    Me.txtCounselUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label9.ForeColor = System.Drawing.Color.DimGray
    Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label9.Location = New System.Drawing.Point(8, 72)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(88, 24)
    Me.Label9.TabIndex = 67
    Me.Label9.Text = "상담 방법"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtCounselMethod
    '
    Me.txtCounselMethod.BackColor = System.Drawing.Color.Transparent
    Me.txtCounselMethod.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselMethod.ForeColor = System.Drawing.Color.Black
    Me.txtCounselMethod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.txtCounselMethod.Location = New System.Drawing.Point(104, 72)
    Me.txtCounselMethod.Name = "txtCounselMethod"
    Me.txtCounselMethod.Size = New System.Drawing.Size(128, 24)
    Me.txtCounselMethod.TabIndex = 68
    Me.txtCounselMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label13
    '
    Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label13.ForeColor = System.Drawing.Color.DimGray
    Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label13.Location = New System.Drawing.Point(8, 104)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(88, 24)
    Me.Label13.TabIndex = 71
    Me.Label13.Text = "상담 일시"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtRegDate
    '
    Me.txtRegDate.BackColor = System.Drawing.Color.Transparent
    Me.txtRegDate.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtRegDate.ForeColor = System.Drawing.Color.Black
    Me.txtRegDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.txtRegDate.Location = New System.Drawing.Point(104, 104)
    Me.txtRegDate.Name = "txtRegDate"
    Me.txtRegDate.Size = New System.Drawing.Size(408, 24)
    Me.txtRegDate.TabIndex = 72
    Me.txtRegDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label11
    '
    Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label11.ForeColor = System.Drawing.Color.DimGray
    Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label11.Location = New System.Drawing.Point(8, 136)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(88, 24)
    Me.Label11.TabIndex = 73
    Me.Label11.Text = "상담 내용"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtCounselContents
    '
    Me.txtCounselContents.AcceptsReturn = True
    Me.txtCounselContents.BackColor = System.Drawing.Color.White
    Me.txtCounselContents.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselContents.ForeColor = System.Drawing.Color.Black
    Me.txtCounselContents.Location = New System.Drawing.Point(104, 136)
    Me.txtCounselContents.MaxLength = 1000
    Me.txtCounselContents.Multiline = True
    Me.txtCounselContents.Name = "txtCounselContents"
    Me.txtCounselContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtCounselContents.SetBackColor = System.Drawing.Color.White
    Me.txtCounselContents.SetBackColorChange = True
    Me.txtCounselContents.SetEnterToTabTF = False
    Me.txtCounselContents.SetForeColor = System.Drawing.Color.Black
    Me.txtCounselContents.SetInputAutoComma = True
    Me.txtCounselContents.SetInputDecimalPoint = False
    Me.txtCounselContents.SetInputMinus = False
    Me.txtCounselContents.SetInputNumber = False
    Me.txtCounselContents.SetInputPlus = False
    Me.txtCounselContents.Size = New System.Drawing.Size(408, 128)
    Me.txtCounselContents.TabIndex = 74
    Me.txtCounselContents.TextDefault = ""
    '
    'txtCounselSolution
    '
    Me.txtCounselSolution.AcceptsReturn = True
    Me.txtCounselSolution.BackColor = System.Drawing.Color.White
    Me.txtCounselSolution.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtCounselSolution.ForeColor = System.Drawing.Color.Black
    Me.txtCounselSolution.Location = New System.Drawing.Point(104, 272)
    Me.txtCounselSolution.MaxLength = 1000
    Me.txtCounselSolution.Multiline = True
    Me.txtCounselSolution.Name = "txtCounselSolution"
    Me.txtCounselSolution.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtCounselSolution.SetBackColor = System.Drawing.Color.White
    Me.txtCounselSolution.SetBackColorChange = True
    Me.txtCounselSolution.SetEnterToTabTF = False
    Me.txtCounselSolution.SetForeColor = System.Drawing.Color.Black
    Me.txtCounselSolution.SetInputAutoComma = True
    Me.txtCounselSolution.SetInputDecimalPoint = False
    Me.txtCounselSolution.SetInputMinus = False
    Me.txtCounselSolution.SetInputNumber = False
    Me.txtCounselSolution.SetInputPlus = False
    Me.txtCounselSolution.Size = New System.Drawing.Size(408, 168)
    Me.txtCounselSolution.TabIndex = 18
    Me.txtCounselSolution.TextDefault = ""
    '
    'Label17
    '
    Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label17.ForeColor = System.Drawing.Color.DimGray
    Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label17.Location = New System.Drawing.Point(8, 272)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(88, 24)
    Me.Label17.TabIndex = 19
    Me.Label17.Text = "답변 내용"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label19
    '
    Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label19.ForeColor = System.Drawing.Color.DimGray
    Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label19.Location = New System.Drawing.Point(8, 479)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(88, 24)
    Me.Label19.TabIndex = 20
    Me.Label19.Text = "알림 전송"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'chkEmailTF
    '
    Me.chkEmailTF.BackColor = System.Drawing.Color.Transparent
    Me.chkEmailTF.Checked = False
    Me.chkEmailTF.EventEnabled = True
    Me.chkEmailTF.fnGetText = "이메일"
    Me.chkEmailTF.Location = New System.Drawing.Point(104, 480)
    Me.chkEmailTF.Name = "chkEmailTF"
    Me.chkEmailTF.Size = New System.Drawing.Size(72, 23)
    Me.chkEmailTF.TabIndex = 36
    '
    'RcCommentLabel1
    '
    Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
    Me.RcCommentLabel1.fnSetText = "답변시 완료 일시 및 상태는 자동으로 변경됩니다."
    Me.RcCommentLabel1.Location = New System.Drawing.Point(104, 447)
    Me.RcCommentLabel1.Name = "RcCommentLabel1"
    Me.RcCommentLabel1.Size = New System.Drawing.Size(408, 24)
    Me.RcCommentLabel1.TabIndex = 75
    '
    'rsModal
    '
    Me.rsModal.BackColor = System.Drawing.Color.Transparent
    Me.rsModal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    Me.rsModal.Checked = True
    Me.rsModal.fn3rdStatus = False
    Me.rsModal.fnChecked = True
    Me.rsModal.fnSelected = 0
    Me.rsModal.fnSet3rdText = "Center"
    Me.rsModal.fnSet3rdValue = "1"
    Me.rsModal.fnSetOffText = "해제"
    Me.rsModal.fnSetOffValue = "2"
    Me.rsModal.fnSetOnText = "고정"
    Me.rsModal.fnSetOnValue = "0"
    Me.rsModal.Location = New System.Drawing.Point(8, 564)
    Me.rsModal.Name = "rsModal"
    Me.rsModal.Selected = 0
    Me.rsModal.Size = New System.Drawing.Size(80, 24)
    Me.rsModal.TabIndex = 43
    '
    'txtModalMsg
    '
    Me.txtModalMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.txtModalMsg.BackColor = System.Drawing.Color.Transparent
    Me.txtModalMsg.fnSetText = "창 고정이 해제되었습니다."
    Me.txtModalMsg.Location = New System.Drawing.Point(8, 564)
    Me.txtModalMsg.Name = "txtModalMsg"
    Me.txtModalMsg.Size = New System.Drawing.Size(200, 24)
    Me.txtModalMsg.TabIndex = 44
    Me.txtModalMsg.Visible = False
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Label3.ForeColor = System.Drawing.Color.DimGray
    Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label3.Location = New System.Drawing.Point(8, 511)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(88, 24)
    Me.Label3.TabIndex = 76
    Me.Label3.Text = "이메일 제목"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtEmailTitle
    '
    Me.txtEmailTitle.BackColor = System.Drawing.Color.White
    Me.txtEmailTitle.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    Me.txtEmailTitle.ForeColor = System.Drawing.Color.Black
    Me.txtEmailTitle.Location = New System.Drawing.Point(104, 512)
    Me.txtEmailTitle.MaxLength = 1000
    Me.txtEmailTitle.Name = "txtEmailTitle"
    Me.txtEmailTitle.SetBackColor = System.Drawing.Color.White
    Me.txtEmailTitle.SetBackColorChange = True
    Me.txtEmailTitle.SetEnterToTabTF = False
    Me.txtEmailTitle.SetForeColor = System.Drawing.Color.Black
    Me.txtEmailTitle.SetInputAutoComma = True
    Me.txtEmailTitle.SetInputDecimalPoint = False
    Me.txtEmailTitle.SetInputMinus = False
    Me.txtEmailTitle.SetInputNumber = False
    Me.txtEmailTitle.SetInputPlus = False
    Me.txtEmailTitle.Size = New System.Drawing.Size(264, 25)
    Me.txtEmailTitle.TabIndex = 77
    Me.txtEmailTitle.TextDefault = ""
    '
    'UcSideMemberInfo1
    '
    Me.UcSideMemberInfo1.BackColor = System.Drawing.Color.White
    Me.UcSideMemberInfo1.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
    Me.UcSideMemberInfo1.intCounselApply = 0
    Me.UcSideMemberInfo1.intCounselDoing = 0
    Me.UcSideMemberInfo1.Location = New System.Drawing.Point(8, 8)
    Me.UcSideMemberInfo1.Name = "UcSideMemberInfo1"
    Me.UcSideMemberInfo1.Size = New System.Drawing.Size(232, 544)
    Me.UcSideMemberInfo1.TabIndex = 46
    '
    'cboMailTemplate
    '
    Me.cboMailTemplate.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
    Me.cboMailTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboMailTemplate.fnSetDefaultTextColor = True
    Me.cboMailTemplate.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
    Me.cboMailTemplate.ItemHeight = 19
    Me.cboMailTemplate.Location = New System.Drawing.Point(376, 511)
    Me.cboMailTemplate.Name = "cboMailTemplate"
    Me.cboMailTemplate.Size = New System.Drawing.Size(136, 25)
    Me.cboMailTemplate.TabIndex = 79
    '
    'frmMemberCounselReply
    '
    Me.ClientSize = New System.Drawing.Size(776, 600)
    Me.Controls.Add(Me.UcSideMemberInfo1)
    Me.Controls.Add(Me.rsModal)
    Me.Controls.Add(Me.txtModalMsg)
    Me.Name = "frmMemberCounselReply"
    Me.Text = "상담 답변하기"
    Me.Controls.SetChildIndex(Me.pnlMain, 0)
    Me.Controls.SetChildIndex(Me.btnOk, 0)
    Me.Controls.SetChildIndex(Me.btnCancel, 0)
    Me.Controls.SetChildIndex(Me.txtModalMsg, 0)
    Me.Controls.SetChildIndex(Me.rsModal, 0)
    Me.Controls.SetChildIndex(Me.UcSideMemberInfo1, 0)
    Me.pnlMain.ResumeLayout(False)
    Me.pnlMain.PerformLayout()
    CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtRegDate As Label
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtCounselUserName As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtCounselMethod As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCounselDiv As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCounselStatus As Label
    Friend WithEvents txtCounselContents As RiverControl.RiverTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtCounselSolution As RiverControl.RiverTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents chkEmailTF As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents rsModal As RiverControl.rcSwitch
    Friend WithEvents txtModalMsg As RiverControl.rcCommentLabel
    Friend WithEvents txtEmailTitle As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents UcSideMemberInfo1 As ucSideMemberInfo
    Friend WithEvents cboMailTemplate As RiverControl.RiverCombo
End Class

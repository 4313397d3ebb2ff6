<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppMemberInfo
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
        Me.UcMemberPhoto1 = New RenriLia.ucMemberPhoto()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAppMemberName = New System.Windows.Forms.Label()
        Me.txtAppId = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.txtMobileNumber = New RiverControl.RiverTextBox()
        Me.txtEmailAddr = New RiverControl.RiverTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSaveMemberPhoto = New System.Windows.Forms.Label()
        Me.lblRelation = New System.Windows.Forms.Label()
        Me.txtRelation = New RiverControl.RiverTextBox()
        Me.btnRelationModify = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(248, 528)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(136, 528)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnSaveMemberPhoto)
        Me.pnlMain.Controls.Add(Me.btnRelationModify)
        Me.pnlMain.Controls.Add(Me.txtRelation)
        Me.pnlMain.Controls.Add(Me.lblRelation)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.txtMobileNumber)
        Me.pnlMain.Controls.Add(Me.txtEmailAddr)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtAppId)
        Me.pnlMain.Controls.Add(Me.txtAppMemberName)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.UcMemberPhoto1)
        Me.pnlMain.Size = New System.Drawing.Size(344, 512)
        '
        'UcMemberPhoto1
        '
        Me.UcMemberPhoto1.BackColor = System.Drawing.Color.Black
        Me.UcMemberPhoto1.Location = New System.Drawing.Point(8, 40)
        Me.UcMemberPhoto1.Name = "UcMemberPhoto1"
        Me.UcMemberPhoto1.Size = New System.Drawing.Size(328, 184)
        Me.UcMemberPhoto1.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(328, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "앱회원 정보"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAppMemberName
        '
        Me.txtAppMemberName.BackColor = System.Drawing.Color.Transparent
        Me.txtAppMemberName.Font = New System.Drawing.Font("맑은 고딕", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAppMemberName.ForeColor = System.Drawing.Color.Black
        Me.txtAppMemberName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAppMemberName.Location = New System.Drawing.Point(8, 256)
        Me.txtAppMemberName.Name = "txtAppMemberName"
        Me.txtAppMemberName.Size = New System.Drawing.Size(328, 40)
        Me.txtAppMemberName.TabIndex = 3
        Me.txtAppMemberName.Text = "이름"
        Me.txtAppMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAppId
        '
        Me.txtAppId.BackColor = System.Drawing.Color.Transparent
        Me.txtAppId.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAppId.ForeColor = System.Drawing.Color.DimGray
        Me.txtAppId.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAppId.Location = New System.Drawing.Point(8, 296)
        Me.txtAppId.Name = "txtAppId"
        Me.txtAppId.Size = New System.Drawing.Size(328, 32)
        Me.txtAppId.TabIndex = 4
        Me.txtAppId.Text = "(abcd*****)"
        Me.txtAppId.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 336)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(72, 24)
        Me.lblMobile1.TabIndex = 5
        Me.lblMobile1.Text = "휴대폰"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobileNumber
        '
        Me.txtMobileNumber.BackColor = System.Drawing.Color.White
        Me.txtMobileNumber.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMobileNumber.ForeColor = System.Drawing.Color.Black
        Me.txtMobileNumber.Location = New System.Drawing.Point(88, 336)
        Me.txtMobileNumber.MaxLength = 40
        Me.txtMobileNumber.Name = "txtMobileNumber"
        Me.txtMobileNumber.ReadOnly = True
        Me.txtMobileNumber.SetBackColor = System.Drawing.Color.White
        Me.txtMobileNumber.SetBackColorChange = True
        Me.txtMobileNumber.SetEnterToTabTF = False
        Me.txtMobileNumber.SetForeColor = System.Drawing.Color.Black
        Me.txtMobileNumber.SetInputAutoComma = False
        Me.txtMobileNumber.SetInputDecimalPoint = False
        Me.txtMobileNumber.SetInputMinus = False
        Me.txtMobileNumber.SetInputNumber = False
        Me.txtMobileNumber.SetInputPlus = False
        Me.txtMobileNumber.Size = New System.Drawing.Size(248, 25)
        Me.txtMobileNumber.TabIndex = 6
        Me.txtMobileNumber.TextDefault = ""
        '
        'txtEmailAddr
        '
        Me.txtEmailAddr.BackColor = System.Drawing.Color.White
        Me.txtEmailAddr.ForeColor = System.Drawing.Color.Black
        Me.txtEmailAddr.Location = New System.Drawing.Point(88, 368)
        Me.txtEmailAddr.MaxLength = 40
        Me.txtEmailAddr.Name = "txtEmailAddr"
        Me.txtEmailAddr.ReadOnly = True
        Me.txtEmailAddr.SetBackColor = System.Drawing.Color.White
        Me.txtEmailAddr.SetBackColorChange = True
        Me.txtEmailAddr.SetEnterToTabTF = False
        Me.txtEmailAddr.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailAddr.SetInputAutoComma = False
        Me.txtEmailAddr.SetInputDecimalPoint = False
        Me.txtEmailAddr.SetInputMinus = False
        Me.txtEmailAddr.SetInputNumber = False
        Me.txtEmailAddr.SetInputPlus = False
        Me.txtEmailAddr.Size = New System.Drawing.Size(248, 25)
        Me.txtEmailAddr.TabIndex = 8
        Me.txtEmailAddr.TextDefault = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 368)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 24)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "이메일"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 448)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 48)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "*개인정보 보호를 위하여 앱회원의 정보를 모두 확인하실 수는 없습니다. 필요시 제공되는 앱회원 정보를 통하여 유효성을 검증하시기 바랍니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnSaveMemberPhoto
        '
        Me.btnSaveMemberPhoto.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveMemberPhoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveMemberPhoto.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSaveMemberPhoto.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnSaveMemberPhoto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveMemberPhoto.Location = New System.Drawing.Point(192, 232)
        Me.btnSaveMemberPhoto.Name = "btnSaveMemberPhoto"
        Me.btnSaveMemberPhoto.Size = New System.Drawing.Size(144, 24)
        Me.btnSaveMemberPhoto.TabIndex = 2
        Me.btnSaveMemberPhoto.Text = "회원정보 사진으로 저장"
        Me.btnSaveMemberPhoto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRelation
        '
        Me.lblRelation.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRelation.ForeColor = System.Drawing.Color.DimGray
        Me.lblRelation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRelation.Location = New System.Drawing.Point(8, 400)
        Me.lblRelation.Name = "lblRelation"
        Me.lblRelation.Size = New System.Drawing.Size(72, 24)
        Me.lblRelation.TabIndex = 9
        Me.lblRelation.Text = "관계"
        Me.lblRelation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRelation
        '
        Me.txtRelation.BackColor = System.Drawing.Color.White
        Me.txtRelation.ForeColor = System.Drawing.Color.Black
        Me.txtRelation.Location = New System.Drawing.Point(88, 400)
        Me.txtRelation.MaxLength = 40
        Me.txtRelation.Name = "txtRelation"
        Me.txtRelation.SetBackColor = System.Drawing.Color.White
        Me.txtRelation.SetBackColorChange = True
        Me.txtRelation.SetEnterToTabTF = False
        Me.txtRelation.SetForeColor = System.Drawing.Color.Black
        Me.txtRelation.SetInputAutoComma = False
        Me.txtRelation.SetInputDecimalPoint = False
        Me.txtRelation.SetInputMinus = False
        Me.txtRelation.SetInputNumber = False
        Me.txtRelation.SetInputPlus = False
        Me.txtRelation.Size = New System.Drawing.Size(192, 25)
        Me.txtRelation.TabIndex = 10
        Me.txtRelation.TextDefault = ""
        '
        'btnRelationModify
        '
        Me.btnRelationModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRelationModify.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnRelationModify.ForeColor = System.Drawing.Color.Black
        Me.btnRelationModify.Location = New System.Drawing.Point(288, 400)
        Me.btnRelationModify.Name = "btnRelationModify"
        Me.btnRelationModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.RenriLia
        Me.btnRelationModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnRelationModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnRelationModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnRelationModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRelationModify.SetImageXGap = 0
        Me.btnRelationModify.SetImageYGap = 0
        Me.btnRelationModify.SetLeftRounding = True
        Me.btnRelationModify.SetOnOff = True
        Me.btnRelationModify.SetRightRounding = True
        Me.btnRelationModify.SetSubTextMode = False
        Me.btnRelationModify.SetXGap = 0
        Me.btnRelationModify.SetYGap = 0
        Me.btnRelationModify.Size = New System.Drawing.Size(48, 25)
        Me.btnRelationModify.TabIndex = 11
        Me.btnRelationModify.Text = "수정"
        Me.btnRelationModify.UseVisualStyleBackColor = False
        '
        'frmAppMemberInfo
        '
        Me.ClientSize = New System.Drawing.Size(360, 568)
        Me.Name = "frmAppMemberInfo"
        Me.Text = "앱회원 정보"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcMemberPhoto1 As ucMemberPhoto
    Friend WithEvents Label14 As Label
    Friend WithEvents txtAppMemberName As Label
    Friend WithEvents txtAppId As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtMobileNumber As RiverControl.RiverTextBox
    Friend WithEvents txtEmailAddr As RiverControl.RiverTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btnSaveMemberPhoto As Label
    Friend WithEvents btnRelationModify As RiverControl.RiverButton
    Friend WithEvents txtRelation As RiverControl.RiverTextBox
    Friend WithEvents lblRelation As Label
End Class

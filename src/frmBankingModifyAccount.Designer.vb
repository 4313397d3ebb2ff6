<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankingModifyAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBankingModifyAccount))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAccountDiv = New System.Windows.Forms.Label()
        Me.lblBankingUserName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBankName = New System.Windows.Forms.Label()
        Me.txtBankingUserName = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.cboAccountDiv = New RiverControl.RiverCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkApplyRange1 = New RiverControl.rcCheckBox()
        Me.chkApplyRange2 = New RiverControl.rcCheckBox()
        Me.chkApplyRange3 = New RiverControl.rcCheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkUpdateOldTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 360)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 360)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkUpdateOldTF)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.chkApplyRange3)
        Me.pnlMain.Controls.Add(Me.chkApplyRange2)
        Me.pnlMain.Controls.Add(Me.chkApplyRange1)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtPrice)
        Me.pnlMain.Controls.Add(Me.lblPrice)
        Me.pnlMain.Controls.Add(Me.cboAccountDiv)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtBankingUserName)
        Me.pnlMain.Controls.Add(Me.txtBankName)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.txtAccountDiv)
        Me.pnlMain.Controls.Add(Me.lblBankingUserName)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(416, 344)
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
        Me.Label14.Text = "계정 변경"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "은행"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAccountDiv
        '
        Me.txtAccountDiv.BackColor = System.Drawing.Color.Transparent
        Me.txtAccountDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAccountDiv.ForeColor = System.Drawing.Color.Black
        Me.txtAccountDiv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAccountDiv.Location = New System.Drawing.Point(120, 40)
        Me.txtAccountDiv.Name = "txtAccountDiv"
        Me.txtAccountDiv.Size = New System.Drawing.Size(192, 24)
        Me.txtAccountDiv.TabIndex = 2
        Me.txtAccountDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBankingUserName
        '
        Me.lblBankingUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBankingUserName.ForeColor = System.Drawing.Color.DimGray
        Me.lblBankingUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBankingUserName.Location = New System.Drawing.Point(8, 104)
        Me.lblBankingUserName.Name = "lblBankingUserName"
        Me.lblBankingUserName.Size = New System.Drawing.Size(104, 24)
        Me.lblBankingUserName.TabIndex = 5
        Me.lblBankingUserName.Text = "보낸분"
        Me.lblBankingUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "거래 구분"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankName
        '
        Me.txtBankName.BackColor = System.Drawing.Color.Transparent
        Me.txtBankName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBankName.ForeColor = System.Drawing.Color.Black
        Me.txtBankName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBankName.Location = New System.Drawing.Point(120, 72)
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(192, 24)
        Me.txtBankName.TabIndex = 4
        Me.txtBankName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBankingUserName
        '
        Me.txtBankingUserName.BackColor = System.Drawing.Color.Transparent
        Me.txtBankingUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBankingUserName.ForeColor = System.Drawing.Color.Black
        Me.txtBankingUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtBankingUserName.Location = New System.Drawing.Point(120, 104)
        Me.txtBankingUserName.Name = "txtBankingUserName"
        Me.txtBankingUserName.Size = New System.Drawing.Size(192, 24)
        Me.txtBankingUserName.TabIndex = 6
        Me.txtBankingUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 168)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(400, 9)
        Me.RcDottedLine1.TabIndex = 9
        Me.RcDottedLine1.TabStop = False
        '
        'cboAccountDiv
        '
        Me.cboAccountDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboAccountDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountDiv.fnSetDefaultTextColor = True
        Me.cboAccountDiv.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboAccountDiv.ItemHeight = 19
        Me.cboAccountDiv.Location = New System.Drawing.Point(120, 184)
        Me.cboAccountDiv.Name = "cboAccountDiv"
        Me.cboAccountDiv.Size = New System.Drawing.Size(128, 25)
        Me.cboAccountDiv.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "계정"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrice
        '
        Me.lblPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrice.Location = New System.Drawing.Point(8, 136)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(104, 24)
        Me.lblPrice.TabIndex = 7
        Me.lblPrice.Text = "금액"
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrice
        '
        Me.txtPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPrice.ForeColor = System.Drawing.Color.Black
        Me.txtPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPrice.Location = New System.Drawing.Point(120, 136)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(192, 24)
        Me.txtPrice.TabIndex = 8
        Me.txtPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "적용 범위"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkApplyRange1
        '
        Me.chkApplyRange1.BackColor = System.Drawing.Color.Transparent
        Me.chkApplyRange1.Checked = False
        Me.chkApplyRange1.EventEnabled = True
        Me.chkApplyRange1.fnGetText = "이 거래만 적용"
        Me.chkApplyRange1.Location = New System.Drawing.Point(120, 216)
        Me.chkApplyRange1.Name = "chkApplyRange1"
        Me.chkApplyRange1.Size = New System.Drawing.Size(288, 24)
        Me.chkApplyRange1.TabIndex = 13
        '
        'chkApplyRange2
        '
        Me.chkApplyRange2.BackColor = System.Drawing.Color.Transparent
        Me.chkApplyRange2.Checked = True
        Me.chkApplyRange2.EventEnabled = True
        Me.chkApplyRange2.fnGetText = "동일 은행+보낸분 모두 적용"
        Me.chkApplyRange2.Location = New System.Drawing.Point(120, 248)
        Me.chkApplyRange2.Name = "chkApplyRange2"
        Me.chkApplyRange2.Size = New System.Drawing.Size(288, 24)
        Me.chkApplyRange2.TabIndex = 14
        '
        'chkApplyRange3
        '
        Me.chkApplyRange3.BackColor = System.Drawing.Color.Transparent
        Me.chkApplyRange3.Checked = False
        Me.chkApplyRange3.EventEnabled = True
        Me.chkApplyRange3.fnGetText = "동일 은행+보낸분+금액 모두 적용"
        Me.chkApplyRange3.Location = New System.Drawing.Point(120, 280)
        Me.chkApplyRange3.Name = "chkApplyRange3"
        Me.chkApplyRange3.Size = New System.Drawing.Size(288, 24)
        Me.chkApplyRange3.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "적용 옵션"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUpdateOldTF
        '
        Me.chkUpdateOldTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUpdateOldTF.Checked = False
        Me.chkUpdateOldTF.EventEnabled = True
        Me.chkUpdateOldTF.fnGetText = "기존 계정도 모두 변경"
        Me.chkUpdateOldTF.Location = New System.Drawing.Point(120, 312)
        Me.chkUpdateOldTF.Name = "chkUpdateOldTF"
        Me.chkUpdateOldTF.Size = New System.Drawing.Size(288, 24)
        Me.chkUpdateOldTF.TabIndex = 17
        '
        'frmBankingModifyAccount
        '
        Me.ClientSize = New System.Drawing.Size(432, 400)
        Me.Name = "frmBankingModifyAccount"
        Me.Text = "계정 변경"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtBankingUserName As Label
    Friend WithEvents txtBankName As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txtAccountDiv As Label
    Friend WithEvents lblBankingUserName As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cboAccountDiv As RiverControl.RiverCombo
    Friend WithEvents Label5 As Label
    Friend WithEvents chkUpdateOldTF As RiverControl.rcCheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents chkApplyRange3 As RiverControl.rcCheckBox
    Friend WithEvents chkApplyRange2 As RiverControl.rcCheckBox
    Friend WithEvents chkApplyRange1 As RiverControl.rcCheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txtPrice As Label
    Friend WithEvents lblPrice As Label
End Class

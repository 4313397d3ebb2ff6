<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEmailDetail
    Inherits RenriLia.frm00ShowDialog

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
        Me.txtSendDate = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtResult = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtEmailContents = New RiverControl.RiverTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEmailTitle = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RiverPanel1 = New RiverControl.RiverPanel()
        Me.pnlTemplatePreview = New System.Windows.Forms.Panel()
        Me.txtAttachFileName = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtReadDate = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RiverPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(448, 528)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(336, 528)
        Me.btnOk.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtReadDate)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtAttachFileName)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.RiverPanel1)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.txtSendDate)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtResult)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.txtEmailContents)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtEmailTitle)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Size = New System.Drawing.Size(544, 512)
        '
        'txtSendDate
        '
        Me.txtSendDate.BackColor = System.Drawing.Color.Transparent
        Me.txtSendDate.ForeColor = System.Drawing.Color.Black
        Me.txtSendDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtSendDate.Location = New System.Drawing.Point(120, 448)
        Me.txtSendDate.Name = "txtSendDate"
        Me.txtSendDate.Size = New System.Drawing.Size(416, 24)
        Me.txtSendDate.TabIndex = 25
        Me.txtSendDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 448)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "요청 시간"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.Color.Transparent
        Me.txtResult.ForeColor = System.Drawing.Color.Black
        Me.txtResult.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtResult.Location = New System.Drawing.Point(120, 416)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(416, 24)
        Me.txtResult.TabIndex = 23
        Me.txtResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(8, 416)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "전송 결과"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmailContents
        '
        Me.txtEmailContents.AcceptsReturn = True
        Me.txtEmailContents.BackColor = System.Drawing.Color.White
        Me.txtEmailContents.ForeColor = System.Drawing.Color.Black
        Me.txtEmailContents.Location = New System.Drawing.Point(120, 192)
        Me.txtEmailContents.MaxLength = 200
        Me.txtEmailContents.Multiline = True
        Me.txtEmailContents.Name = "txtEmailContents"
        Me.txtEmailContents.ReadOnly = True
        Me.txtEmailContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailContents.SetBackColor = System.Drawing.Color.White
        Me.txtEmailContents.SetBackColorChange = True
        Me.txtEmailContents.SetEnterToTabTF = False
        Me.txtEmailContents.SetForeColor = System.Drawing.Color.Black
        Me.txtEmailContents.SetInputAutoComma = False
        Me.txtEmailContents.SetInputDecimalPoint = False
        Me.txtEmailContents.SetInputMinus = False
        Me.txtEmailContents.SetInputNumber = False
        Me.txtEmailContents.SetInputPlus = False
        Me.txtEmailContents.Size = New System.Drawing.Size(416, 216)
        Me.txtEmailContents.TabIndex = 21
        Me.txtEmailContents.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "메시지"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmailTitle
        '
        Me.txtEmailTitle.BackColor = System.Drawing.Color.Transparent
        Me.txtEmailTitle.ForeColor = System.Drawing.Color.Black
        Me.txtEmailTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtEmailTitle.Location = New System.Drawing.Point(120, 72)
        Me.txtEmailTitle.Name = "txtEmailTitle"
        Me.txtEmailTitle.Size = New System.Drawing.Size(416, 24)
        Me.txtEmailTitle.TabIndex = 19
        Me.txtEmailTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "제목"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.Transparent
        Me.txtEmail.ForeColor = System.Drawing.Color.Black
        Me.txtEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtEmail.Location = New System.Drawing.Point(120, 40)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(416, 24)
        Me.txtEmail.TabIndex = 17
        Me.txtEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "받는 사람"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(528, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "문자 전송 내역"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "템플릿"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RiverPanel1
        '
        Me.RiverPanel1.Controls.Add(Me.pnlTemplatePreview)
        Me.RiverPanel1.fnSetGradientColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.RiverPanel1.fnSetGradientColorEnd = System.Drawing.Color.White
        Me.RiverPanel1.fnSetOutLineColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.RiverPanel1.Location = New System.Drawing.Point(120, 136)
        Me.RiverPanel1.Name = "RiverPanel1"
        Me.RiverPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.RiverPanel1.Size = New System.Drawing.Size(416, 48)
        Me.RiverPanel1.TabIndex = 54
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
        'txtAttachFileName
        '
        Me.txtAttachFileName.BackColor = System.Drawing.Color.Transparent
        Me.txtAttachFileName.ForeColor = System.Drawing.Color.Black
        Me.txtAttachFileName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAttachFileName.Location = New System.Drawing.Point(120, 104)
        Me.txtAttachFileName.Name = "txtAttachFileName"
        Me.txtAttachFileName.Size = New System.Drawing.Size(416, 24)
        Me.txtAttachFileName.TabIndex = 56
        Me.txtAttachFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "첨부 파일"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReadDate
        '
        Me.txtReadDate.BackColor = System.Drawing.Color.Transparent
        Me.txtReadDate.ForeColor = System.Drawing.Color.Black
        Me.txtReadDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReadDate.Location = New System.Drawing.Point(120, 480)
        Me.txtReadDate.Name = "txtReadDate"
        Me.txtReadDate.Size = New System.Drawing.Size(416, 24)
        Me.txtReadDate.TabIndex = 58
        Me.txtReadDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 480)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "수신 확인"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmEmailDetail
        '
        Me.ClientSize = New System.Drawing.Size(560, 568)
        Me.Name = "frmEmailDetail"
        Me.Text = "이메일 전송 내역"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RiverPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtSendDate As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtResult As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txtEmailContents As RiverControl.RiverTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtEmailTitle As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtEmail As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents pnlTemplatePreview As Panel
    Friend WithEvents txtAttachFileName As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtReadDate As Label
    Friend WithEvents Label9 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmStaffAttendAddSelf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaffAttendAddSelf))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAttendTypeText = New System.Windows.Forms.Label()
        Me.lblMobile1 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtAttendDate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBodyTemp = New RiverControl.RiverTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtProdctTypeDesc = New System.Windows.Forms.Label()
        Me.chkAsk1Yes = New RiverControl.rcCheckBox()
        Me.chkAsk1No = New RiverControl.rcCheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkAsk2Yes = New RiverControl.rcCheckBox()
        Me.chkAsk2No = New RiverControl.rcCheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkAsk3Yes = New RiverControl.rcCheckBox()
        Me.chkAsk3No = New RiverControl.rcCheckBox()
        Me.pnlCovid19 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkCovid19CheckTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCovid19.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(464, 240)
        Me.btnCancel.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(352, 240)
        Me.btnOk.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.chkCovid19CheckTF)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.pnlCovid19)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtBodyTemp)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtAttendDate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label72)
        Me.pnlMain.Controls.Add(Me.txtAttendTypeText)
        Me.pnlMain.Controls.Add(Me.lblMobile1)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(560, 224)
        Me.pnlMain.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(544, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "근태 등록"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttendTypeText
        '
        Me.txtAttendTypeText.BackColor = System.Drawing.Color.Transparent
        Me.txtAttendTypeText.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendTypeText.ForeColor = System.Drawing.Color.Black
        Me.txtAttendTypeText.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAttendTypeText.Location = New System.Drawing.Point(120, 104)
        Me.txtAttendTypeText.Name = "txtAttendTypeText"
        Me.txtAttendTypeText.Size = New System.Drawing.Size(280, 32)
        Me.txtAttendTypeText.TabIndex = 5
        Me.txtAttendTypeText.Text = "출근"
        Me.txtAttendTypeText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMobile1
        '
        Me.lblMobile1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMobile1.ForeColor = System.Drawing.Color.DimGray
        Me.lblMobile1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile1.Location = New System.Drawing.Point(8, 104)
        Me.lblMobile1.Name = "lblMobile1"
        Me.lblMobile1.Size = New System.Drawing.Size(104, 32)
        Me.lblMobile1.TabIndex = 4
        Me.lblMobile1.Text = "등록 구분"
        Me.lblMobile1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DimGray
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Location = New System.Drawing.Point(8, 32)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(544, 23)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "지금 근태 정보를 등록하시겠습니까?"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAttendDate
        '
        Me.txtAttendDate.BackColor = System.Drawing.Color.Transparent
        Me.txtAttendDate.Font = New System.Drawing.Font("맑은 고딕", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAttendDate.ForeColor = System.Drawing.Color.Black
        Me.txtAttendDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAttendDate.Location = New System.Drawing.Point(120, 64)
        Me.txtAttendDate.Name = "txtAttendDate"
        Me.txtAttendDate.Size = New System.Drawing.Size(280, 32)
        Me.txtAttendDate.TabIndex = 3
        Me.txtAttendDate.Text = "00:00"
        Me.txtAttendDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "현재 시간"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 144)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(544, 9)
        Me.RcDottedLine1.TabIndex = 6
        Me.RcDottedLine1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "체온"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBodyTemp
        '
        Me.txtBodyTemp.BackColor = System.Drawing.Color.White
        Me.txtBodyTemp.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBodyTemp.ForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBodyTemp.Location = New System.Drawing.Point(120, 160)
        Me.txtBodyTemp.MaxLength = 4
        Me.txtBodyTemp.Name = "txtBodyTemp"
        Me.txtBodyTemp.SetBackColor = System.Drawing.Color.White
        Me.txtBodyTemp.SetBackColorChange = True
        Me.txtBodyTemp.SetEnterToTabTF = False
        Me.txtBodyTemp.SetForeColor = System.Drawing.Color.Black
        Me.txtBodyTemp.SetInputAutoComma = False
        Me.txtBodyTemp.SetInputDecimalPoint = True
        Me.txtBodyTemp.SetInputMinus = False
        Me.txtBodyTemp.SetInputNumber = True
        Me.txtBodyTemp.SetInputPlus = False
        Me.txtBodyTemp.Size = New System.Drawing.Size(72, 25)
        Me.txtBodyTemp.TabIndex = 8
        Me.txtBodyTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBodyTemp.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(200, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "℃"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProdctTypeDesc
        '
        Me.txtProdctTypeDesc.BackColor = System.Drawing.Color.Transparent
        Me.txtProdctTypeDesc.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.txtProdctTypeDesc.ForeColor = System.Drawing.Color.Gold
        Me.txtProdctTypeDesc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProdctTypeDesc.Location = New System.Drawing.Point(8, 8)
        Me.txtProdctTypeDesc.Name = "txtProdctTypeDesc"
        Me.txtProdctTypeDesc.Size = New System.Drawing.Size(408, 32)
        Me.txtProdctTypeDesc.TabIndex = 0
        Me.txtProdctTypeDesc.Text = "1) 확진환자와 접촉한 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.txtProdctTypeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAsk1Yes
        '
        Me.chkAsk1Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk1Yes.Checked = False
        Me.chkAsk1Yes.EventEnabled = True
        Me.chkAsk1Yes.fnGetText = "예"
        Me.chkAsk1Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk1Yes.Location = New System.Drawing.Point(272, 40)
        Me.chkAsk1Yes.Name = "chkAsk1Yes"
        Me.chkAsk1Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk1Yes.TabIndex = 1
        '
        'chkAsk1No
        '
        Me.chkAsk1No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk1No.Checked = False
        Me.chkAsk1No.EventEnabled = True
        Me.chkAsk1No.fnGetText = "아니오"
        Me.chkAsk1No.ForeColor = System.Drawing.Color.White
        Me.chkAsk1No.Location = New System.Drawing.Point(352, 40)
        Me.chkAsk1No.Name = "chkAsk1No"
        Me.chkAsk1No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk1No.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Gold
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(8, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(408, 32)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "2) 해외 방문력이 있으며 귀국 후 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAsk2Yes
        '
        Me.chkAsk2Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk2Yes.Checked = False
        Me.chkAsk2Yes.EventEnabled = True
        Me.chkAsk2Yes.fnGetText = "예"
        Me.chkAsk2Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk2Yes.Location = New System.Drawing.Point(272, 112)
        Me.chkAsk2Yes.Name = "chkAsk2Yes"
        Me.chkAsk2Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk2Yes.TabIndex = 4
        '
        'chkAsk2No
        '
        Me.chkAsk2No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk2No.Checked = False
        Me.chkAsk2No.EventEnabled = True
        Me.chkAsk2No.fnGetText = "아니오"
        Me.chkAsk2No.ForeColor = System.Drawing.Color.White
        Me.chkAsk2No.Location = New System.Drawing.Point(352, 112)
        Me.chkAsk2No.Name = "chkAsk2No"
        Me.chkAsk2No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk2No.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Gold
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(8, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(408, 32)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "3) 국내 집단발생과 연관성이 있으며 14일 이내에 발열 또는 호흡기 증상이 있나요?"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAsk3Yes
        '
        Me.chkAsk3Yes.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk3Yes.Checked = False
        Me.chkAsk3Yes.EventEnabled = True
        Me.chkAsk3Yes.fnGetText = "예"
        Me.chkAsk3Yes.ForeColor = System.Drawing.Color.White
        Me.chkAsk3Yes.Location = New System.Drawing.Point(272, 192)
        Me.chkAsk3Yes.Name = "chkAsk3Yes"
        Me.chkAsk3Yes.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk3Yes.TabIndex = 7
        '
        'chkAsk3No
        '
        Me.chkAsk3No.BackColor = System.Drawing.Color.Transparent
        Me.chkAsk3No.Checked = False
        Me.chkAsk3No.EventEnabled = True
        Me.chkAsk3No.fnGetText = "아니오"
        Me.chkAsk3No.ForeColor = System.Drawing.Color.White
        Me.chkAsk3No.Location = New System.Drawing.Point(352, 192)
        Me.chkAsk3No.Name = "chkAsk3No"
        Me.chkAsk3No.Size = New System.Drawing.Size(72, 23)
        Me.chkAsk3No.TabIndex = 8
        '
        'pnlCovid19
        '
        Me.pnlCovid19.BackColor = System.Drawing.Color.DimGray
        Me.pnlCovid19.Controls.Add(Me.chkAsk3No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk3Yes)
        Me.pnlCovid19.Controls.Add(Me.Label11)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk2Yes)
        Me.pnlCovid19.Controls.Add(Me.Label12)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1No)
        Me.pnlCovid19.Controls.Add(Me.chkAsk1Yes)
        Me.pnlCovid19.Controls.Add(Me.txtProdctTypeDesc)
        Me.pnlCovid19.Location = New System.Drawing.Point(120, 224)
        Me.pnlCovid19.Name = "pnlCovid19"
        Me.pnlCovid19.Size = New System.Drawing.Size(432, 224)
        Me.pnlCovid19.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "문진"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCovid19CheckTF
        '
        Me.chkCovid19CheckTF.BackColor = System.Drawing.Color.Transparent
        Me.chkCovid19CheckTF.Checked = False
        Me.chkCovid19CheckTF.EventEnabled = True
        Me.chkCovid19CheckTF.fnGetText = "코로나19 문진 작성"
        Me.chkCovid19CheckTF.Location = New System.Drawing.Point(120, 193)
        Me.chkCovid19CheckTF.Name = "chkCovid19CheckTF"
        Me.chkCovid19CheckTF.Size = New System.Drawing.Size(280, 23)
        Me.chkCovid19CheckTF.TabIndex = 11
        '
        'frmStaffAttendAddSelf
        '
        Me.ClientSize = New System.Drawing.Size(576, 280)
        Me.Name = "frmStaffAttendAddSelf"
        Me.Text = "근태 등록"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCovid19.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents txtAttendTypeText As Label
    Friend WithEvents lblMobile1 As Label
    Friend WithEvents txtAttendDate As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents chkCovid19CheckTF As RiverControl.rcCheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents pnlCovid19 As Panel
    Friend WithEvents chkAsk3No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk3Yes As RiverControl.rcCheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents chkAsk2No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk2Yes As RiverControl.rcCheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents chkAsk1No As RiverControl.rcCheckBox
    Friend WithEvents chkAsk1Yes As RiverControl.rcCheckBox
    Friend WithEvents txtProdctTypeDesc As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtBodyTemp As RiverControl.RiverTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
End Class

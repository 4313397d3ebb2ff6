<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayCashReceiptPublish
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.cboCashReceiptConsumer = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtKsNetPrice = New RiverControl.RiverTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtReceiptStatus = New System.Windows.Forms.Label()
        Me.txtReceiptStatusMessage = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProcessing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(312, 240)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(200, 240)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.chkPrintTF)
        Me.pnlMain.Controls.Add(Me.txtReceiptStatusMessage)
        Me.pnlMain.Controls.Add(Me.txtReceiptStatus)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtKsNetPrice)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboCashReceiptConsumer)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.lblFormTitle)
        Me.pnlMain.Size = New System.Drawing.Size(408, 224)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(384, 23)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "KSNET 단말기를 통하여 현금영수증을 발행합니다."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFormTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFormTitle.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(216, 23)
        Me.lblFormTitle.TabIndex = 4
        Me.lblFormTitle.Text = "현금영수증 발행"
        Me.lblFormTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCashReceiptConsumer
        '
        Me.cboCashReceiptConsumer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboCashReceiptConsumer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashReceiptConsumer.fnSetDefaultTextColor = False
        Me.cboCashReceiptConsumer.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboCashReceiptConsumer.ItemHeight = 19
        Me.cboCashReceiptConsumer.Location = New System.Drawing.Point(104, 160)
        Me.cboCashReceiptConsumer.Name = "cboCashReceiptConsumer"
        Me.cboCashReceiptConsumer.Size = New System.Drawing.Size(136, 25)
        Me.cboCashReceiptConsumer.TabIndex = 62
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "발행 구분"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKsNetPrice
        '
        Me.txtKsNetPrice.BackColor = System.Drawing.Color.White
        Me.txtKsNetPrice.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtKsNetPrice.ForeColor = System.Drawing.Color.Black
        Me.txtKsNetPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKsNetPrice.Location = New System.Drawing.Point(104, 128)
        Me.txtKsNetPrice.MaxLength = 10
        Me.txtKsNetPrice.Name = "txtKsNetPrice"
        Me.txtKsNetPrice.ReadOnly = True
        Me.txtKsNetPrice.SetBackColor = System.Drawing.Color.White
        Me.txtKsNetPrice.SetBackColorChange = True
        Me.txtKsNetPrice.SetEnterToTabTF = False
        Me.txtKsNetPrice.SetForeColor = System.Drawing.Color.Black
        Me.txtKsNetPrice.SetInputAutoComma = True
        Me.txtKsNetPrice.SetInputDecimalPoint = False
        Me.txtKsNetPrice.SetInputMinus = False
        Me.txtKsNetPrice.SetInputNumber = True
        Me.txtKsNetPrice.SetInputPlus = False
        Me.txtKsNetPrice.Size = New System.Drawing.Size(136, 25)
        Me.txtKsNetPrice.TabIndex = 64
        Me.txtKsNetPrice.TabStop = False
        Me.txtKsNetPrice.Text = "0"
        Me.txtKsNetPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKsNetPrice.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "발행 금액"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "상태"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReceiptStatus
        '
        Me.txtReceiptStatus.BackColor = System.Drawing.Color.Transparent
        Me.txtReceiptStatus.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtReceiptStatus.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtReceiptStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReceiptStatus.Location = New System.Drawing.Point(104, 64)
        Me.txtReceiptStatus.Name = "txtReceiptStatus"
        Me.txtReceiptStatus.Size = New System.Drawing.Size(296, 24)
        Me.txtReceiptStatus.TabIndex = 66
        Me.txtReceiptStatus.Text = "[상태]"
        Me.txtReceiptStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReceiptStatusMessage
        '
        Me.txtReceiptStatusMessage.BackColor = System.Drawing.Color.Transparent
        Me.txtReceiptStatusMessage.ForeColor = System.Drawing.Color.DimGray
        Me.txtReceiptStatusMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtReceiptStatusMessage.Location = New System.Drawing.Point(104, 96)
        Me.txtReceiptStatusMessage.Name = "txtReceiptStatusMessage"
        Me.txtReceiptStatusMessage.Size = New System.Drawing.Size(296, 24)
        Me.txtReceiptStatusMessage.TabIndex = 68
        Me.txtReceiptStatusMessage.Text = "[설명]"
        Me.txtReceiptStatusMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "출력물"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = False
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(104, 192)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(120, 24)
        Me.chkPrintTF.TabIndex = 70
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label15)
        Me.pnlProcessing.Controls.Add(Me.Label11)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(8, 264)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(408, 272)
        Me.pnlProcessing.TabIndex = 12
        Me.pnlProcessing.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(32, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(344, 23)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(32, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(344, 72)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "결제중"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar.Location = New System.Drawing.Point(88, 180)
        Me.ProgressBar.MarqueeAnimationSpeed = 40
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar.TabIndex = 67
        Me.ProgressBar.Value = 30
        '
        'frmPayCashReceiptPublish
        '
        Me.ClientSize = New System.Drawing.Size(424, 280)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Name = "frmPayCashReceiptPublish"
        Me.Text = "현금영수증 발행"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProcessing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label8 As Label
    Friend WithEvents lblFormTitle As Label
    Friend WithEvents cboCashReceiptConsumer As RiverControl.RiverCombo
    Friend WithEvents Label3 As Label
    Friend WithEvents txtKsNetPrice As RiverControl.RiverTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtReceiptStatus As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtReceiptStatusMessage As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents pnlProcessing As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ProgressBar As ProgressBar
End Class

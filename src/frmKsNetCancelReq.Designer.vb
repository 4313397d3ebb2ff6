<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKsNetCancelReq
    Inherits frm00ShowDialog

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKsNetCancelReq))
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.Label()
        Me.lblPayPrice = New System.Windows.Forms.Label()
        Me.txtAuthDate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAuthNum = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RcDottedLine1 = New RiverControl.rcDottedLine()
        Me.chkPayRemoveTF = New RiverControl.rcCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboPaymentUserName = New RiverControl.RiverCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkPrintTF = New RiverControl.rcCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.chkPayRefundTF = New RiverControl.rcCheckBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProcessing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(272, 296)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(160, 296)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkPayRefundTF)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.chkPrintTF)
        Me.pnlMain.Controls.Add(Me.cboPaymentUserName)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.chkPayRemoveTF)
        Me.pnlMain.Controls.Add(Me.RcDottedLine1)
        Me.pnlMain.Controls.Add(Me.txtAuthNum)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAuthDate)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.lblPayPrice)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(368, 280)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(352, 23)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "단말기 거래취소"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.LavenderBlush
        Me.txtAmount.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAmount.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtAmount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAmount.Location = New System.Drawing.Point(128, 104)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(120, 24)
        Me.txtAmount.TabIndex = 6
        Me.txtAmount.Text = "0"
        Me.txtAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayPrice
        '
        Me.lblPayPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPayPrice.ForeColor = System.Drawing.Color.DimGray
        Me.lblPayPrice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayPrice.Location = New System.Drawing.Point(8, 104)
        Me.lblPayPrice.Name = "lblPayPrice"
        Me.lblPayPrice.Size = New System.Drawing.Size(112, 24)
        Me.lblPayPrice.TabIndex = 5
        Me.lblPayPrice.Text = "원결제 금액"
        Me.lblPayPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAuthDate
        '
        Me.txtAuthDate.BackColor = System.Drawing.Color.Transparent
        Me.txtAuthDate.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAuthDate.ForeColor = System.Drawing.Color.Black
        Me.txtAuthDate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAuthDate.Location = New System.Drawing.Point(128, 40)
        Me.txtAuthDate.Name = "txtAuthDate"
        Me.txtAuthDate.Size = New System.Drawing.Size(120, 24)
        Me.txtAuthDate.TabIndex = 2
        Me.txtAuthDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "결제일자"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAuthNum
        '
        Me.txtAuthNum.BackColor = System.Drawing.Color.Transparent
        Me.txtAuthNum.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAuthNum.ForeColor = System.Drawing.Color.Black
        Me.txtAuthNum.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAuthNum.Location = New System.Drawing.Point(128, 72)
        Me.txtAuthNum.Name = "txtAuthNum"
        Me.txtAuthNum.Size = New System.Drawing.Size(120, 24)
        Me.txtAuthNum.TabIndex = 4
        Me.txtAuthNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "승인번호"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcDottedLine1
        '
        Me.RcDottedLine1.BackColor = System.Drawing.Color.Transparent
        Me.RcDottedLine1.BackgroundImage = CType(resources.GetObject("RcDottedLine1.BackgroundImage"), System.Drawing.Image)
        Me.RcDottedLine1.Location = New System.Drawing.Point(8, 136)
        Me.RcDottedLine1.Name = "RcDottedLine1"
        Me.RcDottedLine1.Size = New System.Drawing.Size(352, 9)
        Me.RcDottedLine1.TabIndex = 7
        Me.RcDottedLine1.TabStop = False
        '
        'chkPayRemoveTF
        '
        Me.chkPayRemoveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayRemoveTF.Checked = False
        Me.chkPayRemoveTF.EventEnabled = True
        Me.chkPayRemoveTF.fnGetText = "판매 내역 삭제"
        Me.chkPayRemoveTF.Location = New System.Drawing.Point(128, 248)
        Me.chkPayRemoveTF.Name = "chkPayRemoveTF"
        Me.chkPayRemoveTF.Size = New System.Drawing.Size(176, 24)
        Me.chkPayRemoveTF.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "취소자"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPaymentUserName
        '
        Me.cboPaymentUserName.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboPaymentUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentUserName.fnSetDefaultTextColor = True
        Me.cboPaymentUserName.Font = New System.Drawing.Font("맑은 고딕", 9.75!)
        Me.cboPaymentUserName.ItemHeight = 19
        Me.cboPaymentUserName.Location = New System.Drawing.Point(128, 152)
        Me.cboPaymentUserName.Name = "cboPaymentUserName"
        Me.cboPaymentUserName.Size = New System.Drawing.Size(120, 25)
        Me.cboPaymentUserName.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "출력물"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPrintTF
        '
        Me.chkPrintTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPrintTF.Checked = True
        Me.chkPrintTF.EventEnabled = True
        Me.chkPrintTF.fnGetText = "영수증"
        Me.chkPrintTF.Location = New System.Drawing.Point(128, 184)
        Me.chkPrintTF.Name = "chkPrintTF"
        Me.chkPrintTF.Size = New System.Drawing.Size(176, 24)
        Me.chkPrintTF.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(8, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "원거래 처리"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.Label15)
        Me.pnlProcessing.Controls.Add(Me.Label9)
        Me.pnlProcessing.Controls.Add(Me.ProgressBar)
        Me.pnlProcessing.Location = New System.Drawing.Point(-232, 288)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(360, 272)
        Me.pnlProcessing.TabIndex = 13
        Me.pnlProcessing.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(8, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(344, 23)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "카드 단말기에서 결제를 진행해 주세요."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(8, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(344, 72)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "결제중"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressBar.Location = New System.Drawing.Point(64, 164)
        Me.ProgressBar.MarqueeAnimationSpeed = 40
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(232, 4)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar.TabIndex = 67
        Me.ProgressBar.Value = 30
        '
        'chkPayRefundTF
        '
        Me.chkPayRefundTF.BackColor = System.Drawing.Color.Transparent
        Me.chkPayRefundTF.Checked = True
        Me.chkPayRefundTF.EventEnabled = True
        Me.chkPayRefundTF.fnGetText = "환불 처리"
        Me.chkPayRefundTF.Location = New System.Drawing.Point(128, 216)
        Me.chkPayRefundTF.Name = "chkPayRefundTF"
        Me.chkPayRefundTF.Size = New System.Drawing.Size(176, 24)
        Me.chkPayRefundTF.TabIndex = 14
        '
        'frmKsNetCancelReq
        '
        Me.ClientSize = New System.Drawing.Size(384, 336)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Name = "frmKsNetCancelReq"
        Me.Text = "단말기 거래취소"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.pnlProcessing, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProcessing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.Label
    Friend WithEvents lblPayPrice As System.Windows.Forms.Label
    Friend WithEvents chkPayRemoveTF As RiverControl.rcCheckBox
    Friend WithEvents RcDottedLine1 As RiverControl.rcDottedLine
    Friend WithEvents txtAuthNum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAuthDate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentUserName As RiverControl.RiverCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkPrintTF As RiverControl.rcCheckBox
    Friend WithEvents pnlProcessing As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents chkPayRefundTF As RiverControl.rcCheckBox
End Class

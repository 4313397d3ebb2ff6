<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frnAccountBalanceModify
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
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBalancePrice = New RiverControl.RiverTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblBirth = New System.Windows.Forms.Label()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.dtpBalanceDate = New System.Windows.Forms.DateTimePicker()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(376, 208)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 208)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.dtpBalanceDate)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.lblBirth)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtBalancePrice)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label79)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(472, 192)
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
        Me.Label14.Text = "누적 잔액"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Location = New System.Drawing.Point(8, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(456, 23)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "누적 잔액 계산을 위한 시작일 및 시작 금액을 설정합니다."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(248, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "원"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBalancePrice
        '
        Me.txtBalancePrice.BackColor = System.Drawing.Color.White
        Me.txtBalancePrice.ForeColor = System.Drawing.Color.Black
        Me.txtBalancePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBalancePrice.Location = New System.Drawing.Point(120, 96)
        Me.txtBalancePrice.MaxLength = 10
        Me.txtBalancePrice.Name = "txtBalancePrice"
        Me.txtBalancePrice.SetBackColor = System.Drawing.Color.White
        Me.txtBalancePrice.SetBackColorChange = True
        Me.txtBalancePrice.SetEnterToTabTF = False
        Me.txtBalancePrice.SetForeColor = System.Drawing.Color.Black
        Me.txtBalancePrice.SetInputAutoComma = True
        Me.txtBalancePrice.SetInputDecimalPoint = True
        Me.txtBalancePrice.SetInputMinus = False
        Me.txtBalancePrice.SetInputNumber = True
        Me.txtBalancePrice.SetInputPlus = False
        Me.txtBalancePrice.Size = New System.Drawing.Size(128, 25)
        Me.txtBalancePrice.TabIndex = 5
        Me.txtBalancePrice.Text = "0"
        Me.txtBalancePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBalancePrice.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "시작금액"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBirth
        '
        Me.lblBirth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBirth.ForeColor = System.Drawing.Color.DimGray
        Me.lblBirth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBirth.Location = New System.Drawing.Point(8, 64)
        Me.lblBirth.Name = "lblBirth"
        Me.lblBirth.Size = New System.Drawing.Size(104, 24)
        Me.lblBirth.TabIndex = 2
        Me.lblBirth.Text = "시작일"
        Me.lblBirth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "설정된 시작일 이전 조회시 최초 입력 데이터부터 계산합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(8, 128)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(456, 24)
        Me.RcCommentLabel1.TabIndex = 7
        '
        'dtpBalanceDate
        '
        Me.dtpBalanceDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpBalanceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBalanceDate.Location = New System.Drawing.Point(120, 64)
        Me.dtpBalanceDate.Name = "dtpBalanceDate"
        Me.dtpBalanceDate.Size = New System.Drawing.Size(128, 25)
        Me.dtpBalanceDate.TabIndex = 3
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "회계 조회 기간 중간에 포함된 경우 무시됩니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(8, 160)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(456, 24)
        Me.RcCommentLabel3.TabIndex = 9
        '
        'frnAccountBalanceModify
        '
        Me.ClientSize = New System.Drawing.Size(488, 248)
        Me.Name = "frnAccountBalanceModify"
        Me.Text = "누적 잔액"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txtBalancePrice As RiverControl.RiverTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
    Friend WithEvents lblBirth As Label
    Friend WithEvents dtpBalanceDate As DateTimePicker
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorlaLioInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorlaLioInfo))
        Me.lblBanner = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPlayStore = New RiverControl.RiverButton()
        Me.btnAppStore = New RiverControl.RiverButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(536, 432)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(384, 432)
        Me.btnOk.Size = New System.Drawing.Size(144, 32)
        Me.btnOk.Text = "지금 확인해 보기"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.btnAppStore)
        Me.pnlMain.Controls.Add(Me.btnPlayStore)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Location = New System.Drawing.Point(8, 264)
        Me.pnlMain.Size = New System.Drawing.Size(632, 160)
        '
        'lblBanner
        '
        Me.lblBanner.Image = CType(resources.GetObject("lblBanner.Image"), System.Drawing.Image)
        Me.lblBanner.Location = New System.Drawing.Point(0, 0)
        Me.lblBanner.Name = "lblBanner"
        Me.lblBanner.Size = New System.Drawing.Size(648, 255)
        Me.lblBanner.TabIndex = 10
        Me.lblBanner.Text = " "
        Me.lblBanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(256, 24)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "비타라이프란?"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(8, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(616, 48)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "비타민CRM에 등록된 회원정보를 인증하여 본인이 직접 회원등록정보를 확인할 수 있는 회원용 앱서비스입니다."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(616, 48)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "지금 비타라이프를 설치하여서 앱을 미리 확인해 볼 수 있습니다. 비타라이프 서비스는 개별 매장별로 앱이 제작되는 서비스가 아니며" &
    ", 범용으로 사용하는 통합 회원앱입니다."
        '
        'btnPlayStore
        '
        Me.btnPlayStore.BackColor = System.Drawing.Color.White
        Me.btnPlayStore.ForeColor = System.Drawing.Color.Black
        Me.btnPlayStore.Location = New System.Drawing.Point(8, 128)
        Me.btnPlayStore.Name = "btnPlayStore"
        Me.btnPlayStore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Printing
        Me.btnPlayStore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPlayStore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPlayStore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPlayStore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPlayStore.SetImageXGap = 0
        Me.btnPlayStore.SetImageYGap = 0
        Me.btnPlayStore.SetLeftRounding = True
        Me.btnPlayStore.SetOnOff = True
        Me.btnPlayStore.SetRightRounding = True
        Me.btnPlayStore.SetSubTextMode = False
        Me.btnPlayStore.SetXGap = 0
        Me.btnPlayStore.SetYGap = 0
        Me.btnPlayStore.Size = New System.Drawing.Size(104, 24)
        Me.btnPlayStore.TabIndex = 16
        Me.btnPlayStore.Text = "안드로이드"
        Me.btnPlayStore.UseVisualStyleBackColor = False
        '
        'btnAppStore
        '
        Me.btnAppStore.BackColor = System.Drawing.Color.White
        Me.btnAppStore.ForeColor = System.Drawing.Color.Black
        Me.btnAppStore.Location = New System.Drawing.Point(120, 128)
        Me.btnAppStore.Name = "btnAppStore"
        Me.btnAppStore.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Printing
        Me.btnAppStore.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnAppStore.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnAppStore.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnAppStore.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAppStore.SetImageXGap = 0
        Me.btnAppStore.SetImageYGap = 0
        Me.btnAppStore.SetLeftRounding = True
        Me.btnAppStore.SetOnOff = True
        Me.btnAppStore.SetRightRounding = True
        Me.btnAppStore.SetSubTextMode = False
        Me.btnAppStore.SetXGap = 0
        Me.btnAppStore.SetYGap = 0
        Me.btnAppStore.Size = New System.Drawing.Size(104, 24)
        Me.btnAppStore.TabIndex = 17
        Me.btnAppStore.Text = "iOS"
        Me.btnAppStore.UseVisualStyleBackColor = False
        '
        'frmNorlaLioInfo
        '
        Me.ClientSize = New System.Drawing.Size(648, 472)
        Me.Controls.Add(Me.lblBanner)
        Me.Name = "frmNorlaLioInfo"
        Me.Text = "비타라이프 회원연동앱"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblBanner, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblBanner As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnPlayStore As RiverControl.RiverButton
    Friend WithEvents btnAppStore As RiverControl.RiverButton
End Class

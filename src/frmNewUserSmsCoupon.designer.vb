<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewUserSmsCoupon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewUserSmsCoupon))
        Me.lblBanner = New System.Windows.Forms.Label()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(536, 392)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(400, 392)
        Me.btnOk.Size = New System.Drawing.Size(128, 32)
        Me.btnOk.Text = "쿠폰 다운로드"
        '
        'pnlMain
        '
        Me.pnlMain.Location = New System.Drawing.Point(8, 416)
        Me.pnlMain.Size = New System.Drawing.Size(208, 16)
        Me.pnlMain.Visible = False
        '
        'lblBanner
        '
        Me.lblBanner.Image = CType(resources.GetObject("lblBanner.Image"), System.Drawing.Image)
        Me.lblBanner.Location = New System.Drawing.Point(0, 0)
        Me.lblBanner.Name = "lblBanner"
        Me.lblBanner.Size = New System.Drawing.Size(648, 384)
        Me.lblBanner.TabIndex = 9
        Me.lblBanner.Text = " "
        Me.lblBanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmNewUserSmsCoupon
        '
        Me.ClientSize = New System.Drawing.Size(648, 432)
        Me.Controls.Add(Me.lblBanner)
        Me.Name = "frmNewUserSmsCoupon"
        Me.Text = "무료 쿠폰 도착"
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblBanner, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBanner As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTimeTableStart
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkTimeCrossFadeTF = New RiverControl.rcCheckBox()
        Me.chkTimeFixedPlayTF = New RiverControl.rcCheckBox()
        Me.chkTimeAutoStartTF = New RiverControl.rcCheckBox()
        Me.chkTimePopupAhead = New RiverControl.rcCheckBox()
        Me.RcCommentLabel1 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel2 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel3 = New RiverControl.rcCommentLabel()
        Me.RcCommentLabel4 = New RiverControl.rcCommentLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(480, 360)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(368, 360)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.RcCommentLabel4)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel3)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel2)
        Me.pnlMain.Controls.Add(Me.RcCommentLabel1)
        Me.pnlMain.Controls.Add(Me.chkTimePopupAhead)
        Me.pnlMain.Controls.Add(Me.chkTimeAutoStartTF)
        Me.pnlMain.Controls.Add(Me.chkTimeFixedPlayTF)
        Me.pnlMain.Controls.Add(Me.chkTimeCrossFadeTF)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(576, 344)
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
        Me.Label14.Text = "차임벨 알림 시작"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Text = "알림 옵션"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTimeCrossFadeTF
        '
        Me.chkTimeCrossFadeTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTimeCrossFadeTF.Checked = True
        Me.chkTimeCrossFadeTF.EventEnabled = True
        Me.chkTimeCrossFadeTF.fnGetText = "크로스페이드"
        Me.chkTimeCrossFadeTF.Location = New System.Drawing.Point(120, 200)
        Me.chkTimeCrossFadeTF.Name = "chkTimeCrossFadeTF"
        Me.chkTimeCrossFadeTF.Size = New System.Drawing.Size(160, 24)
        Me.chkTimeCrossFadeTF.TabIndex = 6
        '
        'chkTimeFixedPlayTF
        '
        Me.chkTimeFixedPlayTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTimeFixedPlayTF.Checked = True
        Me.chkTimeFixedPlayTF.EventEnabled = True
        Me.chkTimeFixedPlayTF.fnGetText = "알림 시간 고정"
        Me.chkTimeFixedPlayTF.Location = New System.Drawing.Point(120, 120)
        Me.chkTimeFixedPlayTF.Name = "chkTimeFixedPlayTF"
        Me.chkTimeFixedPlayTF.Size = New System.Drawing.Size(160, 24)
        Me.chkTimeFixedPlayTF.TabIndex = 4
        '
        'chkTimeAutoStartTF
        '
        Me.chkTimeAutoStartTF.BackColor = System.Drawing.Color.Transparent
        Me.chkTimeAutoStartTF.Checked = True
        Me.chkTimeAutoStartTF.EventEnabled = True
        Me.chkTimeAutoStartTF.fnGetText = "자동 알림 시작"
        Me.chkTimeAutoStartTF.Location = New System.Drawing.Point(120, 40)
        Me.chkTimeAutoStartTF.Name = "chkTimeAutoStartTF"
        Me.chkTimeAutoStartTF.Size = New System.Drawing.Size(160, 24)
        Me.chkTimeAutoStartTF.TabIndex = 2
        '
        'chkTimePopupAhead
        '
        Me.chkTimePopupAhead.BackColor = System.Drawing.Color.Transparent
        Me.chkTimePopupAhead.Checked = True
        Me.chkTimePopupAhead.EventEnabled = True
        Me.chkTimePopupAhead.fnGetText = "5분전 팝업 알림"
        Me.chkTimePopupAhead.Location = New System.Drawing.Point(120, 280)
        Me.chkTimePopupAhead.Name = "chkTimePopupAhead"
        Me.chkTimePopupAhead.Size = New System.Drawing.Size(160, 24)
        Me.chkTimePopupAhead.TabIndex = 8
        '
        'RcCommentLabel1
        '
        Me.RcCommentLabel1.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel1.fnSetText = "비타민CRM 시작시 자동으로 알림을 시작합니다."
        Me.RcCommentLabel1.Location = New System.Drawing.Point(120, 72)
        Me.RcCommentLabel1.Name = "RcCommentLabel1"
        Me.RcCommentLabel1.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel1.TabIndex = 10
        '
        'RcCommentLabel2
        '
        Me.RcCommentLabel2.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel2.fnSetText = "재생 시간이 긴 음원을 지정하여도 30초만 알림이 울립니다."
        Me.RcCommentLabel2.Location = New System.Drawing.Point(120, 152)
        Me.RcCommentLabel2.Name = "RcCommentLabel2"
        Me.RcCommentLabel2.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel2.TabIndex = 11
        '
        'RcCommentLabel3
        '
        Me.RcCommentLabel3.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel3.fnSetText = "소리가 점점 작아지며 알림이 끝납니다."
        Me.RcCommentLabel3.Location = New System.Drawing.Point(120, 232)
        Me.RcCommentLabel3.Name = "RcCommentLabel3"
        Me.RcCommentLabel3.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel3.TabIndex = 12
        '
        'RcCommentLabel4
        '
        Me.RcCommentLabel4.BackColor = System.Drawing.Color.Transparent
        Me.RcCommentLabel4.fnSetText = "알림 5분전 팝업으로 미리 알려줍니다."
        Me.RcCommentLabel4.Location = New System.Drawing.Point(120, 312)
        Me.RcCommentLabel4.Name = "RcCommentLabel4"
        Me.RcCommentLabel4.Size = New System.Drawing.Size(448, 24)
        Me.RcCommentLabel4.TabIndex = 13
        '
        'frmTimeTableStart
        '
        Me.ClientSize = New System.Drawing.Size(592, 400)
        Me.Name = "frmTimeTableStart"
        Me.Text = "차임벨 알림 시작"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label14 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkTimeCrossFadeTF As RiverControl.rcCheckBox
    Friend WithEvents chkTimeAutoStartTF As RiverControl.rcCheckBox
    Friend WithEvents chkTimeFixedPlayTF As RiverControl.rcCheckBox
    Friend WithEvents chkTimePopupAhead As RiverControl.rcCheckBox
    Friend WithEvents RcCommentLabel4 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel3 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel2 As RiverControl.rcCommentLabel
    Friend WithEvents RcCommentLabel1 As RiverControl.rcCommentLabel
End Class

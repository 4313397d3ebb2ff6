<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserDivSelect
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
        Me.txtMsgEvent = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboUserDiv = New RiverControl.RiverCombo()
        Me.pnlMain.SuspendLayout()
        CType(Me.dt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(368, 208)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(256, 208)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboUserDiv)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtMsgEvent)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Size = New System.Drawing.Size(464, 192)
        '
        'txtMsgEvent
        '
        Me.txtMsgEvent.BackColor = System.Drawing.Color.Transparent
        Me.txtMsgEvent.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtMsgEvent.ForeColor = System.Drawing.Color.Black
        Me.txtMsgEvent.Location = New System.Drawing.Point(8, 40)
        Me.txtMsgEvent.Name = "txtMsgEvent"
        Me.txtMsgEvent.Size = New System.Drawing.Size(448, 63)
        Me.txtMsgEvent.TabIndex = 16
        Me.txtMsgEvent.Text = "업종별 특화 서비스 제공을 위하여 업종을 선택하여 주세요. "
        Me.txtMsgEvent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(416, 23)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "업종 선택"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(448, 32)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "많은 사용자가 확보된 업종 특화 기능 개발을 위하여 활용됩니다."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboUserDiv
        '
        Me.cboUserDiv.BackColor = System.Drawing.SystemColors.Window
        Me.cboUserDiv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cboUserDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserDiv.fnSetDefaultTextColor = True
        Me.cboUserDiv.Font = New System.Drawing.Font("맑은 고딕", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cboUserDiv.ItemHeight = 19
        Me.cboUserDiv.Location = New System.Drawing.Point(130, 120)
        Me.cboUserDiv.Name = "cboUserDiv"
        Me.cboUserDiv.Size = New System.Drawing.Size(204, 25)
        Me.cboUserDiv.TabIndex = 19
        '
        'frmUserDivSelect
        '
        Me.ClientSize = New System.Drawing.Size(480, 248)
        Me.Name = "frmUserDivSelect"
        Me.Text = "업종 선택"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtMsgEvent As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents cboUserDiv As RiverControl.RiverCombo
    Friend WithEvents Label2 As Label
End Class

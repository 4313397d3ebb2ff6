Partial Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents sslProgramVersion As ToolStripStatusLabel
    Friend WithEvents sslUserName As ToolStripStatusLabel
    Friend WithEvents sslRemaindSms As ToolStripStatusLabel
    Friend WithEvents sslCidStatus As ToolStripStatusLabel
    Friend WithEvents sslEtcMemo As ToolStripStatusLabel
    Friend WithEvents TimerSmsCheck As Timer
    Friend WithEvents pnlMainContainer As Panel
    Friend WithEvents imgCid As ImageList
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblCompanyZalsanix As ToolStripStatusLabel
    Friend WithEvents txtLog As TextBox
    Friend WithEvents sslLimitDate As ToolStripStatusLabel
    Friend WithEvents sslChime As ToolStripStatusLabel
    Friend WithEvents UcAttendMember1 As ucAttendMember
    Friend WithEvents splMemberAttend As Splitter
    Friend WithEvents UcMainTopNew1 As ucMainTopNew
    Friend WithEvents pnlMainMenu As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents btnHome As ucMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents btnStatus As ucMenuItem
    Friend WithEvents btnPayment As ucMenuItem
    Friend WithEvents btnAttend As ucMenuItem
    Friend WithEvents btnCounsel As ucMenuItem
    Friend WithEvents btnReserve As ucMenuItem
    Friend WithEvents btnMessage As ucMenuItem
    Friend WithEvents btnMemberList As ucMenuItem
    Friend WithEvents btnMemberInfo As ucMenuItem
    Friend WithEvents btnNonMember As ucMenuItem
    Friend WithEvents btnCommunity As ucMenuItem
    Friend WithEvents btnTool As ucMenuItem
    Friend WithEvents cmsTool As ContextMenuStrip
    Friend WithEvents mnuCardAttend As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents mnuKioskAttend As ToolStripMenuItem
    Friend WithEvents mnuKioskReserve As ToolStripMenuItem
    Friend WithEvents mnuMemberExcelAdd As ToolStripMenuItem
    Friend WithEvents mnuProductExcelAdd As ToolStripMenuItem
    Friend WithEvents btnProduct As ucMenuItem
    Friend WithEvents cmsNonMember As ContextMenuStrip
    Friend WithEvents mnuNonPaymentAdd As ToolStripMenuItem
    Friend WithEvents mnuNonReserveAdd As ToolStripMenuItem
    Friend WithEvents mnuNonCounselAdd As ToolStripMenuItem
End Class

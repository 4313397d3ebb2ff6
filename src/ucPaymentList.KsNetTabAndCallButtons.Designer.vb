Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    Public WithEvents btneReceiptPublish As RiverControl.RiverButtonTop

    Public WithEvents btnLogisSearch As RiverControl.RiverButtonTop
    Public WithEvents Label21 As System.Windows.Forms.Label

    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader42 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabKsNet As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel3 As RiverControl.RiverPanel
    Friend WithEvents lvKsCat As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader32 As ColumnHeader
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader35 As ColumnHeader
    Friend WithEvents ColumnHeader36 As ColumnHeader
    Friend WithEvents ColumnHeader37 As ColumnHeader
    Friend WithEvents ColumnHeader65 As ColumnHeader
    Friend WithEvents ColumnHeader66 As ColumnHeader
    Friend WithEvents ColumnHeader76 As ColumnHeader
    Friend WithEvents ColumnHeader138 As ColumnHeader
    Public WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents dtpKsCatDate As RiverControl.rcDateTermSearch
    Friend WithEvents btnKsCatKeyword As RiverControl.RiverButton
    Friend WithEvents txtKsCatKeyword As RiverControl.RiverTextBox
    Friend WithEvents cboResultDiv As RiverControl.RiverCombo
    Friend WithEvents cboMemberGroupKsCat As RiverControl.RiverCombo
    Friend WithEvents cboKsCodeDiv As RiverControl.RiverCombo
    Public WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents btnKsCatCancel As RiverControl.RiverButtonTop
    Public WithEvents btnKsCatPrint As RiverControl.RiverButtonTop
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents btnKsCatMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnKsCatSms As RiverControl.RiverButtonTop
    Public WithEvents btnKsCatExcel As RiverControl.RiverButtonTop
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents btnKsCatRefresh As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Public WithEvents btnPrintPaymentReceipt As RiverControl.RiverButtonTop
    Public WithEvents btnKsCatPrintReceipt As RiverControl.RiverButtonTop
    Friend WithEvents lvBuyList As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader64 As ColumnHeader
    Public WithEvents btnPaymentCall As RiverControl.RiverButtonTop
    Public WithEvents btnKsCatCall As RiverControl.RiverButtonTop
    Public WithEvents btnTotalCall As RiverControl.RiverButtonTop
    Public WithEvents btnUnPayCall As RiverControl.RiverButtonTop
    Public WithEvents btnCashCreditCall As RiverControl.RiverButtonTop
    Public WithEvents btnLogisCall As RiverControl.RiverButtonTop
    Public WithEvents btnPointCall As RiverControl.RiverButtonTop
    Friend WithEvents tabLogisExcel As TabPage
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents lvLogisExcel As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader147 As ColumnHeader
End Class

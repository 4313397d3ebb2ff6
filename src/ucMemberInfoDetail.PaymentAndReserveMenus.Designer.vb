Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ColumnHeader124 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserNamePayNew As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader130 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader131 As System.Windows.Forms.ColumnHeader
    Friend WithEvents stPayNew As RiverControl.rcStatusLabel
    Public WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents chkPayNewTF As RiverControl.rcCheckBox
    Friend WithEvents btnPayNewPrint As RiverControl.RiverButton
    Friend WithEvents btnPayNewExcel As RiverControl.RiverButton
    Friend WithEvents dtpPayNew As RiverControl.rcDateTermSearch
    Friend WithEvents cmsPayment As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuDelayAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaymentReturn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLogisAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFormPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPaymentModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaymentRefund As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaymentRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPaymentMore As RiverControl.RiverButton
    Friend WithEvents txtMsgRcvInfo As RiverControl.RiverTextBox
    Friend WithEvents btnMsgRcvInfoModify As RiverControl.RiverButton
    Friend WithEvents btnReserveMore As RiverControl.RiverButton
    Friend WithEvents cmsReserve As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuMemberReservePayAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMemberReserveFix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMemberReserveCancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMemberReserveNoShow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuMemberReserveModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMemberReserveDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader94 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader102 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader103 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader111 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader113 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UcMemberPhoto1 As ucMemberPhoto
    Friend WithEvents mnuTranPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtCompanyOwner As RiverControl.RiverTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyNum As RiverControl.RiverTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mnuPayLine As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReceiptPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPayNewServiceMore As RiverControl.RiverButton
    Friend WithEvents ColumnHeader121 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader122 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader89 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader90 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader91 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chLogisPayNew As System.Windows.Forms.ColumnHeader

End Class

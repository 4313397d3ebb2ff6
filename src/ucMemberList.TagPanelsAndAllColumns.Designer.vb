Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel32 As System.Windows.Forms.Panel
    Public WithEvents Panel33 As System.Windows.Forms.Panel
    Public WithEvents btnPrintTag As RiverControl.RiverButtonTop
    Public WithEvents btnExcelTag As RiverControl.RiverButtonTop
    Public WithEvents btnSmsTag As RiverControl.RiverButtonTop
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents btnTagSetTeg As RiverControl.RiverButtonTop
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents btnMemberRemoveTag As RiverControl.RiverButtonTop
    Public WithEvents btnMemberModifyTag As RiverControl.RiverButtonTop
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents btnMemberInfoPopupTag As RiverControl.RiverButtonTop
    Public WithEvents btnRefreshTag As RiverControl.RiverButtonTop
    Friend WithEvents chAttendToday As System.Windows.Forms.ColumnHeader
    Friend WithEvents chAttendLast As System.Windows.Forms.ColumnHeader
    Friend WithEvents chCallNameAll As System.Windows.Forms.ColumnHeader
    Public WithEvents btnMemberPointInit As RiverControl.RiverButtonTop
    Friend WithEvents chEmailAll As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberAddrAll As System.Windows.Forms.ColumnHeader
    Public WithEvents btnAllFormPrint As RiverControl.RiverButtonTop
    Public WithEvents btnTermsDelayAdd As RiverControl.RiverButtonTop
    Public WithEvents btnDelayAddAll As RiverControl.RiverButtonTop
End Class

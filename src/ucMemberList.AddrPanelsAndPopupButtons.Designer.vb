Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel14 As System.Windows.Forms.Panel
    Public WithEvents Panel15 As System.Windows.Forms.Panel
    Public WithEvents btnAddrLabelPrint As RiverControl.RiverButtonTop
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents btnAddrLabelList As RiverControl.RiverButtonTop
    Public WithEvents btnAddrExcel As RiverControl.RiverButtonTop
    Public WithEvents btnAddrSms As RiverControl.RiverButtonTop
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents btnAddrMemberRemove As RiverControl.RiverButtonTop
    Public WithEvents btnAddrMemberModify As RiverControl.RiverButtonTop
    Public WithEvents btnAddrRefresh As RiverControl.RiverButtonTop
    Friend WithEvents chMemberMemoAll As System.Windows.Forms.ColumnHeader
    Public WithEvents Panel18 As System.Windows.Forms.Panel
    Public WithEvents btnAllMemberInfoPopup As RiverControl.RiverButtonTop
    Public WithEvents btnMemberInfoPopupTerm As RiverControl.RiverButtonTop
    Public WithEvents btnModifyMemberInfoPopup As RiverControl.RiverButtonTop
    Public WithEvents btnAddrMemberInfoPopup As RiverControl.RiverButtonTop
    Public WithEvents btnCompanyMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnBankMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnLockerMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents btnLockerMemberModify As RiverControl.RiverButtonTop
    Public WithEvents btnEventMemberModify As RiverControl.RiverButtonTop
    Public WithEvents btnEventMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents lblLine1 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
End Class

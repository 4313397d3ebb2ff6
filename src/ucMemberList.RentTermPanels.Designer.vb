Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel28 As Panel
    Public WithEvents Panel29 As Panel
    Public WithEvents btnRentPrint As RiverControl.RiverButtonTop
    Public WithEvents btnRentExcel As RiverControl.RiverButtonTop
    Public WithEvents btnRentSms As RiverControl.RiverButtonTop
    Public WithEvents Label27 As Label
    Public WithEvents btnPayReturn As RiverControl.RiverButtonTop
    Public WithEvents Label28 As Label
    Public WithEvents btnPaymentRemoveRent As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentModifyRent As RiverControl.RiverButtonTop
    Public WithEvents Label29 As Label
    Public WithEvents btnMemberInfoPopupRent As RiverControl.RiverButtonTop
    Public WithEvents btnRefreshRent As RiverControl.RiverButtonTop
    Public WithEvents Panel27 As Panel
    Public WithEvents btnPaymentRemoveTerm As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentModifyTerm As RiverControl.RiverButtonTop
    Friend WithEvents chLastPayRemain As ColumnHeader
    Public WithEvents Panel30 As Panel
    Public WithEvents Panel31 As Panel
End Class

Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel12 As Windows.Forms.Panel
    Public WithEvents Panel13 As Windows.Forms.Panel
    Public WithEvents btnTermExcel As Global.RiverControl.RiverButtonTop
    Public WithEvents btnTermSms As Global.RiverControl.RiverButtonTop
    Public WithEvents Label7 As Windows.Forms.Label
    Public WithEvents btnPaymentAddTerm As Global.RiverControl.RiverButtonTop
    Public WithEvents Label8 As Windows.Forms.Label
    Public WithEvents btnRefreshTerm As Global.RiverControl.RiverButtonTop
    Public WithEvents btnAllPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnTermPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnModifyPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnCompanyPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnBankPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnLockerPrint As Global.RiverControl.RiverButtonTop
    Public WithEvents btnEventPrint As Global.RiverControl.RiverButtonTop
End Class

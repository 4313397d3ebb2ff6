Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel6 As Panel
    Public WithEvents Panel7 As Panel
    Public WithEvents btnLockerRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label4 As Label
    Public WithEvents btnLockerModify As RiverControl.RiverButtonTop
    Public WithEvents btnLockerExcel As RiverControl.RiverButtonTop
    Public WithEvents Panel10 As Panel
    Public WithEvents Panel11 As Panel
    Public WithEvents btnBankRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnBankMemberModify As RiverControl.RiverButtonTop
    Public WithEvents Label6 As Label
    Public WithEvents btnBankExcel As RiverControl.RiverButtonTop
    Public WithEvents btnAllSms As RiverControl.RiverButtonTop
    Public WithEvents btnCompanySms As RiverControl.RiverButtonTop
    Public WithEvents btnBankSms As RiverControl.RiverButtonTop
    Public WithEvents btnLockerSms As RiverControl.RiverButtonTop
    Friend WithEvents chRegReasonAll As ColumnHeader
    Friend WithEvents chAdverChannelAll As ColumnHeader
    Public WithEvents btnCounselAdd As RiverControl.RiverButtonTop
    Public WithEvents btnReserveAdd As RiverControl.RiverButtonTop
End Class

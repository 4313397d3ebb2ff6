Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel34 As Panel
    Public WithEvents Panel35 As Panel
    Public WithEvents btnDelayRemove As RiverControl.RiverButtonTop
    Public WithEvents Label33 As Label
    Public WithEvents btnDelayMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents btnDelayPrint As RiverControl.RiverButtonTop
    Public WithEvents btnDelaySms As RiverControl.RiverButtonTop
    Public WithEvents btnDelayRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnDelayModify As RiverControl.RiverButtonTop
    Public WithEvents Label34 As Label
    Public WithEvents btnDelayExcel As RiverControl.RiverButtonTop
    Public WithEvents Label35 As Label
    Public WithEvents btnEmailSend As RiverControl.RiverButtonTop
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Public WithEvents btnCouponSmsSend As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentAddService As RiverControl.RiverButtonTop
    Public WithEvents btnAllCall As RiverControl.RiverButtonTop
    Public WithEvents Label12 As Label
    Public WithEvents btnPaymentAddAll As RiverControl.RiverButtonTop
    Public WithEvents Label3 As Label
    Friend WithEvents chCarNumberAll As ColumnHeader
End Class

Partial Class ucMemberList
    Inherits RenriLia.uc00UserControl

    Friend WithEvents lvMemberListAll As RiverControl.RiverLsitView
    Friend WithEvents chMemberNameAll As ColumnHeader
    Friend WithEvents chNickNameAll As ColumnHeader
    Friend WithEvents chMemberNoAll As ColumnHeader
    Friend WithEvents chMemberGroupAll As ColumnHeader
    Friend WithEvents chGenderAll As ColumnHeader
    Friend WithEvents chAgeRangeAll As ColumnHeader
    Friend WithEvents chUserNameAll As ColumnHeader
    Friend WithEvents chMobile1All As ColumnHeader
    Friend WithEvents chMemberPointAll As ColumnHeader
    Friend WithEvents chLastPayment As ColumnHeader
    Public WithEvents Panel2 As Windows.Forms.Panel
    Public WithEvents Panel3 As Windows.Forms.Panel
    Public WithEvents btnAllRefresh As RiverControl.RiverButtonTop
    Public WithEvents Label1 As Windows.Forms.Label
    Public WithEvents btnMemberRemoveAll As RiverControl.RiverButtonTop
    Public WithEvents btnMemberModifyAll As RiverControl.RiverButtonTop
    Public WithEvents btnMemberAddAll As RiverControl.RiverButtonTop
    Public WithEvents lblLine2 As Windows.Forms.Label
    Public WithEvents btnAllExcel As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentAdd As RiverControl.RiverButtonTop
    Public WithEvents btnMemberAttend As RiverControl.RiverButtonTop
    Public WithEvents btnMemberPoint As RiverControl.RiverButtonTop
    Friend WithEvents chLastPayDate As ColumnHeader
    Friend WithEvents chLastPayType As ColumnHeader
    Friend WithEvents chLastPayPrice As ColumnHeader
End Class

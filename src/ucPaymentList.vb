Imports RiverControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader3 As ColumnHeader

    '' personal global

    '' personal Event
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

End Class

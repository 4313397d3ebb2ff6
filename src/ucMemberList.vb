' Designer-generated declarations for a member-list user control: its column header fields and a
' phone-call event that other code can subscribe to.
Imports RiverControl
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

    '필수 디자이너 변수입니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these headers.
    ''' </summary>
    Friend WithEvents chAgeAll As ColumnHeader
    Friend WithEvents chRegDateAll As ColumnHeader
    Friend WithEvents chEndDateAll As ColumnHeader

    ''' <summary>
    ''' Handlers must match the MemberPhoneCallEventHandler delegate signature.
    ''' </summary>
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

End Class

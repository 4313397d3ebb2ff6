' Designer partial of a user control derived from uc00UserControl, holding its component container
' and exposing a MemberPhoneCall event.
Imports RiverControl
Imports System.Data.OleDb
Imports RiverSchedule
Imports System.Windows

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucReserveList
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Listeners subscribe through AddHandler or Handles and receive the arguments that
    ''' MemberPhoneCallEventHandler defines.
    ''' </summary>
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

End Class

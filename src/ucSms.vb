' Declares the controls of a designer-built user control, a Windows Media Player object and the
' MemberPhoneCall event, which the DefaultEvent attribute makes the designer's default event.
Imports RiverControl

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
<System.ComponentModel.DefaultEvent("MemberPhoneCall")>
Partial Public Class ucSms
    Inherits uc00UserControl

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents chkSendingViewTF As rcCheckBox
    Friend WithEvents cboSendSender As RiverCombo
    Friend WithEvents tabGiftList As TabPage
    Friend WithEvents UcGiftCouponList1 As ucGiftCouponList
    Friend WithEvents ColumnHeader76 As ColumnHeader
    Friend WithEvents cboMsgStatusSender As RiverCombo
    Friend WithEvents btnMemberSearchDetailAll As RiverButton

    ''' <summary>
    ''' Without WithEvents, this player's events need AddHandler to be handled.
    ''' </summary>
    Private player As WMPLib.WindowsMediaPlayer

    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

End Class

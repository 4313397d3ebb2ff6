' Declares the designer-managed fields of a Windows Forms user control: a plan list view with its
' column headers, a status label, a date-range filter, and add, modify, remove, print and Excel
' buttons. It also declares photo panels, name and status labels, a sales switch and a rental date
' filter. Every control field is declared WithEvents, so handlers elsewhere in the partial class
' can attach with Handles clauses. The DefaultEvent attribute makes MemberPhoneCall the event the
' designer wires when the control is double-clicked.
Imports System.Web
Imports RiverControl
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.DefaultEvent("MemberPhoneCall")> _
Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    'btnMemberPhotoRemove
    'btnMemberPhotoModify
    'txtUserName
    'txtMemberMemo
    'btnMemberGroupModify
    Friend WithEvents RiverPanel6 As RiverControl.RiverPanel
    Friend WithEvents lvMemberInfoPlan As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents stMemberInfoPlan As RiverControl.rcStatusLabel
    Friend WithEvents chkMemberPlanDate As RiverControl.rcCheckBox
    Friend WithEvents btnMemberPlanAdd As RiverControl.RiverButton
    Friend WithEvents btnMemberPlanPrint As RiverControl.RiverButton
    Friend WithEvents btnMemberPlanExcel As RiverControl.RiverButton
    Friend WithEvents dtpMemberPlanDate As RiverControl.rcDateTermSearch
    Friend WithEvents btnMemberPlanModify As RiverControl.RiverButton
    Friend WithEvents btnMemberPlanRemove As RiverControl.RiverButton
    Friend WithEvents ColumnHeader144 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader145 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader146 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader147 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chShopNamePay As System.Windows.Forms.ColumnHeader
    Friend WithEvents chShopNameReserve As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader148 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader149 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader150 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader151 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel14 As Panel
    Friend WithEvents pnlNoPhoto As Panel
    Friend WithEvents txtCallName As RiverControl.RiverTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' Despite its txt prefix this is a Label, so it only displays text and cannot be edited.
    ''' </summary>
    Friend WithEvents txtMemberStatus2 As Label
    Friend WithEvents pnlPhoto As Panel
    Friend WithEvents ColumnHeader152 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader153 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader154 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSummaryLoad As RiverControl.RiverButton
    Friend WithEvents chUserNameMemo As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents chkSaleContainTF As rcSwitch
    Friend WithEvents ColumnHeader125 As ColumnHeader
    ''' <summary>
    ''' This checkbox and date-term pair uses the same control types as the plan date filter above.
    ''' </summary>
    Friend WithEvents chkMemberInfoRent As rcCheckBox
    Friend WithEvents dtpMemberInfoRent As rcDateTermSearch

    ''' <summary>
    ''' Private and not WithEvents, so its events cannot be bound by Handles, and it stays Nothing
    ''' until assigned.
    ''' </summary>
    Private ksnet As KsNetPrint

    ''' <summary>
    ''' Handler signatures are fixed by these delegate types, and RaiseEvent with no subscribers
    ''' does nothing.
    ''' </summary>
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler
    Public Event MemberLoadComplete As MemberLoadCompleteEventHandler

End Class

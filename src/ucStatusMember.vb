' Declares the controls of a designer-built partial class for a user control derived from
' RenriLia.uc00UserControl, along with four private state fields. The controls are grouped into
' tab pages. Most tabs pair a RiverPanel with a RiverLsitView and its column headers, plus an
' rcDateTermSearch control for choosing a date range. Some tabs also hold a chart or an
' rcStatusLabel. Because each control field is declared WithEvents, any Handles clause written
' against it stays attached when the designer assigns the control, so event code elsewhere in the
' class can rely on these names. No code here reads or writes the four trailing fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucStatusMember
    Inherits RenriLia.uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This tab holds the only chart and list-view pair whose list view has six headers declared
    ''' right after it, together with its own date-range control.
    ''' </summary>
    Friend WithEvents tabMonthMember As TabPage
    Friend WithEvents RiverPanel7 As RiverControl.RiverPanel
    Friend WithEvents chartMemberMonthly As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label7 As Label
    Friend WithEvents lvStatusMemberMonthly As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader37 As ColumnHeader
    Friend WithEvents ColumnHeader40 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader45 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents ColumnHeader49 As ColumnHeader
    Friend WithEvents dtpMonthlyDate As RiverControl.rcDateTermSearch
    ''' <summary>
    ''' This tab and the next one follow the same layout: a panel, a chart, a label, a list view
    ''' with a single declared header, and a date-range control.
    ''' </summary>
    Friend WithEvents tabRegReason As TabPage
    Friend WithEvents RiverPanel10 As RiverControl.RiverPanel
    Friend WithEvents chartRegReason As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label8 As Label
    Friend WithEvents lvStatusRegReason As RiverControl.RiverLsitView
    Friend WithEvents chRegReason As ColumnHeader
    Friend WithEvents dtpRegReason As RiverControl.rcDateTermSearch
    Friend WithEvents tabAdverChannel As TabPage
    Friend WithEvents RiverPanel9 As RiverControl.RiverPanel
    Friend WithEvents chartAdverChannel As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label9 As Label
    Friend WithEvents lvStatusAdverChannel As RiverControl.RiverLsitView
    Friend WithEvents chAdverChannel As ColumnHeader
    Friend WithEvents dtpAdverChannel As RiverControl.rcDateTermSearch
    ''' <summary>
    ''' Unlike the other tabs, this one holds a TableLayoutPanel with two charts instead of a list
    ''' view, and it has no date-range control of its own.
    ''' </summary>
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents RiverPanel4 As RiverControl.RiverPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' This tab pairs a list view with an rcStatusLabel and a date-range control. It declares no
    ''' chart.
    ''' </summary>
    Friend WithEvents tabPaymentRe As TabPage
    Friend WithEvents RiverPanel1 As RiverControl.RiverPanel
    Friend WithEvents lvStatusPaymentRe As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoPaymentRe As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNamePaymentRe As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickNamePaymentRe As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupPaymentRe As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents chAgeRangePaymentRe As ColumnHeader
    Friend WithEvents chMobile1PaymentRe As ColumnHeader
    Friend WithEvents stStatusPaymentRe As RiverControl.rcStatusLabel
    Friend WithEvents dtpPaymentReDate As RiverControl.rcDateTermSearch
    ''' <summary>
    ''' This tab has the same shape as the previous one but declares many more column headers.
    ''' </summary>
    Friend WithEvents tabPaymentSecede As TabPage
    Friend WithEvents RiverPanel2 As RiverControl.RiverPanel
    Friend WithEvents lvStatusPaymentSecede As RiverControl.RiverLsitView
    Friend WithEvents chMemberNoPayment As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberNamePayment As System.Windows.Forms.ColumnHeader
    Friend WithEvents chNickNamePayment As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMemberGroupPayment As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As ColumnHeader
    Friend WithEvents chAgeRangePayment As ColumnHeader
    Friend WithEvents chMobile1Payment As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents stStatusPaymentSecede As RiverControl.rcStatusLabel
    Friend WithEvents dtpPaymentSecedeDate As RiverControl.rcDateTermSearch
    ''' <summary>
    ''' The column headers below are declared apart from their list views. Declaration order has no
    ''' effect on which list view a header belongs to or where it appears. Both are decided by the
    ''' order in which headers are added to each list view's Columns collection.
    ''' </summary>
    Friend WithEvents chUserNamePayment As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader21 As ColumnHeader
    Friend WithEvents chUserNamePaymentRe As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents chCallNameNew As ColumnHeader
    Friend WithEvents chCallNameSecede As ColumnHeader
    Friend WithEvents chCallNamePayment As ColumnHeader
    Friend WithEvents chCallNamePaymentRe As ColumnHeader

    ''' <summary>
    ''' A Dim at class level is Private. These two integers start at 0 until something assigns them.
    ''' </summary>
    Dim intMemberKey As Integer
    Dim intMemberDataKey As Integer
    ''' <summary>
    ''' Both flags start as False. They belong to each instance, so separate copies of the control
    ''' never share them.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean
    Dim blnReloadPending As Boolean
End Class

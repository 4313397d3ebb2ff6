Imports RiverControl
Imports RenriLia.modEnums
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCommunityList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' This holds non-control components that are created with it, such as the image lists. It
    ''' stays Nothing until it is assigned, so disposal has to check for Nothing before calling
    ''' Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UcCalendar1 As ucCalendar
    Friend WithEvents calStaffAttend As ucCalendar
    Friend WithEvents ColumnHeader58 As ColumnHeader
    Friend WithEvents ColumnHeader59 As ColumnHeader
    Friend WithEvents chkMemberTF As RiverControl.rcCheckBox
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents cboPlanCalendarCount As RiverControl.RiverCombo
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents btnBizTemplate As RiverControl.RiverButtonTop

    ''' <summary>
    ''' This starts as Nothing, not as an empty string. In VB, comparing it with "" using = counts
    ''' as equal, but calling a String member on it throws NullReferenceException.
    ''' </summary>
    Private strStartTab As String
    ''' <summary>
    ''' Integer fields start at 0 until assigned, so a key that was never set looks the same as one
    ''' that was set to 0. Code that checks these keys cannot tell the two apart.
    ''' </summary>
    Private intPlanKey As Integer
    Private intPlanGroupKey As Integer
    Private intBizLogKey As Integer
    Private intHolidayKey As Integer
    Private intCategoryKey As Integer
    Private intBoardArticleKey As Integer
    Private intMemoKey As Integer
    Private intTraceKey As Integer

    ''' <summary>
    ''' These start at 0 for every new instance, just like the keys above.
    ''' </summary>
    Private intTimeDivKey As Integer
    Private intTimeTableKey As Integer
    ''' <summary>
    ''' This starts False for every new instance of the control.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean
    ''' <summary>
    ''' Date is a value type, so this starts at Date.MinValue rather than Nothing. Any comparison
    ''' against a real timestamp finds it earlier until it is assigned, and assigning Nothing sets
    ''' it back to Date.MinValue.
    ''' </summary>
    Private dtpLastCheckNewData As Date
End Class

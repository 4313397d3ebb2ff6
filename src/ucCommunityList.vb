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
    Private blnReloadPending As Boolean
    ''' <summary>
    ''' Date is a value type, so this starts at Date.MinValue rather than Nothing. Any comparison
    ''' against a real timestamp finds it earlier until it is assigned, and assigning Nothing sets
    ''' it back to Date.MinValue.
    ''' </summary>
    Private dtpLastCheckNewData As Date

    ''' <summary>
    ''' The message shown when a procedure answers -1, the same text the other screens show.
    ''' </summary>
    Private Const MSG_ProcessError As String = "프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다."

    ''' <summary>
    ''' StartTab picks the tab shown first: "BELL" (the word the main window uses) or a tab's name.
    ''' An empty string keeps the designer's first tab.
    ''' </summary>
    Public Sub New(ByVal StartTab As String)
        InitializeComponent()
        strStartTab = StartTab
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The flag is set only after the starting tab and the combos are in place, so the tab change
    ''' made here loads nothing and the selected tab loads once, below.
    ''' </summary>
    Private Sub ucCommunityList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If strStartTab = "BELL" Then
                TabControl1.SelectedTab = tabBell
            ElseIf Not String.IsNullOrEmpty(strStartTab) AndAlso TabControl1.TabPages.ContainsKey(strStartTab) Then
                TabControl1.SelectTab(strStartTab)
            End If

            fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", True)
            fnSetAutoComboMemoGroup(cboMemoGroup, "메모 분류")

            rsPlanViewDiv_CheckedChanged()
            sbTimeTableStartStop()
            update_notice()

            FORM_LOAD_COMPLETE_TF = True
            update_list()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The main window calls this when the screen is shown again; it reloads the selected tab.
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub
End Class

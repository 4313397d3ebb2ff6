' Designer-side part of a user control: it declares the child controls and a background worker,
' holds default calendar-display flags and list day ranges, builds the layout in the constructor,
' and releases the designer's component container on dispose.
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports RiverControl.IRC_Common
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucHome
    Inherits RenriLia.uc00UserControl

    'UserControl은 구성 요소 목록을 지우는 데 사용되는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base control still disposes even if releasing the container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class's other parts bind to these controls.
    ''' </summary>
    Friend WithEvents btnPrevMonth As RiverControl.RiverButton
    Friend WithEvents txtCalendarStatus As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents UcCalendar1 As ucCalendar
    Friend WithEvents btnAttend As Label
    Friend WithEvents pnlUsePlan As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents txtLimitDate As Label
    Friend WithEvents btnUsePlanPay As RiverControl.RiverButton
    Friend WithEvents btnMember As Label
    Friend WithEvents btnHomeConfig As RiverControl.RiverButton

    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Field initializers capture Now once, when the instance is constructed.
    ''' </summary>
    Private dtpCalendar As Date = Now

    Private dtpYes As Date = Now

    ''' <summary>
    ''' All five calendar flags start True.
    ''' </summary>
    Private blnCalWeatherTF As Boolean = True '날씨 Index
    Private blnCalEndMemberTF As Boolean = True '종료회원
    Private blnCalBirthMemberTF As Boolean = True '생일회원
    Private blnCalCancelReserveTF As Boolean = True '미출석
    Private blnCalMemberPlanTF As Boolean = True '만기회원

    ''' <summary>
    ''' Defaults are 5, 3 and 3 days.
    ''' </summary>
    Private intListCounselDay As Integer = 5    '상담
    Private intListReserveDay As Integer = 3    '예약
    Private intListNewMemberDay As Integer = 3  '신규회원

    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Private blnReloadPending As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates the WithEvents controls, so they stay Nothing before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

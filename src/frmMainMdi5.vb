' Declares the state for the main MDI window: its designer-created controls, one field for each
' screen user control, and two telephony ActiveX controls. It also holds chime playback state,
' alert and notification flags, and two parallel TCP listener sets. The constructor builds the
' designer controls, and Dispose releases them before the base form tears down.
Imports System.Threading
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's Dispose run even if releasing the designer components
        ' throws.
        Try
            ' When disposing is False, as on a finalizer call, the managed components are left
            ' alone; the container is also Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnFastAdd As System.Windows.Forms.Label
    Friend WithEvents sslShopKey As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents mnuKioskPayment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuStatusPaymentForShop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUseMemberLimit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDummyMobileEnabled As RiverControl.RiverButton
    Friend WithEvents mnuNonFaxSend As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Typed as Object so it can hold any screen, and starts as Nothing.
    ''' </summary>
    Private CurrentForm As Object = Nothing
    Private intPreLoading As Int32 = 0

    ''' <summary>
    ''' None of these screen fields is assigned here, so each stays Nothing until code elsewhere in
    ''' the class sets it.
    ''' </summary>
    Private home As ucHome
    Private community As ucCommunityList
    Private memberInfo As ucMemberInfo
    Private memberList As ucMemberList
    Private online As ucOnlineList
    Private sms As ucSms
    Private reserve As ucReserveList
    Private counsel As ucCounselList
    Private attend As ucAttendList
    Private payment As ucPaymentList
    Private statusMember As ucStatusMember
    Private statusPayment As ucStatusPayment
    Private statusReserve As ucStatusReserve
    Private statusCounsel As ucStatusCounsel
    Private statusPaymentShop As ucStatusPaymentForShop
    Private product As ucProductList
    Private staff As ucStaffList
    Private installSale As ucInstallSalePay
    Private customerCenter As ucCustomerCenter

    Private blnSocketRunTF As Boolean = False
    Private blnAppSocketRunTF As Boolean = False
    Private blnMdiFormActiveTF As Boolean = False

    Private axKt As AxKTPCBizLib.AxKTPCBizX
    Private axLG As AxLGUBASEOPENAPILib.AxLGUBaseOpenApi

    Private strLGCallerNumber As String = ""
    ''' <summary>
    ''' Both chime times start at -1 rather than 0.
    ''' </summary>
    Private intChimeTime As Integer = -1
    Private intChimeTimeAhead As Integer = -1

    Private player As WMPLib.WindowsMediaPlayer
    Private intChimePlaySecond As Integer = 0

    Private blnNewLoadTF As Boolean = False
    Private blnNewAlarmTF As Boolean = False
    Private blnNewDataCheckTF As Boolean = True

    Private blnNewBirthTF As Boolean = False
    Private blnNewEndTF As Boolean = False

    Private blnAltTF As Boolean = False

    Private intAdminCall As Integer = 0

    Private intDateKey As Integer = 0
    Private intNotifyKey As Integer = 0
    Private blnNewNotifyTF As Boolean = False

    ''' <summary>
    ''' The client table exists from construction, while the listener and its thread stay Nothing
    ''' until assigned; the App trio below mirrors this arrangement.
    ''' </summary>
    Private clients As New Hashtable
    Private listener As TcpListener
    Private listenerThread As Thread

    Private clientsApp As New Hashtable
    Private listenerApp As TcpListener
    Private listenerThreadApp As Thread

    ''' <summary>
    ''' Builds the designer-created controls when the form is constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

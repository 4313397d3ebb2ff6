' Declares the control's per-instance state, all starting at zero, empty or False, builds the
' designer components in the constructor, and releases them when the control is disposed.
#Region "IMPORT"
Imports System.Threading.Thread
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports FluentFTP
#End Region

Partial Public Class ucSms
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.

    Dim intMemberKey As Integer = 0
    Dim strMsgType As String = ""
    Dim intMessageKey As Integer = 0
    Dim intSmsMoney As Integer = 0
    Dim intPriceTalk As Integer = 0
    Dim intPriceTalkF As Integer = 0
    Dim intPriceTalkImg As Integer = 0
    Dim intPriceSms As Integer = 0
    Dim intPriceLms As Integer = 0
    Dim intPriceMms As Integer = 0
    Dim intDelayCount As Integer = 0
    Dim intDelayMinute As Integer = 0
    Dim blnFishingTF As Boolean = False
    Dim blnSpamDelayTF As Boolean = False
    Dim intCouponKey As Integer = 0
    ''' <summary>
    ''' This field initializer runs before the constructor body calls InitializeComponent, so each
    ''' control instance gets its own options form from the start.
    ''' </summary>
    Dim frmSearchDetail As frmMemberSearchOptions = New frmMemberSearchOptions()

    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    Dim blnReloadPending As Boolean = False
    Dim dtMember As DataTable = New DataTable()

    Dim strTargetFileNameStart As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only when disposing is True, meaning explicit disposal
            ' rather than finalization, and only if they exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base class cleanup still runs if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

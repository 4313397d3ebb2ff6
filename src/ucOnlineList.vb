' Declares the controls and state of a user control built on uc00UserControl: a photo panel and a
' push-list tab with a list view, date-range and keyword search, and a member search button. The
' constructor builds the controls through InitializeComponent, and Dispose releases the components
' container before calling the base class.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports RiverControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucOnlineList
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel8 As Panel
    Friend WithEvents pnlPhotoList As FlowLayoutPanel
    Friend WithEvents Label10 As Label
    Friend WithEvents tabPushList As TabPage
    Friend WithEvents RiverPanel6 As RiverControl.RiverPanel
    Friend WithEvents lvOnlinePushList As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents ColumnHeader32 As ColumnHeader
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader35 As ColumnHeader
    Friend WithEvents statusSms As RiverControl.rcStatusLabel
    Friend WithEvents dtpSendDate As RiverControl.rcDateTermSearch
    Friend WithEvents btnPushSearchKeyword As RiverControl.RiverButton
    Friend WithEvents txtPushSearchKeyword As RiverControl.RiverTextBox
    Friend WithEvents ColumnHeader36 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As ColumnHeader
    Friend WithEvents btnPushSearchMember As RiverControl.RiverButton
    Friend WithEvents ColumnHeader38 As ColumnHeader

    Dim strMemPopName As String = ""
    Dim intAppMemberKey As Integer = 0
    Dim strAppMemberName As String = ""
    ''' <summary>
    ''' Each key field starts at 0 until code assigns it.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim strMemberName As String = ""
    Dim intDataKey As Integer = 0
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Set at construction to ten minutes earlier, so an instance created at 10:30 holds 10:20.
    ''' </summary>
    Dim dtpLastCheckNewData As DateTime = Now.AddMinutes(-10)

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only when disposing is true and the container
        ' exists; the base Dispose runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

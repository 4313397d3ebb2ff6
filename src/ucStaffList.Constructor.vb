' Holds the staff list control's shared state (a view, two tables, integer keys, sort strings and
' a load flag), builds its designer components on construction, and releases them on disposal.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class ucStaffList
    Inherits RenriLia.uc00UserControl

    'Required by the Windows Form Designer

    Private dv As DataView = New DataView
    Private dtStaff As DataTable = New DataTable
    Private dtData As DataTable = New DataTable

    Private intLoginKey As Integer = 0
    Private intMemberDataKey As Integer = 0
    Private intCurIndex As Integer = 0
    Private strSortText As String = ""
    Private strSort As String = ""
    Private strAscDsc As String = ""

    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit dispose, and only if any were
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base control always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class

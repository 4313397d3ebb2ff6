' Holds the per-instance state of the member detail control, which includes its integer keys, its
' DataTables and its flags, along with the constructor and the disposal of designer components.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'Windows Form 디자이너에 필요합니다.

    Private intMemberKey As Integer = 0
    Private intMemberDataKey As Integer = 0
    Private intMemberDataSubKey As Integer = 0     '2019.05.10
    Private intKsCatKey As Integer = 0
    Private intDisplayKey As Integer = 0      '2019-06-16
    Private intDisplayDataKey As Integer = 0       '2019-06-16

    Private intTableYear As Integer = 0
    ''' <summary>
    ''' Each DataTable is created along with the control, so it is never Nothing.
    ''' </summary>
    Private dt As New DataTable
    Private dtMember As New DataTable
    Private dtMemberSub As New DataTable    '2019.05.10
    Private dtMemberTag As New DataTable
    Private dtData As New DataTable

    Private dtAttend As New DataTable

    Private blnShopShowTF As Boolean = False     '2019-06-30

    Private FORM_LOAD_COMPLETE_TF As Boolean = False   '2019-08-06   폼로드에서 인증수단 반복조회 버그 해결(트랜젝션이 닫혀있을때 실행)
    Private blnMemberMemoModifyTF As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose (disposing True), not
            ' from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

' Keeps the reservation list control's shared state: member and reservation fields, a
' load-complete flag, and a timestamp set ten minutes before construction. The constructor builds
' the designer components, and Dispose frees them before the base class disposes itself.
Partial Public Class ucReserveList
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.

    Dim dtMember As New DataTable
    '<예약 회원 정보>
    Dim intMemberKey As Integer = 0
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    Dim strMemberFax As String = ""
    '<예약 정보>
    Dim intReserveKey As Integer = 0
    Dim intReserveGroupKey As Integer = 0
    Dim intReserveTime As Integer = -1
    Dim strReserveText As String = ""
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Dim dtpLastCheckNewData As Date = Now.AddMinutes(-10)

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call sits inside Finally, so the base disposal still runs if freeing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

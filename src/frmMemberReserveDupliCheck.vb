' Queries the bookings that clash with a proposed time range, room and staff name, and lists them
' once on load. All four values come from the constructor and are sent unchanged to
' CS_MEMBER_RESERVE_SELECT_DUPLICHECK. The list is filled once and is not refreshed.
Imports System.Data.SqlClient

''' <summary>
''' Shows the bookings that clash with the time, room and staff given by the reservation form.
''' </summary>
Public Class frmMemberReserveDupliCheck
    Private dtpReserveDate As Date
    Private dtpReserveEnd As Date
    Private intReserveRoomKey As Integer = 0
    Private strReserveUserName As String = ""

    Public Sub New(ReserveDate As Date, ReserveEnd As Date, ReserveRoomKey As Integer, ReserveUserName As String)
        InitializeComponent()
        dtpReserveDate = ReserveDate
        dtpReserveEnd = ReserveEnd
        intReserveRoomKey = ReserveRoomKey
        strReserveUserName = ReserveUserName
    End Sub

    Private Sub frmMemberReserveDupliCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The form does no time comparison of its own; it lists whatever rows the procedure
            ' returns for the full start and end date-time values.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_DUPLICHECK",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveDate", dtpReserveDate),
                                            New SqlParameter("@ReserveEnd", dtpReserveEnd),
                                            New SqlParameter("@ReserveRoomKey", intReserveRoomKey),
                                            New SqlParameter("@ReserveUserName", strReserveUserName))

            lvReserve.BeginUpdate()
            lvReserve.Items.Clear()
            For Each r As DataRow In dt.Rows
                ' The first column shows the start date and time; the next column shows only the
                ' end time.
                With lvReserve.Items.Add(CDate(r("ReserveDate")).ToString("yyyy-MM-dd HH:mm"))
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(CDate(r("ReserveEnd")).ToString("HH:mm"))
                    .SubItems.Add(FUNC_MEMBER.fnGetName(r("MemberKey"), r("MemberName").ToString))
                    .SubItems.Add(r("ReserveRoomName").ToString)
                    .SubItems.Add(r("ReserveUserName").ToString)
                    .SubItems.Add(r("ReserveProduct").ToString)
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Finally releases the list and restores the cursor even when the query throws.
            lvReserve.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

''' <summary>
''' Writes an audit-log row for the logged-in user through a stored procedure, tagged with a WORK_
''' kind code and optional related record keys.
''' </summary>
Module FUNC_WORKLOG
	''' <summary>
	''' These kind codes are passed as WorkDiv; they are public fields rather than constants, so
	''' other code can reassign them.
	''' </summary>
	Public WORK_RUN As Integer = 0
	Public WORK_INSERT As Integer = 1
	Public WORK_UPDATE As Integer = 2
	Public WORK_DELETE As Integer = 3
	Public WORK_WINDOW As Integer = 4

	Public Function fnAddWorking(WorkDiv As Integer, WorkLog As String, Optional MemberKey As Integer = 0,
								 Optional PaymentKey As Integer = 0,
								 Optional ReserveKey As Integer = 0,
								 Optional CounselKey As Integer = 0,
								 Optional blnAdminTF As Boolean = False) As Boolean
		Dim blnReturn As Boolean = False

		' When no user is logged in (key 0), nothing is logged.
		If VARS_LOGIN_USER_KEY = 0 Then
			Return False
		End If

		Try

			' The procedure's result is ignored, and @AdminTF is True when either blnAdminTF or
			' VARS_ADMIN_TF is True.
			fnGetExecProcScalar(SV_MAIN, "CS_USER_WORKLOG_INSERT",
										New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
										New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
										New SqlClient.SqlParameter("@WorkDiv", WorkDiv),
										New SqlClient.SqlParameter("@WorkLog", WorkLog),
										New SqlClient.SqlParameter("@MemberKey", MemberKey),
										New SqlClient.SqlParameter("@PaymentKey", PaymentKey),
										New SqlClient.SqlParameter("@ReserveKey", ReserveKey),
										New SqlClient.SqlParameter("@CounselKey", CounselKey),
										New SqlClient.SqlParameter("@AdminTF", blnAdminTF Or VARS_ADMIN_TF))
			blnReturn = True

		Catch ex As Exception
			fnErrorReport("FUNC_WORKLOG:fnAddWorking", ex)
		End Try

		Return blnReturn
	End Function
End Module

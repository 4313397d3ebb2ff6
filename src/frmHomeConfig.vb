' Edits the logged-in user's home screen settings: five calendar checkboxes and three day ranges
' for the counsel, reservation and new member lists. On load, each range combo is filled with
' RcCode label and day pairs and given a default. update_info then overwrites the defaults with
' the values stored for the user. OK writes every value back in one stored procedure call and
' closes the form only when that call reports success.
Imports RiverControl

Public Class frmHomeConfig

    Private Sub frmHomeConfig_Load(sender As Object, e As EventArgs) Handles Me.Load

        '상담 리스트 표시 시점
        cboListCounselDay.Items.Add(New RcCode("3일 전부터", 3))
        cboListCounselDay.Items.Add(New RcCode("5일 전부터", 5))
        cboListCounselDay.Items.Add(New RcCode("7일 전부터", 7))
        cboListCounselDay.Items.Add(New RcCode("15일 전부터", 15))
        cboListCounselDay.Items.Add(New RcCode("30일 전부터", 30))
        ' This default stays in effect when no saved row exists, because update_info sets keys
        ' only when rows come back.
        cboListCounselDay.fnSetKey("") = 5

        '예약 리스트 표시 시점
        cboListReserveDay.Items.Add(New RcCode("1일 후까지", 1))
        cboListReserveDay.Items.Add(New RcCode("2일 후까지", 2))
        cboListReserveDay.Items.Add(New RcCode("3일 후까지", 3))
        cboListReserveDay.Items.Add(New RcCode("5일 후까지", 5))
        cboListReserveDay.Items.Add(New RcCode("7일 후까지", 7))
        cboListReserveDay.fnSetKey("") = 3

        '신규 회원 리스트 표시 시점
        cboListNewMemberDay.Items.Add(New RcCode("1일 전부터", 1))
        cboListNewMemberDay.Items.Add(New RcCode("3일 전부터", 3))
        cboListNewMemberDay.Items.Add(New RcCode("5일 전부터", 5))
        cboListNewMemberDay.Items.Add(New RcCode("7일 전부터", 7))
        cboListNewMemberDay.Items.Add(New RcCode("15일 전부터", 15))
        cboListNewMemberDay.fnSetKey("") = 3


        ' Runs after all combos are filled and defaulted, so stored values replace the defaults
        ' rather than being replaced by them.
        update_info()

    End Sub

    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_HOMECONFIG_SELECT",
                {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})

            If dt.Rows.Count > 0 Then

                ' If more than one row is returned, each pass overwrites the same controls, so the
                ' last row's values are the ones shown.
                For Each dr As DataRow In dt.Rows

                    chkCalWeatherTF.Checked = dr("CalWeatherTF")        '날씨 정보
                    chkCalEndMemberTF.Checked = dr("CalEndMemberTF")    '만기 회원 일정
                    chkCalBirthMemberTF.Checked = dr("CalBirthMemberTF")    '생일 회원 일정
                    chkCalCancelReserveTF.Checked = dr("CalCancelReserveTF")    '취소 예약 표시
                    chkCalMemberPlanTF.Checked = dr("CalMemberPlanTF")  '회원 일정 표시
                    ' A DBNull column would throw on conversion; the handler below reports it and
                    ' the remaining controls keep their earlier values.
                    cboListCounselDay.fnSetKey("") = CInt(dr("ListCounselDay"))        '목록에 표시되는 상담일
                    cboListReserveDay.fnSetKey("") = CInt(dr("ListReserveDay"))        '목록에 표시되는 예약일
                    cboListNewMemberDay.fnSetKey("") = CInt(dr("ListNewMemberDay"))    '목록에 표시되는 신규 회원 등록


                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Restores the cursor whether the read succeeded or failed.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Answering No returns before anything is written, and the form stays open.
        If FUNC_MSGBOX.ShowMsg("홈 화면 설정을 변경하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return


        Try
            Me.Cursor = Cursors.WaitCursor

            ' Sends all nine values together, with the combos' selected day keys, and takes the
            ' procedure's scalar result as the outcome.
            Dim rv As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOMECONFIG_INSERT",
                {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                 New SqlClient.SqlParameter("@CalWeatherTF", chkCalWeatherTF.Checked),
                 New SqlClient.SqlParameter("@CalEndMemberTF", chkCalEndMemberTF.Checked),
                 New SqlClient.SqlParameter("@CalBirthMemberTF", chkCalBirthMemberTF.Checked),
                 New SqlClient.SqlParameter("@CalCancelReserveTF", chkCalCancelReserveTF.Checked),
                 New SqlClient.SqlParameter("@CalMemberPlanTF", chkCalMemberPlanTF.Checked),
                 New SqlClient.SqlParameter("@ListCounselDay", cboListCounselDay.fnGetSelectedKey()),
                 New SqlClient.SqlParameter("@ListReserveDay", cboListReserveDay.fnGetSelectedKey()),
                 New SqlClient.SqlParameter("@ListNewMemberDay", cboListNewMemberDay.fnGetSelectedKey())
                })

            ' Only a positive result counts as success; zero or less shows a generic error and
            ' leaves the form open for another try.
            If rv > 0 Then

                fnAddWorking(WORK_RUN, "[설정] 홈 화면 설정 변경", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("홈 화면 설정이 변경되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal form and tells the caller the settings
                ' changed.
                DialogResult = DialogResult.OK

            Else

                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub
End Class

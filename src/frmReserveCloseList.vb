' Shows the logged-in user's reservation-closed periods for the range chosen in dtpCloseDate, lets
' the user add one through a dialog and delete the selected one. Loading, a date change and a
' successful add or delete all refill the list by calling update_list. Selecting a row stores its
' CloseKey in intCloseKey, which the delete button reads and resets to 0 after a successful
' delete.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmReserveCloseList

    ''' <summary>
    ''' 등록된 항목의 KEY값
    ''' </summary>
    ''' <remarks></remarks>
    Private intCloseKey As Integer = 0


    ''' <summary>
    ''' Fills the list once when the form opens, using the date picker's initial range.
    ''' </summary>
    Private Sub frmReserveCloseList_Load(sender As Object, e As EventArgs) Handles Me.Load
        '// 예약 불가 등록 내역을 업데이트
        update_list()
    End Sub

    ''' <summary>
    ''' 예약 불가 등록 내역을 업데이트
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub update_list()
        ' Queries the stored procedure for this user and date range, then rebuilds the list view
        ' from scratch. BeginUpdate and EndUpdate wrap the rebuild so the list redraws only once.
        Try

            Me.Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_RESERVE_CLOSE_SELECT", New SqlParameter() _
                                     {
                                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                      , New SqlParameter("@StartDate", dtpCloseDate.fnGetStartDate) _
                                      , New SqlParameter("@EndDate", dtpCloseDate.fnGetEndDate)
                                      })

            '// 목록 업데이트 시작
            lvReserveClose.BeginUpdate()

            '// 전체 목록 삭제
            lvReserveClose.Items.Clear()

            '// 등록된 예약 불가 항목이 있을 경우
            If dt.Rows.Count > 0 Then

                '// 등록내역 출력
                For Each dr As DataRow In dt.Rows

                    ' Adds one item per returned row, with image index 0. The first column is the
                    ' formatted start date.
                    With lvReserveClose.Items.Add("", 0)

                        ' Keeps the whole row on the item so later code can read values such as
                        ' CloseKey from the selection.
                        .Tag = New RcCode("", dr)

                        ' Without this, the item's own style overrides the per-column ForeColor
                        ' set below.
                        .UseItemStyleForSubItems = False

                        .Text = RcUserLib.fnFormatDate(dr("CloseTimeStart"))

                        ' For example, a start of 09:00 and an end of 12:00 show as "09:00~12:00".
                        ' Only the time part is shown here.
                        .SubItems.Add(CDate(dr("CloseTimeStart")).ToString("HH:mm") & "~" & CDate(dr("CloseTimeEnd")).ToString("HH:mm"))

                        '// 호실 / 예약자 정보
                        If CInt(dr("ReserveRoomKey")) > 0 Then

                            ' A room key above 0 takes priority, so a row with both a room and a
                            ' user name is shown as a room.
                            .SubItems.Add("호실").ForeColor = Color.OrangeRed
                            .SubItems.Add(dr("ReserveRoomName").ToString)

                        Else

                            ' An empty user name falls through to the plain time block.
                            If dr("ReserveUserName").ToString.Length > 0 Then

                                .SubItems.Add(VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME).ForeColor = Color.MediumSeaGreen
                                .SubItems.Add(dr("ReserveUserName").ToString)
                            Else

                                ' Adds an empty name column so the memo and registration-date
                                ' columns stay aligned with the other rows.
                                .SubItems.Add("시간").ForeColor = Color.DodgerBlue
                                .SubItems.Add("")

                            End If

                        End If


                        '// 메모
                        .SubItems.Add(dr("CloseMemo").ToString)

                        '// 등록일자
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                    End With

                Next

            End If

        Catch ex As Exception
            ' Errors are reported under the form title. Finally then restores the list drawing and
            ' the cursor either way.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            '// 목록 업데이트 종료
            lvReserveClose.EndUpdate()

            '// 커서를 기본형으로 변경
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Any change to the date range reloads the list.
    ''' </summary>
    Private Sub dtpReserveDateToday_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCloseDate.DateValueChanged

        '// 예약 불가 등록 내역을 업데이트
        update_list()

    End Sub

    Private Sub btnCloseAdd_Click(sender As Object, e As EventArgs) Handles btnCloseAdd.Click
        Try

            ' Using disposes the dialog. Only an OK result refreshes the list, so a cancelled
            ' dialog leaves it unchanged.
            Using frmAdd As New frmReserveCloseAdd
            With frmAdd

                '// 창을 출력
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    '// 예약 불가 등록 내역을 업데이트
                    update_list()
                End If

            End With
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' A key of 0 means no row has been selected since the last load or delete.
    ''' </summary>
    Private Sub btnCloseRemove_Click(sender As Object, e As EventArgs) Handles btnCloseRemove.Click

        '// 선택한 등록 내역이 없을 경우
        If intCloseKey = 0 Then

            FUNC_MSGBOX.ShowMsg("등록 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If


        Try

            Me.Cursor = Cursors.WaitCursor

            ' A positive scalar from the procedure counts as success. Zero or less shows the
            ' generic error message and keeps the key.
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_RESERVE_CLOSE_DELETE", New SqlParameter() _
                                        {
                                         New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                                        , New SqlParameter("@CloseKey", intCloseKey)
                                         })) > 0 Then

                ' Clearing the key makes a second click show the selection prompt instead of
                ' sending the same key again.
                intCloseKey = 0

                '// 작업 로그 등록
                fnAddWorking(WORK_DELETE, "예약 불가 시간 삭제", 0, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("예약 불가 시간이 삭제되었습니다.", MsgBoxStyle.Information)

                '// 예약 불가 등록 내역을 업데이트
                update_list()

            Else

                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally

            '// 목록 업데이트 종료
            lvReserveClose.EndUpdate()

            '// 커서를 기본형으로 변경
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub lvReserveClose_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReserveClose.SelectedIndexChanged
        ' Each selection change overwrites the key that the delete button uses.
        intCloseKey = CInt(lvReserveClose.fnSelectKey("CloseKey"))
    End Sub
End Class

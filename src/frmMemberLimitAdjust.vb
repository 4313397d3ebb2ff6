''' <summary>
''' Lets a head user split the head company's pooled member limit across its stores so the per-store
''' limits add up exactly to the pooled total. On load it reads the total into intMemberLimitSum and
''' binds the store list to DataGrid1. It then sets FORM_LOAD_COMPLETE_TF, so from then on each cell
''' edit reruns sbUpdateLimitCountSum and shows the remaining gap. btnOk refuses to save unless the
''' gap is zero, writes each row's limit through a stored procedure, logs it, and sets DialogResult
''' to OK if the updates report a positive count.
''' </summary>
Public Class frmMemberLimitAdjust

    Dim intMemberLimitSum As Integer = 0            ' 기본 제공받은 인원 합계
    Dim intAdjustLimitSum As Integer = 0            ' 다른스토어에 제공하기로한 인원 합계

    ''' <summary>
    ''' sbUpdateLimitCountSum exits while this is False, so grid events raised before loading
    ''' finishes do nothing.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False    ' 폼 로드 완료 여부

    Private Sub frmMemberLimitAdjust_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        '변수설정
        ' ======================================================================

        DataGrid1.AutoGenerateColumns = False


        '화면설정
        ' ======================================================================

        '회원 수/제한 정보 가져오기
        update_member_limit()

        '리스트 업데이트 (메인스토어)
        UpdateList_HeadUser()

        '폼 로드 완료.
        FORM_LOAD_COMPLETE_TF = True

        ' The flag blocked any earlier calls, so this explicit call produces the first gap
        ' display.
        sbUpdateLimitCountSum()

    End Sub

    '회원 수 제한 정보 업데이트
    Private Sub update_member_limit()

        Try

            Cursor = Cursors.WaitCursor

            ' The result lands in the shared dt, which UpdateList_HeadUser then replaces.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_SELECT_HEADCOMPANY_MEMBERLIMIT_SUM", New SqlClient.SqlParameter() _
                                                {
                                                    New SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY)
                                                })

            ' With no rows, intMemberLimitSum stays 0, so any nonzero store limit shows a negative
            ' gap. With several rows, the last row's value wins.
            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    intMemberLimitSum = CType(dr("MemberLimitSum"), Integer)
                    txtMemberLimitSum.Text = RiverControl.RcUserLib.fnFormatComma(CType(intMemberLimitSum, String)) & "명"

                Next

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    '리스트 업데이트 (메인스토어)
    Private Sub UpdateList_HeadUser()

        Try

            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_SELECT_HEADCOMPANY_LIST", New SqlClient.SqlParameter() _
                                                {
                                                    New SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY),
                                                    New SqlClient.SqlParameter("@RemoveTF", 0)
                                                })

            ' Columns are predefined because AutoGenerateColumns is False. The bound columns must
            ' include UserKey, MemberLimit, MemberLimitOri and HeadCompanyName, which later code
            ' reads by name.
            DataGrid1.DataSource = dt

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    '전체 제한 수 변경
    Private Sub sbUpdateLimitCountSum()

        If FORM_LOAD_COMPLETE_TF = False Then
            Exit Sub
        End If

        Try

            ' Reset before each pass so the total is rebuilt from the grid alone.
            intAdjustLimitSum = 0

            For Each dgr As DataGridViewRow In DataGrid1.Rows

                ' Empty cells are skipped, so they count as zero. Example: a total of 100 with
                ' rows 40, 50 and empty gives a gap of 10.
                If dgr.Cells("MemberLimit").Value.ToString.Length > 0 Then
                    intAdjustLimitSum += dgr.Cells("MemberLimit").Value
                End If

            Next

            txtMemberLimitGap.Text = RiverControl.RcUserLib.fnFormatComma(CType(intMemberLimitSum - intAdjustLimitSum, String)) & "명"

            ' Only an exact zero is green. Both over-allocation and under-allocation turn the gap
            ' red and show the alert.
            If intMemberLimitSum - intAdjustLimitSum = 0 Then
                txtMemberLimitGap.ForeColor = Color.MediumSeaGreen
                rcAlert.Visible = False
            Else
                txtMemberLimitGap.ForeColor = Color.OrangeRed
                rcAlert.Visible = True
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub DataGrid1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid1.CellValueChanged
        sbUpdateLimitCountSum()
    End Sub

    Private Sub DataGrid1_TextChanged(sender As Object, e As EventArgs) Handles DataGrid1.TextChanged

    End Sub

    Private Sub DataGrid1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGrid1.CellValidating

        If e.ColumnIndex = MemberLimit.Index Then

            ' Empty input passes. Non-numeric text cancels validation, which keeps the user in the
            ' cell until it is corrected.
            If e.FormattedValue.ToString.Length > 0 AndAlso IsNumeric(e.FormattedValue) = False Then

                e.Cancel = True

                FUNC_MSGBOX.ShowMsg("숫자만 입력하여 주세요.", MsgBoxStyle.Exclamation)

            End If

        End If

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        '입력카운트 확인
        sbUpdateLimitCountSum()

        ' The gap is recomputed just above, so this check uses the latest edits.
        If intMemberLimitSum - intAdjustLimitSum <> 0 Then

            FUNC_MSGBOX.ShowMsg("남은 인원이 0이 되도록 제한을 조정하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        If FUNC_MSGBOX.ShowMsg("회원 제한을 조정하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor

            Dim intTotalCnt As Integer = 0

            For Each dgr As DataGridViewRow In DataGrid1.Rows

                ' Each row is written by a separate call. An exception partway jumps to Catch, and
                ' rows already written stay updated.
                intTotalCnt += CType(DBCONN.fnGetExecProcScalar(0, "CS_USER_USEINFO_UPDATE_MEMBERLIMIT", New SqlClient.SqlParameter() _
                                                        {
                                                           New SqlClient.SqlParameter("@UserKey", dgr.Cells("UserKey").Value),
                                                           New SqlClient.SqlParameter("@MemberLimit", dgr.Cells("MemberLimit").Value)
                                                        }), Integer)


                '업무로그 저장
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN,
                                          String.Format("제한 인원 조정({0}: {1}명 → {2}명",
                                                        dgr.Cells("HeadCompanyName").Value,
                                                        dgr.Cells("MemberLimitOri").Value,
                                                        dgr.Cells("MemberLimit").Value),
                                          0, 0, 0, 0, False)

            Next

            ' If no call returned a positive count, no message appears and DialogResult is left
            ' unchanged.
            If intTotalCnt > 0 Then
                FUNC_MSGBOX.ShowMsg("인원 조정이 완료되었습니다.", MsgBoxStyle.Information)
                DialogResult = Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

End Class

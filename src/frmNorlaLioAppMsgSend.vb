' Lets the user pick members by status, user name, group and tag, shows how many members match,
' and then sends a notification message to each matching mobile number through fnSmsSend. The load
' handler fills the combos and locks the form when no sender number is registered. update_list
' stores the matching members in dt, and btnOk_Click later sends to those same rows, so the target
' search must run before sending. fnFormValidCheck disables the panel and buttons, and btnOk_Click
' turns them back on whichever way it exits.
Imports RiverControl.RcCode
Imports System.Data.SqlClient

Public Class frmNorlaLioAppMsgSend
    Inherits frm00ShowDialog

    Private Sub frmNorlaLioAppMsgSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The combos must be filled first, because the check below reads how many items cboSender
        ' holds.
        Call sbInitCombo()

        '발신번호가 없으면.. 막아야..
        If cboSender.Items.Count = 0 Then
            txtContents.Text = "등록된 발신번호가 없습니다. 발신번호를 먼저 등록하여 주세요. [발신번호 등록] 버튼을 클릭하면 등록할 수 있습니다."
            txtContents.Enabled = False
            btnTargetSearch.Enabled = False
            btnOk.Enabled = False
        End If

    End Sub

    Private Sub sbInitCombo()

        fnSetAutoComboMemberStatus(cboMemberStatusAll, False, False)
        fnSetAutoComboGroup(cboMemberGroupAll, CUSTOM_NAME_MEMBERGROUP & " " & "선택")
        fnSetAutoComboTag(cboMemberTagAll, "태그 선택")
        fnSetAutoComboLoginUserName(cboUserNameAll, CUSTOM_NAME_USERNAME & " " & "선택", False)
        fnSetAutoComboSmsSender(cboSender, "")

    End Sub

    Private Sub update_list()

        Try
            Cursor = Cursors.WaitCursor

            ' The result goes into the shared dt, which the send loop reads later. Changing the
            ' filters after a search has no effect until the search is run again.
            dt = DBCONN.fnGetExecProcSelect(
               0,
               "CS_MEMBER_SELECT_LIST_NORLALIO",
               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
               New SqlParameter("@MemberStatus", cboMemberStatusAll.fnGetSelectedKey),
               New SqlParameter("@UserName", fnGetComboTextValue(cboUserNameAll)),
               New SqlParameter("@MemberGroupKey", fnGetComboValue(cboMemberGroupAll)),
               New SqlParameter("@MemberTagKey", cboMemberTagAll.fnGetSelectedKey))

            ' The count includes members whose mobile number repeats. For example, 120 rows with 5
            ' repeated numbers previews 120, but only 115 sends are tried.
            If dt.Rows.Count = 0 Then
                txtTargetResult.Text = "발송 대상이 없습니다."
            Else
                txtTargetResult.Text = "예상 발송 인원은 " & dt.Rows.Count & "명입니다."
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnTargetSearch_Click(sender As Object, e As EventArgs) Handles btnTargetSearch.Click
        Call update_list()
    End Sub

    ''' <summary>
    ''' Controls are disabled before any check. On a False result they stay disabled, and
    ''' btnOk_Click turns them back on.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtContents.Text.Length = 0 Then
            ShowMsg("전송할 메시지 내용을 먼저 작성하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf (Now.Hour >= 21 Or Now.Hour < 8) Then
            ShowMsg("회원앱 알림 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf ShowMsg(dt.Rows.Count & "명의 회원에게 비타라이프 알림 메시지를 전송합니다." & vbCrLf & vbCrLf & "전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' One timestamp is taken here and passed to every send in the batch.
            Dim dtNow As DateTime = Now

            Dim sc As Integer = 0
            Dim sc_efriend As Integer = 0
            Dim sc_faild_no As Integer = 0
            Dim sc_faild_blacklist_receiver As Integer = 0
            Dim sc_faild_08_event As Integer = 0
            Dim sc_faild_double_no As Integer = 0
            Dim sc_faild_not_event_time As Integer = 0
            Dim sc_faild_black_word As Integer = 0
            Dim MemberKey As Integer = 0
            Dim MemberName As String = ""
            Dim Mobile1 As String = ""
            ' If the selected item's SenderNumber is empty, the loop is skipped and zero
            ' successful sends are reported.
            Dim SenderNumber As String = fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
            Dim contents As String = ""
            Dim list_number As New ArrayList

            If SenderNumber.Length > 0 Then
                For Each DR As DataRow In dt.Rows
                    MemberKey = DR("MemberKey")
                    MemberName = DR("MemberName")
                    Mobile1 = DR("Mobile1")

                    ' list_number holds the numbers already sent to in this batch. A repeated
                    ' number is blanked so that a later member sharing it is skipped, as is a
                    ' member with an empty mobile number.
                    If list_number.Contains(Mobile1) Then
                        Mobile1 = ""
                    End If

                    If Mobile1.Length > 0 Then
                        list_number.Add(Mobile1)

                        ' The member's name replaces the {이름} placeholder, so each recipient gets
                        ' their own copy of the message.
                        contents = txtContents.Text.TrimEnd(vbCrLf) & vbCrLf & vbCrLf & txtNorlaLioDesc.Text
                        contents = contents.Replace("{이름}", MemberName)

                        ' A positive return counts as a success. Negative codes are tallied by
                        ' type below.
                        sc = fnSmsSend(Mobile1, SenderNumber, contents, MemberKey, MemberName, dtNow, "", False, True)

                        If sc > 0 Then
                            sc_efriend += 1
                        Else
                            ' Codes -2 and -4 both go to the same counter. A return of 0, or a
                            ' code below -7, is counted nowhere.
                            Select Case sc
                                Case -1
                                    sc_faild_no += 1
                                Case -2
                                    sc_faild_black_word += 1
                                Case -3
                                    sc_faild_blacklist_receiver += 1
                                Case -4
                                    sc_faild_black_word += 1
                                Case -5
                                    sc_faild_08_event += 1
                                Case -6
                                    sc_faild_double_no += 1
                                Case -7
                                    sc_faild_not_event_time += 1
                            End Select
                        End If

                    End If
                Next
            End If

            ' Only the success count is written to the work log and shown to the user.
            Call fnAddWorking(WORK_RUN, "회원앱 알림 전송(" & sc_efriend & "건 성공)", 0, 0, 0, 0, False)

            ShowMsg(sc_efriend & "건의 회원앱 알림 메시지가 전송되었습니다.", MsgBoxStyle.Information)

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally

            ' This runs after success or an exception and turns back on the controls that
            ' fnFormValidCheck disabled.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub

End Class

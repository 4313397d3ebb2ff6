' Opens memo-related dialogs for a member and deletes memo rows through a stored procedure on
' SV_MAIN. Each function returns True only when its dialog closed with OK or its procedure call
' raised no exception. Add always opens the memo dialog with a record key of 0, while Modify uses
' a kind string to pick one of six edit dialogs, each built from the member key and the selected
' record key. Any exception goes to fnErrorReport with a label naming the function and becomes a
' False result; it is not rethrown.
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
'''<summary>
''' [20180727]
''' MEMO 관련 함수 작성
''' </summary>
Module FUNC_MEMO

    Public Function fnMemberMemoAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        ' A member key of 0 means no member is selected, so the user is warned and no dialog is
        ' created.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            ' Passing 0 as the record key is what separates this add path from the MEMO case of
            ' fnMemberMemoModify, which passes the selected key to the same form.
            Dim frmMemberSub As New frmMemberMemoAdd(intMemberKey, 0)
            Dim result = frmMemberSub.ShowDialog()
            If result = DialogResult.OK Then
                blnResult = True
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_MEMO:fnMemberMemoAdd", ex)
        End Try

        Return blnResult
    End Function

    Public Function fnMemberMemoModify(ByVal OwnerForm As Form, ByVal strMemoDiv As String, ByVal intMemberKey As Integer, ByVal intMemberMemoKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        ' Only the record key is checked here; the member key is passed on to the dialog as given.
        If intMemberMemoKey = 0 Then
            ShowMsg("수정할 메모를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            ' A kind string matching no case opens nothing and leaves the result False. Only the
            ' POINT dialog is given OwnerForm as its owner.
            Select Case strMemoDiv
                Case "MEMO"
                    Dim frmMemberSub As New frmMemberMemoAdd(intMemberKey, intMemberMemoKey)
                    If frmMemberSub.ShowDialog() = DialogResult.OK Then
                        blnResult = True
                    End If
                Case "PAY"
                    Dim frmMemberSub As New frmMemberPaymentModify2(intMemberKey, intMemberMemoKey)
                    If frmMemberSub.ShowDialog() = DialogResult.OK Then
                        blnResult = True
                    End If
                Case "POINT"
                    Dim frmMemberSub As New frmMemberPointAdd(intMemberKey, intMemberMemoKey)
                    frmMemberSub.Owner = OwnerForm
                    If frmMemberSub.ShowDialog() = DialogResult.OK Then
                        blnResult = True
                    End If
                Case "RESERVE"
                    Dim frmMemberSub As New frmMemberReserveAdd(intMemberKey, intMemberMemoKey, "", "", "", "")
                    If frmMemberSub.ShowDialog() = DialogResult.OK Then
                        blnResult = True
                    End If
                Case "CALL"
                    Dim frmMemberSub As New frmMemberCallModify(intMemberKey, intMemberMemoKey)
                    If frmMemberSub.ShowDialog() = DialogResult.OK Then
                        blnResult = True
                    End If
                Case "LOGIS"
                    Dim frmMemberSub As New frmMemberLogisAdd(intMemberKey, intMemberMemoKey, 0)
                    Dim result = frmMemberSub.ShowDialog()
                    If result = DialogResult.OK Then
                        blnResult = True
                    End If
            End Select

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_MEMO:fnMemberMemoModify", ex)
        End Try

        Return blnResult
    End Function

    Public Function fnMemberMemoRemove(ByVal intMemoKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        Try
            ' The declaration strparam(1) makes two elements, indexes 0 and 1, one for each
            ' procedure parameter.
            Dim strparam(1) As SqlClient.SqlParameter
            strparam(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
            strparam(1) = New SqlClient.SqlParameter("@MemberMemoKey", intMemoKey)
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_MEMO_REMOVE", strparam)

            ' True here only means the call raised no exception; the scalar returned by the
            ' procedure is not examined.
            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_MEMO:fnMemberMemoRemove", ex)
        End Try

        Return blnResult
    End Function

End Module

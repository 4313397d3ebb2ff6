''' <summary>
''' Manages handing teaching materials and goods to members: an entry dialog for adding, a stored
''' procedure for deleting, and shipment tracking. Tracking checks the carrier name and tracking
''' number and shows a mobile web search for both in a modal viewer. After the viewer closes, it
''' scans the page for the delivered text. On a match for an undelivered record, and with the user's
''' consent, a second procedure marks the record delivered.
''' </summary>
Module FUNC_LOGIS
    ''' <summary>
    ''' 회원에게 교재,물품 지급 등록
    ''' </summary>
    Public Function fnMemberLogisAdd(intMemberKey As Integer, intLogisKey As Integer, intMemberPaymentKey As Integer) As Boolean
        ' Cancel or error returns False; only an OK result from the dialog yields True.
        fnMemberLogisAdd = False

        Try
            Dim f As New frmMemberLogisAdd(intMemberKey, intLogisKey, intMemberPaymentKey)
            If f.ShowDialog() = DialogResult.OK Then
                fnMemberLogisAdd = True
            End If
            f.Dispose()

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberLogisAdd", ex)
        End Try

    End Function

    ''' <summary>
    ''' 교재, 물품 지급 삭제
    ''' </summary>
    Public Function fnMemberLogisRemove(intLogisKey As Integer) As Boolean
        fnMemberLogisRemove = False

        Try
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_LOGIS_DELETE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LogisKey", intLogisKey))
            ' True is reached only when the delete procedure raised no exception; its scalar
            ' result is not checked.
            fnMemberLogisRemove = True

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberLogisRemove", ex)

        End Try
    End Function

    ''' <summary>
    ''' 배송조회
    ''' </summary>
    Public Sub fnMemberLogisTrakking(intLogisKey As Integer, strLogisName As String, strLogisNumber As String, blnDeliveryCompTF As Boolean)
        '검색어
        Dim strQuery As String

        ' Either empty value stops the lookup before any search opens; a Nothing argument would
        ' throw here, outside the Try.
        If strLogisName.Length = 0 Then
            ShowMsg("배송 회사가 없어 조회할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        If strLogisNumber.Length = 0 Then
            ShowMsg("운송장 번호가 없어 조회할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Carrier name and number are joined with one space, as given and without encoding.
            strQuery = "https://m.search.naver.com/search.naver?query=" & strLogisName & " " & strLogisNumber

            Dim f As New RiverControl.frmWebView("배송조회", strQuery, 580, My.Resources.vitamin_icon, True, False)

            f.fnSetMobileF(True)
            f.ShowDialog()

            '배송 완료 문자열 검색
            If blnDeliveryCompTF = False Then
                ' The page is read only after the viewer closes, and only for records not already
                ' flagged delivered.
                If f.fnGetDocumentBody.IndexOf("배송완료") >= 0 Then
                    If ShowMsg("배송이 완료되었습니다." & vbNewLine & "지금 배송상태를 완료로 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        Try
                            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_LOGIS_UPDATE_AUTO_DELIVERY", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@LogisKey", intLogisKey))

                            ShowMsg("배송 정보가 변경되었습니다.", MsgBoxStyle.Information)

                        Catch ex As Exception
                            fnErrorReport("FUNC_MEMBER:fnMemberLogisTrakking", ex, intLogisKey)

                        End Try
                    End If
                End If
            End If

            ' Disposal waits until after the text scan, which needs the viewer's page content.
            f.Dispose()

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberLogisTrakking", ex)

        End Try

    End Sub
End Module

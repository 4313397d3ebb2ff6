''' <summary>
''' Issues a discount coupon and texts it either to one member or to members picked from a list.
''' fnCouponPub takes the user through the coupon dialog, then the member picker (bulk only), then
''' the SMS editor. It saves the coupon once and calls sbCouponSmsSend for each target member.
''' sbCouponSmsSend creates that member's number row, fills the number into the message and sends it
''' to one or both phones. The returned total counts successful sends, so a member texted on both
''' numbers adds two.
''' </summary>
Module FUNC_COUPON

    ''' <summary>
    ''' 할인쿠폰 발행
    ''' </summary>
    ''' <param name="blnPubAllTF">발행 회원 선택 확인창 보이기 여부</param>
    ''' <param name="intMemberKey">대상 회원 고유키</param>
    ''' <param name="strMemberName">대상 회원 이름</param>
    ''' <param name="strMobile1">대상 회원 전화번호1</param>
    ''' <param name="strMobile2">대상 회원 전화번호2</param>
    Public Function fnCouponPub(blnPubAllTF As Boolean, Optional intMemberKey As Integer = 0, Optional strMemberName As String = "", Optional strMobile1 As String = "", Optional strMobile2 As String = "") As Integer
        ' Running count of successful sends; it is returned as it stands on early exit, cancel or
        ' exception.
        Dim intResult As Integer = 0

        ' A single issue needs a member key, while bulk issue takes its members from the picker,
        ' so the key is checked only in the single case.
        If blnPubAllTF = False AndAlso intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return intResult
        End If

        Try
            Dim strSmsMessage As String = ""
            Dim strCouponDesc As String = ""
            Dim strSalePrice As String = ""
            Dim strLimitDate As String = ""

            Dim frmCouponAdd As New frmCouponAdd
            ' Cancelling this dialog, the picker or the SMS editor ends the flow with nothing
            ' saved and 0 returned, since the database insert comes after all three.
            If frmCouponAdd.ShowDialog() = DialogResult.OK Then
                strCouponDesc = frmCouponAdd.fnGetCouponDesc
                strSalePrice = frmCouponAdd.fnGetSalePrice
                strLimitDate = frmCouponAdd.fnGetLimitDate

                ' Template handed to the SMS editor. The coupon row stores the edited text before
                ' any number is filled in, and {쿠폰번호} is replaced per member in sbCouponSmsSend.
                strSmsMessage = "{이름} 고객님에게 할인쿠폰이 발행되었습니다." & vbCrLf & vbCrLf _
                                & "★" & frmCouponAdd.txtCouponTitle.Text & "★" & vbCrLf _
                                & strCouponDesc & vbCrLf & vbCrLf _
                                & "★" & strSalePrice & " 쿠폰★" & vbCrLf _
                                & "쿠폰번호: {쿠폰번호}" & vbCrLf _
                                & "유효기간: ~" & strLimitDate & vbCrLf & vbCrLf _
                                & "감사합니다." & vbCrLf & vbCrLf

                Dim frmCouponMemberAdd As frmCouponMemberAdd = Nothing
                ' When not issuing in bulk this stays at its default, DialogResult.None, which is
                ' why the next check also accepts blnPubAllTF = False.
                Dim fndgResult As DialogResult
                If blnPubAllTF Then
                    frmCouponMemberAdd = New frmCouponMemberAdd
                    fndgResult = frmCouponMemberAdd.ShowDialog
                End If

                If fndgResult = DialogResult.OK Or blnPubAllTF = False Then
                    Dim frmCouponSmsSend As New frmCouponSmsSend(strSmsMessage)
                    If frmCouponSmsSend.ShowDialog = DialogResult.OK Then

                        ' Saves the coupon once for all members, with CouponKey 0 and the final
                        ' text from the SMS editor. The returned key links every number row
                        ' created afterwards, and a key of 0 or less counts as failure.
                        Dim intCouponKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                                    , New SqlClient.SqlParameter("@CouponKey", 0) _
                                                                                    , New SqlClient.SqlParameter("@CouponTitle", frmCouponAdd.txtCouponTitle.Text) _
                                                                                    , New SqlClient.SqlParameter("@CouponDesc", strCouponDesc) _
                                                                                    , New SqlClient.SqlParameter("@SaleRate", frmCouponAdd.txtSaleRate.GetMoneyValue) _
                                                                                    , New SqlClient.SqlParameter("@SalePrice", frmCouponAdd.txtSalePrice.GetMoneyValue) _
                                                                                    , New SqlClient.SqlParameter("@LimitDate", frmCouponAdd.dtpLimitDate.Value) _
                                                                                    , New SqlClient.SqlParameter("@MinPayPrice", frmCouponAdd.txtMinPayPrice.GetMoneyValue) _
                                                                                    , New SqlClient.SqlParameter("@MaxSalePrice", frmCouponAdd.txtMaxSalePrice.GetMoneyValue) _
                                                                                    , New SqlClient.SqlParameter("@EtcMemo", frmCouponAdd.txtEtcMemo.Text) _
                                                                                    , New SqlClient.SqlParameter("@SmsMessage", frmCouponSmsSend.fnGetSmsMessage))

                        If intCouponKey > 0 Then

                            ' Sender and receiver choice are read once from the SMS form and
                            ' reused for every member.
                            Dim strSender As String = RiverControl.RcCode.fnCtype(frmCouponSmsSend.cboSender.SelectedItem).fnCode("SenderNumber").ToString
                            Dim intReceiver As Integer = RiverControl.RcCode.fnGetComboValue(frmCouponSmsSend.cboReceiver)
                            ' The radio button picks a 6-character number; otherwise the number
                            ' has 8 characters, which are later split into two groups of four.
                            Dim intNumberLength As Integer = 6
                            If frmCouponSmsSend.rdoNumberType.Checked Then
                                intNumberLength = 6
                            Else
                                intNumberLength = 8
                            End If

                            If blnPubAllTF Then
                                ' Only checked rows are issued. Each row's Tag is read as an
                                ' RcCode holding the member fields, and the method's parameters
                                ' are reused as loop variables.
                                For Each objLv As ListViewItem In frmCouponMemberAdd.lvMember.CheckedItems
                                    intMemberKey = RiverControl.RcCode.fnCtype(objLv.Tag).fnCodeRow("MemberKey")
                                    strMemberName = RiverControl.RcCode.fnCtype(objLv.Tag).fnCodeRow("MemberName").ToString
                                    strMobile1 = RiverControl.RcCode.fnCtype(objLv.Tag).fnCodeRow("Mobile1").ToString
                                    strMobile2 = RiverControl.RcCode.fnCtype(objLv.Tag).fnCodeRow("Mobile2").ToString

                                    ' When both fields hold the same number the second is blanked,
                                    ' so that phone is not texted twice.
                                    If strMobile1 = strMobile2 Then strMobile2 = ""

                                    intResult += sbCouponSmsSend(intCouponKey, intNumberLength, intMemberKey, strMemberName, strMobile1, strMobile2, intReceiver, strSender, frmCouponSmsSend.fnGetSmsMessage)
                                Next
                            Else
                                If strMobile1 = strMobile2 Then strMobile2 = ""
                                intResult += sbCouponSmsSend(intCouponKey, intNumberLength, intMemberKey, strMemberName, strMobile1, strMobile2, intReceiver, strSender, frmCouponSmsSend.fnGetSmsMessage)
                            End If

                        Else
                            FUNC_MSGBOX.ShowMsg("쿠폰 생성에 오류가 발생하였습니다.", MsgBoxStyle.Exclamation)
                        End If

                        ' Logged on every path past the SMS editor, including a failed coupon
                        ' insert, where the count is 0.
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "할인쿠폰 발행(" & intResult & "건)", 0, 0, 0, 0, False)

                        ' Shows no completion message when nothing was sent; a failed insert has
                        ' already shown its own warning.
                        If intResult > 0 Then
                            FUNC_MSGBOX.ShowMsg(intResult & "건의 할인쿠폰 전송이 완료되었습니다.", MsgBoxStyle.Information)
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_COUPON:fnCouponPub", ex)
        End Try

        Return intResult

    End Function

    ''' <summary>
    ''' Issues one coupon number for one member and texts it. Returns the count of the sends that
    ''' went through, or 0 when the number row is not created or no send runs.
    ''' </summary>
    Private Function sbCouponSmsSend(intCouponKey As Integer, intNumberLength As Integer, intMemberKey As Integer, strMemberName As String, strMobile1 As String, strMobile2 As String, intReceiver As Integer, strSender As String, strSmsMessage As String) As Integer
        ' intResult holds only the latest fnSmsSend return. The caller gets intCount, the number
        ' of sends that returned above 0.
        Dim intResult As Integer = 0
        Dim intCount As Integer = 0
        Try
            Dim strCouponNumber As String = ""

            strCouponNumber = RiverControl.RcUserLib.fnGetRandomString(intNumberLength, True)

            ' Eight-character numbers get a space in the middle, so ABCD1234 becomes ABCD 1234;
            ' the spaced form is both stored and texted.
            If intNumberLength = 8 Then
                strCouponNumber = strCouponNumber.Substring(0, 4) & " " & strCouponNumber.Substring(4, 4)
            End If

            ' The ad prefix and the opt-out line with the formatted 080 number are added before
            ' the number is filled in, so the next line replaces a {쿠폰번호} placeholder anywhere in
            ' the edited text.
            strSmsMessage = "(광고)" & strSmsMessage & vbCrLf & "무료수신거부" & vbCrLf & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS.VARS_ARS_080_NUMBER)
            strSmsMessage = strSmsMessage.Replace("{쿠폰번호}", strCouponNumber)

            ' The number row is written before any send. If it is not created (key 0 or less), no
            ' SMS goes out and 0 is returned.
            Dim intCouponNumberKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_COUPON_NUMBER_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                               , New SqlClient.SqlParameter("@CouponKey", intCouponKey) _
                                                                               , New SqlClient.SqlParameter("@CouponNumber", strCouponNumber) _
                                                                               , New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            If intCouponNumberKey > 0 Then
                ' Receivers 0, 2 and 3 text Mobile1.
                If intReceiver = 0 Or intReceiver = 2 Or intReceiver = 3 Then
                    intResult = FUNC_SMS.fnSmsSend(strMobile1, strSender, strSmsMessage, intMemberKey, strMemberName, Now.AddMinutes(10), "", True)
                    If intResult > 0 Then
                        intCount += 1
                    Else

                    End If
                End If

                ' And binds tighter than Or, so receivers 1 and 2 always text Mobile2, while
                ' receiver 3 texts it only when Mobile1 is empty. With receiver 2 a member can
                ' count twice.
                If intReceiver = 1 Or intReceiver = 2 Or intReceiver = 3 And strMobile1.Length = 0 Then
                    intResult = FUNC_SMS.fnSmsSend(strMobile2, strSender, strSmsMessage, intMemberKey, strMemberName, Now.AddMinutes(10), "", True)
                    If intResult > 0 Then
                        intCount += 1
                    Else

                    End If
                End If
            End If

        Catch ex As Exception
            ' On an exception, the sends already counted are still returned.
            FUNC_COMMON.fnErrorReport("FUNC_COUPON:sbCouponSmsSend", ex)
        End Try

        Return intCount
    End Function


End Module

' Gathers the member actions of the client: each public function checks the keys it is given, then
' opens the matching dialog or runs a stored procedure on SV_MAIN scoped by VARS_LOGIN_USER_KEY,
' and turns the outcome into a Boolean, key, table or image for the caller. The dialog wrappers
' share one convention: OK returns True, No shows the same form instance again modelessly under
' OwnerForm, and any other result returns False. Key 0 means nothing is selected and -1 means a
' non-member, and each guard rejects only the values it tests. Choosing the other payment form
' saves that mode to My.Settings before the sibling function is called. Exceptions inside the Try
' blocks go to fnErrorReport and are not rethrown, so callers then see the default result.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports RiverControl

Module FUNC_MEMBER

#Region "전역 변수 선언"
    Dim blnPermitErrorTF As Boolean = False
#End Region


#Region "회원명 마스킹 체크"
    ''' <summary>
    ''' Returns the name to display according to VARS_NAME_MASK_TF: 1 replaces the name with one
    ''' taken from dtCallName, 2 keeps the first character and masks the rest, and any other value
    ''' returns the name unchanged.
    ''' </summary>
    Public Function fnGetName(ByVal intMemberKey As Integer, strMemberName As String) As String
        Dim strName As String = strMemberName
        If VARS_NAME_MASK_TF = 1 Then
            If dtCallName.Rows.Count > 0 Then
                ' The same key always maps to the same row, so a member gets one consistent
                ' replacement name. Example: key 17 with 5 rows gives 17 Mod 5 = 2, and key -7
                ' gives -2, which Math.Abs turns into row 2. The Rows.Count > 0 check above keeps
                ' Mod from dividing by zero.
                Dim intIdx As Integer = Math.Abs(intMemberKey Mod dtCallName.Rows.Count)
                strName = dtCallName.Rows(intIdx).Item("CallName").ToString
            End If
        ElseIf VARS_NAME_MASK_TF = 2 Then
            ' An empty name is returned as is. The name must not be Nothing in this mode, because
            ' .Length is read here and nothing in this function catches the error.
            If strMemberName.Length > 0 Then
                ' Each character after the first becomes a circle, so a three-character name
                ' returns its first character plus two circles. A one-character name gets StrDup
                ' of 0 and comes back unchanged.
                strName = strMemberName.Substring(0, 1) + StrDup(strMemberName.Length - 1, "○")
            End If
        End If
        Return strName
    End Function
#End Region


#Region "회원 개별 관련 Function"
    ''' <summary>
    ''' 회원수를 확인 후 리턴
    ''' </summary>
    ''' <returns>회원수</returns>
    Public Function fnGetMemberCount() As Integer
        Dim intCount As Integer = 0

        Try
            ' Returns the scalar from the count procedure for the logged-in user. If the call
            ' throws, the error is reported and 0 is returned, so 0 can mean either no members or
            ' a failed call.
            intCount = fnGetExecProcScalar(SV_MAIN, _
                                            "CS_MEMBER_SELECT_LIST_COUNT", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnGetMemberCount", ex)
        End Try

        Return intCount
    End Function

    ''' <summary>
    ''' 생일인 회원 확인
    ''' </summary>
    Public Function fnGetBirthMemberCount() As DataTable
        Dim dtRtn As DataTable = Nothing

        Try
            ' Passes Now.Month and Now.Day with EventDiv 1 and the all-member, all-group and
            ' login-user filters, so the rows depend on the client's current date. The function
            ' returns the DataTable itself, not a number, and returns Nothing if the call throws,
            ' so callers must check for Nothing before reading Rows.
            dtRtn = fnGetExecProcSelect(SV_MAIN, _
                                            "CS_MEMBER_ANNIDAY_SELECT", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF), _
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF), _
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                            New SqlParameter("@EventDiv", 1), _
                                            New SqlParameter("@SolarMonth", Now.Month), _
                                            New SqlParameter("@SolarDay", Now.Day))
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnGetBirthMemberCount", ex)
        End Try

        Return dtRtn
    End Function

    ''' <summary>
    ''' 만기예정 회원 확인
    ''' </summary>
    Public Function fnGetEndMemberCount() As DataTable
        Dim dtRtn As DataTable = Nothing

        Try
            ' Looks up members near expiry using the day window in
            ' My.Settings.CONFIG_END_MEMBER_DAYGAP. Like the birthday query, it returns a
            ' DataTable or Nothing on failure.
            dtRtn = fnGetExecProcSelect(SV_MAIN, _
                                            "CS_MEMBER_SELECT_COUNT_END", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@DayGap", My.Settings.CONFIG_END_MEMBER_DAYGAP))
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnGetBirthMemberCount", ex)
        End Try

        Return dtRtn
    End Function

    ''' <summary>
    ''' 고객 추가
    ''' </summary>
    Public Function fnMemberAdd(ByVal OwnerForm As Form, ByVal DetailMode As Boolean, ByVal intMemberKey As Integer, ByVal strSeedNumber As String) As Integer
        ' Stays 0 unless a dialog in this call closes with OK, and 0 skips the follow-up task
        ' below.
        Dim intAddedKey As Integer = 0

        Try
            Dim intAfterWork As Integer = 0
            If DetailMode Then   'DetailMode = False : 간편모드, DetailMode = True : 상세모드
                ' The detailed form receives the incoming key and seed number. Choosing No there
                ' re-enters this function in simple mode with the same arguments.
                Dim frmMemberAdd As New frmMemberAddNew(intMemberKey, strSeedNumber)

                Dim dr As DialogResult = frmMemberAdd.ShowDialog()
                If dr = DialogResult.OK Then
                    ' Saves the detailed form as the last mode used for a successful add.
                    My.Settings.CONFIG_MEMBER_ADD_MODE = True
                    My.Settings.Save()
                    ' Both values are read from the form after ShowDialog returns. fnGetAfterWork
                    ' selects which task, if any, starts for the new member.
                    intAddedKey = frmMemberAdd.fnGetMemberKey
                    intAfterWork = frmMemberAdd.fnGetAfterWork
                ElseIf dr = DialogResult.No Then
                    fnMemberAdd(OwnerForm, False, intMemberKey, strSeedNumber)
                End If
            Else
                Dim frmMemberAdd As New frmMemberAddSimple(intMemberKey, strSeedNumber)
                Dim dr As DialogResult = frmMemberAdd.ShowDialog()
                If dr = DialogResult.OK Then
                    ' Saves the simple form as the last mode used for a successful add.
                    My.Settings.CONFIG_MEMBER_ADD_MODE = False
                    My.Settings.Save()
                    intAddedKey = frmMemberAdd.fnGetMemberKey
                    intAfterWork = frmMemberAdd.fnGetAfterWork
                ElseIf dr = DialogResult.No Then
                    ' On No from the simple form, the key that form reports replaces intMemberKey.
                    ' The detailed form therefore opens on that key, not on the key this call
                    ' received.
                    intMemberKey = frmMemberAdd.fnGetMemberKey
                    fnMemberAdd(OwnerForm, True, intMemberKey, strSeedNumber)
                End If
            End If

            If intAddedKey > 0 Then
                ' Starts the chosen task for the new member: 1 a sale, 2 a reservation, 3 a
                ' counsel, and any other value nothing. For example, a member saved with
                ' after-work 1 and key 55 leads to fnMemberPaymentAdd(OwnerForm, 55, 0, 0, -1).
                Select Case intAfterWork
                    Case 1  '판매
                        fnMemberPaymentAdd(OwnerForm, intAddedKey, 0, 0, -1)
                    Case 2  '예약
                        fnMemberReserveAdd(OwnerForm, intAddedKey, 0, "", "", "", "")
                    Case 3  '상담
                        fnMemberCounselAdd(OwnerForm, intAddedKey, 0)
                End Select
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberAdd", ex)
        End Try

        Return intAddedKey
    End Function

    ''' <summary>
    ''' 회원 추가
    ''' </summary>
    Public Function fnMemberAddModal(ByVal DetailMode As Boolean) As RcCode
        ' With these defaults, a cancelled or failed dialog yields an RcCode built from an empty
        ' name and key 0.
        Dim intMemberKey As Integer = 0
        Dim strMemberName As String = ""

        Try
            If DetailMode Then   'DetailMode = False : 간편모드, DetailMode = True : 상세모드
                Dim frmMemberAdd As New frmMemberAddNew

                ' Unlike fnMemberAdd, this path hides rsInputMode and disables btnOkAfterMenu
                ' before showing the dialog. It then acts only on OK, so no mode switch or
                ' follow-up task is handled here.
                frmMemberAdd.rsInputMode.Visible = False
                frmMemberAdd.btnOkAfterMenu.Enabled = False
                Dim dr As DialogResult = frmMemberAdd.ShowDialog()
                If dr = DialogResult.OK Then
                    intMemberKey = frmMemberAdd.fnGetMemberKey
                    strMemberName = frmMemberAdd.fnGetMemberName
                End If
            Else    '간편모드
                Dim frmMemberAdd As New frmMemberAddSimple
                frmMemberAdd.rsInputMode.Visible = False
                frmMemberAdd.btnOkAfterMenu.Enabled = False
                Dim dr As DialogResult = frmMemberAdd.ShowDialog()
                If dr = DialogResult.OK Then
                    intMemberKey = frmMemberAdd.fnGetMemberKey
                    strMemberName = frmMemberAdd.fnGetMemberName
                End If
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberAddModal", ex)
        End Try

        ' Name comes first, key second.
        Return New RcCode(strMemberName, intMemberKey)
    End Function

    ''' <summary>
    ''' 엑셀 리스트로 회원 입력
    ''' </summary>
    Public Sub fnMemberAddExcel()
        Try
            ' The import dialog runs first. Only on OK are its success and failure results handed
            ' to a second dialog that displays them.
            Dim frmMemberAdd As New frmMemberAddByExcel("")
            Dim dr As DialogResult = frmMemberAdd.ShowDialog()

            If dr = DialogResult.OK Then
                Dim frmMemberAddResult As New frmMemberAddByExcelResult(frmMemberAdd.fnGetSuccessResult, frmMemberAdd.fnGetFailResult)
                frmMemberAddResult.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberAddExcel", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 고객 정보 수정
    ''' </summary>
    Public Function fnMemberModify(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        ' Key 0 (no selection) and -1 (non-member) are each refused with a message before any form
        ' is built, and the function returns False.
        If intMemberKey = 0 Then
            ShowMsg("정보를 수정할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intMemberKey = -1 Then
            ShowMsg("비회원은 회원 정보를 수정할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' Editing reuses the detailed add form, opened with the member's key and an empty
                ' seed number.
                Dim frmMemberModify As New frmMemberAddNew(intMemberKey, "")
                Dim dr As DialogResult = frmMemberModify.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    ' A form closed from ShowDialog is hidden, not disposed, so the same instance
                    ' can be shown again here modelessly, owned by OwnerForm. With Manual start
                    ' position it keeps the location it already has. The function still returns
                    ' False on this path.
                    frmMemberModify.StartPosition = FormStartPosition.Manual
                    frmMemberModify.Owner = OwnerForm
                    frmMemberModify.Show()
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberModify", ex)
            End Try

            Return blnRtn
        End If

    End Function

    ''' <summary>
    ''' 고객 팝업
    ''' </summary>
    Public Sub fnMemberPopup(ByVal OwnerForm As Form, ByVal intMemberKey As Integer)
        ' Uses the same 0 and -1 guards as fnMemberModify.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf intMemberKey = -1 Then
            ShowMsg("비회원은 회원 정보를 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            Try
                ' The info window is shown modelessly, so this call returns at once and reports
                ' nothing about when the window closes.
                Dim frmMemberInfo As New frmMemberInfo(intMemberKey)

                frmMemberInfo.Owner = OwnerForm
                frmMemberInfo.Show()

            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPopup", ex)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' 고객 제거
    ''' </summary>
    Public Function fnMemberRemove(ByVal intMemberKey As Integer, ByVal strMemberName As String, ByVal blnPayRemoveTF As Boolean, ByVal blnReserveRemoveTF As Boolean, ByVal blnCounselRemoveTF As Boolean, ByVal blnMsgTF As Boolean) As Boolean
        Dim blnRtn As Boolean = False

        Try
            ' The procedure's scalar result is ignored, so success here means only that no
            ' exception was thrown. The three flags are passed through to the procedure with the
            ' member delete.
            fnGetExecProcScalar(SV_MAIN, _
                                "CS_MEMBER_DELETE", _
                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                New SqlParameter("@MemberKey", intMemberKey), _
                                New SqlParameter("@PayRemoveTF", blnPayRemoveTF), _
                                New SqlParameter("@ReserveRemoveTF", blnReserveRemoveTF), _
                                New SqlParameter("@CounselRemoveTF", blnCounselRemoveTF))

            ' The message appears only when blnMsgTF is True. It is shown before the work log is
            ' written.
            If blnMsgTF Then
                ShowMsg("회원 정보가 삭제되었습니다.", MsgBoxStyle.Information)
            End If

            Dim strContent As String = ""
            strContent = "[" & strMemberName & "] 회원 삭제"

            If blnPayRemoveTF Or blnReserveRemoveTF Or blnCounselRemoveTF Then
                strContent &= "("
                If blnPayRemoveTF Then
                    strContent &= "판매, "
                End If
                If blnReserveRemoveTF Then
                    strContent &= "예약, "
                End If
                If blnCounselRemoveTF Then
                    strContent &= "상담, "
                End If
                ' Trim must run before TrimEnd, because each added item ends with a comma and a
                ' space. With the sale and counsel flags set, the text is "[name] 회원 삭제(판매, 상담, ".
                ' Trim drops the last space, TrimEnd drops the comma, and the closing part makes
                ' "[name] 회원 삭제(판매, 상담 함께 삭제)".
                strContent = strContent.Trim().TrimEnd(","c)
                strContent &= " 함께 삭제)"
            End If

            ' The log entry uses the composed text and the member key, so it carries the name the
            ' caller passed in.
            fnAddWorking(WORK_DELETE, strContent, intMemberKey, 0, 0, 0, False)

            ' True means the delete call and the log call both finished without an exception.
            blnRtn = True
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberRemove", ex)
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' 고객 태그 수정
    ''' </summary>
    Public Function fnMemberTagModify(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intMemberKey = -1 Then
            ShowMsg("비회원은 태그를 설정할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                Dim frmMemberTagModify As New frmMemberTagModify(intMemberKey)
                Dim dr As DialogResult = frmMemberTagModify.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    frmMemberTagModify.StartPosition = FormStartPosition.Manual
                    frmMemberTagModify.Owner = OwnerForm
                    frmMemberTagModify.Show()
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberTagModify", ex)
            End Try

            Return blnRtn
        End If
    End Function
#End Region


#Region "회원 판매 관련 Function"
    ''' <summary>
    ''' 정기결제 판매 추가
    ''' </summary>
    Public Function fnMemberPaymentServiceAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        ' Only key 0 is refused here, so -1 reaches the form.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' The two branches differ only in the form class, and both follow the same OK/No
                ' handling.
                If VARS_PAY_UI_TYPE = 0 Then
                    Dim frmMemberPaymentAdd As New frmMemberPaymentAddService(intMemberKey)
                    Dim dr As DialogResult = frmMemberPaymentAdd.ShowDialog()

                    If dr = DialogResult.OK Then
                        blnRtn = True
                    ElseIf dr = DialogResult.No Then
                        frmMemberPaymentAdd.StartPosition = FormStartPosition.Manual
                        frmMemberPaymentAdd.Owner = OwnerForm
                        frmMemberPaymentAdd.Show()
                    End If
                Else
                    Dim frmMemberPaymentAdd As New frmMemberPaymentAddServiceNew(intMemberKey)
                    Dim dr As DialogResult = frmMemberPaymentAdd.ShowDialog()

                    If dr = DialogResult.OK Then
                        blnRtn = True
                    ElseIf dr = DialogResult.No Then
                        frmMemberPaymentAdd.StartPosition = FormStartPosition.Manual
                        frmMemberPaymentAdd.Owner = OwnerForm
                        frmMemberPaymentAdd.Show()
                    End If
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentServiceAdd", ex)
            End Try

            Return blnRtn
        End If
    End Function

    ''' <summary>
    ''' 회원 판매 추가
    ''' </summary>
    Public Function fnMemberPaymentAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, Optional intReserveKey As Integer = 0, Optional intPaymentKey As Integer = 0, Optional intProductType As Integer = -1) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' When the saved preference is the simple form, the full payment forms are skipped
                ' entirely.
                If My.Settings.CONFIG_PAYMENT_SIMPLE_TF Then
                    blnRtn = fnMemberPaymentSimpleAdd(OwnerForm, intMemberKey, intReserveKey, intPaymentKey)
                Else
                    'PAY_UI_TYPE : 결제 기존 / 신규 버전
                    If VARS_PAY_UI_TYPE = 0 Then
                        ' Owner is set before ShowDialog, so the No branch only has to change the
                        ' start position before showing the form again.
                        Dim frmMemberPaymentAdd As New frmMemberPaymentAdd(intMemberKey, 0, intReserveKey, intPaymentKey)
                        frmMemberPaymentAdd.Owner = OwnerForm
                        Dim dr As DialogResult = frmMemberPaymentAdd.ShowDialog()

                        If dr = DialogResult.OK Then
                            blnRtn = True
                        ElseIf dr = DialogResult.Yes Then
                            My.Settings.CONFIG_PAYMENT_SIMPLE_TF = True
                            My.Settings.Save()
                            blnRtn = fnMemberPaymentSimpleAdd(OwnerForm, intMemberKey, intReserveKey, intPaymentKey)
                        ElseIf dr = DialogResult.No Then
                            frmMemberPaymentAdd.StartPosition = FormStartPosition.Manual
                            frmMemberPaymentAdd.Show()

                        End If
                    Else
                        ' Only this newer form receives intProductType. The switch to the simple
                        ' form below does not pass it on.
                        Dim frmMemberPaymentAdd As New frmMemberPaymentAddNew(intMemberKey, 0, intReserveKey, intPaymentKey, intProductType)
                        frmMemberPaymentAdd.Owner = OwnerForm
                        Dim dr As DialogResult = frmMemberPaymentAdd.ShowDialog()

                        If dr = DialogResult.OK Then
                            blnRtn = True
                        ElseIf dr = DialogResult.Yes Then
                            My.Settings.CONFIG_PAYMENT_SIMPLE_TF = True
                            My.Settings.Save()
                            blnRtn = fnMemberPaymentSimpleAdd(OwnerForm, intMemberKey, intReserveKey, intPaymentKey)
                        ElseIf dr = DialogResult.No Then
                            frmMemberPaymentAdd.StartPosition = FormStartPosition.Manual
                            frmMemberPaymentAdd.Show()

                        End If
                    End If
                End If

            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentAdd", ex)
            End Try

            Return blnRtn
        End If
    End Function

    ''' <summary>
    ''' 회원 판매 추가
    ''' </summary>
    Public Function fnMemberPaymentSimpleAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, Optional intReserveKey As Integer = 0, Optional intPaymentKey As Integer = 0) As Boolean
        Dim blnRtn As Boolean = False

        Try
            ' The simple form gets only the member key. intReserveKey and intPaymentKey are kept
            ' only to pass back to fnMemberPaymentAdd if the user switches forms.
            Dim frmSimple As New frmMemberPaymentAddSimple(intMemberKey)
            Dim dr As DialogResult = frmSimple.ShowDialog()

            If dr = DialogResult.OK Then
                blnRtn = True
            ElseIf dr = DialogResult.Yes Then
                ' The setting must be cleared before the call. fnMemberPaymentAdd checks
                ' CONFIG_PAYMENT_SIMPLE_TF first, and while it is True it sends control straight
                ' back here. Because intProductType is not passed, the full form gets its default
                ' of -1.
                My.Settings.CONFIG_PAYMENT_SIMPLE_TF = False
                My.Settings.Save()
                blnRtn = fnMemberPaymentAdd(OwnerForm, intMemberKey, intReserveKey, intPaymentKey)
            ElseIf dr = DialogResult.No Then
                frmSimple.StartPosition = FormStartPosition.Manual
                frmSimple.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberPaymentSimpleAdd", ex)
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' 회원 판매 수정
    ''' </summary>
    Public Function fnMemberPaymentModify(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intMemberPaymentKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        ' Both the member key and the payment key must be non-zero before the edit form opens.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intMemberPaymentKey = 0 Then
            ShowMsg("수정할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                Dim frmPaymentModify As New frmMemberPaymentModify2(intMemberKey, intMemberPaymentKey)
                Dim dr As DialogResult = frmPaymentModify.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    frmPaymentModify.StartPosition = FormStartPosition.Manual
                    frmPaymentModify.Owner = OwnerForm
                    frmPaymentModify.Show()
                End If

            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentModify", ex)
            End Try

            Return blnRtn
        End If
    End Function

    ''' <summary>
    ''' 회원 판매 삭제
    ''' </summary>
    Public Function fnMemberPaymentRemove(ByVal intMemberKey As Integer, ByVal intMemberPaymentKey As Integer) As Boolean
        Dim blnRtn As Boolean = False
        Try
            ' Neither key is checked, so callers must pass a payment that has already been chosen.
            ' The scalar result is not inspected, and any call that finishes without an exception
            ' is logged and returns True.
            fnGetExecProcScalar(SV_MAIN, _
                                "CS_MEMBER_PAYMENT_DELETE", _
                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                New SqlParameter("@PaymentKey", intMemberPaymentKey))

            fnAddWorking(WORK_DELETE, "회원 판매 내역 삭제", intMemberKey, 0, 0, 0, False)
            blnRtn = True

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberPaymentRemove", ex)
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' 회원 판매 환불
    ''' </summary>
    Public Function fnMemberPaymentRefund(ByVal intMemberKey As Integer, ByVal intMemberPaymentKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        ' Only the payment key is checked, and the member key goes to the refund form as given.
        ' There is no modeless path: any result other than OK returns False.
        If intMemberPaymentKey = 0 Then
            ShowMsg("환불할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return blnRtn
        Else
            Try
                Dim frmMemberRefundAdd As New frmMemberRefundAdd(intMemberKey, intMemberPaymentKey)
                Dim dr As DialogResult = frmMemberRefundAdd.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentRefund", ex)
            End Try

            Return blnRtn
        End If

    End Function
#End Region


#Region "회원권 연기 관련 Function"
    ''' <summary>
    ''' 회원권 연기 추가
    ''' </summary>
    Public Function fnMemberPaymentDelayAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intPaymentKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intPaymentKey = 0 Then
            ShowMsg("연기할 회원권을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' Add and modify share frmMemberDelayAdd. Adding passes the payment key with delay
                ' key 0, and modifying passes payment key 0 with the delay key, so only one of the
                ' two is non-zero.
                Dim frmMemberDelayAdd As New frmMemberDelayAdd(intMemberKey, intPaymentKey, 0)
                Dim dr As DialogResult = frmMemberDelayAdd.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    frmMemberDelayAdd.StartPosition = FormStartPosition.Manual
                    frmMemberDelayAdd.Owner = OwnerForm
                    frmMemberDelayAdd.Show()
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentDelayAdd", ex)
            End Try

            Return blnRtn
        End If

    End Function

    ''' <summary>
    ''' 회원권 연기 수정
    ''' </summary>
    Public Function fnMemberPaymentDelayModify(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intDelayKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intDelayKey = 0 Then
            ShowMsg("수정할 연기 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' Payment key 0 with a non-zero delay key opens the shared form on an existing
                ' delay.
                Dim frmMemberDelayAdd As New frmMemberDelayAdd(intMemberKey, 0, intDelayKey)
                Dim dr As DialogResult = frmMemberDelayAdd.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    frmMemberDelayAdd.StartPosition = FormStartPosition.Manual
                    frmMemberDelayAdd.Owner = OwnerForm
                    frmMemberDelayAdd.Show()
                End If

            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberPaymentDelayModify", ex)
            End Try

            Return blnRtn
        End If
    End Function

    ''' <summary>
    ''' 회원권 연기 삭제
    ''' </summary>
    Public Function fnMemberPaymentDelayRemove(ByVal intMemberKey As Integer, ByVal intDelayKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        ' Warns that deleting the delay returns the expiry to what it was before the extension.
        ' Answering No returns False before the database is touched.
        If ShowMsg("연기 내역 삭제시 연장한 기간이 현재 시점의 만기일에서 다시 원래대로 돌아갑니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return blnRtn
        End If

        Try
            Dim intRtn As Integer = fnGetExecProcScalar(SV_MAIN, _
                                                        "CS_MEMBER_PAYMENT_DELAY_DELETE", _
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                        New SqlParameter("@DelayKey", intDelayKey))

            ' The procedure signals success with 1. Any other value skips the log and returns
            ' False, even though no exception occurred.
            If intRtn = 1 Then
                fnAddWorking(WORK_DELETE, "회원 연기 삭제", intMemberKey, 0, 0, 0, False)
                blnRtn = True
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberPaymentDelayRemove", ex)
        End Try

        Return blnRtn
    End Function
#End Region


#Region "회원 메시지 관련 Function"

    ''' <summary>
    ''' 즉시메시지 발송
    ''' </summary>
    Public Function fnMemberSmsSend(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal lvSourceList As RiverLsitView, Optional blnSmsModeTF As Boolean = False) As Boolean
        Dim blnRtn As Boolean = False

        ' A list of Nothing skips the empty check and is passed to the form unchanged. Only a list
        ' that exists but has no items is refused.
        If lvSourceList IsNot Nothing Then
            If lvSourceList.Items.Count = 0 Then
                ShowMsg("전송 대상 회원이 없습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        Try
            ' blnSmsModeTF is passed to the form unchanged.
            Dim frmSmsSend As New frmSmsSendNew(intMemberKey, lvSourceList, blnSmsModeTF)
            Dim dr As DialogResult = frmSmsSend.ShowDialog()

            If dr = DialogResult.OK Then
                blnRtn = True
            ElseIf dr = DialogResult.No Then
                frmSmsSend.StartPosition = FormStartPosition.Manual
                frmSmsSend.Owner = OwnerForm
                frmSmsSend.Show()
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberSmsSend", ex)
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' This overload gives the form a file name instead of a list and checks no recipients.
    ''' fnMemberFormPrint calls it with the print image path and blnSmsModeTF True.
    ''' </summary>
    Public Function fnMemberSmsSend(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal strFileName As String, Optional blnSmsModeTF As Boolean = False) As Boolean
        Dim blnRtn As Boolean = False

        Try
            Dim frmSmsSend As New frmSmsSendNew(intMemberKey, strFileName, blnSmsModeTF)
            Dim dr As DialogResult = frmSmsSend.ShowDialog()

            If dr = DialogResult.OK Then
                blnRtn = True
            ElseIf dr = DialogResult.No Then
                frmSmsSend.StartPosition = FormStartPosition.Manual
                frmSmsSend.Owner = OwnerForm
                frmSmsSend.Show()
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberSmsSend", ex)
        End Try

        Return blnRtn
    End Function
#End Region

#Region "인증번호 전송"
    ''' <summary>
    ''' Opens the verification-number dialog for one member with the usual OK/No handling. Only key
    ''' 0 is refused.
    ''' </summary>
    Public Function fnMemberAuth(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                Dim frmMemberAuth As New frmMemberAuth(intMemberKey)
                Dim dr As DialogResult = frmMemberAuth.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                ElseIf dr = DialogResult.No Then
                    frmMemberAuth.StartPosition = FormStartPosition.Manual
                    frmMemberAuth.Owner = OwnerForm
                    frmMemberAuth.Show()
                End If

            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberAuth", ex)
            End Try

            Return blnRtn
        End If
    End Function
#End Region


#Region "회원 e-mail 관련 함수"
    ''' <summary>
    ''' e-mail 발송
    ''' </summary>
    Public Function fnMemberEmailSend(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal lvSourceList As RiverLsitView) As Boolean
        Dim blnRtn As Boolean = False

        ' lvSourceList is read before the Try, so it must not be Nothing. An empty list is refused
        ' with a message.
        If lvSourceList.Items.Count = 0 Then
            ShowMsg("전송 대상 회원이 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            Dim frmEmailSend As New frmEmailSend(intMemberKey, lvSourceList)
            Dim dr As DialogResult = frmEmailSend.ShowDialog()

            If dr = DialogResult.OK Then
                blnRtn = True
            ElseIf dr = DialogResult.No Then
                frmEmailSend.StartPosition = FormStartPosition.Manual
                frmEmailSend.Owner = OwnerForm
                frmEmailSend.Show()
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberEmailSend", ex)
        End Try

        Return blnRtn
    End Function
#End Region

#Region "회원 차수 설정 관련 함수"
    ''' <summary>
    ''' 회원 차수 정보 수정
    ''' </summary>
    Public Function fnMemberGroupModify(ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' Only OK counts. Any other result, including No, returns False without showing
                ' the form again.
                Dim frmMemberGroupModify As New frmMemberGroupModify(intMemberKey)
                Dim dr As DialogResult = frmMemberGroupModify.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberGroupModify", ex)
            End Try

            Return blnRtn
        End If

    End Function
#End Region

#Region "문자 수신여부 설정 관련 함수"
    ''' <summary>
    ''' 회원 문자 수신여부 정보 수정
    ''' </summary>
    Public Function fnMemberMsgRcvModify(ByVal intMemberKey As Integer) As Boolean
        Dim blnRtn As Boolean = False

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                ' Same handling as fnMemberGroupModify: OK returns True, and any other close
                ' returns False.
                Dim frmMemberMsgRcvInfoModify As New frmMemberMsgRcvInfoModify(intMemberKey)
                Dim dr As DialogResult = frmMemberMsgRcvInfoModify.ShowDialog()

                If dr = DialogResult.OK Then
                    blnRtn = True
                End If
            Catch ex As Exception
                fnErrorReport("FUNC_MEMBER:fnMemberMsgRcvModify", ex)
            End Try

            Return blnRtn
        End If

    End Function
#End Region

#Region "서식 출력"
    ''' <summary>
    ''' 서식 출력
    ''' </summary>
    Public Function fnMemberFormPrint(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, _
                                      ByVal strMemberName As String, ByVal strMemberMobile As String, _
                                      ByVal strFaxNum As String, _
                                      Optional PaymentKey As Integer = 0, Optional CounselKey As Integer = 0, Optional ReserveKey As Integer = 0) As Boolean
        Dim blnRtn As Boolean = False

        Try
            ' The form gets the member key plus the payment, counsel and reservation keys, each 0
            ' unless the caller passes it.
            Dim frmMemberFormPrint As New frmMemberFormPrint(intMemberKey, PaymentKey, CounselKey, ReserveKey)
            frmMemberFormPrint.BuyerFax = strFaxNum
            ' The image path is built before the dialog opens, from VARS_PATH\temp, the member key
            ' and a yyyyMMddHHmm stamp; for member 42 the name is fax_42_ followed by the stamp
            ' and .jpg. The fax and SMS steps receive this same path.
            frmMemberFormPrint.BuyerFaxFileName = VARS.VARS_PATH & "\temp\fax_" & intMemberKey & "_" & Now.ToString("yyyyMMddHHmm") & ".jpg"
            If frmMemberFormPrint.ShowDialog = DialogResult.OK Then

                ' fnGetResult selects the follow-up: 1 opens the fax dialog with the title and
                ' image path, 2 sends the image through the SMS form, and any other value does
                ' nothing more. OK alone makes the function return True, whatever the follow-up
                ' does.
                If frmMemberFormPrint.fnGetResult = 1 Then  'FAX
                    Dim frmFaxSend As New frmFaxSend(intMemberKey, strMemberName, strMemberMobile, strFaxNum, frmMemberFormPrint.fnGetPrintTitle, frmMemberFormPrint.BuyerFaxFileName)
                    frmFaxSend.ShowDialog()
                ElseIf frmMemberFormPrint.fnGetResult = 2 Then  'SMS
                    fnMemberSmsSend(OwnerForm, intMemberKey, frmMemberFormPrint.BuyerFaxFileName, True)
                End If

                blnRtn = True
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberFormPrint", ex)
        End Try

        Return blnRtn
    End Function

#End Region

#Region "회원 사진 관련 함수"
    ''' <summary>
    ''' Keeps a local copy at VARS_PATH\Photo\m_&lt;key&gt;.jpg and compares it with dtPhotoRegDate.
    ''' A copy older than that date is deleted and downloaded again, a missing copy is downloaded,
    ''' and a current copy is loaded from disk. When bPhotoTF is False, the copy is removed and
    ''' Nothing is returned.
    ''' </summary>
    Public Function fnGetMemberPhoto(ByVal MemberKey As Integer, ByVal bPhotoTF As Boolean, dtPhotoRegDate As DateTime) As Image
        Dim imgRtn As Image = Nothing

        Try
            ' Server location of the member's photo, built from the login user key and the member
            ' key. It is used only when a download is needed.
            Dim path = Trim(fnFilesUrl("http://photos.example/Service/RenriLia/") & "member/" & VARS.VARS_LOGIN_USER_KEY & "/m_" & MemberKey & ".jpg")

            Dim blnGetServerTF As Boolean = False
            Dim strFileName As String = VARS.VARS_PATH & "\Photo\m_" & MemberKey & ".jpg"

            If bPhotoTF Then
                If File.Exists(strFileName) Then
                    Dim FIL As FileInfo = New FileInfo(strFileName)
                    If FIL.LastWriteTime < dtPhotoRegDate Then  'DB에 기록된 사진에 비해 파일이 구하면 삭제 후 서버에서 취득
                        Try
                            ' A read-only flag would make Delete fail, so it is cleared first.
                            ' Errors while deleting are swallowed, and the download still runs,
                            ' overwriting the file through FileMode.Create.
                            If FIL.IsReadOnly Then
                                FIL.IsReadOnly = False
                            End If
                            FIL.Delete()
                        Catch
                        End Try
                        blnGetServerTF = True
                    End If
                Else
                    blnGetServerTF = True
                End If

                If blnGetServerTF Then
                    ' A Nothing result means the server returned no image, and the branch below
                    ' clears the member's photo flag.
                    imgRtn = RcUserLib.fnGetUrlImage(path)
                    If imgRtn IsNot Nothing Then
                        ' Written and read through streams: Mono's image saver and loader take the
                        ' path's backslashes as part of the name, where MONO_IOMAP maps them to folders.
                        Using fs As New FileStream(strFileName, FileMode.Create)
                            imgRtn.Save(fs, Drawing.Imaging.ImageFormat.Jpeg)
                        End Using
                    Else
                        ' The stored flag is set to False, so the database no longer records a
                        ' photo for this member.
                        sbMemberPhotoStatusUpdate(MemberKey, False)
                    End If
                Else
                    If File.Exists(strFileName) Then
                        ' Loading the bytes into a MemoryStream leaves no open handle on the
                        ' cached file, so a later delete or overwrite of it can succeed. The
                        ' stream is not closed because GDI+ needs it for as long as the image
                        ' lives.
                        imgRtn = Image.FromStream(New MemoryStream(File.ReadAllBytes(strFileName)))
                    Else
                        imgRtn = Nothing
                    End If
                End If
            Else
                imgRtn = Nothing
                ' With no photo registered, the cached copy is deleted. Access and IO errors are
                ' ignored, which leaves the old file in place.
                If File.Exists(strFileName) Then
                    Try
                        File.Delete(strFileName)
                    Catch et As UnauthorizedAccessException
                    Catch et2 As IO.IOException
                    End Try
                End If
            End If

        Catch ex As Exception
            ' A failure whose message contains "404" is treated as a photo missing on the server:
            ' the result becomes Nothing and the photo flag is cleared. Any other failure is
            ' reported with the member key, and an image already downloaded before the failure is
            ' still returned.
            If InStr(ex.Message, "404") > 0 Then
                imgRtn = Nothing
                sbMemberPhotoStatusUpdate(MemberKey, False)
            Else
                fnErrorReport("FUNC_MEMBER:fnGetMemberPhoto", ex, "MemberKey: " & MemberKey)
            End If
        End Try

        Return imgRtn
    End Function

    ''' <summary>
    ''' Writes the member's photo flag through the select helper and does not use the returned
    ''' table. Errors are reported with the member key and not rethrown, so fnGetMemberPhoto
    ''' continues even if the update fails.
    ''' </summary>
    Public Sub sbMemberPhotoStatusUpdate(ByVal MemberKey As Integer, ByVal PhotoTF As Boolean)
        Try
            fnGetExecProcSelect(SV_MAIN, _
                     "CS_MEMBER_ETCINFO_UPDATE_PHOTO", _
                     New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                     New SqlParameter("@MemberKey", MemberKey), _
                     New SqlParameter("@PhotoTF", PhotoTF))

        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:sbMemberPhotoStatusUpdate", ex, "MemberKey: " & MemberKey)
        End Try
    End Sub
#End Region

End Module

' Provides a compact form for registering a new member, which a host window fills in, validates
' and then saves. On load, the control sets its labels and combo boxes from the custom names,
' restores the saved auto-number choice and can prefill the mobile field. The host reads the name,
' mobile and SMS choice through the getters, calls fnGetValidate, then calls fnMemberRegister.
' That method inserts the member and, when it gets a positive key back, adds empty company and
' bank rows for it. The duplicate-check button counts members with the same mobile; if the user
' picks one in the dialog, the control raises DuplicateMobile with that member's key.
Imports System.Data.SqlClient

Public Class ucMemberAdd
    ''' <summary>
    ''' Holds the last result of the member-number query; only UpdateInfo_MemberNo fills or reads
    ''' it.
    ''' </summary>
    Dim dt As DataTable

    Public Property intMemberKey As Integer = 0
    ''' <summary>
    ''' Set this before the control loads, because the load handler puts it into the SMS checkbox
    ''' text; it also appears in the work log and in the member-limit message.
    ''' </summary>
    Public Property strCallType As String = "예약"
    ''' <summary>
    ''' Read only once, at load, so it must be set before the control is shown; an empty value
    ''' leaves the mobile box untouched.
    ''' </summary>
    Public Property strSeedPhone As String = ""

    ''' <summary>
    ''' Raised only after the duplicate dialog returns OK, carrying the key of the member chosen
    ''' there.
    ''' </summary>
    Public Event DuplicateMobile(ByVal intMemberKey As Integer)

    Private Sub ucMemberAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.EnableNotifyMessage, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()

        sbInitCustomName()

        'combo
        FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, CUSTOM_NAME_MEMBERGROUP & " 선택")
        FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRange, CUSTOM_NAME_AGERANGE & " 선택")
        FUNC_COMBO.fnSetAutoComboRegReason(cboRegReason, CUSTOM_NAME_REGREASON & " 선택")
        FUNC_COMBO.fnSetAutoComboAdverChannel(cboAdverChannel, CUSTOM_NAME_ADVERCHANNEL & " 선택")

        ' The combos are filled just above, so selecting index 0 here needs that order; the group
        ' combo then never starts with no selection.
        cboMemberGroup.SelectedIndex = 0

        'check
        chkAutoMemberNo.Checked = My.Settings.CONFIG_AUTO_MEMBERNO
        chkSmsSendTF.fnGetText = $"{strCallType} 알림 전송"

        If strSeedPhone.Length > 0 Then
            txtMobile1.Text = strSeedPhone
        End If

        If VARS_LOGIN_TEST_MODE_TF = True Then
            txtMobile1.Enabled = False
        End If
    End Sub

    Private Sub sbInitCustomName()
        ' Without the flag, the labels keep the text they were given in the designer.
        If CUSTOM_NAME_SET_TF Then
            lblMemberNo.Text = CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME
            lblNickName.Text = CUSTOM_NAME_NICKNAME
            lblAgeRange.Text = CUSTOM_NAME_AGERANGE
            lblMemberGroup.Text = CUSTOM_NAME_MEMBERGROUP
            lblRegReason.Text = CUSTOM_NAME_REGREASON
            lblAdverChannel.Text = CUSTOM_NAME_ADVERCHANNEL

            lblMobile1.Text = CUSTOM_NAME_MOBILE1

            lblEtc1.Text = CUSTOM_NAME_ETC1
            lblEtc2.Text = CUSTOM_NAME_ETC2
        End If
    End Sub

    Public Function fnGetMemberName() As String
        Return txtMemberName.Text
    End Function

    Public Function fnGetMemberMobile() As String
        Return txtMobile1.Text
    End Function


    Public Function fnGetSmsSendTF() As Boolean
        Return chkSmsSendTF.Checked
    End Function

    ''' <summary>
    ''' If the query returns several rows, each one overwrites the box, so the last row wins; with
    ''' no rows, the existing text stays.
    ''' </summary>
    Private Sub UpdateInfo_MemberNo()
        Try

            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_MEMBERNO",
                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' Exceptions are reported rather than thrown, so a failed lookup leaves the member
            ' number as it was.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtMemberNo.Text = dr("MemberNo").ToString
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Function fnGetValidate() As Boolean
        ' Only the case where both fields are empty fails, so a name alone or a mobile alone is
        ' enough to pass.
        If txtMemberName.Text.Length = 0 And txtMobile1.Text.Length = 0 Then
            ShowMsg(CUSTOM_NAME_MEMBERNAME & " 또는 " & CUSTOM_NAME_MOBILE1 & "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtMemberName.Focus()
            Return False
        End If

        Return True
    End Function

    Public Function fnMemberRegister(ByVal strUserName As String) As Integer

        Dim intResult As Integer = 0

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The panel is locked so inputs can't change while the insert runs; the Finally block
            ' unlocks it on every path.
            pnlMemberInfo.Enabled = False

            ' If a combo has no selection, its value falls back to "0", so the key is 0; the
            ' mobile is stored without dashes, one checkbox sets all three marketing flags, and
            ' CRLF in the memo becomes LF.
            intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_INSERT",
                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlParameter("@MemberKey", intMemberKey),
                    New SqlParameter("@MemberGroupKey", CInt(RiverControl.RcCode.fnGetComboValue(cboMemberGroup, "0"))),
                    New SqlParameter("@UserName", strUserName),
                    New SqlParameter("@MemberNo", txtMemberNo.Text),
                    New SqlParameter("@MemberName", txtMemberName.Text),
                    New SqlParameter("@NickName", txtNickName.Text),
                    New SqlParameter("@Gender", rsGender.fnGetValue),
                    New SqlParameter("@AgeRange", CInt(RiverControl.RcCode.fnGetComboValue(cboAgeRange, "0"))),
                    New SqlParameter("@Mobile1", txtMobile1.Text.Replace("-", "")),
                    New SqlParameter("@Mobile2", ""),
                    New SqlParameter("@TelNum", ""),
                    New SqlParameter("@FaxNum", ""),
                    New SqlParameter("@TelMemo", ""),
                    New SqlParameter("@CardNumber", ""),
                    New SqlParameter("@KioskPwd", ""),
                    New SqlParameter("@PostRevDiv", True),
                    New SqlParameter("@MemberAddr", ""),
                    New SqlParameter("@MemberZip", ""),
                    New SqlParameter("@Email", ""),
                    New SqlParameter("@Homepage", ""),
                    New SqlParameter("@RegReasonKey", CInt(RiverControl.RcCode.fnGetComboValue(cboRegReason, "0"))),
                    New SqlParameter("@AdverChannelKey", CInt(RiverControl.RcCode.fnGetComboValue(cboAdverChannel, "0"))),
                    New SqlParameter("@BirthYear", 0),
                    New SqlParameter("@BirthMonth", 0),
                    New SqlParameter("@BirthDay", 0),
                    New SqlParameter("@WeddingYear", 0),
                    New SqlParameter("@WeddingMonth", 0),
                    New SqlParameter("@WeddingDay", 0),
                    New SqlParameter("@AnniName", ""),
                    New SqlParameter("@AnniYear", 0),
                    New SqlParameter("@AnniMonth", 0),
                    New SqlParameter("@AnniDay", 0),
                    New SqlParameter("@CounselTF", False),
                    New SqlParameter("@CounselReserve", Now),
                    New SqlParameter("@CarName", ""),
                    New SqlParameter("@CarNumber", ""),
                    New SqlParameter("@RegDate", Now),
                    New SqlParameter("@EndTF", False),
                    New SqlParameter("@EndDate", Now),
                    New SqlParameter("@EtcInfo1", txtEtcInfo1.Text),
                    New SqlParameter("@EtcInfo2", txtEtcInfo2.Text),
                    New SqlParameter("@SmsTF", True),
                    New SqlParameter("@PushTF", True),
                    New SqlParameter("@EmailTF", True),
                    New SqlParameter("@MarketingTF", chkMarketingTF.Checked),
                    New SqlParameter("@MarketingPushTF", chkMarketingTF.Checked),
                    New SqlParameter("@MarketingEmailTF", chkMarketingTF.Checked),
                    New SqlParameter("@EtcMemo", txtMemberMemo.Text.Replace(vbCrLf, vbLf))
            )

            ' Only a positive result counts as a new key; zero and negative values go to the
            ' message branch below.
            If intResult > 0 Then

                '기본 테이블
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COMPANY_INSERT",
                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                       New SqlParameter("@MemberKey", intResult),
                       New SqlParameter("@JobName", ""),
                       New SqlParameter("@CompanyTitle", ""),
                       New SqlParameter("@JobPart", ""),
                       New SqlParameter("@JobPosition", ""),
                       New SqlParameter("@TelNum", ""),
                       New SqlParameter("@FaxNum", ""),
                       New SqlParameter("@CompanyAddr", "")
               )

                ' These linked rows are written with the new key (intResult), not the old
                ' intMemberKey.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_BANKINFO_INSERT",
                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                       New SqlParameter("@MemberKey", intResult),
                       New SqlParameter("@BankName", ""),
                       New SqlParameter("@BankNickname", ""),
                       New SqlParameter("@AccountNumber", ""),
                       New SqlParameter("@BankOwner", "")
               )

                ' The auto-number choice is saved only after a successful insert, so a cancelled
                ' or failed registration does not change it.
                My.Settings.CONFIG_AUTO_MEMBERNO = chkAutoMemberNo.Checked
                My.Settings.Save()

                ' Replacing the key here lets the host read the new member through intMemberKey.
                intMemberKey = intResult

                FUNC_WORKLOG.fnAddWorking(WORK_INSERT, $"회원 등록 ({strCallType}자동등록)", intMemberKey, 0, 0, 0, False)

            Else
                If intResult = -3 Then
                    ShowMsg($"등록 가능한 회원수를 초과하여 신규 회원 {strCallType}을 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
                Else
                    ShowMsg($"프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If

        Catch ex As Exception
            ' If the insert already returned a key but a later step threw, the key is kept and
            ' returned; if the failure came before a key, for example in CInt or in the insert
            ' itself, the result becomes -99.
            If intResult > 0 Then
                intMemberKey = intResult
            Else
                intResult = -99
            End If
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMemberInfo.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

        ' Callers get the new member key when it is positive, -3 when the member limit is reached,
        ' -99 when an exception was caught here before a key was returned, and any other value of zero or less for other
        ' failures.
        Return intResult
    End Function

    Private Sub btnDupliCheckMobile_Click(sender As Object, e As EventArgs) Handles btnDupliCheckMobile.Click
        ' An empty mobile stops the check before any database call is made.
        If txtMobile1.Text.Length = 0 Then
            ShowMsg(CUSTOM_NAME_MOBILE1 & "을(를) 입력하면 중복 등록 여부를 확인할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            ' Dashes are removed so the count matches mobiles stored in the same form the insert
            ' uses.
            Dim intDupliCount As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_COUNT",
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberMobile", txtMobile1.Text.Replace("-", ""))
                                ))

            If intDupliCount > 0 Then

                Try
                    ' The dialog receives an empty first argument and the dash-free mobile; the
                    ' Using block disposes it whether or not the user confirms.
                    Using frm As frmMemberDupliCheck = New frmMemberDupliCheck("", txtMobile1.Text.Replace("-", ""))
                        If frm.ShowDialog() = DialogResult.OK Then RaiseEvent DuplicateMobile(frm.fnGetMemberKey())
                    End Using
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
            Else
                ShowMsg("중복된 회원이 없습니다.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removing dashes on focus lets the user edit digits only; the insert and the duplicate check
    ''' strip them again anyway.
    ''' </summary>
    Private Sub txtMobile1_GotFocus(sender As Object, e As EventArgs) Handles txtMobile1.GotFocus
        txtMobile1.Text = txtMobile1.Text.Replace("-", "")
    End Sub

    Private Sub chkAutoMemberNo_CheckedChanged() Handles chkAutoMemberNo.CheckedChanged
        ' The number box is editable only for manual entry; checking the box fetches a number, and
        ' unchecking clears it so no stale auto number gets saved.
        txtMemberNo.Enabled = Not chkAutoMemberNo.Checked

        If chkAutoMemberNo.Checked Then
            UpdateInfo_MemberNo()
        Else
            txtMemberNo.Text = ""
        End If

    End Sub

End Class

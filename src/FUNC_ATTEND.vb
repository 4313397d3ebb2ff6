' Opens the attendance entry forms for members and non-members, and deletes attendance rows
' through stored procedures. Each entry routine shows its form as a modal dialog and reads the
' result. OK counts as success, No reopens the same form as a modeless window owned by the calling
' form, and any other result returns False. Deletions send the login user key with the attendance
' key and report True whenever the call does not throw. Exceptions go to fnErrorReport instead of
' reaching the caller.
Imports System.Data.SqlClient

Module FUNC_ATTEND

    Public Function fnMemberAttendAdd(OwnerForm As Windows.Forms.Form, intMemberKey As Integer, intMemberAttendKey As Integer) As Boolean
        ' Shortcut overload that uses the current time as the seed date and 0 as the seed pay key.
        Return fnMemberAttendAdd(OwnerForm, intMemberKey, intMemberAttendKey, Now, 0)
    End Function

    '--------------------------------------------------------------------------------
    '-- 회원출입 입력 
    '--------------------------------------------------------------------------------
    Public Function fnMemberAttendAdd(OwnerForm As Windows.Forms.Form, intMemberKey As Integer, intMemberAttendKey As Integer, dtpSeedDate As Date, intSeedPayKey As Integer) As Boolean
        ' A zero member key is taken as nothing chosen: the user is warned and no form opens.
        fnMemberAttendAdd = False

        If intMemberKey = 0 Then
            ShowMsg("출입 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Dim frm As Windows.Forms.Form
        Dim reVal As Windows.Forms.DialogResult

        Try
            frm = New frmMemberAttendAdd(intMemberKey, intMemberAttendKey, dtpSeedDate)
            ' The seed pay key is set after construction and before ShowDialog, so it is in place
            ' before the form is displayed.
            CType(frm, frmMemberAttendAdd).intSeedPayKey = intSeedPayKey
            reVal = frm.ShowDialog()

            '-- 독립폼일 경우
            If reVal = Windows.Forms.DialogResult.OK Then
                fnMemberAttendAdd = True
            ElseIf reVal = Windows.Forms.DialogResult.No Then
                ' A form closed from ShowDialog is hidden rather than disposed, so the same
                ' instance can be shown again. Here it becomes modeless, owned by OwnerForm and
                ' placed manually, and the function still returns False.
                frm.StartPosition = FormStartPosition.Manual
                frm.Owner = OwnerForm
                frm.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_ATTEND:fnMemberAttendAdd", ex)
        End Try
    End Function

    ''' <summary>
    ''' Edits an existing attendance row. Both the member key and the attendance key must be
    ''' non-zero, and each is checked with its own message.
    ''' </summary>
    Public Function fnMemberAttendModify(OwnerForm As Windows.Forms.Form, MemberKey As Integer, MemberAttendKey As Integer) As Boolean
        fnMemberAttendModify = False

        If MemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If MemberAttendKey = 0 Then
            ShowMsg("수정할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Dim frm As Windows.Forms.Form
        Dim reVal As Windows.Forms.DialogResult

        Try
            ' Uses the two-argument constructor, so neither a seed date nor a seed pay key is
            ' given.
            frm = New frmMemberAttendAdd(MemberKey, MemberAttendKey)
            reVal = frm.ShowDialog()

            '-- 독립폼일 경우
            If reVal = Windows.Forms.DialogResult.OK Then
                fnMemberAttendModify = True
            ElseIf reVal = Windows.Forms.DialogResult.No Then
                frm.StartPosition = FormStartPosition.Manual
                frm.Owner = OwnerForm
                frm.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_MEMBER:fnMemberAttendModify", ex)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    '-- 회원출입 삭제
    '--------------------------------------------------------------------------------
    Public Function fnMemberAttendRemove(intMemberAttendKey As Integer,
                                         Optional intTableYear As Integer = 0) As Boolean
        ' intTableYear defaults to 0 and is sent unchanged as @TableYear. Returns True once the
        ' call completes, whatever the procedure answers.
        fnMemberAttendRemove = False

        Try
            fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_ATTEND_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@AttendKey", intMemberAttendKey),
                               New SqlParameter("@TableYear", intTableYear))

            fnMemberAttendRemove = True
        Catch ex As Exception
            fnErrorReport("FUNC_ATTEND:fnMemberAttendRemove", ex)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    '-- 비회원출입 입력
    '--------------------------------------------------------------------------------
    Public Function fnNonMemberAttendAdd(OwnerForm As Windows.Forms.Form, intAttendKey As Integer) As Boolean
        ' There is no key check here: intAttendKey goes to the form as given, including 0.
        fnNonMemberAttendAdd = False

        Dim frm As Windows.Forms.Form
        Dim reVal As Windows.Forms.DialogResult

        Try
            frm = New frmNonMemberAttendAdd(intAttendKey)
            reVal = frm.ShowDialog()

            '-- 독립폼일 경우
            If reVal = Windows.Forms.DialogResult.OK Then
                fnNonMemberAttendAdd = True
            ElseIf reVal = Windows.Forms.DialogResult.No Then
                frm.StartPosition = FormStartPosition.Manual
                frm.Owner = OwnerForm
                frm.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_ATTEND:fnNonMemberAttendAdd", ex)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    '-- 비회원출입 삭제
    '--------------------------------------------------------------------------------
    Public Function fnNonMemberAttendRemove(intMemberAttendKey As Integer) As Boolean
        ' Same success rule as fnMemberAttendRemove, without a table year.
        fnNonMemberAttendRemove = False

        Try
            fnGetExecProcScalar(SV_MAIN, "CS_NONMEMBER_ATTEND_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@AttendKey", intMemberAttendKey))

            fnNonMemberAttendRemove = True
        Catch ex As Exception
            fnErrorReport("FUNC_ATTEND:fnMemberAttendRemove", ex)
        End Try
    End Function


End Module

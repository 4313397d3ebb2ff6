' Registers a text-message sender number, renames one, or requests an extension of its validity,
' depending on which constructor built the form. intSenderKey and blnExpireTF select the mode both
' in Load, which locks fields and sets the captions, and in btnOk_Click, which calls one of three
' procedures. Each procedure's scalar is handled the same way: above 0 closes with OK, -1 reports
' an already-registered number, and anything else shows the generic error. After a successful
' insert, intSenderKey holds the new key for fnGetSenderKey to return.
Imports System.Data.SqlClient

''' <summary>
''' Sender numbers for text messages. New(AuthMethod) adds one ("SMS" or "ARS"), and the caller
''' then opens frmConfigSenderNumDocAdd with fnGetSenderKey. New(SenderKey, True) extends the
''' number's validity; New(SenderKey, False) changes its name.
''' </summary>
Public Class frmConfigSenderNumAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Stays 0 until an insert succeeds. While it is 0, Load returns early and btnOk_Click takes
    ''' the insert branch.
    ''' </summary>
    Dim intSenderKey As Integer = 0
    Dim strAuthMethod As String = ""
    Dim blnExpireTF As Boolean = False

    Public Sub New(ByVal AuthMethod As String)
        InitializeComponent()
        strAuthMethod = AuthMethod
    End Sub

    Public Sub New(ByVal SenderKey As Integer, ByVal ExpireTF As Boolean)
        InitializeComponent()
        intSenderKey = SenderKey
        blnExpireTF = ExpireTF
    End Sub

    Public Function fnGetSenderKey() As Integer
        Return intSenderKey
    End Function

    Private Sub frmConfigSenderNumAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In add mode the number stays editable and the designer's captions remain.
        If intSenderKey = 0 Then Exit Sub

        ' A registered number can't be changed in either edit mode. Rename leaves only the name
        ' editable, and extend makes both read-only.
        txtSenderNumber.ReadOnly = True
        If blnExpireTF Then
            Me.Text = "발신번호 유효기간 연장"
            lblInfo.Text = "발신번호의 유효기간을 연장합니다."
            txtSenderName.ReadOnly = True
            btnOk.Text = "연장"
        Else
            Me.Text = "발신번호 수정"
            lblInfo.Text = "발신번호의 이름을 수정합니다."
            btnOk.Text = "수정"
        End If
        update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@SenderKey", intSenderKey),
                                            New SqlParameter("@UseTF", -1))
            ' Each returned row overwrites the same fields, so the last row's values are the ones
            ' that remain.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtSenderName.Text = dr("SenderName").ToString
                    ' The number is shown with hyphens; validation and the insert strip them
                    ' again.
                    txtSenderNumber.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("SenderNumber").ToString)
                    If blnExpireTF Then
                        ' In extend mode the info text shows the current LimitDate in
                        ' year-month-day form.
                        lblInfo.Text = "발신번호의 유효기간(" & CDate(dr("LimitDate")).ToString("yyyy-MM-dd") & ")을 연장합니다."
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disabled before checking, so a False return leaves everything locked until btnOk_Click
        ' re-enables it.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtSenderName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("발신번호 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Hyphens are removed, then the result must be 8 to 12 characters and numeric. For
        ' example, "02-123-4567" becomes "021234567", which is 9 characters and passes.
        Dim strNumber As String = txtSenderNumber.Text.Replace("-", "").Trim
        If strNumber.Length < 8 Or strNumber.Length > 12 Or Not IsNumeric(strNumber) Then
            FUNC_MSGBOX.ShowMsg("발신번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If
        ' Demo mode is tested last, so it refuses all three modes only after the fields pass.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 수정할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intResult As Integer = 0

            If intSenderKey = 0 Then
                intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_INSERT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AuthMethod", strAuthMethod),
                                            New SqlParameter("@SenderName", txtSenderName.Text.Trim),
                                            New SqlParameter("@SenderNumber", txtSenderNumber.Text.Replace("-", "").Trim)))
                If intResult > 0 Then
                    ' Storing the returned key is what makes fnGetSenderKey give the caller the
                    ' new number for the document step.
                    intSenderKey = intResult
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 발신 번호 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("발신번호가 등록되었습니다. 이어서 서류를 제출하여 주세요.", MsgBoxStyle.Information)
                End If
            ElseIf blnExpireTF Then
                ' Extension sends only the sender key; the name and number boxes are not used.
                intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_UPDATE_EXPIRE",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@SenderKey", intSenderKey)))
                If intResult > 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 발신 번호 유효기간 연장", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("발신번호 유효기간 연장이 요청되었습니다.", MsgBoxStyle.Information)
                End If
            Else
                intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_UPDATE",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@SenderKey", intSenderKey),
                                            New SqlParameter("@SenderName", txtSenderName.Text.Trim)))
                If intResult > 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 발신 번호 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("발신번호가 수정되었습니다.", MsgBoxStyle.Information)
                End If
            End If

            ' Shared result handling for all three branches: -1 is reported as a duplicate number,
            ' and 0 or any other value shows the generic error.
            If intResult > 0 Then
                ' Setting DialogResult closes the modal dialog, so the caller sees OK only after a
                ' successful procedure call.
                Me.DialogResult = DialogResult.OK
            ElseIf intResult = -1 Then
                FUNC_MSGBOX.ShowMsg("이미 등록된 발신번호입니다.", MsgBoxStyle.Exclamation)
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, failure and exception alike, undoing the lock that fnFormValidCheck
            ' set.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

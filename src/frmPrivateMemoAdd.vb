' A dialog for adding a new memo or editing an existing one for the logged-in user. A positive
' memo key makes the Load handler fetch that memo with CS_USER_MEMO_SELECT and fill the controls.
' OK validates the text, then sends every field to CS_USER_MEMO_INSERT with the same key, so a key
' of 0 adds a memo and a positive key updates it. On success it may push the text to the user's
' phone, writes a work log entry and closes with DialogResult.OK.
Imports System.Data
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmPrivateMemoAdd
    ''' <summary>
    ''' 0 means a new memo. A positive value is the key of the memo being edited, and it decides
    ''' both the load on open and the log type on save.
    ''' </summary>
    Private intMemoKey As Integer = 0

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal inMemoKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemoKey = inMemoKey
    End Sub

    Private Sub frmPrivateMemoAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call FUNC_COMBO.fnSetAutoComboMemoGroup(cboMemoGroup, "메모 분류")

        ' A new memo skips the database read and opens with blank fields.
        If intMemoKey > 0 Then
            Call UpdateList_Memo()
        End If
    End Sub

    Private Sub UpdateList_Memo()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MEMO_SELECT", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@MemoKey", intMemoKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    RcCode.fnSetComboValue(cboMemoGroup, CStr(dr.Item("MemoGroupKey")), "")
                    ' Carriage returns are stripped first and each line feed becomes CRLF, so the
                    ' TextBox shows line breaks whether the stored text used "\r\n" or bare "\n".
                    ' For example, "a\r\nb" becomes "a\nb", then "a\r\nb".
                    txtMemoContents.Text = dr.Item("MemoContents").ToString.Replace(Chr(13), "").Replace(Chr(10), vbCrLf)
                    chkImportantTF.Checked = CBool(dr.Item("ImportantTF"))
                    chkShareTF.Checked = dr.Item("ShareTF")
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(MyBase.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The controls are disabled before checking. On failure only the panel is re-enabled here so
    ''' focus can move to the text box, and btnOk_Click re-enables the two buttons.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '메모 내용 체크
        If txtMemoContents.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("메모 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True
            txtMemoContents.Focus()
            Return False
        End If


        Return True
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

            ' The stored procedure's scalar result must be greater than 0 to count as success. A
            ' zero or negative value shows the generic error message instead.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MEMO_INSERT", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@MemoKey", intMemoKey), _
                                                New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                New SqlParameter("@MemoGroupKey", RcCode.fnGetComboValue(cboMemoGroup)), _
                                                New SqlParameter("@MemoContents", txtMemoContents.Text), _
                                                New SqlParameter("@ImportantTF", chkImportantTF.Checked), _
                                                New SqlParameter("@ShareTF", chkShareTF.Checked))) > 0 Then
                ' The push goes to the logged-in user's own registration id, with the memo text as
                ' the body.
                If chkPushTF.Checked = True Then
                    '본인 휴대폰에 푸시 전송
                    Dim rFcm As New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                    rFcm.SendNotify(VARS.VARS_LOGIN_USER_REGID,
                                    "메모전송",
                                    txtMemoContents.Text,
                                    Nothing)
                End If


                If intMemoKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT,
                                            "메모 등록",
                                            0,
                                            0,
                                            0,
                                            0,
                                            False)
                    Call FUNC_MSGBOX.ShowMsg("메모 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE,
                                   "메모 수정",
                                   0,
                                   0,
                                   0,
                                   0,
                                   False)
                    Call FUNC_MSGBOX.ShowMsg("메모 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If



                ' Setting DialogResult closes a form opened with ShowDialog and tells the caller
                ' the save succeeded.
                DialogResult = DialogResult.OK
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                ' Exiting here still runs the Finally block, so the controls are enabled again for
                ' a retry.
                Exit Sub
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(MyBase.Text, ex)
            Exit Sub
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtMemoContents_TextChanged(sender As Object, e As EventArgs) Handles txtMemoContents.TextChanged
        Call sbContentsLengthCal()
    End Sub
    Private Sub sbContentsLengthCal()
        Try
            Dim intBytes As Integer
            ' The count is of bytes in the system default encoding, not characters, so one
            ' character can count as more than one byte.
            intBytes = System.Text.Encoding.Default.GetByteCount(txtMemoContents.Text)
            txtPlanTextLength.Text = RcUserLib.fnFormatComma(CStr(intBytes)) + " / 2,000Bytes"
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(MyBase.Text, ex)
            Exit Sub
        End Try
    End Sub

End Class

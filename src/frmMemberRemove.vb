' Shows one member's details and deletes that member after a final confirmation. The constructor
' stores the key, and Load relabels the captions and fills read-only fields from
' CS_MEMBER_SELECT_DETAIL, caching the name for the later delete. On OK the panel and buttons are
' locked and a yes/no prompt runs. A count from CS_USER_WORKLOG_SELECT_DEL_LOG may then demand a
' password or mobile check before fnMemberRemove runs with the three checkbox flags. On success an
' admin push message may be sent and the dialog returns OK.
Imports RiverControl

Public Class frmMemberRemove

#Region " PRIVATE VARIABLE & CONSTRUCTOR "
    ''' <summary>
    ''' Set only by the constructor and used for both the detail query and the removal, so both act
    ''' on the same member.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Stays empty if the detail query returns no rows, and is then passed empty to fnMemberRemove
    ''' and the notification text.
    ''' </summary>
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""

    Public Sub New(MemberKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub

    Private Sub frmMemberRemove_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()
        Call update_member()
    End Sub
#End Region

#Region " PRIVATE FUNCTION & SUB "

    Private Sub sbInitCustomName()
        If CUSTOM_NAME_SET_TF = True Then
            lblMemberNo.Text = CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = CUSTOM_NAME_MOBILE1
            lblMemberPoint.Text = CUSTOM_NAME_MEMBERPOINT
        End If
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            '회원 정보를 가져온다.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", _
                                   New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                   New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            ' With several rows each one overwrites the fields, so the last row wins; with zero
            ' rows the fields keep their designer values.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    strMemberName = row("MemberName").ToString
                    strMemberMobile = row("Mobile1").ToString
                    ' An empty name skips fnGetName and shows the "(모름)" placeholder in light gray
                    ' instead.
                    If row("MemberName").ToString.Length > 0 Then
                        txtMemberName.Text = fnGetName(CInt(row("MemberKey")), CStr(row("MemberName")))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf row("MemberName").ToString.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If
                    txtMemberNo.Text = row("MemberNo").ToString
                    txtMemberMobile.Text = fnFormatPhoneNumber(row("Mobile1").ToString, VARS_MOBILE_MASK_INFO_TF)
                    txtMemberPoint.Text = fnFormatComma(CStr(row("MemberPoint"))) + "P"
                Next

            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Controls are locked before the prompt, but on No they stay locked here; btnOk_Click
    ''' re-enables them after a False result.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        If ShowMsg("선택한 회원을 삭제하시겠습니까? 삭제된 데이터는 복구할 수 없습니다." + vbNewLine +
                   "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = DialogResult.No Then
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intWorkLogCount As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_WORKLOG_SELECT_DEL_LOG",
                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)))

            ' Worked counts: 3, 15, 30 and 45 ask for the password; 10 asks for mobile auth; 0, 1
            ' and 20 ask for nothing. Cancelling either check exits, and Finally still unlocks the
            ' controls.
            If intWorkLogCount = 3 Or (intWorkLogCount > 0 And intWorkLogCount Mod 15 = 0) Then
                If (New frmUserPwdConfirm).ShowDialog = DialogResult.Cancel Then
                    Exit Sub
                End If
            ElseIf intWorkLogCount = 10 Then
                Dim frmMobileAuth As New RiverControl.frmMobileAuth(VARS_PROGRAM_NAME, VARS_LOGIN_USER_MOBILE, Me.Icon)
                If frmMobileAuth.ShowDialog = DialogResult.Cancel Then
                    Exit Sub
                End If
            End If

            Dim blnResult As Boolean = fnMemberRemove(intMemberKey, strMemberName, chkPayRemoveTF.Checked, chkReserveRemoveTF.Checked, chkCounselRemoveTF.Checked, True)
            If blnResult = True Then
                ' The inner Try reports a notification failure without skipping the OK result,
                ' because the removal has already succeeded.
                Try
                    ' The notice is sent only outside test mode, only for non-admin users, and
                    ' only when an admin registration id exists.
                    If VARS_LOGIN_TEST_MODE_TF = False And VARS_ADMIN_TF = False Then
                        Dim strMsg As String = VARS_LOGIN_USER_NAME + " 작업자가 " + "[" + strMemberName + "]회원을 삭제하였습니다."
                        Dim objRcFcm As New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)
                        If VARS_LOGIN_USER_REGID_ADMIN.Length > 0 Then
                            objRcFcm.SendNotify(VARS_LOGIN_USER_REGID_ADMIN, "회원삭제", strMsg, Nothing)
                        End If
                    End If
                Catch ex As Exception
                    Call fnErrorReport(Me.Text, ex)
                End Try
                ' Setting OK signals success to the caller. A False result leaves the form open
                ' with its controls unlocked, so the user can retry.
                Me.DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class

''' <summary>
''' Asks for a new notification-talk template for the channel of the given sender key. The
''' template is sent to the messaging service for review, and stored only when the service takes
''' it. OK means it was stored.
''' </summary>
Public Class frmConfigTalkTemplateAdd
    ''' <summary>
    ''' Set once by the constructor and passed unchanged to both the messaging service call and the
    ''' stored row, so the template is tied to the same channel in both places.
    ''' </summary>
    Private strSenderKey As String = ""

    Public Sub New(SenderKey As String)
        InitializeComponent()
        strSenderKey = SenderKey
    End Sub

    ''' <summary>
    ''' The button fields can be edited only while the box is checked; btnOk_Click also blanks them
    ''' when it is unchecked, so text typed earlier is never sent.
    ''' </summary>
    Private Sub chkButtonTF_CheckedChanged(sender As Object, e As EventArgs) Handles chkButtonTF.CheckedChanged
        txtButtonName.Enabled = chkButtonTF.Checked
        txtButtonLink.Enabled = chkButtonTF.Checked
    End Sub

    ' The same checks as frmConfigTalkTemplateModify, with the name.
    Private Function fnFormValidCheck() As Boolean
        ' The name is checked and later sent trimmed, while the message is checked and sent as
        ' typed.
        If txtTempName.Text.Trim.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("템플릿 이름을 입력하여 주세요.", vbExclamation)
            txtTempName.Focus() : Return False
        End If
        If txtTempMessage.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("템플릿 내용을 입력하여 주세요.", vbExclamation)
            txtTempMessage.Focus() : Return False
        End If
        If chkButtonTF.Checked Then
            ' The button name needs at least 2 characters, and the link must not be empty.
            If txtButtonName.Text.Length < 2 Then
                FUNC_MSGBOX.ShowMsg("버튼 이름을 2자 이상으로 입력하여 주세요.", vbExclamation)
                txtButtonName.Focus() : Return False
            End If
            If txtButtonLink.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("버튼 클릭시 연결된 주소를 입력하여 주세요.", vbExclamation)
                txtButtonLink.Focus() : Return False
            End If
        End If
        ' Normalizes variables in two passes: every "#{" first becomes "{", then every "{" becomes
        ' "#{", so both styles end as "#{...}" and no "##{" appears. For example, "안녕 #{이름} {금액}"
        ' becomes "안녕 {이름} {금액}" and then "안녕 #{이름} #{금액}". The box shows the rewritten text even
        ' if a later step stops the save.
        txtTempMessage.Text = txtTempMessage.Text.Replace("#{", "{").Replace("{", "#{")
        ' Splitting on "{" gives one piece more than the number of variables, so 29 variables (30
        ' pieces) pass and 30 variables (31 pieces) are refused.
        If txtTempMessage.Text.Split("{"c).Length > 30 Then
            FUNC_MSGBOX.ShowMsg("너무 많은 변수를 입력하였습니다. 변수로만 구성되었거나 변수가 너무 많으면 등록을 할 수 없습니다.", vbExclamation)
            txtTempMessage.Focus() : Return False
        End If
        ' The confirmation is the last check, so answering No returns False like a failed field
        ' and btnOk_Click simply stops.
        Return FUNC_MSGBOX.ShowMsg("알림톡 템플릿을 등록하시겠습니까? (등록 신청한 템플릿은 카카오 검수 완료 후 사용이 가능합니다.)", vbQuestion Or vbYesNo) = DialogResult.Yes
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then Exit Sub
        If Not chkButtonTF.Checked Then
            txtButtonName.Text = ""
            txtButtonLink.Text = ""
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The code is the user key, an underscore and the time to the second. The same string
            ' goes to the service and to the stored row, and that is what links the two records.
            Dim strTempCode As String = VARS.VARS_LOGIN_USER_KEY & "_" & Now.ToString("yyyyMMddHHmmss")
            ' The service is asked first, and nothing is stored if it refuses. Exit Sub inside Try
            ' still runs Finally, so the cursor is reset.
            If Not RiverControl.RcKakao.fnKakaoTemplateAdd(strSenderKey, strTempCode, txtTempName.Text.Trim, txtTempMessage.Text, txtButtonName.Text, txtButtonLink.Text) Then
                FUNC_MSGBOX.ShowMsg("템플릿을 등록할 수 없습니다.", vbExclamation)
                Exit Sub
            End If

            ' The row is written with status "REG" only after the service has taken the template.
            ' A scalar above 0 counts as stored.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_INSERT",
                                               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New SqlClient.SqlParameter("@SenderKey", strSenderKey),
                                               New SqlClient.SqlParameter("@TempCode", strTempCode),
                                               New SqlClient.SqlParameter("@TempName", txtTempName.Text.Trim),
                                               New SqlClient.SqlParameter("@TempMessage", txtTempMessage.Text),
                                               New SqlClient.SqlParameter("@ButtonName", txtButtonName.Text),
                                               New SqlClient.SqlParameter("@ButtonLink", txtButtonLink.Text),
                                               New SqlClient.SqlParameter("@TempStatus", "REG"))) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 알림톡 템플릿 등록", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("템플릿 등록 신청이 완료되었습니다.", vbInformation)
                ' Setting DialogResult closes the modal dialog, and the caller sees OK.
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

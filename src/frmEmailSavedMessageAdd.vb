' Creates or edits one saved email message for the logged-in user, with an optional attachment
' path, mail template and SMS notice. The key passed to the constructor sets the mode: zero means
' a new message, while a positive key makes the Load handler fill the combos first and then read
' the stored row into the controls. The OK button validates the form, saves through one stored
' procedure for both modes, logs the work and closes with OK on success. The template and SMS
' checkbox handlers keep the preview image and the SMS controls in step with the user's choices.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmEmailSavedMessageAdd
    Inherits RenriLia.frm00ShowDialog
    Dim intMessageKey As Integer = 0

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal InMessageKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        intMessageKey = InMessageKey
    End Sub

    Private Sub frmConfigSavedMessageAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combos must be filled before update_info runs, because it selects the stored
        ' template key and sender number among their items.
        Call sbInitCombo()
        If intMessageKey > 0 Then Call update_info()
    End Sub

    Private Sub sbInitCombo()
        FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        FUNC_COMBO.fnSetAutoComboEmailTemplate(cboMailTemplate, "없음")
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor
            dt = fnGetExecProcSelect(SV_MAIN,
                                     "CS_EMAIL_SAVED_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@MessageKey", intMessageKey))
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so when several rows come back the last
                ' one wins.
                For Each dr As DataRow In dt.Rows
                    txtEmailTitle.Text = dr("EmailTitle").ToString
                    txtAttachFile.Text = dr("AttachLocalFile").ToString
                    ' One button both loads and removes an attachment, and its caption follows
                    ' whether a path is stored.
                    btnLoad.Text = If(txtAttachFile.Text.Length = 0, "불러오기", "첨부삭제")
                    cboMailTemplate.fnSetKey("") = dr("TemplateKey")
                    txtContentsTitle.Text = dr("EmailContentsTitle").ToString
                    txtContents.Text = dr("EmailContents").ToString
                    chkAdverTF.Checked = dr("AdverTF")
                    chkSmsSendTF.Checked = dr("SmsSendTF")
                    txtSmsMessage.Text = dr("SmsMessage")
                    If dr("Sender").ToString.Length > 0 Then
                        ' Selects key 0 first, then picks the item whose SenderNumber equals the
                        ' stored sender. When the stored sender is empty, this step is skipped.
                        cboSender.fnSetKey("") = 0
                        RcCode.fnSetComboValue(cboSender, dr("Sender").ToString, "SenderNumber")
                    End If
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disables the form while checking. On failure the caller re-enables it, and on success
        ' the Finally block of the save does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        If txtEmailTitle.Text.Length = 0 Then
            ShowMsg("메일 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtEmailTitle.Focus()
            Return False
        ElseIf txtContents.Text.Length = 0 Then
            ShowMsg("메일 본문을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtContents.Focus()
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
            Dim strSender As String = ""
            ' A selected key above zero means a real sender, whose number is read from the item.
            ' Otherwise an empty string is saved.
            If cboSender.fnGetSelectedKey > 0 Then
                strSender = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
            End If
            ' A scalar result above zero counts as success. Zero or less shows a generic error and
            ' leaves the dialog open for another try.
            If CInt(fnGetExecProcScalar(SV_MAIN,
                                   "CS_EMAIL_SAVED_INSERT",
                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@MessageKey", intMessageKey),
                                   New SqlParameter("@EmailTitle", txtEmailTitle.Text),
                                   New SqlParameter("@AttachLocalFile", txtAttachFile.Text),
                                   New SqlParameter("@EmailContentsTitle", txtContentsTitle.Text),
                                   New SqlParameter("@EmailContents", txtContents.Text),
                                   New SqlParameter("@TemplateKey", cboMailTemplate.fnGetSelectedKey),
                                   New SqlParameter("@AdverTF", chkAdverTF.Checked),
                                   New SqlParameter("@SmsSendTF", chkSmsSendTF.Checked),
                                   New SqlParameter("@SmsMessage", txtSmsMessage.Text),
                                   New SqlParameter("@Sender", strSender))) > 0 Then
                ' The mode is judged from the key given at construction. It only chooses the
                ' work-log entry and the confirmation message.
                If intMessageKey = 0 Then
                    Call fnAddWorking(WORK_INSERT, "[설정] 이메일 저장 메시지 등록", 0, 0, 0, 0, False)
                    ShowMsg("새 메시지가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    Call fnAddWorking(WORK_UPDATE, "[설정] 이메일 저장 메시지 수정", 0, 0, 0, 0, False)
                    ShowMsg("메시지가 수정되었습니다.", MsgBoxStyle.Information)
                End If
                Me.DialogResult = DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            If txtAttachFile.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    Dim fx = New System.IO.FileInfo(OpenFileDialog1.FileName)
                    ' 5242880 is 5 × 1024 × 1024 bytes. A 6,000,000-byte file is refused, and the
                    ' path field stays empty.
                    If fx.Length > 5242880 Then
                        ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    txtAttachFile.Text = OpenFileDialog1.FileName
                    btnLoad.Text = "첨부삭제"
                End If
            Else
                txtAttachFile.Text = ""
                btnLoad.Text = "불러오기"
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMailTemplate.SelectedIndexChanged
        Dim intTemplateKey As Integer = cboMailTemplate.fnGetSelectedKey
        If Not intTemplateKey = 0 Then
            Dim strPreviewName As String = ""
            ' Keys 1 to 6 each map to a preview name. Any other nonzero key leaves the name empty,
            ' and an image address is still built from it.
            Select Case intTemplateKey
                Case 1
                    strPreviewName = "notice"
                Case 2
                    strPreviewName = "help"
                Case 3
                    strPreviewName = "event"
                Case 4
                    strPreviewName = "qna"
                Case 5
                    strPreviewName = "thanks"
                Case 6
                    strPreviewName = "receipt"
            End Select
            pnlTemplatePreview.BackgroundImage = RcUserLib.fnGetUrlImage("http://mailform.example/service/emailform/mailmain_top_v_" & strPreviewName & ".png")
        Else
            ' Key 0, the "none" entry, clears the preview image.
            pnlTemplatePreview.BackgroundImage = Nothing
        End If
    End Sub

    Private Sub chkSmsSendTF_CheckedChanged() Handles chkSmsSendTF.CheckedChanged
        ' The sender and SMS text can be edited only while the SMS box is checked, but saving
        ' sends their values either way.
        cboSender.Enabled = chkSmsSendTF.Checked
        txtSmsMessage.Enabled = chkSmsSendTF.Checked
    End Sub
End Class

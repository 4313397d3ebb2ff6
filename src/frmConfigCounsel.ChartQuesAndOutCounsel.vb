' Manages the counsel settings dialog: the category list, the question list, the answers for each
' question, and the options for the external input form. Each list keeps the key of its selected
' row in intKey, intQuesKey or intAnswerKey, where 0 means nothing is selected. Add and modify
' open an editor dialog and reload the list only when it returns OK. Up and down pass the selected
' key and its neighbour's key to a swap stored procedure, then reload. Selecting a question loads
' its answers, so every answer action needs intQuesKey first.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class frmConfigCounsel
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Key of the selected answer row, read from its Tag's AnswerKey column. It is 0 when no answer
    ''' is selected, and sbQuesAnswerModify and the answer up/down handlers stop on 0.
    ''' </summary>
    Private intAnswerKey As Integer = 0

#Region "상담 구분"

    ''' <summary>
    ''' Refuses to open the editor when the category list already shows 100 rows. On OK the list is
    ''' reloaded so the new category appears in its stored order.
    ''' </summary>
    Private Sub btnCounselChartAdd_Click(sender As Object, e As EventArgs) Handles btnCounselChartAdd.Click
        If lvCounselChart.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmConfigCounselChartAdd
            If frm.ShowDialog = DialogResult.OK Then
                update_counselchart()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The button and the list double-click both go through sbCounselChartModify, so the selection
    ''' check lives in one place.
    ''' </summary>
    Private Sub btnCounselChartModify_Click(sender As Object, e As EventArgs) Handles btnCounselChartModify.Click
        sbCounselChartModify()
    End Sub

    Private Sub lvCounselChart_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselChart.DoubleClick
        sbCounselChartModify()
    End Sub

    ''' <summary>
    ''' Opens the category editor with the selected key so it edits that row instead of creating
    ''' one. A key of 0 means nothing is chosen, so the dialog is never opened without a target.
    ''' </summary>
    Private Sub sbCounselChartModify()
        If intKey = 0 Then
            ShowMsg("수정할 상담 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmConfigCounselChartAdd(intKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_counselchart()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected category after a Yes/No confirmation. Answering No returns before any
    ''' database call.
    ''' </summary>
    Private Sub btnCounselChartRemove_Click(sender As Object, e As EventArgs) Handles btnCounselChartRemove.Click
        If intKey = 0 Then
            ShowMsg("삭제할 상담 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("선택한 구분을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The procedure returns a scalar, and any value above 0 is treated as success. A value
            ' of 0 or less shows the generic error message and leaves intKey and the list
            ' unchanged.
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_COUNSELCHART_DELETE",
                                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@CounselChartKey", intKey)
                                          )) > 0 Then
                ' Clears the key before the reload, because the deleted row no longer exists. A
                ' following modify or remove then asks for a new selection instead of using the
                ' stale key.
                intKey = 0
                fnAddWorking(WORK_DELETE, "[설정] 상담 구분 삭제", 0, 0, 0, 0, False)
                ShowMsg("선택한 상담 구분이 삭제되었습니다.", MsgBoxStyle.Information)
                update_counselchart()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected category one place up by swapping it with the row above. Both intKey and
    ''' an actual list selection are required, because the neighbour is found from the selected
    ''' item's Index.
    ''' </summary>
    Private Sub btnCounselChartUp_Click(sender As Object, e As EventArgs) Handles btnCounselChartUp.Click
        If intKey = 0 Or lvCounselChart.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            ' At index 0 there is no row above, so nothing happens and no message is shown. For
            ' example, with index 3 selected, the key in row 2's Tag becomes Key2.
            If lvCounselChart.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RcCode.fnCtype(lvCounselChart.Items(lvCounselChart.SelectedItems(0).Index - 1).Tag).fnCodeRow("CounselChartKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_COUNSELCHART_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@Key1", intKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                ' Reloads from the database so the list order matches the swapped sort order on
                ' the server.
                update_counselchart()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the up handler, swapping with the row below.
    ''' </summary>
    Private Sub btnCounselChartDown_Click(sender As Object, e As EventArgs) Handles btnCounselChartDown.Click
        If intKey = 0 Or lvCounselChart.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            ' The last row (Index = Count - 1) has no row below, so the click does nothing. With 5
            ' rows, selecting index 4 is a no-op, while selecting index 2 swaps with row 3.
            If lvCounselChart.SelectedItems(0).Index < lvCounselChart.Items.Count - 1 Then
                intKey2 = CInt(RcCode.fnCtype(lvCounselChart.Items(lvCounselChart.SelectedItems(0).Index + 1).Tag).fnCodeRow("CounselChartKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_COUNSELCHART_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@Key1", intKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                update_counselchart()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "상담 항목"

    ''' <summary>
    ''' Tracks the selected question and refreshes the answer list for it. When the selection is
    ''' cleared, only intQuesKey is reset and the answer list keeps its rows.
    ''' </summary>
    Private Sub lvQues_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvQues.SelectedIndexChanged
        '선택하지 않았으면 실행안함.
        If lvQues.SelectedItems.Count = 0 Then
            intQuesKey = 0
            Exit Sub
        End If

        Try
            ' The key is read from the CodeRow held in the item's Tag, not from the displayed
            ' text.
            intQuesKey = CInt(RcCode.fnCtype(lvQues.SelectedItems(0).Tag).fnCodeRow("QuesKey"))

            update_counselques_answer()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Uses two thresholds. Above 50 questions, a notice with the current count is shown and adding
    ''' still continues. At 80 or more, the add is refused. For example, with 60 rows the notice
    ''' appears and the editor opens; with 80 rows the notice appears and then the refusal.
    ''' </summary>
    Private Sub btnQuesAdd_Click(sender As Object, e As EventArgs) Handles btnQuesAdd.Click
        If lvQues.Items.Count > 50 Then
            ShowMsg("상담 항목은 최대 80개까지 등록할 수 있습니다. 현재 " & lvQues.Items.Count & "개 등록하였습니다.", MsgBoxStyle.Information)
        End If

        If lvQues.Items.Count >= 80 Then
            ShowMsg("상담 항목은 최대 80개까지 등록할 수 있습니다.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            Dim frm As New frmConfigCounselQuesAdd
            If frm.ShowDialog = DialogResult.OK Then
                update_counselques()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    Private Sub btnQuesModify_Click(sender As Object, e As EventArgs) Handles btnQuesModify.Click
        sbQuesModify()
    End Sub

    Private Sub lvQues_DoubleClick(sender As Object, e As EventArgs) Handles lvQues.DoubleClick
        sbQuesModify()
    End Sub

    ''' <summary>
    ''' Opens the question editor for intQuesKey and reloads the question list on OK. The answer
    ''' list is not reloaded here.
    ''' </summary>
    Private Sub sbQuesModify()
        If intQuesKey = 0 Then
            ShowMsg("수정할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmConfigCounselQuesAdd(intQuesKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_counselques()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Swaps the selected question with the one above through CS_USER_QUES_UPDATE_SWAP. The first
    ''' row cannot move up, so nothing happens for it.
    ''' </summary>
    Private Sub btnQuesUp_Click(sender As Object, e As EventArgs) Handles btnQuesUp.Click
        If intQuesKey = 0 Or lvQues.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            If lvQues.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RcCode.fnCtype(lvQues.Items(lvQues.SelectedItems(0).Index - 1).Tag).fnCodeRow("QuesKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_QUES_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@Key1", intQuesKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                update_counselques()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected question with the one below. The last row is left as it is.
    ''' </summary>
    Private Sub btnQuesDown_Click(sender As Object, e As EventArgs) Handles btnQuesDown.Click
        If intQuesKey = 0 Or lvQues.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            If lvQues.SelectedItems(0).Index < lvQues.Items.Count - 1 Then
                intKey2 = CInt(RcCode.fnCtype(lvQues.Items(lvQues.SelectedItems(0).Index + 1).Tag).fnCodeRow("QuesKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_QUES_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@Key1", intQuesKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                update_counselques()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "답변 항목"

    ''' <summary>
    ''' Keeps intAnswerKey in step with the answer list selection and resets it to 0 when the
    ''' selection is cleared, so modify and reorder can detect that nothing is chosen.
    ''' </summary>
    Private Sub lvQuesAnswer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvQuesAnswer.SelectedIndexChanged
        '선택하지 않았으면 실행안함.
        If lvQuesAnswer.SelectedItems.Count = 0 Then
            intAnswerKey = 0
            Exit Sub
        End If

        Try
            ' The answer key is kept apart from the intKey that the category handlers use.
            intAnswerKey = CInt(RcCode.fnCtype(lvQuesAnswer.SelectedItems(0).Tag).fnCodeRow("AnswerKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' An answer belongs to a question, so the add is refused until a question is selected.
    ''' </summary>
    Private Sub btnAnswerAdd_Click(sender As Object, e As EventArgs) Handles btnAnswerAdd.Click
        If intQuesKey = 0 Then
            ShowMsg("수정할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Same two-step limit as questions. Above 10 answers a notice is shown, and at 20 or more
        ' the add is refused. With 15 answers, only the notice appears before the editor opens.
        If lvQuesAnswer.Items.Count > 10 Then
            ShowMsg("답변은 최대 20개까지 등록할 수 있습니다. 현재 " & lvQuesAnswer.Items.Count & "개 등록하였습니다.", MsgBoxStyle.Information)
        End If

        If lvQuesAnswer.Items.Count >= 20 Then
            ShowMsg("답변은 최대 20개까지 등록할 수 있습니다.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            ' Passes 0 as the answer key, which the editor receives as the new-answer case.
            ' sbQuesAnswerModify passes the selected answer key instead.
            Dim frm As New frmConfigCounselQuesAnswerAdd(intQuesKey, 0)
            If frm.ShowDialog = DialogResult.OK Then

                update_counselques_answer()

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    Private Sub btnAnswerModify_Click(sender As Object, e As EventArgs) Handles btnAnswerModify.Click
        sbQuesAnswerModify()
    End Sub

    Private Sub lvQuesAnswer_DoubleClick(sender As Object, e As EventArgs) Handles lvQuesAnswer.DoubleClick
        sbQuesAnswerModify()
    End Sub

    ''' <summary>
    ''' Both keys are needed: the question key to scope the answer and the answer key to pick the
    ''' row. They are checked in that order, so the question message wins when both are missing.
    ''' </summary>
    Private Sub sbQuesAnswerModify()
        If intQuesKey = 0 Then
            ShowMsg("수정할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intAnswerKey = 0 Then
            ShowMsg("수정할 답변을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmConfigCounselQuesAnswerAdd(intQuesKey, intAnswerKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_counselques_answer()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    Private Sub btnAnswerUp_Click(sender As Object, e As EventArgs) Handles btnAnswerUp.Click
        If intQuesKey = 0 Then
            ShowMsg("수정할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intAnswerKey = 0 Or lvQuesAnswer.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 답변을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            If lvQuesAnswer.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RcCode.fnCtype(lvQuesAnswer.Items(lvQuesAnswer.SelectedItems(0).Index - 1).Tag).fnCodeRow("AnswerKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_QUES_ANSWER_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@QuesKey", intQuesKey),
                                 New SqlParameter("@Key1", intAnswerKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                update_counselques_answer()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected answer with the one below within the same question. The last row is a
    ''' no-op.
    ''' </summary>
    Private Sub btnAnswerDown_Click(sender As Object, e As EventArgs) Handles btnAnswerDown.Click
        If intQuesKey = 0 Then
            ShowMsg("수정할 상담 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intAnswerKey = 0 Or lvQuesAnswer.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 답변을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            If lvQuesAnswer.SelectedItems(0).Index < lvQuesAnswer.Items.Count - 1 Then
                intKey2 = CInt(RcCode.fnCtype(lvQuesAnswer.Items(lvQuesAnswer.SelectedItems(0).Index + 1).Tag).fnCodeRow("AnswerKey"))

                fnGetExecProcScalar(SV_MAIN, "CS_USER_QUES_ANSWER_UPDATE_SWAP",
                                 New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlParameter("@QuesKey", intQuesKey),
                                 New SqlParameter("@Key1", intAnswerKey),
                                 New SqlParameter("@Key2", intKey2)
                                      )

                update_counselques_answer()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "외부 입력폼"

    ''' <summary>
    ''' Turns both option panels on or off with the checkbox.
    ''' </summary>
    Private Sub chkOutCounselTF_CheckedChanged() Handles chkOutCounselTF.CheckedChanged
        '체크에 따라 비활성화. 
        pnlOutCounsel.Enabled = chkOutCounselTF.Checked
        pnlOutDetail.Enabled = chkOutCounselTF.Checked

        'API Key가 만들어지지 않았으면 새로 생성합니다.
        If chkOutCounselTF.Checked AndAlso (txtOutCounselUrl.Text.Length = 0 Or txtApiKey.Text.Length = 0) Then
            ' A key and link are generated only when the option is switched on and either box is
            ' still empty, so turning it off and on again keeps an existing key.
            fnSetNewApiKey()
        End If
    End Sub

    ''' <summary>
    ''' Builds the key from 16 bytes of cryptographic randomness. These are Base64-encoded and
    ''' joined with the current time, to the second, and the logged-in user key, and the whole
    ''' string is hashed by RcUserLib.fnGetMD5. The same key goes into the link query string and the
    ''' API key box. An exception before the assignments leaves both boxes unchanged and shows no
    ''' message.
    ''' </summary>
    Private Sub fnSetNewApiKey()

        Try
            Dim strApiKey As String = ""
            Dim bytRandom(15) As Byte
            Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
                rng.GetBytes(bytRandom)
            End Using
            strApiKey = RcUserLib.fnGetMD5(Now.ToString("yyyyMMddHHmmss") & Convert.ToBase64String(bytRandom) & VARS_LOGIN_USER_KEY)

            '만들어진거 텍스트박스에 뿌려주기.
            txtOutCounselUrl.Text = "http://crm.example/outlink/counsel.aspx?key=" & strApiKey
            txtApiKey.Text = strApiKey

        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Switches between the two integration modes. Link mode enables the URL box with its open and
    ''' copy buttons. API mode disables them and enables only the manual button.
    ''' </summary>
    Private Sub rsOutCounselType_CheckedChanged() Handles rsOutCounselType.CheckedChanged
        If rsOutCounselType.Checked Then
            txtCounselTypeDesc.Text = "링크 방식은 별도의 웹페이지 제작할 필요없이 비타민CRM에서 제공하는 입력폼을 홈페이지, 블로그, SNS 등에 URL 링크로 연동하는 방식입니다."
            txtOutCounselUrl.Enabled = True
            btnOutCounselUrlShow.Enabled = True
            btnOutCounselUrlCopy.Enabled = True
            btnApiManual.Enabled = False

        Else
            txtCounselTypeDesc.Text = "API 방식은 UI는 직접 제작하고, 입력한 데이터만 비타민CRM으로 전송하여 상담을 등록하는 방식입니다. API 연동에 관련한 자세한 규격은 매뉴얼을 참고하여 주세요."
            txtOutCounselUrl.Enabled = False
            btnOutCounselUrlShow.Enabled = False
            btnOutCounselUrlCopy.Enabled = False
            btnApiManual.Enabled = True
        End If
    End Sub

    '링크용
    Private Sub btnOutReserveUrlShow_Click(sender As Object, e As EventArgs) Handles btnOutCounselUrlShow.Click
        ' Opens the URL in the page viewer only when the box has text.
        If txtOutCounselUrl.Text.Length = 0 Then
            ShowMsg("링크 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            RcUserLib.fnShowWebPage(txtOutCounselUrl.Text)
        End If
    End Sub

    ''' <summary>
    ''' Copies the link as plain text and confirms it, or warns when the box is empty.
    ''' </summary>
    Private Sub btnOutReserveUrlCopy_Click(sender As Object, e As EventArgs) Handles btnOutCounselUrlCopy.Click
        If txtOutCounselUrl.Text.Length = 0 Then
            ShowMsg("링크 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            Clipboard.SetData(DataFormats.Text, txtOutCounselUrl.Text)
            ShowMsg("복사하기가 완료되었습니다. 필요한 곳에 붙여넣기를 하세요.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Always replaces both boxes with a fresh key and link, whether or not one already existed.
    ''' </summary>
    Private Sub btnApiKeyPublish_Click(sender As Object, e As EventArgs) Handles btnApiKeyPublish.Click
        fnSetNewApiKey()
        ShowMsg("API 키가 재발행되었습니다. 기존 키는 사용할 수 없으니, 이미 사용되었다면 변경하여 주시기 바랍니다.", MsgBoxStyle.Information)
    End Sub

    Private Sub btnApiManual_Click(sender As Object, e As EventArgs) Handles btnApiManual.Click
        RcUserLib.fnShowWebPage("http://docs.example/manual/crm_api_counsel.pdf")
    End Sub

    ''' <summary>
    ''' One handler serves all eight color buttons. Clearing every image first and then marking only
    ''' the sender means exactly one button shows the check mark.
    ''' </summary>
    Private Sub btnThemeColor_Click(sender As Object, e As EventArgs) Handles _
        btnThemeColor1.Click, btnThemeColor2.Click, btnThemeColor3.Click, btnThemeColor4.Click,
        btnThemeColor5.Click, btnThemeColor6.Click, btnThemeColor7.Click, btnThemeColor8.Click

        btnThemeColor1.Image = Nothing
        btnThemeColor2.Image = Nothing
        btnThemeColor3.Image = Nothing
        btnThemeColor4.Image = Nothing
        btnThemeColor5.Image = Nothing
        btnThemeColor6.Image = Nothing
        btnThemeColor7.Image = Nothing
        btnThemeColor8.Image = Nothing

        Dim ctl As RiverButton = CType(sender, RiverButton)
        ctl.Image = My.Resources.ic_check_white

        ' Stores the chosen color as an ARGB integer and as formatted text.
        intThemeColor = ctl.SetFlatColorNormal.ToArgb
        strThemeColorRGB = RcUserLib.fnFormatHtmlColor(ctl.SetFlatColorNormal.ToArgb)
        ' The dark variant scales each RGB channel by 0.8 and rounds with CInt. For example, (100,
        ' 150, 255) becomes (80, 120, 204). Color.FromArgb with three channels sets alpha to 255.
        strThemeColorRGBDark = RcUserLib.fnFormatHtmlColor(Color.FromArgb(CInt(ctl.SetFlatColorNormal.R * 0.8), CInt(ctl.SetFlatColorNormal.G * 0.8), CInt(ctl.SetFlatColorNormal.B * 0.8)).ToArgb)

        ctl = Nothing
    End Sub

#End Region


End Class

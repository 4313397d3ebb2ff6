''' <summary>
''' Shows the logged-in user's stored images in a combo box, lets the user pick one and optionally
''' type a link, and hands both back to the caller. The list is loaded when the form opens and again
''' after a new image is added. It always starts with a placeholder entry whose code is empty.
''' Picking an entry copies its title and URL into the two fields and shows a preview. OK keeps the
''' dialog open until a non-empty URL is chosen, and callers read the result through the three
''' getters once DialogResult is OK.
''' </summary>
Public Class frmKakaoImageSelect
    ''' <summary>
    ''' Both fields are written only by the SelectedIndexChanged handler and start empty, so nothing
    ''' counts as chosen yet.
    ''' </summary>
    Dim strImageName As String = ""
    Dim strImageUrl As String = ""

    Private Sub frmKakaoImageSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        UpdateList_Message()

    End Sub
    Public Function fnGetImageName() As String
        Return strImageName
    End Function
    Public Function fnGetImageUrl() As String
        Return strImageUrl
    End Function
    ''' <summary>
    ''' Returns the text as typed; a scheme is added only when OK or the view button is clicked.
    ''' </summary>
    Public Function fnGetImageLink() As String
        Return txtImageLink.Text
    End Function
    Private Sub UpdateList_Message()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_IMAGE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@UseTF", 1))
            Me.cboImageUrl.BeginUpdate()
            Me.cboImageUrl.Items.Clear()
            ' The placeholder's code is empty, so leaving index 0 selected makes fnFormValidCheck
            ' reject the form.
            Me.cboImageUrl.Items.Add(New RiverControl.RcCode("이미지 선택", ""))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Me.cboImageUrl.Items.Add(New RiverControl.RcCode(dr.Item("ImageTitle").ToString, dr.Item("ImageUrlKakao").ToString))

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            cboImageUrl.EndUpdate()
            ' Runs even if the query fails, but only when the list has items. After Items.Clear the
            ' index is -1, so this fires SelectedIndexChanged and resets name, URL and preview to the placeholder.
            If cboImageUrl.Items.Count > 0 Then cboImageUrl.SelectedIndex = 0
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Disables the panel and both buttons but never re-enables them; the caller does that on both
    ''' the failure and success paths.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        Dim IsOK As Boolean
        If strImageUrl.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이미지를 선택하여 주세요.", vbExclamation)
            IsOK = False
        Else
            IsOK = True
        End If
        Return IsOK

    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        Else
            If txtImageLink.Text.Length > 0 Then
                If Not txtImageLink.Text.ToLower.StartsWith("http://") And Not txtImageLink.Text.ToLower.StartsWith("https://") Then
                    txtImageLink.Text = "http://" + txtImageLink.Text
                End If
            End If
        End If

        Me.pnlMain.Enabled = True
        Me.btnOk.Enabled = True
        Me.btnCancel.Enabled = True
        ' Setting DialogResult closes the modal dialog and reports OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnKakaoImageAdd_Click(sender As Object, e As EventArgs) Handles btnKakaoImageAdd.Click
        Dim frm As frmConfigTalkImageAdd
        frm = New frmConfigTalkImageAdd
        ' The list is reloaded only when an image was actually added; the reload moves the
        ' selection back to the placeholder.
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            UpdateList_Message()
        End If
        frm.Dispose()

    End Sub

    Private Sub btnUrlView_Click(sender As Object, e As EventArgs) Handles btnUrlView.Click
        If txtImageLink.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이미지 링크를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtImageLink.Focus()
            Exit Sub
        End If
        ' Uses the same prefixing as OK, so the page opened here is the link that will be
        ' returned.
        If Not txtImageLink.Text.ToLower.StartsWith("http://") And Not txtImageLink.Text.ToLower.StartsWith("https://") Then
            txtImageLink.Text = "http://" + txtImageLink.Text
        End If

        Call RiverControl.RcUserLib.fnShowWebPage(txtImageLink.Text)
    End Sub

    Private Sub cboImageUrl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboImageUrl.SelectedIndexChanged
        ' When the list is empty, name and URL keep their earlier values.
        If Me.cboImageUrl.Items.Count <> 0 Then
            Try
                strImageName = cboImageUrl.fnGetSelectedText()
                strImageUrl = cboImageUrl.fnGetSelectedCode()

                ' For the placeholder this passes an empty URL to the preview.
                Me.UcMemberPhoto1.fnSetMemberPhoto(strImageUrl)


            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If

    End Sub
End Class

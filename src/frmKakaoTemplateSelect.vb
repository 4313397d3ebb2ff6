''' <summary>
''' A dialog that lists the logged-in user's message templates from a stored procedure, filtered by
''' a search keyword, and lets the user pick one. Selecting a row copies its key, code, message,
''' button name and button link into private fields. Confirming by OK or double-click closes the
''' dialog with OK only when a code is held. The caller then reads the choice through the fnGet
''' functions, which return 0 or empty strings when nothing was selected.
''' </summary>
Public Class frmKakaoTemplateSelect

#Region "보이지 않는 컨트롤들..."

    ''' <summary>
    ''' These fields mirror the currently selected list row; the selection handler resets them to 0
    ''' and empty strings when the selection becomes empty.
    ''' </summary>
    Private intTempKey As Integer = 0
    Private strTempCode As String = ""
    Private strTempMessage As String = ""
    Private strButtonName As String = ""
    Private strButtonUrl As String = ""

#End Region

#Region "폼 로드"

    Private Sub frmKakaoTemplateSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        '템플릿 리스트를 표시
        UpdateList_Message()
    End Sub

#End Region

#Region "펑션"

    Public Function fnGetTempKey() As Integer
        Return intTempKey
    End Function

    Public Function fnGetTempCode() As String
        Return strTempCode
    End Function

    Public Function fnGetTempMessage() As String
        Return strTempMessage
    End Function

    Public Function fnGetButtonName() As String
        Return strButtonName
    End Function

    Public Function fnGetButtonUrl() As String
        Return strButtonUrl
    End Function

    Private Sub UpdateList_Message()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Percent signs are stripped from the keyword before it is passed to the procedure, so
            ' a search for "10%" is sent as "10".
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_SELECT_COM", _
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                            New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text.Replace("%", "")) _
                                            )
            ' EndUpdate sits in Finally, so the list repaints even when the query or row loop
            ' throws.
            lvMessage.BeginUpdate()
            lvMessage.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvMessage.Items.Add(dr("TempName").ToString, 0)
                    ' The whole DataRow rides in the Tag, so the selection handler can read
                    ' TempKey, TempCode, ButtonName and ButtonLink, which the list never shows.
                    lvi.Tag = New RiverControl.RcCode("", dr)
                    ' The preview is flattened to one line: CR becomes a space and LF is dropped,
                    ' so a CRLF pair turns into a single space.
                    lvi.SubItems.Add(dr("TempMessage").ToString.Replace(vbCr, " ").Replace(vbLf, ""))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMessage.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "이벤트"

    Private Sub txtSearchKeyword_KeyEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchKeyword.KeyEnter
        UpdateList_Message()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_Message()
    End Sub

#End Region

#Region "폼체크"

    ''' <summary>
    ''' This disables the panel and buttons, and sbMessageSelect re-enables them on both outcomes.
    ''' The only check is that a template code is held.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If strTempCode.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("알림톡 템플릿을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If

        Return True
    End Function

#End Region

#Region "확인"

    Private Sub lvMessage_DoubleClick(sender As Object, e As EventArgs) Handles lvMessage.DoubleClick
        sbMessageSelect()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbMessageSelect()
    End Sub

    Private Sub sbMessageSelect()
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        Else
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End If

        ' Setting DialogResult closes a modally shown form and hands OK to the caller.
        DialogResult = DialogResult.OK
    End Sub

#End Region

#Region "메시지 목록 클릭시"

    Private Sub lvMessage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMessage.SelectedIndexChanged
        If lvMessage.SelectedItems.Count = 0 Then
            intTempKey = 0
            strTempCode = ""
            strTempMessage = ""
            strButtonName = ""
            strButtonUrl = ""
        Else
            Try
                ' Each column is read in turn from the Tag. If a cast fails, the fields already
                ' assigned keep the new row's values and the rest keep the previous ones.
                intTempKey = CInt(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("TempKey"))
                strTempCode = CStr(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("TempCode"))
                strTempMessage = CStr(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("TempMessage"))
                strButtonName = CStr(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("ButtonName"))
                strButtonUrl = CStr(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("ButtonLink"))
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

#End Region

    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        ' While the keyword box has focus, Enter runs a search instead of confirming.
        Me.AcceptButton = btnSearch
    End Sub
    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        ' Leaving the box makes Enter confirm the selection again.
        Me.AcceptButton = btnOk
    End Sub
End Class

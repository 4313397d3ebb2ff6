' Shows the customer boards' articles, filtered by the chosen board and a keyword, and posts a new
' question to that board. Every read and write goes to the SV_CSID server. The list reloads after
' a search, after a board change, after a successful post and after the article detail window
' closes.
Imports System.Data.SqlClient

''' <summary>
''' The customer-centre screen of the main window: the articles of the customer boards, opened
''' in frmCustomerBoardDetail, and a new question written to the chosen board.
''' </summary>
Public Class ucCustomerCenter

    Private Sub ucCustomerCenter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo is filled before the first load because UpdateList_Article reads its value for
        ' @BoardDivKey.
        FUNC_COMBO.fnSetAutoComboCustomerBoardCategory(cboBoardDiv, "")
        UpdateList_Article()
    End Sub

    Private Sub UpdateList_Article()
        Try
            ' The cursor and the list's update state are restored in Finally, even when the query
            ' throws.
            Me.Cursor = Cursors.WaitCursor
            ' Val turns a non-numeric combo value into 0, so the board key falls back to 0 instead
            ' of CInt raising an error.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_SELECT",
                                            New SqlParameter("@BoardDivKey", CInt(Val(RiverControl.RcCode.fnGetComboValue(cboBoardDiv, "0")))),
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@SearchKeyword", txtKeyword.Text))
            lvArticle.BeginUpdate()
            lvArticle.Items.Clear()
            For Each dr As DataRow In dt.Rows
                With lvArticle.Items.Add(dr("ArticleKey").ToString)
                    .Tag = New RiverControl.RcCode("", dr)
                    .SubItems.Add(dr("ArticleTitle").ToString)
                    .SubItems.Add(dr("UserNickName").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("RegDate")))
                    ' CommentTF true marks an answered question in the last column; otherwise the
                    ' column stays blank.
                    .SubItems.Add(IIf(CBool(dr("CommentTF")), "답변", "").ToString)
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvArticle.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_Article()
    End Sub

    Private Sub cboBoardDiv_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboBoardDiv.SelectionChangeCommitted
        UpdateList_Article()
    End Sub

    Private Sub btnArticleAdd_Click(sender As Object, e As EventArgs) Handles btnArticleAdd.Click
        ' The trimmed text is only tested for emptiness; the title and contents are sent as typed,
        ' surrounding spaces included.
        If txtArticleTitle.Text.Trim.Length = 0 OrElse txtArticleContents.Text.Trim.Length = 0 Then
            ShowMsg("문의 제목과 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            ' A positive scalar clears the inputs and reloads the list; zero or less changes
            ' nothing and shows no message.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_INSERT",
                                               New SqlParameter("@BoardDivKey", CInt(Val(RiverControl.RcCode.fnGetComboValue(cboBoardDiv, "0")))),
                                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                               New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                               New SqlParameter("@UserNickName", VARS.VARS_LOGIN_USER_NAME),
                                               New SqlParameter("@ArticleTitle", txtArticleTitle.Text),
                                               New SqlParameter("@ArticleContents", txtArticleContents.Text))) > 0 Then
                txtArticleTitle.Text = ""
                txtArticleContents.Text = ""
                UpdateList_Article()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvArticle_DoubleClick(sender As Object, e As EventArgs) Handles lvArticle.DoubleClick
        If lvArticle.SelectedItems.Count = 0 Then Return
        Try
            ' The detail window gets the board key from the current combo, not from the article
            ' row, and the list reloads after it closes, whatever its result.
            Dim frm As New frmCustomerBoardDetail(CInt(Val(RiverControl.RcCode.fnGetComboValue(cboBoardDiv, "0"))), CInt(lvArticle.fnSelectKey("ArticleKey")))
            frm.ShowDialog()
            UpdateList_Article()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class

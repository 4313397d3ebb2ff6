' Wraps stored-procedure calls for the app side: reading the user's limit date, and adding or
' removing notice and board posts and their comments. Every call sends the shared login user key
' as @UserKey. Errors are caught and handed to fnErrorReport instead of being thrown, so callers
' see only the Boolean or date result. Removals go by the count the procedure answers. Additions
' report success whenever the call itself does not throw.
Imports System.Data.SqlClient

Module FUNC_APP

    ''' <summary>
    ''' Returns LimitDate from the first row only, because the loop returns on its first pass. It
    ''' falls back to the current time in three cases: there are no rows, LimitDate is null (CDate
    ''' throws and the error is caught), or any other error occurs. A caller therefore cannot tell a
    ''' missing date from one that equals now.
    ''' </summary>
    Public Function fnGetAppLimitDate() As Date
        Try
            Dim dt As DataTable = fnGetExecProcSelect(0, "CS_APP_INFO_USEINFO_SELECT",
                                                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Return CDate(dr.Item("LimitDate"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_APP:fnGetAppLimitDate", ex)
        End Try

        ' Reached only when no row was read or an error was caught.
        Return Now
    End Function

    ''' <summary>
    ''' Removal helpers return True only when the procedure answers a count of removed rows above
    ''' 0. The data layer reports a failed call itself and answers nothing, which counts as 0.
    ''' </summary>
    Public Function fnAppNoticeRemove(intNoticeKey As Integer) As Boolean
        ' Starts False so that an exception, which skips the assignment below, leaves the result
        ' False.
        fnAppNoticeRemove = False

        Try
            ' An answered 1 gives True, since 1 > 0. An answer that CInt cannot convert throws, is
            ' caught and leaves False.
            fnAppNoticeRemove = CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_NOTICE_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@NoticeKey", intNoticeKey))) > 0
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppNoticeRemove", ex)
        End Try
    End Function

    Public Function fnAppNoticeCommentAdd(intNoticeKey As Integer, strCommentText As String) As Boolean
        fnAppNoticeCommentAdd = False

        Try
            ' The scalar answer is ignored, so success means only that the call returned without
            ' throwing.
            fnGetExecProcScalar(SV_MAIN, "CS_APP_NOTICE_COMMENT_INSERT",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@NoticeKey", intNoticeKey),
                               New SqlParameter("@CommentMemberKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@MemberName", VARS_LOGIN_USER_NAME),
                               New SqlParameter("@CommentText", strCommentText))
            fnAppNoticeCommentAdd = True
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppNoticeCommentAdd", ex)
        End Try
    End Function

    ''' <summary>
    ''' Deletes one notice comment, identified by both the notice key and the comment key. It uses
    ''' the same count-above-zero rule as fnAppNoticeRemove.
    ''' </summary>
    Public Function fnAppNoticeCommentRemove(intNoticeKey As Integer, intCommentKey As Integer) As Boolean
        fnAppNoticeCommentRemove = False

        Try
            fnAppNoticeCommentRemove = CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_NOTICE_COMMENT_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@NoticeKey", intNoticeKey),
                               New SqlParameter("@CommentKey", intCommentKey))) > 0
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppNoticeCommentRemove", ex)
        End Try
    End Function

    ''' <summary>
    ''' Board counterpart of fnAppNoticeRemove, returning True only for a count above 0.
    ''' </summary>
    Public Function fnAppBoardRemove(intBoardKey As Integer) As Boolean
        fnAppBoardRemove = False

        Try
            fnAppBoardRemove = CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_BOARD_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@BoardKey", intBoardKey))) > 0
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppBoardRemove", ex)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    '-- 20220518 : 게시물 댓글 달기
    '--------------------------------------------------------------------------------
    Public Function fnAppBoardCommentAdd(intBoardKey As Integer, strCommentText As String) As Boolean
        ' Same flow as fnAppNoticeCommentAdd but against a board key; the result stays False only
        ' if the call throws.
        fnAppBoardCommentAdd = False

        Try
            fnGetExecProcScalar(SV_MAIN, "CS_APP_BOARD_COMMENT_INSERT",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@BoardKey", intBoardKey),
                               New SqlParameter("@CommentMemberKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@MemberName", VARS_LOGIN_USER_NAME),
                               New SqlParameter("@CommentText", strCommentText))
            fnAppBoardCommentAdd = True
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppBoardCommentAdd", ex)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    '-- 20220518 : 게시물 댓글 삭제
    '--------------------------------------------------------------------------------
    Public Function fnAppBoardCommentRemove(intBoardKey As Integer, intCommentKey As Integer) As Boolean
        ' Board comment deletion, returning True only when the answered count is above 0.
        fnAppBoardCommentRemove = False

        Try
            fnAppBoardCommentRemove = CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_BOARD_COMMENT_DELETE",
                               New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                               New SqlParameter("@BoardKey", intBoardKey),
                               New SqlParameter("@CommentKey", intCommentKey))) > 0
        Catch ex As Exception
            fnErrorReport("FUNC_ACALIFE:fnAppBoardCommentRemove", ex)
        End Try
    End Function

End Module

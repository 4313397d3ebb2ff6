' A dialog that creates or edits one age range, made of a name and a text color. On load it fills
' the fields from the select procedure. On OK it validates the name, locks the controls, and sends
' everything to one insert procedure. That procedure's scalar result decides success, duplicate or
' error. A key of zero means a new record, and after a save the key holds the value the procedure
' returned.
Imports System.Data.SqlClient
Public Class frmConfigAgeRangeAdd
    ''' <summary>
    ''' Zero marks a new record and is the default. Set it before showing the form to edit an
    ''' existing one.
    ''' </summary>
    Public Property intAgeRangeKey As Integer = 0
    Public Property intInsertKey As Integer = 0

    Private Sub frmConfigAgeRangeAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default key of zero also passes this test, so the select procedure runs for new
        ' records too.
        If intAgeRangeKey > -1 Then
            update_info()
        End If
    End Sub
    ''' <summary>
    ''' Copies the name and color from the returned rows. With several rows the last one wins, and
    ''' with none the fields keep their designer values.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AgeRangeKey", intAgeRangeKey)
                                            )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtAgeRangeName.Text = dr.Item("AgeRangeName").ToString()
                    btnColorPicker.fnSetColor(CInt(dr.Item("AgeRangeTextColor")))

                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Disables the panel and buttons before checking. On False the caller must re-enable them, and
    ''' on True they stay locked until the Finally block in btnOk_Click.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAgeRangeName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("연령대를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAgeRangeName.Focus()
            Return False

        End If
        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        Else
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim intRtnKey As Integer
                ' The same procedure serves both insert and update, and the key passed decides
                ' which one applies.
                intRtnKey = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_INSERT",
                                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@AgeRangeKey", intAgeRangeKey),
                                                        New SqlParameter("@AgeRangeName", txtAgeRangeName.Text),
                                                        New SqlParameter("@AgeRangeTextColor", btnColorPicker.fnGetColor),
                                                        New SqlParameter("@InsertKey", intInsertKey)
                                                 ))
                ' A positive result is the saved key and -1 means a duplicate name. Zero or any
                ' other negative value falls through to the generic error message.
                If intRtnKey > 0 Then
                    If intAgeRangeKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(WORK_INSERT, "[설정] 연령대 등록(" & txtAgeRangeName.Text & ")", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("연령대가 등록되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(WORK_UPDATE, "[설정] 연령대 수정(" & txtAgeRangeName.Text & ")", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("연령대가 변경되었습니다.", MsgBoxStyle.Information)
                    End If

                    ' Stores the returned key so the caller can read it once DialogResult OK
                    ' closes the dialog.
                    intAgeRangeKey = intRtnKey
                    Me.DialogResult = DialogResult.OK
                ElseIf intRtnKey = -1 Then
                    FUNC_MSGBOX.ShowMsg("이미 등록된 연령대입니다.", MsgBoxStyle.Exclamation)
                    ' Clears the duplicate name for retyping, and the dialog stays open.
                    txtAgeRangeName.Text = ""
                    txtAgeRangeName.Focus()
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                pnlMain.Enabled = True
                btnOk.Enabled = True
                btnCancel.Enabled = True
                Me.Cursor = Cursors.Default
            End Try
        End If

    End Sub

End Class

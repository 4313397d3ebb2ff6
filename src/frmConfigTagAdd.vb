''' <summary>
''' Dialog that creates a new user tag or edits an existing one, storing a name and a background
''' colour. On load it defaults the colour picker to white. When intTagKey is positive it then fills
''' the name and colour from CS_USER_TAG_SELECT. Pressing OK checks the name, disables the controls
''' and sends everything to CS_USER_TAG_INSERT. The procedure's scalar result decides whether the
''' dialog closes with OK, reports a duplicate name, or shows a generic error.
''' </summary>
Public Class frmConfigTagAdd : Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means a new tag and a positive value means editing that tag; after a successful save it
    ''' holds the procedure's returned value for the caller to read.
    ''' </summary>
    Public Property intTagKey As Integer = 0
    Public Property intInsertKey As Integer = 0

    ''' <summary>
    ''' White is set first, so a new tag, or an edit whose row is not found, still shows a defined
    ''' colour.
    ''' </summary>
    Private Sub frmConfigTagAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '--------------------------------------------------
        ' 컨트롤 설정
        '--------------------------------------------------
        btnColorPicker.fnSetColor(Color.White.ToArgb)

        '--------------------------------------------------
        ' 수정 : 데이터 출력
        '--------------------------------------------------
        If intTagKey > 0 Then Call update_info()

    End Sub

    '--------------------------------------------------
    ' 태그 수정 : 데이터 출력
    '--------------------------------------------------
    Private Sub update_info()

        Dim row As DataRow

        Try

            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TAG_SELECT", _
                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                            New SqlClient.SqlParameter("@TagKey", intTagKey))

            If dt.Rows.Count > 0 Then

                ' If several rows came back, each overwrites the controls, so the last row's
                ' values are the ones shown.
                For Each row In dt.Rows

                    txtTagName.Text = row("TagName").ToString

                    ' A stored 0 (fully transparent black in ARGB) is treated as "no colour" and
                    ' shown as white instead.
                    If CInt(row("TagBackColor")) <> 0 Then
                        btnColorPicker.fnSetColor(CInt(row("TagBackColor")))
                    Else
                        btnColorPicker.fnSetColor(Color.White.ToArgb)
                    End If

                Next row

            End If


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '--------------------------------------------------
    ' 등록/수정 체크
    '--------------------------------------------------
    Private Function fnFormValidCheck() As Boolean

        ' Disabling happens before any check, so every caller must re-enable these three controls
        ' whatever the outcome.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only a completely empty name is rejected; a name made only of spaces passes.
        If txtTagName.Text.Length = 0 Then
            ShowMsg("태그명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtTagName.Focus()
            Return False
        End If

        Return True

    End Function

    '--------------------------------------------------
    ' 태그 등록/수정
    '--------------------------------------------------
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor
            ' One procedure serves both insert (TagKey 0) and update. Its result is positive on
            ' success, -1 for a duplicate name, and any other value is treated as an error.
            Dim intAffect As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_TAG_INSERT", _
                             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                             New SqlClient.SqlParameter("@TagKey", intTagKey), _
                             New SqlClient.SqlParameter("@TagName", txtTagName.Text), _
                             New SqlClient.SqlParameter("@TagBackColor", btnColorPicker.fnGetColor), _
                             New SqlClient.SqlParameter("@InsertKey", intInsertKey)))

            If intAffect > 0 Then

                If intTagKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 회원 태그 등록", 0, 0, 0, 0, False)
                    ShowMsg("새로운 태그가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 회원 태그 수정", 0, 0, 0, 0, False)
                    ShowMsg("태그명이 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes the modal dialog and returns OK to the caller.
                intTagKey = intAffect
                Me.DialogResult = DialogResult.OK


            ElseIf intAffect = -1 Then

                ShowMsg("이미 등록된 태그명입니다.", MsgBoxStyle.Exclamation)
                ' The dialog stays open with the name cleared, so the user must type a different
                ' name.
                txtTagName.Text = ""
                txtTagName.Focus()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including success, so the controls are re-enabled even though
            ' the dialog is closing.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub
End Class

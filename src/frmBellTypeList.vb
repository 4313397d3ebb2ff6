' Lists the logged-in user's bell types in a ListView and lets the user add, edit or delete them.
' update_list reloads the rows through a stored procedure and marks whether each bell's sound file
' exists on disk. The selection handler stores the chosen row's key in intBellTypeKey. The edit
' and delete paths read that key and refuse to run while it is 0. Adding, editing and a successful
' delete all end by calling update_list again.
Imports RiverControl
Imports System.Data.SqlClient
Imports System.IO

Public Class frmBellTypeList

    ''' <summary>
    ''' Key of the selected bell type. 0 means no selection, and both the edit and delete handlers
    ''' check for it.
    ''' </summary>
    Private intBellTypeKey As Integer = 0

    Private Sub frmBellTypeList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_list()
    End Sub

    Private Sub update_list()
        Try
            Cursor = Cursors.WaitCursor
            ' Fills the shared dt with this user's bell types. The list is then rebuilt between
            ' BeginUpdate and EndUpdate, which sits in Finally so painting resumes even if the
            ' query throws.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_BELLTYPE_SELECT",
                                         New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            lvBellType.BeginUpdate()
            lvBellType.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvBellType.Items.Add("", 0)
                        ' Turning this off lets each sub-item keep its own fore colour.
                        .UseItemStyleForSubItems = False
                        ' The whole row goes into Tag so the selection handler can read
                        ' BellTypeKey back from it.
                        .Tag = New RcCode("", dr)
                        .Text = dr("BellName").ToString()
                        ' The second column shows a green ○ when the sound file exists on this
                        ' machine and a red × when it does not.
                        If File.Exists(dr("BellFilePath")) Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvBellType.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnTimeDivAdd_Click(sender As Object, e As EventArgs) Handles btnBellTypeAdd.Click
        Try
            Dim pForm As New frmBellTypeAdd
            ' The list is reloaded only when the dialog closes with OK.
            If DialogResult.OK = pForm.ShowDialog Then
                update_list()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeDivModify_Click(sender As Object, e As EventArgs) Handles btnBellTypeModify.Click
        sbTimeDivModify()
    End Sub

    Private Sub lvTimeDiv_DoubleClick(sender As Object, e As EventArgs) Handles lvBellType.DoubleClick
        sbTimeDivModify()
    End Sub

    Private Sub sbTimeDivModify()
        If intBellTypeKey = 0 Then
            FUNC_MSGBOX.ShowMsg("시간 구성을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Passing the key opens the same dialog used for adding, here for the selected bell
            ' type.
            Dim pForm As New frmBellTypeAdd(intBellTypeKey)
            If DialogResult.OK = pForm.ShowDialog Then
                update_list()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnTimeDivRemove_Click(sender As Object, e As EventArgs) Handles btnBellTypeRemove.Click
        If intBellTypeKey = 0 Then
            FUNC_MSGBOX.ShowMsg("시간 구성을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 벨소리를 삭제하시겠습니까?" & vbCrLf _
                               & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim rtn As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_BELLTYPE_DELETE",
                                         New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                         New SqlParameter("@BellTypeKey", intBellTypeKey))
            ' A result of 1 means the bell was deleted and the list reloads. A result of -1 means
            ' an alert configuration still uses it, so a warning is shown. Any other value leaves
            ' the list unchanged.
            If rtn = 1 Then
                update_list()
            Else
                If rtn = -1 Then
                    FUNC_MSGBOX.ShowMsg("이 벨소리는 알림 구성에 사용중인 벨소리입니다.", MsgBoxStyle.Exclamation)
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvTimeDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBellType.SelectedIndexChanged
        ' With nothing selected the key drops back to 0, so edit and delete show the prompt
        ' instead.
        If lvBellType.SelectedItems.Count = 0 Then
            intBellTypeKey = 0
            Exit Sub
        End If

        Try
            intBellTypeKey = RcCode.fnCtype(lvBellType.SelectedItems(0).Tag).fnCodeRow("BellTypeKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class

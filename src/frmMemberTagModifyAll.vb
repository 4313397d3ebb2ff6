' Lets the logged-in user tick tags in a list and choose to add or remove them, handing that
' choice back through the dialog result. On load, update_member fetches the user's tags with a
' stored procedure into the shared VARS_COMBO.dtMemberTag table and builds one list item per row.
' Each action button first records ADD or DEL in strTagModifyType, then runs fnFormValidCheck.
' That check locks the controls, requires at least one ticked tag and asks for confirmation. Only
' when it passes is DialogResult set to OK.
Imports RiverControl
Imports System.Data.SqlClient


Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Linq


Public Class frmMemberTagModifyAll
    ''' <summary>
    ''' Empty until a button is pressed, then ADD or DEL.
    ''' </summary>
    Dim _strTagModifyType As String = ""

    Private Sub frmMemberGroupModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_member()
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Replaces the shared table, so any other code reading VARS_COMBO.dtMemberTag sees
            ' this fresh list.
            VARS_COMBO.dtMemberTag = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TAG_SELECT",
                                                                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                                                           )

            ' Suspends redrawing while the items are rebuilt; the Finally block always resumes it.
            lvTag.BeginUpdate()
            lvTag.Items.Clear()

            'lvTag 초기화
            If VARS_COMBO.dtMemberTag.Rows.Count > 0 Then

                For Each MyRow As DataRow In VARS_COMBO.dtMemberTag.Rows
                    Dim lvItem As ListViewItem = lvTag.Items.Add(MyRow.Item("TagKey").ToString, "", 0)
                    lvItem.UseItemStyleForSubItems = False
                    ' Stores the whole row in the item's Tag, wrapped in RcCode with an empty code
                    ' string.
                    lvItem.Tag = New RcCode("", MyRow)
                    lvItem.Text = MyRow.Item("TagName").ToString
                    ' Zero means no colour was set, so the default back colour stays. Any other
                    ' value is read as a packed ARGB integer: for example, -65536 (0xFFFF0000)
                    ' gives opaque red.
                    If CInt(MyRow.Item("TagBackColor")) <> 0 Then
                        lvItem.BackColor = Color.FromArgb(CInt(MyRow.Item("TagBackColor")))
                    End If

                Next

            End If

        Catch ex As Exception
            ' 에러 로그 처리 및 사용자에게 에러 보고
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvTag.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Property strTagModifyType As String
        Get
            Return _strTagModifyType
        End Get
        Set(value As String)
            _strTagModifyType = value
        End Set
    End Property

    ''' <summary>
    ''' Returns False when nothing is ticked or the user answers No. The panel and buttons stay
    ''' disabled on every path, so each caller has to re-enable them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If lvTag.CheckedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("변경할 태그를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If strTagModifyType = "ADD" Then
            Dim Result As DialogResult = FUNC_MSGBOX.ShowMsg("선택한 태그를 추가하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            If Result = DialogResult.No Then Return False
        Else
            Dim Result As DialogResult = FUNC_MSGBOX.ShowMsg("선택한 태그를 삭제하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
            If Result = DialogResult.No Then Return False
        End If

        Return True
    End Function

    Private Sub btnTagAdd_Click(sender As Object, e As EventArgs) Handles btnTagAdd.Click
        strTagModifyType = "ADD"

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Setting DialogResult closes a form shown modally; the Finally block still re-enables
            ' the controls.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' 에러 로그 처리 및 사용자에게 에러 보고
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The OK button performs removal, following the same steps as btnTagAdd_Click apart from
        ' the type it sets.
        strTagModifyType = "DEL"

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' 에러 로그 처리 및 사용자에게 에러 보고
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class

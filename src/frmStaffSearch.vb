' Loads the staff logins for the current user key into the list, keeping only names that contain
' the keyword. Each reload clears the held key and name, and selecting a row sets them again
' through fnSelectKey. sbStaffSelect closes the form with OK only while a key is held. Enter
' starts a search while the keyword box has focus and confirms the pick otherwise.
Imports System.Data.SqlClient

''' <summary>
''' Picks one staff login. The caller reads fnGetLoginKey and fnGetLoginName after OK.
''' </summary>
Public Class frmStaffSearch
    Private intLoginKey As Integer = 0
    Private strLoginName As String = ""

    Public Sub New(strKeyword As String)
        InitializeComponent()
        txtKeyword.Text = strKeyword
    End Sub

    Public Function fnGetLoginKey() As Integer
        Return intLoginKey
    End Function

    Public Function fnGetLoginName() As String
        Return strLoginName
    End Function

    Private Sub frmStaffSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_Staff()
    End Sub

    Private Sub UpdateList_Staff()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvStaff.BeginUpdate()
            lvStaff.Items.Clear()
            ' Reset on every reload, so a pick made before a search doesn't survive it and OK asks
            ' for a new one.
            intLoginKey = 0
            strLoginName = ""
            ' String.Contains compares case-sensitively, so the keyword "ab" keeps "xab" but drops
            ' "Ab".
            For Each r As DataRow In dt.Rows
                ' The keyword narrows the list by name on this side.
                If txtKeyword.Text.Length > 0 AndAlso Not r("LoginName").ToString.Contains(txtKeyword.Text) Then Continue For
                With lvStaff.Items.Add(r("LoginName").ToString)
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(r("LoginMobile").ToString))
                    .SubItems.Add(r("LoginEmail").ToString)
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvStaff.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_Staff()
    End Sub

    Private Sub txtKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtKeyword.GotFocus
        ' Swapping AcceptButton makes Enter start a search while the keyword is being typed;
        ' leaving the box gives Enter back to OK.
        Me.AcceptButton = btnSearch
    End Sub

    Private Sub txtKeyword_Leave(sender As Object, e As EventArgs) Handles txtKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub

    Private Sub lvStaff_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaff.SelectedIndexChanged
        If lvStaff.SelectedItems.Count = 0 Then Return
        intLoginKey = CInt(lvStaff.fnSelectKey("LoginKey"))
        strLoginName = lvStaff.fnSelectKey("LoginName").ToString
    End Sub

    Private Sub lvStaff_DoubleClick(sender As Object, e As EventArgs) Handles lvStaff.DoubleClick
        sbStaffSelect()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbStaffSelect()
    End Sub

    Private Sub sbStaffSelect()
        ' Zero is the held key's empty state, so this also catches a double-click or OK before any
        ' row was selected.
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

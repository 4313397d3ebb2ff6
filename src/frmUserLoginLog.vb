' Shows a login history in a list view and reloads it when the form opens, when the date range
' changes, or when a keyword search is run by Enter or the button. Every reload goes through one
' routine, which turns the chosen user into a key, fills the shared dt from a stored procedure,
' and rebuilds the list.
Imports RiverControl
Imports RenriLia.VARS
Imports RenriLia.DBCONN
Imports RenriLia.FUNC_COMBO


Public Class frmUserLoginLog

  Private Sub frmUserLoginLog_Load(sender As Object, e As EventArgs) Handles Me.Load
    fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)


    ' The start date is set one month back before the first load, so the initial query begins a
    ' month before now.
    dtpWorkDate.fnSetStartDate = (Now.AddMonths(-1))
    UpdateList_LoginLog()
  End Sub


  Private Sub UpdateList_LoginLog()
    Try
      Me.Cursor = Cursors.WaitCursor

      ' Value sent as @WorkLoginKey: -1 when no user is selected (key 0), 0 when the selected
      ' entry's MainUserTF flag is true, otherwise the selected key itself.
      Dim lngWorkLoginKey As Integer = 0
      If cboUserName.fnGetSelectedKey = 0 Then
        lngWorkLoginKey = -1
      Else
        If cboUserName.fnGetSelectedRcCode.fnCode("MainUserTF") Then
          lngWorkLoginKey = 0
        Else
          lngWorkLoginKey = cboUserName.fnGetSelectedKey
        End If
      End If

      ' Percent signs are removed from the keyword before it is passed.
      dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_LOG_LOGIN_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@WorkLoginKey", lngWorkLoginKey), New SqlClient.SqlParameter("@StartDate", dtpWorkDate.fnGetStartDate()), New SqlClient.SqlParameter("@EndDate", dtpWorkDate.fnGetEndDate()), New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text.Replace("%", "")))

      lvWorkLog.BeginUpdate()
      lvWorkLog.Items.Clear()
      If dt.Rows.Count > 0 Then
        For Each row As DataRow In dt.Rows
          With lvWorkLog.Items.Add("", 0)
            .UseItemStyleForSubItems = False
            .Tag = New RcCode("", row)
            .Text = RcUserLib.fnFormatDate(row("LoginDate"))
            .SubItems.Add(CDate(row("LoginDate")).ToString("HH:mm:ss"))
            ' Rows with a positive LoginKey show LoginName and LoginId, or a grey deleted-account
            ' label with a blank id when LoginName is empty; other rows show UserName and
            ' UserEmailId.
            If CInt(row("LoginKey")) > 0 Then
              If row("LoginName").ToString.Length > 0 Then
                .SubItems.Add(row("LoginName").ToString)
                .SubItems.Add(row("LoginId").ToString)
              Else
                .SubItems.Add("삭제된계정").ForeColor = Color.Silver
                .SubItems.Add("")
              End If
            Else
              .SubItems.Add(row("UserName").ToString)
              .SubItems.Add(row("UserEmailId").ToString)
            End If
            .SubItems.Add(row("LoginApp"))
            .SubItems.Add(row("LoginDevice"))
            .SubItems.Add(row("LoginIp"))
          End With
        Next
      End If
    Catch ex As Exception
      fnErrorReport(Me.Text, ex)
    Finally
      ' Runs in Finally so the list view is unfrozen and the cursor restored even when the query
      ' fails.
      lvWorkLog.EndUpdate()
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  Private Sub dtpWorkDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpWorkDate.DateValueChanged
    UpdateList_LoginLog()
  End Sub

  Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
    UpdateList_LoginLog()
  End Sub

  Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
    UpdateList_LoginLog()
  End Sub
End Class

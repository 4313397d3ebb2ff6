' Shows the running version beside the latest version stored for the project, and lets the user
' start an external updater when they differ. On load, rows from a stored procedure are compared
' with the product version, and the result sets the displayed text and the visibility of the
' update button that the click handler uses.
Imports RiverControl.RcUserLib

Public Class frmProgramInfo
    Private Sub frmProgramInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            ' dt is not declared in this method, so the result is kept in a variable outside it.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_PROJECT_SELECT",
                                      New SqlClient.SqlParameter("@ProjectKey", 15))

            txtCurrentVersion.Text = Application.ProductVersion
            If dt.Rows.Count > 0 Then
                ' With several rows, each row overwrites the text and button state, so the last
                ' row decides.
                For Each row As DataRow In dt.Rows
                    If row("LastVersion").ToString = Application.ProductVersion Then
                        txtLastVersion.Text = "최신버전입니다."
                        btnUpdate.Visible = False
                    Else
                        txtLastVersion.Text = row("LastVersion").ToString
                        btnUpdate.Visible = True
                    End If
                Next
            Else
                ' With no rows, btnUpdate keeps whatever visibility it already had.
                txtLastVersion.Text = String.Empty
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after an error too, so the wait cursor is always cleared.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If ShowMsg("최신버전으로 업데이트 하시겠습니까? 현재 프로그램은 종료됩니다.", vbQuestion + vbYesNo) = DialogResult.No Then Return
        Try
            ' BrinetecUpdater.exe is tried before RiverUpdater.exe; if Process.Start throws, Exit
            ' is skipped and the app stays open.
            If IO.File.Exists(Application.StartupPath + "\BrinetecUpdater.exe") Then
                ' Both updaters get the same argument string, and each is started before the
                ' application exits.
                Process.Start(Application.StartupPath + "\BrinetecUpdater.exe", "RenriLia RenriLia.exe -A")
                Application.Exit()
            ElseIf IO.File.Exists(Application.StartupPath + "\RiverUpdater.exe") Then
                Process.Start(Application.StartupPath + "\RiverUpdater.exe", "RenriLia RenriLia.exe -A")
                Application.Exit()
            Else
                ShowMsg("자동 업데이트를 실행할 수 없습니다." +
                        vbCrLf + "최신 버전을 다운로드 받아 새로 설치하시기 바랍니다.", vbInformation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProjectHomepage_Click(sender As Object, e As EventArgs) Handles btnProjectHomepage.Click
        fnShowWebPage("http://www.vcrm.example")
    End Sub

    Private Sub btnCompanyHomepage_Click(sender As Object, e As EventArgs) Handles btnCompanyHomepage.Click
        fnShowWebPage("http://www.zensatec.example")
    End Sub
End Class

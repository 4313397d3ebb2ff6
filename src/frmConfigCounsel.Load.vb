Partial Public Class frmConfigCounsel
    Inherits frm00ShowDialog

    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The Finally block restores the cursor even when building the list fails.
            Cursor = Cursors.WaitCursor

            ' Sections are added only for the master user (login key 0) or an administrator. For
            ' anyone else lvConfig stays empty, and selecting by intDisplayIndex further down
            ' is skipped.
            If VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_ADMIN_PERMIT_TF = True Then

                ' Tags mark the section and are deliberately out of letter order (F, A, C, B, D,
                ' E). Code that picks a section should use the Tag, since positions shift if items
                ' are reordered.
                lvConfig.Items.Add("상담 환경", 0).Tag = "F"

                lvConfig.Items.Add("상담 구분 설정", 0).Tag = "A"
                lvConfig.Items.Add("상담 차트 설정", 0).Tag = "C"
                lvConfig.Items.Add("상담 항목 설정", 0).Tag = "B"


                lvConfig.Items.Add("외부 상담 연동", 0).Tag = "D"
                lvConfig.Items.Add("외부 상담 옵션", 0).Tag = "E"

            End If


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally : Cursor = Cursors.Default
        End Try

        ' These calls run after the Finally block, outside the Try. Their exceptions are not
        ' passed to fnErrorReport, and the wait cursor is already reset.
        Call update_combo()
        Call update_info()

        ' This requires intDisplayIndex to be between 0 and Items.Count - 1. With the six sections
        ' above, the valid range is 0 to 5.
        If lvConfig.Items.Count > 0 Then lvConfig.Items.Item(intDisplayIndex).Selected = True


    End Sub

    Private Sub update_combo()

        fnSetAutoComboPushReceiver(cboSmsCounselAdd, "", False)

    End Sub


End Class

''' <summary>
''' Shows a modal picker of cancel reasons as buttons and returns the chosen button's text. On load,
''' update_list adds one button per row from CS_CFG_CANCELREASON_SELECT, then one fixed button.
''' Every button shares CancelButtonClick, which stores the button text and sets DialogResult to OK.
''' Setting DialogResult closes a form shown with ShowDialog, so the caller reads
''' fnGetCancelReasonText after the dialog returns.
''' </summary>
Public Class frmMemberReserveCancelReason
    ''' <summary>
    ''' Set only by a button click, so a dialog closed another way returns an empty string.
    ''' </summary>
    Private strCancelReasonText As String = ""
    Private Sub frmMemberReserveCancelReason_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_list()
    End Sub

    Public Function fnGetCancelReasonText() As String
        Return strCancelReasonText
    End Function
    Private Sub update_list()
        Dim btn As RiverControl.RiverButton

        Try
            Cursor = Cursors.WaitCursor

            Dim sqlprar() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_CANCELREASON_SELECT", sqlprar)

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows
                    btn = New RiverControl.RiverButton

                    btn.Size = New Size(200, 72)
                    btn.Font = New Font(Font.Name, 16, FontStyle.Bold)

                    ' CInt turns the column value into one packed integer, and FromArgb splits it
                    ' into alpha, red, green and blue bytes.
                    btn.SetFlatColorNormal = System.Drawing.Color.FromArgb(CInt(dr("CancelReasonBackColor")))
                    btn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
                    btn.TextAlign = ContentAlignment.MiddleCenter

                    btn.Text = dr("CancelReasonName").ToString
                    btn.Margin = New Padding(16)
                    AddHandler btn.Click, AddressOf CancelButtonClick
                    FlowLayoutPanel1.Controls.Add(btn)
                Next
            End If


            ' Added after the query rows, so it always sits last and appears even when no rows
            ' come back.
            btn = New RiverControl.RiverButton

            btn.Size = New Size(200, 72)
            btn.Font = New Font(Font.Name, 16, FontStyle.Bold)

            btn.SetFlatColorNormal = Color.White
            btn.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.FlatColor
            btn.TextAlign = ContentAlignment.MiddleCenter

            btn.Text = "기타"
            btn.Margin = New Padding(16)
            AddHandler btn.Click, AddressOf CancelButtonClick
            FlowLayoutPanel1.Controls.Add(btn)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub CancelButtonClick(sender As Object, e As EventArgs)
        strCancelReasonText = sender.Text
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

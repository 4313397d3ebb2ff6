''' <summary>
''' Shows the details of one sent email: the key given to the constructor is kept, and on Load a
''' stored procedure runs with it and the logged-in user's key, and the first row returned fills the
''' form. A nonzero template key picks a preview image fetched from the web into the panel. The
''' cursor shows waiting during the work and is reset whatever the outcome.
''' </summary>
Public Class frmEmailDetail

    ''' <summary>
    ''' Set only in the constructor and read by the query on Load.
    ''' </summary>
    Dim intEmailKey As Integer = 0

    Sub New(ByVal EmailKey As Integer)

        ' 디자이너에서 이 메서드를 호출합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intEmailKey = EmailKey
    End Sub

    Private Sub frmEmailDetail_Load(sender As Object, e As EventArgs) Handles Me.Load
        UpdateList_Email()
    End Sub

    Private Sub UpdateList_Email()
        Try

            Me.Cursor = Cursors.WaitCursor


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_EMAIL_SELECT", New Data.SqlClient.SqlParameter() {
                                            New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New Data.SqlClient.SqlParameter("@EmailKey", intEmailKey)
                                            })

            ' With no rows the fields keep their designer values; with several rows only the first
            ' is used because of Exit For.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    txtEmail.Text = dr("EmailAddr").ToString()
                    txtEmailTitle.Text = dr("EmailTitle").ToString()
                    txtAttachFileName.Text = dr("AttachFileName").ToString()
                    ' A DBNull here fails the conversion and goes to the Catch below.
                    Dim intTemplateKey As Integer = dr("TemplateKey")

                    If intTemplateKey = 0 Then
                        pnlTemplatePreview.BackgroundImage = Nothing
                    Else
                        Dim strTemplateName As String = ""


                        ' Keys outside 1 to 6 leave the name empty, so the image file name has no
                        ' template part.
                        Select Case intTemplateKey
                            Case 1 : strTemplateName = "notice"
                            Case 2 : strTemplateName = "help"
                            Case 3 : strTemplateName = "event"
                            Case 4 : strTemplateName = "qna"
                            Case 5 : strTemplateName = "thanks"
                            Case 6 : strTemplateName = "receipt"

                        End Select

                        pnlTemplatePreview.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage("http://mailforms.example/service/emailform/mailmain_top_v_" & strTemplateName & ".png")

                    End If

                    txtEmailContents.Text = dr("EmailContents").ToString()

                    ' On failure the stored reason replaces the success text, in orange-red.
                    If dr("SuccessTF") Then
                        txtResult.Text = "성공"
                        txtResult.ForeColor = Color.MediumSeaGreen
                    Else
                        txtResult.Text = dr("FailReason").ToString()
                        txtResult.ForeColor = Color.OrangeRed
                    End If

                    txtSendDate.Text = dr("SendDate").ToString()

                    ' When the email is unread, any stored read date is ignored and the box is
                    ' cleared.
                    If dr("ReadTF") Then
                        txtReadDate.Text = dr("ReadDate").ToString()
                    Else
                        txtReadDate.Text = ""
                    End If

                    Exit For
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after errors too, so the wait cursor never stays on.
            Me.Cursor = Cursors.Default

        End Try
    End Sub
End Class

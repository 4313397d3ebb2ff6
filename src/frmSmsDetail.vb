' Reads one sent message by its index and send month from the message server (SV_MSG) and fills
' the fields with its type, recipient, sender, time, result and text. Nothing is filled if the
' procedure returns no row.
Imports System.Data.SqlClient

''' <summary>
''' Shows one sent text message. The month (yyyyMM) names the table the message is kept in.
''' </summary>
Public Class frmSmsDetail
    Private intSendIdx As Integer = 0
    Private strSendDate As String = ""

    Public Sub New(SendIdx As Integer, SendDate As String)
        InitializeComponent()
        intSendIdx = SendIdx
        strSendDate = SendDate
    End Sub

    Private Sub frmSmsDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG, "CO_SMS..SP_TRAN_SEL",
                                            New SqlParameter("@ProgramCode", "Vitamin"),
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@Idx", intSendIdx),
                                            New SqlParameter("@SendDate", strSendDate),
                                            New SqlParameter("@SendingViewTF", True))
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = dt.Rows(0)
                ' SendDiv "S" shows SMS; any other message shows LMS when file1 is empty and MMS
                ' otherwise.
                If dr("SendDiv").ToString = "S" Then
                    txtSendDiv.Text = "SMS"
                ElseIf dr("file1").ToString.Length = 0 Then
                    txtSendDiv.Text = "LMS"
                Else
                    txtSendDiv.Text = "MMS"
                End If
                txtMemberName.Text = dr("MemberName").ToString
                ' Only the recipient number is formatted with the mobile-mask setting; the sender
                ' number is formatted without it.
                txtPhone.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Phone").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                txtSender.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Sender").ToString)
                txtSendDate.Text = dr("SendDate").ToString
                ' The same result codes as the message list.
                Select Case dr("Result").ToString
                    Case "-1"
                        txtResult.Text = "전송중"
                        txtResult.ForeColor = Color.DodgerBlue
                    ' Three codes count as success, with 6 accepted with and without a leading
                    ' zero; -1 means in progress, and every other value, including empty, is
                    ' failure.
                    Case "6", "06", "1000"
                        txtResult.Text = "성공"
                        txtResult.ForeColor = Color.MediumSeaGreen
                    Case Else
                        txtResult.Text = "실패"
                        txtResult.ForeColor = Color.OrangeRed
                End Select
                txtMessage.Text = dr("Message").ToString
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

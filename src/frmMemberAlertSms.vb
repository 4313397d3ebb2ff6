' Shows a received text message with its sender and time, finding the call record by its key
' through CS_MEMBER_CALL_SELECT. It closes itself after the same countdown and fade as the call
' alert unless pinned. The member button is enabled only when the record names a member, and the
' countdown pauses while the member window is open.
Imports System.Data.SqlClient

''' <summary>
''' Alert for a text message received on the shop's line: the sender, the member of that number
''' and the message.
''' </summary>
Public Class frmMemberAlertSms
    Private intCallKey As Integer = 0
    Private strPhoneNumber As String = ""
    ''' <summary>
    ''' Filled from the call record; it stays 0, and the member button stays disabled, when there is
    ''' no record or no member.
    ''' </summary>
    Private intMemberKey As Integer = 0

    ' 자동 닫기
    Private intAutoCloseForm As Integer = 0
    Private intAutoCloseMax As Integer = 300
    Private dt As New DataTable

    Public Sub New(CallKey As Integer, PhoneNumber As String)
        InitializeComponent()
        intCallKey = CallKey
        strPhoneNumber = PhoneNumber
    End Sub

    Private Sub frmMemberAlertSms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPhoneNumber.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strPhoneNumber, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
        ' Defaults are set before the query, so an empty result or an error still leaves a usable
        ' window.
        txtMemberName.Text = "(미등록 번호)"
        btnMemberInfo.Enabled = False
        Try
            ' The call key picks the record; the login user's member and group access flags and
            ' login user key are passed with it.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_CALL_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@CallKey", intCallKey))
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = dt.Rows(0)
                ' A key of 0 or less keeps the window in the unregistered state.
                intMemberKey = CInt(dr("MemberKey"))
                If intMemberKey > 0 Then
                    txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dr("MemberName").ToString)
                    btnMemberInfo.Enabled = True
                End If
                ' The receive time and message are shown even when the sender is not a member.
                txtReceiveDate.Text = CDate(dr("RegDate")).ToString("yyyy-MM-dd HH:mm")
                txtMessage.Text = dr("CallEtcMemo").ToString
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ProgressBar.Maximum = intAutoCloseMax
        ' The countdown starts even after a failed lookup, so the alert still closes on its own
        ' unless pinned.
        Timer1.Start()
    End Sub

    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        sbPauseAutoClose(True)
        FUNC_MEMBER.fnMemberPopup(Owner, intMemberKey)
        sbPauseAutoClose(False)
    End Sub

    ' 창 고정
    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        Timer1.Stop()
        Opacity = 1
        ' -1 matches neither tick case and keeps sbPauseAutoClose from restarting the timer.
        intAutoCloseMax = -1
        btnPin.Text = "고정됨"
        btnPin.Enabled = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ' Stops the count while a window opened from here is up; it starts again from zero after.
    Private Sub sbPauseAutoClose(blnPauseTF As Boolean)
        If blnPauseTF Then
            Timer1.Stop()
            intAutoCloseForm = 0
            Opacity = 1
        ElseIf intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 타이머 (자동 닫기): about 30 seconds at the 100 ms default interval, then a fade.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' For 300 ticks the bar counts down; after that each tick removes 0.05 opacity until it
        ' reaches 0 and the window closes.
        Select Case intAutoCloseForm
            Case Is < intAutoCloseMax
                intAutoCloseForm += 1
                ProgressBar.Value = intAutoCloseMax - intAutoCloseForm
            Case Is = intAutoCloseMax
                Opacity = Opacity - 0.05
        End Select

        If Me.Opacity <= 0 Then
            Timer1.Stop()
            Me.Close()
        End If
    End Sub
End Class

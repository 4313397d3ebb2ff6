' Shows one alert window for a phone call or a member event and closes itself after a countdown
' unless pinned. Load picks the title, fills in the call direction, the number and the notice
' lines, looks up the member when a key is given, then starts Timer1. Timer1_Tick counts up to
' intAutoCloseMax, then fades the window out and closes it. The member and counsel buttons pause
' the countdown while their windows are open, and adding a member for an unknown number switches
' this window to the new member.
Imports System.Data.SqlClient

''' <summary>
''' Alert raised for a call (received or made), a birthday, a new registration or a membership
''' about to end. It shows the member of the number, or the number alone, and closes by itself
''' unless pinned.
''' </summary>
Public Class frmMemberAlertNew
    ''' <summary>
    ''' 0 means the number has no member; btnMemberInfo_Click replaces it with the key of a member
    ''' it adds.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intCallKey As Integer = 0
    Private strPhoneNumber As String = ""
    Private blnReceiveTF As Boolean = False
    Private blnBirthTF As Boolean = False
    Private blnNewTF As Boolean = False
    Private blnEndTF As Boolean = False
    Private strLimitDate As String = ""

    ' 자동 닫기
    Private intAutoCloseForm As Integer = 0
    ''' <summary>
    ''' Ticks before the fade starts; -1 once pinned.
    ''' </summary>
    Private intAutoCloseMax As Integer = 300
    Private dt As New DataTable

    Public Sub New(MemberKey As Integer, CallKey As Integer, PhoneNumber As String, ReceiveTF As Boolean, BirthTF As Boolean, NewTF As Boolean, EndTF As Boolean, LimitDate As String)
        InitializeComponent()
        intMemberKey = MemberKey
        intCallKey = CallKey
        strPhoneNumber = PhoneNumber
        blnReceiveTF = ReceiveTF
        blnBirthTF = BirthTF
        blnNewTF = NewTF
        blnEndTF = EndTF
        strLimitDate = LimitDate
    End Sub

    Private Sub frmMemberAlertNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title follows the order new member, birthday, end date, so with several flags set it
        ' shows only the first, while the notice below lists all of them. The alarm plays only for
        ' a new member and only when its setting is on.
        If blnNewTF Then
            lblFormTitle.Text = "신규 회원 알림"
            If My.Settings.CONFIG_MEMREG_NOTIFY_ALARM_TF Then FUNC_COMMON.fnPlayNotifyAlarm()
        ElseIf blnBirthTF Then
            lblFormTitle.Text = "생일 알림"
        ElseIf blnEndTF Then
            lblFormTitle.Text = "만기 알림"
        End If

        ' The direction text depends only on blnReceiveTF, even for birthday or end-date alerts.
        txtCallDiv.Text = IIf(blnReceiveTF, "수신", "발신").ToString
        txtPhoneNumber.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strPhoneNumber, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)

        Dim lstNotice As New List(Of String)
        If blnBirthTF Then lstNotice.Add("오늘 생일인 회원입니다.")
        If blnNewTF Then lstNotice.Add("새로 등록된 회원입니다.")
        If blnEndTF Then lstNotice.Add("만기 예정: " & strLimitDate)

        ' The member lookup may replace the number shown when the alert came without one.
        If intMemberKey > 0 Then
            UpdateInfo_Member()
        Else
            txtMemberName.Text = "(미등록 번호)"
            btnMemberInfo.Text = "회원 등록"
        End If
        txtNotice.Text = String.Join(" / ", lstNotice)

        ' The bar then counts down from intAutoCloseMax to 0 as the ticks pass.
        ProgressBar.Maximum = intAutoCloseMax
        Timer1.Start()
    End Sub

    Private Sub UpdateInfo_Member()
        Try
            ' When no row comes back, the name and group boxes are left as they were.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = dt.Rows(0)
                txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dr("MemberName").ToString)
                txtMemberGroup.Text = dr("GroupName").ToString
                ' Only when the alert came without a number is the member's first mobile shown in
                ' its place.
                If strPhoneNumber.Length = 0 Then
                    txtPhoneNumber.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ' 회원 정보, or 회원 등록 with the number for an unknown caller
    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        sbPauseAutoClose(True)
        If intMemberKey > 0 Then
            FUNC_MEMBER.fnMemberPopup(Owner, intMemberKey)
        Else
            ' The new-member form gets the alert's number; a key above 0 means a member was added,
            ' and the button and boxes switch to that member.
            Dim intAddedKey As Integer = FUNC_MEMBER.fnMemberAdd(Owner, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, strPhoneNumber)
            If intAddedKey > 0 Then
                intMemberKey = intAddedKey
                btnMemberInfo.Text = "회원 정보"
                UpdateInfo_Member()
            End If
        End If
        sbPauseAutoClose(False)
    End Sub

    ' 상담 등록
    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounselAdd.Click
        sbPauseAutoClose(True)
        ' intMemberKey is passed as it stands, which is 0 for an unknown number.
        FUNC_COUNSEL.fnMemberCounselAdd(Owner, intMemberKey, 0)
        sbPauseAutoClose(False)
    End Sub

    ' 창 고정
    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        ' Pinning stops the countdown for good: with intAutoCloseMax at -1 neither tick case
        ' matches and sbPauseAutoClose does not restart the timer.
        Timer1.Stop()
        Opacity = 1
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
            ' Resetting Opacity makes a window that was already fading fully visible again.
            Opacity = 1
        ElseIf intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 타이머 (자동 닫기): about 30 seconds at the 100 ms default interval, then a fade.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' With the maximum of 300, the count reaches 300 after 300 ticks; each later tick lowers
        ' Opacity by 0.05, so about 20 more ticks make the window invisible and close it.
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

' Runs the kiosk screen of frmKiosk: on load it applies stored settings and starts the timer, it
' shows a member's weekly attendance and photo, and it drives the message and keypad panels. A
' countdown in intMessage ties the panels together: sbShowMessage and pnlKiosk_Click set it, and
' Timer1 lowers it by one each tick. When it reaches zero, the tick handler hides the message and
' member panels and returns the keypad to its idle state. A physical keyboard reaches the keypad
' through the form's KeyDown handler, and keys and menu items switch the window between normal and
' maximized or close it.
Partial Public Class frmKiosk
    Inherits frm00ShowDialog

#Region " DECLARATION "

    ''' <summary>
    ''' Callback shape that carries the integer key of a member.
    ''' </summary>
    Public Delegate Sub MemberAttendEventHandler(ByVal MemberKey As Integer)
#End Region
#Region "Member Attend"
    Private Sub update_info_attend()
        ' -------------------------------------------------------------------------------
        ' 회원정보에 대한 출석부 조회 "CS_MEMBER_ATTEND_SELECT_WEEK"
        ' -------------------------------------------------------------------------------
        Try
            Cursor = Cursors.WaitCursor

            Dim dt As New DataTable

            ' The stored procedure is filtered by the logged-in user key and the member currently
            ' held in intMemberKey.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_WEEK",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            ' ---------------------------------------------------------------
            ' 출석부 조회
            ' ---------------------------------------------------------------
            Dim intDayCount As Integer = 0

            ' All seven day images start at -1 (no image), so days later in the week than today
            ' stay blank after the loop.
            imgAttSun.ImageIndex = -1
            imgAttMon.ImageIndex = -1
            imgAttTue.ImageIndex = -1
            imgAttWed.ImageIndex = -1
            imgAttThu.ImageIndex = -1
            imgAttFri.ImageIndex = -1
            imgAttSat.ImageIndex = -1

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' Att1 is always today, Att2 the day before, and so on back to Sunday, so the
                    ' weekday picks how many columns are read. For example, on Wednesday Att1 to
                    ' Att4 fill Wed, Tue, Mon and Sun, and Thu to Sat stay at -1. A positive count
                    ' sets index 1, and zero sets index 0. With several rows, the last row's
                    ' values win.
                    Select Case Now.DayOfWeek
                        Case DayOfWeek.Sunday
                            imgAttSun.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                        Case DayOfWeek.Monday
                            imgAttMon.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                        Case DayOfWeek.Tuesday
                            imgAttTue.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttMon.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att3")) > 0, 1, 0)
                        Case DayOfWeek.Wednesday
                            imgAttWed.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttTue.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                            imgAttMon.ImageIndex = IIf(CInt(r("Att3")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att4")) > 0, 1, 0)
                        Case DayOfWeek.Thursday
                            imgAttThu.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttWed.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                            imgAttTue.ImageIndex = IIf(CInt(r("Att3")) > 0, 1, 0)
                            imgAttMon.ImageIndex = IIf(CInt(r("Att4")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att5")) > 0, 1, 0)
                        Case DayOfWeek.Friday
                            imgAttFri.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttThu.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                            imgAttWed.ImageIndex = IIf(CInt(r("Att3")) > 0, 1, 0)
                            imgAttTue.ImageIndex = IIf(CInt(r("Att4")) > 0, 1, 0)
                            imgAttMon.ImageIndex = IIf(CInt(r("Att5")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att6")) > 0, 1, 0)
                        Case DayOfWeek.Saturday
                            imgAttSat.ImageIndex = IIf(CInt(r("Att1")) > 0, 1, 0)
                            imgAttFri.ImageIndex = IIf(CInt(r("Att2")) > 0, 1, 0)
                            imgAttThu.ImageIndex = IIf(CInt(r("Att3")) > 0, 1, 0)
                            imgAttWed.ImageIndex = IIf(CInt(r("Att4")) > 0, 1, 0)
                            imgAttTue.ImageIndex = IIf(CInt(r("Att5")) > 0, 1, 0)
                            imgAttMon.ImageIndex = IIf(CInt(r("Att6")) > 0, 1, 0)
                            imgAttSun.ImageIndex = IIf(CInt(r("Att7")) > 0, 1, 0)
                    End Select
                Next
            End If

            ' Only days marked 1 count toward the total. Blank (-1) and absent (0) days are
            ' skipped. For example, on Wednesday with Att1=2, Att2=0, Att3=1 and Att4=0, Wed and
            ' Mon count, giving "2일".
            If imgAttSat.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttFri.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttThu.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttWed.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttTue.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttMon.ImageIndex = 1 Then intDayCount = intDayCount + 1
            If imgAttSun.ImageIndex = 1 Then intDayCount = intDayCount + 1

            imgAttSum.Text = intDayCount & "일"
        Catch ex As Exception
            ' A null or non-numeric Att value makes CInt throw, so the method ends here with the
            ' images already set left as they are.
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success and on error, so the wait cursor never stays on.
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "Member Photo"
    Private Sub update_info_photo()
        ' -------------------------------------------------------------------------------
        ' 회원사진 조회
        ' -------------------------------------------------------------------------------
        Dim strFile As String

        Try
            ' The current image is held so it can be released after the swap. Assigning a new
            ' image to the picture box does not dispose the old one.
            Dim imgOld As Drawing.Image = picMemberPhoto.Image

            Try
                ' -------------------------------------------------------------------------------
                ' 회원사진 파일명
                ' -------------------------------------------------------------------------------
                strFile = VARS.VARS_PATH & "\Photo\m_" & intMemberKey & ".jpg"

                If IO.File.Exists(strFile) Then
                    ' The file is loaded through the resize helper with 352 as the size argument
                    ' rather than shown at its stored size.
                    picMemberPhoto.Image = RiverControl.RcUserLib.fnResizeImage(strFile, 352)
                Else
                    picMemberPhoto.Image = Nothing
                End If
            Catch ex As Exception
                ' A photo that fails to load clears the box instead of aborting the update.
                picMemberPhoto.Image = Nothing
            End Try

            ' The old image is disposed only when it is no longer the displayed one, so the image
            ' the box still shows is never freed.
            If imgOld IsNot Nothing AndAlso imgOld IsNot picMemberPhoto.Image Then imgOld.Dispose()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region
#Region "Windows 기능"
    Private Sub mnuWinNormal_Click(sender As Object, e As EventArgs) Handles mnuWinNormal.Click
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub mnuWinMax_Click(sender As Object, e As EventArgs) Handles mnuWinMax.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub mnuKioskConfig_Click(sender As Object, e As EventArgs) Handles mnuKioskConfig.Click
        Try

            Using f As New frmConfigAttend("C")

            ' The dialog takes the kiosk's topmost setting, so it is not hidden behind a topmost
            ' kiosk window.
            If Me.TopMost Then f.TopMost = True

            If f.ShowDialog = DialogResult.OK Then
                ' Runs only when the dialog is confirmed, so the stored topmost and taskbar
                ' settings are reapplied at once.
                update_init()

                update_config()
            End If
            End Using
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuWinClose_Click(sender As Object, e As EventArgs) Handles mnuWinClose.Click
        Me.Close()
    End Sub

    Private Sub txtMessage_Click(sender As Object, e As EventArgs) Handles txtMessage.Click
        Call sbHideMessage()
    End Sub
    Private Sub sbPlayMessage(ByVal strFile As String)
        Try
            ' Nothing plays if the file is missing or the player has not been created, and no
            ' error is raised.
            If IO.File.Exists(strFile) Then
                If player IsNot Nothing Then
                    ' Any sound already playing is stopped first, so a new message cuts off the
                    ' previous one instead of overlapping it.
                    If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then player.controls.stop()

                    player.URL = strFile
                    player.settings.volume = 100
                    player.controls.play()
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbShowMessage(ByVal strMessage As String)
        ' The message stays up for five timer ticks before Timer1_Tick clears it.
        intMessage = 5

        txtMessage.Text = strMessage
        pnlMessage.Visible = True
    End Sub

    Private Sub sbHideMessage()
        ' Setting the countdown to zero makes the next tick also reset the member panel and the
        ' keypad.
        intMessage = 0

        pnlMessage.Visible = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' The countdown stops at zero and never goes negative, so the reset block below runs
            ' on every tick while the screen is idle.
            If intMessage > 0 Then intMessage = intMessage - 1

            If intMessage = 0 Then
                If pnlMessage.Visible Then pnlMessage.Visible = False
                If pnlMemberInfo.Visible Then pnlMemberInfo.Visible = False

                ' In idle state the keypad is visible unless the kiosk is set to hide it. When it
                ' is hidden, pnlKiosk_Click brings it back.
                If blnKeypadHiddenTF Then
                    pnlInputMember.Visible = False
                Else
                    pnlInputMember.Visible = True
                End If

                ' Partly typed input is cleared only when some was entered, so an idle screen is
                ' not re-initialized on every tick.
                If strMemberInputMobile.Length > 0 Or strMemberInputPwd.Length > 0 Then
                    Call initMemberInput()
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region
#Region "KeyPad + Photo Image"
    Private Sub pnlKiosk_Click(sender As Object, e As EventArgs) Handles pnlKiosk.Click
        If blnKeypadHiddenTF Then
            ' A tap on a kiosk whose keypad is hidden opens the keypad for ten ticks, after which
            ' the timer hides it again.
            intMessage = 10

            pnlMemberInfo.Visible = False
            pnlInputMember.Visible = True
            Call initMemberInput()
        End If
    End Sub

    Private Sub btnNum1_GotFocus(sender As Object, e As EventArgs) Handles btnNum0.GotFocus, btnNum1.GotFocus, btnNum2.GotFocus, btnNum3.GotFocus, btnNum4.GotFocus, btnNum5.GotFocus, btnNum6.GotFocus, btnNum7.GotFocus, btnNum8.GotFocus, btnNum9.GotFocus,
               btnDel.GotFocus, btnConfirm.GotFocus

        ' Focus goes straight back to the form, so no keypad button keeps focus and keystrokes are
        ' handled only by frmKiosk_KeyDown.
        Me.Focus()
    End Sub

#End Region

    Private Sub frmKiosk_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.pnlKiosk.Dock = DockStyle.Fill
        ' Settings are applied and input is reset before the timer starts, so the first tick sees
        ' an initialized screen.
        update_init()

        update_config()
        initMemberInput()
        Timer1.Start()
    End Sub

    Private Sub update_init()
        Me.TopMost = My.Settings.CONFIG_KIOSK_TOPMOST
        Me.ShowInTaskbar = My.Settings.CONFIG_KIOSK_TASKBAR_VIEW
    End Sub

    Private Sub frmKiosk_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The timer is stopped first, so a tick cannot touch panels while the form is closing.
        Timer1.Stop()
    End Sub

    Private Sub frmKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on and the keypad buttons hand focus back to the form, so a keyboard
        ' works the keypad: digits, Back or Delete, and Enter.
        Select Case e.KeyCode
            Case Keys.D0 To Keys.D9
                ' The digit comes from the distance to the zero key. For example, Keys.D7 -
                ' Keys.D0 = 7, which is passed on as "7". Numpad keys work the same way from
                ' NumPad0.
                sbNumInput(CStr(e.KeyCode - Keys.D0))
            Case Keys.NumPad0 To Keys.NumPad9
                sbNumInput(CStr(e.KeyCode - Keys.NumPad0))
            Case Keys.Back, Keys.Delete
                btnDel_Click(btnDel, EventArgs.Empty)
            Case Keys.Enter
                ' Alt+Enter is skipped here because frmKiosk_KeyUp uses it to maximize the window.
                If Not e.Alt Then btnConfirm_Click(btnConfirm, EventArgs.Empty)
        End Select
    End Sub

    Private Sub frmKiosk_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Alt+Enter acts only from the normal state, and Escape only from the maximized state, so
        ' each key switches in one direction.
        If e.Alt = True AndAlso e.KeyCode = Keys.Enter AndAlso Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        End If
        If e.KeyCode = Keys.Escape AndAlso Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub pnlHeadMove_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlHeadMove.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the mouse capture and sending a caption-area button-down message makes
            ' Windows treat the drag on this panel as a title-bar drag, which moves the window.
            Call ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub
End Class

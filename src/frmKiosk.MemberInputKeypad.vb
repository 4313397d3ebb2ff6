' Drives the member keypad of the kiosk form. update_config reads the user's attendance voice
' settings and kiosk display settings from the main database and applies them to form fields and
' controls; the keypad handlers then collect typed digits into shared buffers. intInputField picks
' the buffer a key press goes to (0 mobile or ID digits, 1 password, 2 body temperature).
' intAuthType, blnKeypadPwdTF and intActiveBoxColor, all set by update_config, control how input
' is formatted, when focus jumps and how the active box is drawn, so update_config should run
' before initMemberInput. initMemberInput resets everything to the first field, the click and
' delete handlers keep the text boxes in step with the buffers, and the confirm button hands off
' to sbOk.
Partial Public Class frmKiosk
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Runs CS_USER_ATTEND_SELECT and then CS_USER_KIOSK_SELECT for VARS.VARS_LOGIN_USER_KEY and
    ''' copies each row's columns into form fields and controls; when a result has several rows,
    ''' each one overwrites the last, so the final row wins. The wait cursor is restored in Finally
    ''' even when a query or conversion throws, and any exception goes to FUNC_COMMON.fnErrorReport
    ''' rather than escaping.
    ''' </summary>
    Private Sub update_config()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ATTEND_SELECT", New SqlClient.SqlParameter() _
                                                                    {
                                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                                    })

            ' With no attendance row the voice fields keep whatever values they already held.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strVoiceIn = dr("VoiceIn").ToString

                    strVoiceOut = dr("VoiceOut").ToString
                    strVoiceOver = dr("VoiceOver").ToString
                    strVoiceDelay = dr("VoiceDelay").ToString
                    strVoiceReIn = dr("VoiceReIn").ToString
                    strVoiceNoInput = dr("VoiceNoInput").ToString
                    strVoiceNoResult = dr("VoiceNoResult").ToString


                    ' A numeric code becomes a file path under the application's mp3 folder,
                    ' padded to two digits: a stored 3 gives StartupPath\mp3\in03.mp3, while 12
                    ' needs no padding and gives in12.mp3. A non-numeric value is kept exactly as
                    ' stored, and an empty one stays empty. The same pattern repeats for each
                    ' voice column below.
                    If strVoiceIn.Length > 0 And IsNumeric(strVoiceIn) Then
                        strVoiceIn = Application.StartupPath & "\mp3\in" & strVoiceIn.PadLeft(2, "0") & ".mp3"
                    End If

                    If strVoiceOut.Length > 0 And IsNumeric(strVoiceOut) Then
                        strVoiceOut = Application.StartupPath & "\mp3\out" & strVoiceOut.PadLeft(2, "0") & ".mp3"
                    End If

                    If strVoiceOver.Length > 0 And IsNumeric(strVoiceOver) Then
                        strVoiceOver = Application.StartupPath & "\mp3\over" & strVoiceOver.PadLeft(2, "0") & ".mp3"
                    End If

                    If strVoiceDelay.Length > 0 And IsNumeric(strVoiceDelay) Then
                        strVoiceDelay = Application.StartupPath & "\mp3\delay" & strVoiceDelay.PadLeft(2, "0") & ".mp3"
                    End If

                    ' The re-entry voice reuses the in prefix, so it picks from the same set of
                    ' files as VoiceIn.
                    If strVoiceReIn.Length > 0 And IsNumeric(strVoiceReIn) Then
                        strVoiceReIn = Application.StartupPath & "\mp3\in" & strVoiceReIn.PadLeft(2, "0") & ".mp3"
                    End If

                    If strVoiceNoInput.Length > 0 And IsNumeric(strVoiceNoInput) Then
                        strVoiceNoInput = Application.StartupPath & "\mp3\noinput" & strVoiceNoInput.PadLeft(2, "0") & ".mp3"
                    End If

                    If strVoiceNoResult.Length > 0 And IsNumeric(strVoiceNoResult) Then
                        strVoiceNoResult = Application.StartupPath & "\mp3\noresult" & strVoiceNoResult.PadLeft(2, "0") & ".mp3"
                    End If

                    ' Each of these three flags only sets its path when true; a false flag leaves
                    ' the field at its previous value rather than clearing it. CBool throws on a
                    ' DBNull column, which lands in the Catch.
                    If CBool(dr("VoiceSelectMemberTF")) = True Then
                        strVoiceSelectMember = Application.StartupPath & "\mp3\selmem.mp3"
                    End If

                    If CBool(dr("VoiceSelectProgramTF")) = True Then
                        strVoiceSelectProgram = Application.StartupPath & "\mp3\selpro.mp3"
                    End If

                    If CBool(dr("VoiceSelectTempTF")) = True Then
                        strVoiceSelectTemp = Application.StartupPath & "\mp3\seltemp.mp3"
                    End If
                Next
            End If

            ' dt is reassigned here, so the attendance result is no longer held once the kiosk
            ' settings are read.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KIOSK_SELECT", New SqlClient.SqlParameter() _
                                                                    {
                                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                                    })

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtCompanyTitle.Text = dr("KioskTitle").ToString

                    ' An empty notice hides the notice panel instead of showing a blank strip.
                    If dr("OneLineNotice").ToString.Length > 0 Then
                        txtOneLineNotice.Text = dr("OneLineNotice").ToString
                        pnlOneLineNotice.Visible = True
                    Else
                        pnlOneLineNotice.Visible = False
                    End If

                    '1 : 키패드 입력식별 전화번호4뒤숫자
                    '2 : 입력식별인증번호
                    '3 : 회원고유번호
                    intAuthType = dr("KeypadAuthType")
                    ' Types 1 and 2 label the input as a mobile number, and 3 and 4 as an
                    ' authentication number; any other value leaves the label as it was.
                    ' intAuthType also steers formatting and auto-advance in sbNumInput and
                    ' btnDel_Click.
                    Select Case intAuthType
                        Case 1, 2
                            txtTitlePhone.Text = "휴대폰번호"

                        Case 3, 4
                            txtTitlePhone.Text = "인증번호"

                    End Select

                    '1 : Left
                    '2 : Center
                    '3 : Right
                    Select Case CInt(dr("KeypadAlign"))
                        ' Only left (1) and right (3) move the panels; center (2) or any other
                        ' value keeps the designer positions. Both panels get the same x, so the
                        ' member info panel appears where the keypad was.
                        Case 1
                            pnlInputMember.Location = New Point(0, pnlInputMember.Location.Y)
                            pnlMemberInfo.Location = New Point(0, pnlMemberInfo.Location.Y)

                        Case 3
                            ' Right alignment sets x so the panel's right edge meets pnlKiosk's: a
                            ' 1920-wide kiosk and a 600-wide panel give x = 1320. The y position
                            ' is kept.
                            pnlInputMember.Location = New Point(pnlKiosk.Width - pnlInputMember.Width, pnlInputMember.Location.Y)
                            pnlMemberInfo.Location = New Point(pnlKiosk.Width - pnlMemberInfo.Width, pnlMemberInfo.Location.Y)
                    End Select

                    '<--- 비밀번호 사용여부
                    '1 : 사용
                    '0 : 미사용
                    blnKeypadPwdTF = dr("KeypadPwdTF")
                    ' The flag shows or hides both the password title and the password box, and
                    ' sbNumInput reads the same flag to decide whether to jump to the password
                    ' field.
                    If blnKeypadPwdTF = True Then
                        txtitlePwd.Visible = True
                        pnlMemberPwd.Visible = True
                    Else
                        txtitlePwd.Visible = False
                        pnlMemberPwd.Visible = False
                    End If
                    '<--- 입력숫자 숨김
                    blnKeypadHiddenTF = dr("KeypadHiddenTF")

                    '<--- 키패드 색상
                    '1 : 검정
                    '2 : 화이트
                    Select Case CInt(dr("KeypadColor"))
                        ' Dark keypad: every digit button and btnBackToInput get the same normal,
                        ' hover and click colours with white text. Values other than 1 or 2 leave
                        ' the current colours in place.
                        Case 1
                            btnNum1.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum1.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum1.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum1.ForeColor = Color.White

                            btnNum2.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum2.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum2.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum2.ForeColor = Color.White

                            btnNum3.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum3.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum3.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum3.ForeColor = Color.White

                            btnNum4.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum4.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum4.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum4.ForeColor = Color.White

                            btnNum5.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum5.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum5.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum5.ForeColor = Color.White

                            btnNum6.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum6.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum6.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum6.ForeColor = Color.White

                            btnNum7.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum7.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum7.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum7.ForeColor = Color.White

                            btnNum8.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum8.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum8.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum8.ForeColor = Color.White

                            btnNum9.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum9.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum9.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum9.ForeColor = Color.White

                            btnNum0.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnNum0.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnNum0.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnNum0.ForeColor = Color.White

                            btnBackToInput.SetFlatColorNormal = Color.FromArgb(42, 42, 42)
                            btnBackToInput.SetFlatColorOver = Color.FromArgb(70, 146, 216)
                            btnBackToInput.SetFlatColorClick = Color.FromArgb(29, 99, 164)
                            btnBackToInput.ForeColor = Color.White

                        ' Light keypad: the same buttons get a WhiteSmoke base, blue hover and
                        ' click shades, and black text.
                        Case 2
                            btnNum1.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum1.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum1.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum1.ForeColor = Color.Black

                            btnNum2.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum2.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum2.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum2.ForeColor = Color.Black

                            btnNum3.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum3.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum3.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum3.ForeColor = Color.Black

                            btnNum4.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum4.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum4.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum4.ForeColor = Color.Black

                            btnNum5.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum5.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum5.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum5.ForeColor = Color.Black

                            btnNum6.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum6.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum6.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum6.ForeColor = Color.Black

                            btnNum7.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum7.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum7.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum7.ForeColor = Color.Black

                            btnNum8.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum8.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum8.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum8.ForeColor = Color.Black

                            btnNum9.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum9.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum9.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum9.ForeColor = Color.Black

                            btnNum0.SetFlatColorNormal = Color.WhiteSmoke
                            btnNum0.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnNum0.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnNum0.ForeColor = Color.Black

                            btnBackToInput.SetFlatColorNormal = Color.WhiteSmoke
                            btnBackToInput.SetFlatColorOver = Color.FromArgb(131, 196, 255)
                            btnBackToInput.SetFlatColorClick = Color.FromArgb(75, 145, 209)
                            btnBackToInput.ForeColor = Color.Black
                    End Select
                    ' The integer goes through Color.FromArgb(Integer), so it is read as packed
                    ' ARGB with alpha in the high byte, and an alpha of zero would make the box
                    ' transparent. The value is kept in intActiveBoxColor because initMemberInput,
                    ' sbMemberMobileClick and sbMemberPwdClick repaint the active box from it.
                    intActiveBoxColor = dr("ActiveBoxColor")
                    pnlMemberMobile.BackColor = Color.FromArgb(intActiveBoxColor)
                    pnlBodyTempActive.BackColor = Color.FromArgb(intActiveBoxColor)

                    '<--- Back Image
                    '0 : 회사로고
                    '-1 : 기본배경화면
                    '1~7 : 제공된 이미지
                    '8 : 단색(검정)
                    '9 : 단색(화이트)
                    Select Case CInt(dr("KioskBackType"))
                        Case 0
                            '<--- 사용자 직접등록 배경화면
                            If IO.File.Exists(dr("KioskBackUserFile").ToString) Then
                                pnlKiosk.BackgroundImage = Image.FromFile(dr("KioskBackUserFile").ToString)
                            Else
                                pnlKiosk.BackgroundImage = My.Resources.k_default
                            End If

                        Case -1
                            '<--- 기본배경화면
                            pnlKiosk.BackgroundImage = My.Resources.k_default


                        Case 1
                            '<--- 근무시간
                            pnlKiosk.BackgroundImage = My.Resources.k_back_1

                        Case 2
                            '<--- 평안
                            pnlKiosk.BackgroundImage = My.Resources.k_back_2

                        Case 3
                            '<--- 정시출근
                            pnlKiosk.BackgroundImage = My.Resources.k_back_3

                        Case 4
                            '<--- 행복경영
                            pnlKiosk.BackgroundImage = My.Resources.k_back_4

                        Case 5
                            '<--- 팀워크
                            pnlKiosk.BackgroundImage = My.Resources.k_back_5

                        Case 6
                            '<--- 사랑
                            pnlKiosk.BackgroundImage = My.Resources.k_back_6

                        Case 7
                            '<--- 협동
                            pnlKiosk.BackgroundImage = My.Resources.k_back_7

                        ' Clearing the image lets the solid BackColor show; the image cases above
                        ' leave BackColor as it was.
                        Case 8
                            '<--- 단색(검정)
                            pnlKiosk.BackgroundImage = Nothing
                            pnlKiosk.BackColor = Color.FromArgb(64, 64, 64)

                        Case 9
                            '<--- 단색(화이트)
                            pnlKiosk.BackgroundImage = Nothing
                            pnlKiosk.BackColor = Color.WhiteSmoke

                    End Select
                    '<--- 출근시간 문구 색상 변경
                    '1 : 화이트
                    '2 : 검정
                    txtCompanyTitle.ForeColor = Color.White

                    ' The company title is always white, while the remaining captions follow
                    ' ColorMainText: 1 gives white and every other value gives black.
                    If CInt(dr("ColorMainText")) = 1 Then
                        txtAttendMessage.ForeColor = Color.White
                        txtTitlePhone.ForeColor = Color.White
                        txtitlePwd.ForeColor = Color.White
                        txtTitleBodyTemp.ForeColor = Color.White
                        txtTitleBodyTempDesc.ForeColor = Color.White

                        lblQ1.ForeColor = Color.White
                        lblQ2.ForeColor = Color.White
                        lblQ3.ForeColor = Color.White
                    Else
                        txtAttendMessage.ForeColor = Color.Black
                        txtTitlePhone.ForeColor = Color.Black
                        txtitlePwd.ForeColor = Color.Black
                        txtTitleBodyTemp.ForeColor = Color.Black
                        txtTitleBodyTempDesc.ForeColor = Color.Black
                        lblQ1.ForeColor = Color.Black
                        lblQ2.ForeColor = Color.Black
                        lblQ3.ForeColor = Color.Black
                    End If
                    '<--- 오늘 출퇴근 여부 표시
                    pnlTodayAttend.Visible = CBool(dr("ShowAttendTF"))

                    '<--- BodyTemp Check 사용여부
                    blnCheckBodyTempTF = CBool(dr("CheckBodyTemp"))

                    ' These flags are only read here. If a conversion fails partway through the
                    ' row, the Catch ends update_config and the settings already applied stay in
                    ' place.
                    blnCheckCovid19TF = CBool(dr("CheckCovid19"))
                Next
            Else
                ' With no kiosk row, only these defaults apply (no notice, as an empty one). The auth
                ' type, keypad layout and colours, health-check flags and intActiveBoxColor keep
                ' their earlier values.
                txtCompanyTitle.Text = VARS.VARS_LOGIN_COMPANY_TITLE
                pnlOneLineNotice.Visible = False
                blnKeypadPwdTF = False
                txtitlePwd.Visible = False : pnlMemberPwd.Visible = False
                blnKeypadHiddenTF = False
                ' Only the background image is reset here; pnlKiosk.BackColor is left untouched.
                pnlKiosk.BackgroundImage = My.Resources.k_default
                txtAttendMessage.ForeColor = Color.Black
                txtTitlePhone.ForeColor = Color.Black
                txtitlePwd.ForeColor = Color.Black
                txtTitleBodyTemp.ForeColor = Color.Black
                txtTitleBodyTempDesc.ForeColor = Color.Black

                lblQ1.ForeColor = Color.Black
                lblQ2.ForeColor = Color.Black
                lblQ3.ForeColor = Color.Black
                ' The today-attendance panel is shown by default when no kiosk row exists.
                pnlTodayAttend.Visible = True
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns the keypad to its starting state: the mobile field is active (intInputField 0), all
    ''' three buffers and their text boxes are cleared, the six yes/no answers are unset, and only
    ''' the input panel is visible. For auth type 1 the mobile box starts with the fixed 010- that
    ''' sbNumInput also prefixes before formatting; other types start empty. intActiveBoxColor must
    ''' already hold the configured colour set by update_config.
    ''' </summary>
    Private Sub initMemberInput()
        If intAuthType = 1 Then
            txtMemberMobile.Text = "010-"
        Else
            txtMemberMobile.Text = ""
        End If

        txtMemberPwd.Text = ""
        txtBodyTemp.Text = ""

        ' These buffers, not the text boxes, hold the real input; the boxes only show a formatted
        ' or masked copy.
        strMemberInputMobile = ""
        strMemberInputPwd = ""
        strMemberInputTemp = ""

        intInputField = 0

        ' These highlight steps match sbMemberMobileClick, so the mobile box looks active from the
        ' start.
        pnlMemberMobile.BackColor = Color.FromArgb(intActiveBoxColor)
        pnlMemberPwd.BackColor = Color.Transparent
        pnlMemberMobileBack.fnSetGradientColor = Color.Silver
        pnlMemberPwdBack.fnSetGradientColor = Color.WhiteSmoke
        txtMemberMobile.ForeColor = Color.Black
        txtMemberPwd.ForeColor = Color.Silver

        chkAsk1Yes.SetOnOff = False
        chkAsk1No.SetOnOff = False
        chkAsk2Yes.SetOnOff = False
        chkAsk2No.SetOnOff = False
        chkAsk3Yes.SetOnOff = False
        chkAsk3No.SetOnOff = False

        pnlInputMember.Visible = True
        pnlMemberInfo.Visible = False
        pnlBodyTemp.Visible = False
        pnlCovid19Check.Visible = False

        pnlInputMember.Focus()
    End Sub

    Private Sub txtMemberMobile_Click(sender As Object, e As EventArgs) Handles txtMemberMobile.Click
        sbMemberMobileClick()
    End Sub

    ''' <summary>
    ''' Makes the mobile field active and restarts it: its buffer is cleared along with the text,
    ''' while the password buffer and box are left unchanged. btnDel_Click also calls this when
    ''' backspace is pressed on an empty password, so going back from the password wipes the digits
    ''' already typed.
    ''' </summary>
    Private Sub sbMemberMobileClick()
        intInputField = 0

        pnlMemberMobile.BackColor = Color.FromArgb(intActiveBoxColor)
        pnlMemberPwd.BackColor = Color.Transparent
        pnlMemberMobileBack.fnSetGradientColor = Color.Silver
        pnlMemberPwdBack.fnSetGradientColor = Color.WhiteSmoke
        txtMemberMobile.ForeColor = Color.Black
        txtMemberPwd.ForeColor = Color.Silver

        If intAuthType = 1 Then
            txtMemberMobile.Text = "010-"
        Else
            txtMemberMobile.Text = ""
        End If

        strMemberInputMobile = ""
    End Sub

    Private Sub txtMemberPwd_Click(sender As Object, e As EventArgs) Handles txtMemberPwd.Click
        sbMemberPwdClick()
    End Sub

    ''' <summary>
    ''' Makes the password field active (intInputField 1) and clears only the password buffer and
    ''' box, keeping the mobile digits. sbNumInput calls it automatically once enough ID digits are
    ''' typed.
    ''' </summary>
    Private Sub sbMemberPwdClick()
        intInputField = 1

        pnlMemberMobile.BackColor = Color.Transparent
        pnlMemberPwd.BackColor = Color.FromArgb(intActiveBoxColor)
        pnlMemberMobileBack.fnSetGradientColor = Color.WhiteSmoke
        pnlMemberPwdBack.fnSetGradientColor = Color.Silver
        txtMemberMobile.ForeColor = Color.Silver
        txtMemberPwd.ForeColor = Color.Black


        txtMemberPwd.Text = ""
        strMemberInputPwd = ""
    End Sub

    ''' <summary>
    ''' Each of the ten digit handlers only forwards its own digit, as a one-character string, to
    ''' sbNumInput.
    ''' </summary>
    Private Sub btnNum1_Click(sender As Object, e As EventArgs) Handles btnNum1.Click
        sbNumInput("1")
    End Sub

    Private Sub btnNum2_Click(sender As Object, e As EventArgs) Handles btnNum2.Click
        sbNumInput("2")
    End Sub

    Private Sub btnNum3_Click(sender As Object, e As EventArgs) Handles btnNum3.Click
        sbNumInput("3")
    End Sub

    Private Sub btnNum4_Click(sender As Object, e As EventArgs) Handles btnNum4.Click
        sbNumInput("4")
    End Sub

    Private Sub btnNum5_Click(sender As Object, e As EventArgs) Handles btnNum5.Click
        sbNumInput("5")
    End Sub

    Private Sub btnNum6_Click(sender As Object, e As EventArgs) Handles btnNum6.Click
        sbNumInput("6")
    End Sub

    Private Sub btnNum7_Click(sender As Object, e As EventArgs) Handles btnNum7.Click
        sbNumInput("7")
    End Sub

    Private Sub btnNum8_Click(sender As Object, e As EventArgs) Handles btnNum8.Click
        sbNumInput("8")
    End Sub

    Private Sub btnNum9_Click(sender As Object, e As EventArgs) Handles btnNum9.Click
        sbNumInput("9")
    End Sub

    Private Sub btnNum0_Click(sender As Object, e As EventArgs) Handles btnNum0.Click
        sbNumInput("0")
    End Sub

    ''' <summary>
    ''' Appends one digit to the buffer chosen by intInputField and redraws its text box; digits
    ''' past a field's limit are dropped silently. Any exception is reported through
    ''' FUNC_COMMON.fnErrorReport, and that key press is lost.
    ''' </summary>
    Private Sub sbNumInput(strNum As String)
        Try
            Call sbHideMessage()
            pnlInputMember.Focus()


            intMessage = 5

            Dim strInput As String = ""

            ' intInputField values other than 0, 1 or 2 leave strInput empty and match no branch
            ' below, so the key does nothing.
            If intInputField = 0 Then
                strInput = strMemberInputMobile
            ElseIf intInputField = 1 Then
                strInput = strMemberInputPwd
            ElseIf intInputField = 2 Then
                strInput = strMemberInputTemp
            End If

            If intInputField = 0 Then
                ' The mobile buffer holds at most 12 digits, not counting the 010 prefix.
                If strInput.Length < 12 Then
                    strInput = strInput & strNum
                End If

                strMemberInputMobile = strInput
                Select Case intAuthType
                    Case 1
                        ' Type 1 shows the buffer behind a fixed 010 through fnFormatPhoneNumber,
                        ' so typing 12345678 displays the formatted form of 01012345678.
                        txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber("010" & strMemberInputMobile)

                    Case 2, 3, 4
                        txtMemberMobile.Text = strMemberInputMobile

                End Select


                ' Auto-advance fires only when the length equals the target exactly: 8 digits for
                ' types 1 and 3, and 4 for types 2 and 4. Without a password the buffer keeps
                ' accepting digits up to its 12-digit cap.
                If blnKeypadPwdTF = True Then
                    Select Case intAuthType
                        Case 1, 3
                            If strMemberInputMobile.Length = 8 Then Call sbMemberPwdClick()
                        Case 2, 4
                            If strMemberInputMobile.Length = 4 Then Call sbMemberPwdClick()
                    End Select
                End If
            ElseIf intInputField = 1 Then
                ' The password holds at most 6 digits.
                If strInput.Length < 6 Then
                    strInput = strInput & strNum
                End If

                strMemberInputPwd = strInput
                If strMemberInputPwd.Length > 0 Then
                    ' Every digit but the last is masked: a buffer of 1234 shows as ●●●4, so the
                    ' user can check only the latest key.
                    txtMemberPwd.Text = StrDup(strMemberInputPwd.Length - 1, "●") & strMemberInputPwd.Substring(strMemberInputPwd.Length - 1)
                Else
                    txtMemberPwd.Text = ""
                End If
            ElseIf intInputField = 2 Then
                ' Temperature entry inserts the decimal point automatically: pressing 3, 6 and 5
                ' gives 3, then 36., then 36.5. A fourth digit is ignored because length 4 matches
                ' no branch. A two-character buffer gets the point placed before the new digit.
                If strInput.Length = 0 Then
                    strInput = strInput & strNum
                ElseIf strInput.Length = 1 Then
                    strInput = strInput & strNum & "."
                ElseIf strInput.Length = 2 Then
                    strInput = strInput & "." & strNum
                ElseIf strInput.Length = 3 Then
                    strInput = strInput & strNum
                End If

                strMemberInputTemp = strInput
                If strMemberInputTemp.Length > 0 Then
                    txtBodyTemp.Text = strMemberInputTemp
                Else
                    txtBodyTemp.Text = ""
                End If

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Backspace for the active field, with the same message reset as sbNumInput. On an empty
    ''' mobile buffer nothing is removed, but the box is still redrawn from the buffer.
    ''' </summary>
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Try
            Call sbHideMessage()
            intMessage = 5
            If intInputField = 0 Then
                If strMemberInputMobile.Length > 0 Then
                    strMemberInputMobile = Microsoft.VisualBasic.Left(strMemberInputMobile, strMemberInputMobile.Length - 1)
                End If

                Select Case intAuthType
                    Case 1
                        txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber("010" & strMemberInputMobile)

                    Case 2, 3, 4
                        txtMemberMobile.Text = strMemberInputMobile

                End Select
            ElseIf intInputField = 1 Then
                ' Backspace on an empty password moves back to the mobile field, and
                ' sbMemberMobileClick clears the mobile buffer as it does so, so the user
                ' re-enters the ID from the start.
                If strMemberInputPwd.Length = 0 Then
                    sbMemberMobileClick()
                Else
                    If strMemberInputPwd.Length > 0 Then
                        strMemberInputPwd = Microsoft.VisualBasic.Left(strMemberInputPwd, strMemberInputPwd.Length - 1)
                    End If

                    If strMemberInputPwd.Length > 0 Then
                        txtMemberPwd.Text = StrDup(strMemberInputPwd.Length - 1, "●") & strMemberInputPwd.Substring(strMemberInputPwd.Length - 1)
                    Else
                        txtMemberPwd.Text = ""
                    End If
                End If
            ElseIf intInputField = 2 Then
                ' Deletion removes the auto-inserted point together with the digit before it: 36.5
                ' becomes 36., and 36. becomes 3 because length 3 drops two characters. An empty
                ' buffer matches no case and stays empty.
                Select Case strMemberInputTemp.Length
                    Case 1, 2
                        strMemberInputTemp = Microsoft.VisualBasic.Left(strMemberInputTemp, strMemberInputTemp.Length - 1)
                    Case 3
                        strMemberInputTemp = Microsoft.VisualBasic.Left(strMemberInputTemp, strMemberInputTemp.Length - 2)
                    Case 4
                        strMemberInputTemp = Microsoft.VisualBasic.Left(strMemberInputTemp, strMemberInputTemp.Length - 1)
                End Select


                If strMemberInputTemp.Length > 0 Then
                    txtBodyTemp.Text = strMemberInputTemp
                Else
                    txtBodyTemp.Text = ""
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Confirmation is handed straight to sbOk.
    ''' </summary>
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        sbOk()
    End Sub

End Class

''' <summary>
''' Shows an alert for one member, chosen by key in the constructor: the member's details, photo,
''' product and payment info are loaded when the form opens. An optional alarm plays on load. A
''' timer counts down on a progress bar, then fades the form out and closes it. The reserve, counsel
''' and message buttons stop and reset this countdown while their dialog is opened, and the pin
''' button cancels it for good by setting intAutoCloseMax to -1.
''' </summary>
Public Class frmMemberAttendAlert
    Private Const HTCAPTION = 2
    Private Const WM_NCLBUTTONDOWN = &HA1

    Private intMemberKey As Integer = 0
    Private intAutoCloseForm As Integer = 0
    ''' <summary>
    ''' Tick count before fading starts, taken from the setting when the form is created; for
    ''' example, a setting of 5 gives 50 ticks, and a setting of 0 gives 0, so the timer never
    ''' starts.
    ''' </summary>
    Private intAutoCloseMax As Integer = My.Settings.CONFIG_CID_ALERT_TIME * 10

    ''' <summary>
    ''' pnlMove and lblFormTitle act as drag handles for the form.
    ''' </summary>
    Private Sub frmLogin_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlMove.MouseDown, lblFormTitle.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing capture and posting a non-client button-down with the caption hit-test
            ' makes Windows drag the form as if its title bar were grabbed.
            Call ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

            Dim pOld_X As Integer = Me.Location.X
            Dim pOld_Y As Integer = Me.Location.Y
            Dim pNew_X As Integer = Me.Location.X
            Dim pNew_Y As Integer = Me.Location.Y

            If pOld_X <> pNew_X Or pOld_Y <> pNew_Y Then
                Me.Location = New System.Drawing.Point(pNew_X, pNew_Y)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The key must be set here, before Load runs; a key of 0 or less makes UpdateInfo_Member skip
    ''' both queries.
    ''' </summary>
    Public Sub New(MemberKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
    End Sub

    Private Sub frmMemberAlert_Load(sender As Object, e As EventArgs) Handles Me.Load
        If My.Settings.CONFIG_ATTEND_NOTIFY_ALARM_TF Then
            fnPlayNotifyAlarm()
        End If

        ' Custom captions are applied before the data is loaded, so the labels are set even if a
        ' query fails.
        sbInitCustomName()
        Call UpdateInfo_Member()

        ' With a time of 0 the form starts in the same pinned state that btnPin sets.
        If My.Settings.CONFIG_CID_ALERT_TIME > 0 Then
            ProgressBar.Maximum = intAutoCloseMax
            Timer1.Start()
        Else
            ProgressBar.Visible = False
            btnPin.Text = "고정됨"
            btnPin.Enabled = False
        End If
    End Sub

    Private Sub sbInitCustomName()
        If CUSTOM_NAME_SET_TF Then
            lblMemberNo.Text = CUSTOM_NAME_MEMBERNO
            lblNickName.Text = CUSTOM_NAME_NICKNAME
            lblUserName.Text = CUSTOM_NAME_USERNAME
        End If
    End Sub

    Private Sub UpdateInfo_Member()
        Try
            Cursor = Cursors.WaitCursor

            If intMemberKey > 0 Then
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL", _
                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                                         )

                ' If several rows come back, the last row's values are the ones left in the
                ' fields.
                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        txtMemberGroup.Text = row("GroupName").ToString
                        txtMemberName.Text = fnGetName(row("MemberKey"), row("MemberName"))
                        txtNickName.Text = row("NickName").ToString
                        txtMemberNo.Text = row("MemberNo").ToString

                        ' An empty user name is shown as the "미지정" placeholder instead of a blank
                        ' field.
                        If row("UserName").ToString.Length = 0 Then
                            txtUserName.Text = "미지정"
                        Else
                            txtUserName.Text = row("UserName").ToString
                        End If

                        txtCompanyTitle.Text = row("CompanyTitle").ToString

                        Dim imgTmp As Image = fnGetMemberPhoto(row("MemberKey"), row("PhotoTF"), row("PhotoRegDate"))
                        ' The panel's existing background is kept when no photo is returned.
                        If Not imgTmp Is Nothing Then
                            pnlMemberPhoto.BackgroundImage = imgTmp
                        End If
                    Next
                End If

                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_INFO",
                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                         New SqlClient.SqlParameter("@PaymentKey", 0)
                                         )

                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        txtProductName.Text = row("ProductName").ToString
                        txtPaymentInfo.Text = row("PaymentInfo").ToString
                    Next
                End If
            End If
        Catch ex As Exception
            ' Any query error is reported under the form's title; Finally restores the cursor
            ' either way.
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemberAdd_Click(sender As Object, e As EventArgs) Handles btnMemberAdd.Click
        ' Unlike the other action buttons, this one leaves the countdown running.
        fnMemberPopup(Me.Owner, intMemberKey)
    End Sub

    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnReserveAdd.Click
        ' Stopping and zeroing the count and restoring full opacity undoes a fade that is already
        ' under way; the timer restarts from zero only if the form is not pinned and auto-close is
        ' on.
        Timer1.Stop()
        intAutoCloseForm = 0
        Me.Opacity = 1

        fnMemberReserveAdd(Me.Owner, intMemberKey, 0, "", "", "", "")

        If intAutoCloseMax > 0 Then Timer1.Start()
    End Sub

    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounselAdd.Click
        Timer1.Stop()
        intAutoCloseForm = 0
        Me.Opacity = 1

        fnMemberCounselAdd(Me.Owner, intMemberKey, 0)

        If intAutoCloseMax > 0 Then Timer1.Start()
    End Sub

    Private Sub btnMsgSend_Click(sender As Object, e As EventArgs) Handles btnMsgSend.Click
        Timer1.Stop()
        intAutoCloseForm = 0
        Me.Opacity = 1

        fnMemberSmsSend(Me.Owner, intMemberKey, "", False)

        If intAutoCloseMax > 0 Then Timer1.Start()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        Timer1.Stop()

        ' -1 marks the form as pinned: the action buttons' check for a value above 0 fails, so
        ' they never restart the timer.
        intAutoCloseMax = -1
        btnPin.Text = "고정됨"
        btnPin.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The count runs from 0 up to intAutoCloseMax while the bar counts down, so with a max of
        ' 50 the first tick shows 49. Once the count equals the max, each tick lowers opacity by
        ' 0.05 instead.
        Select Case intAutoCloseForm
            Case Is < intAutoCloseMax
                intAutoCloseForm += 1
                ProgressBar.Value = intAutoCloseMax - intAutoCloseForm
            Case intAutoCloseMax
                Me.Opacity -= 0.05
        End Select

        ' The form closes when the fade brings its opacity to zero.
        If Me.Opacity = 0 Then Me.Close()
    End Sub
End Class

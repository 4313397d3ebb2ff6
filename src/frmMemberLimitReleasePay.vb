' Shows the user's member count and member limit, lists the limit-release tiers returned for that
' limit, and lets the user pick one to pay for. On load the dialog may close right away: with Yes
' if an unverified user at the 100-member limit agrees to identity verification, or with Cancel if
' the user is unverified or already unlimited. Selecting a row stores its tier index and the
' summed price of every row up to it. OK then closes the dialog, and the caller reads both values
' through the two getter functions.
Imports RiverControl

Public Class frmMemberLimitReleasePay

    ''' <summary>
    ''' A value of -1 means unlimited and is shown as "무제한".
    ''' </summary>
    Dim intCurrentLimit As Integer = 0
    ''' <summary>
    ''' Stays 0 until a row is selected, and fnFormValidCheck refuses 0.
    ''' </summary>
    Dim intLimitIdx As Integer = 0
    Dim intPayPrice As Integer = 0

    ''' <summary>
    ''' update_info runs first, so intCurrentLimit is filled before the checks below.
    ''' </summary>
    Private Sub frmConfigSmsRecharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_info()

        If VARS.VARS_LOGIN_NAME_AUTH_TF = False And intCurrentLimit = 100 Then
            If FUNC_MSGBOX.ShowMsg("본인인증을 완료하면 회원이 1,000명으로 늘어나게 됩니다. 지금 본인인증을 진행하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Exit Sub
            End If
        End If

        ' This is also reached when the user answers No above, so declining verification closes
        ' the dialog with Cancel.
        If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
            FUNC_MSGBOX.ShowMsg("본인인증을 하지 않은 경우 결제를 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        ' Runs even for verified users. If both checks fail, the result is still Cancel.
        If intCurrentLimit = -1 Then
            FUNC_MSGBOX.ShowMsg("현재 무제한 회원 등록이 가능한 상태로 더이상 제한을 늘릴 수 없습니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Public Function fnGetPayPrice() As Integer
        Return intPayPrice
    End Function

    Public Function fnGetLimitIdx() As Integer
        Return intLimitIdx
    End Function


    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' If no row comes back, intCurrentLimit stays 0 and that 0 is passed to the tier
            ' query.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_USEINFO_SELECT", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each rowM As DataRow In dt.Rows
                    txtMemberCount.Text = rowM("MemberCount").ToString & "명"

                    intCurrentLimit = rowM("MemberLimit")
                    If intCurrentLimit = -1 Then
                        txtMemberLimit.Text = "무제한"
                    Else
                        txtMemberLimit.Text = RcUserLib.fnFormatComma(intCurrentLimit) & "명"
                    End If
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_VITAMIN_MEMBERLIMIT_SELECT", {New SqlClient.SqlParameter("@CurrentLimit", intCurrentLimit)})
            With lvMemberLimit
                Dim intPrice As Integer = 0
                Call .BeginUpdate()
                .Items.Clear()

                If dt.Rows.Count > 0 Then

                    For Each rowM As DataRow In dt.Rows

                        With .Items.Add(rowM("LimitIdx").ToString & "단계")
                            .UseItemStyleForSubItems = False
                            ' The row kept in Tag is read back by the selection handler for
                            ' LimitIdx, ReleaseLimit and PayPrice.
                            .Tag = New RcCode("", rowM)

                            If rowM("ReleaseLimit") = -1 Then
                                .SubItems.Add("무제한")
                            Else
                                .SubItems.Add(RcUserLib.fnFormatComma(rowM("ReleaseLimit")))
                            End If
                            ' The last column is a running total. For example, prices 1,000 and
                            ' 2,000 show totals 1,000 and 3,000.
                            intPrice += rowM("PayPrice")
                            .SubItems.Add(RcUserLib.fnFormatComma(rowM("PayPrice")))
                            .SubItems.Add(RcUserLib.fnFormatComma(intPrice))

                        End With

                    Next
                End If
            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            ' EndUpdate sits in Finally so the list redraws even after a query error.
            With lvMemberLimit
                Call .EndUpdate()
            End With
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled here and are turned back on by btnOk_Click, whether validation
        ' fails or succeeds.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intLimitIdx = 0 Then
            FUNC_MSGBOX.ShowMsg("해제할 단계를 목록에서 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Setting DialogResult closes the modal dialog. The caller then reads fnGetLimitIdx
            ' and fnGetPayPrice.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub lvMemberLimit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberLimit.SelectedIndexChanged

        ' Deselecting fires this event with nothing selected. The earlier tier and price are kept.
        If lvMemberLimit.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Try
            Dim i As Integer = 0
            Dim intSelIdx As Integer = lvMemberLimit.SelectedItems.Item(0).Index
            Dim intSelectedReleaseLimit As Integer = 0
            intLimitIdx = RcCode.fnCtype(lvMemberLimit.SelectedItems.Item(0).Tag).fnCode("LimitIdx")
            intSelectedReleaseLimit = RcCode.fnCtype(lvMemberLimit.SelectedItems.Item(0).Tag).fnCode("ReleaseLimit")

            intPayPrice = 0

            ' The sum covers rows 0 through the selected row, so a tier's price includes every
            ' lower tier. For example, picking the third of 1,000, 2,000 and 3,000 gives 6,000,
            ' which matches that row's total column.
            For i = 0 To intSelIdx Step 1
                intPayPrice += RcCode.fnCtype(lvMemberLimit.Items(i).Tag).fnCode("PayPrice")
            Next

            If intSelectedReleaseLimit = -1 Then
                txtReleaseCount.Text = "무제한"
            Else
                txtReleaseCount.Text = RcUserLib.fnFormatComma(intSelectedReleaseLimit) & "명"
            End If

            txtPaymentMoney.Text = RcUserLib.fnFormatComma(intPayPrice) & "원"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
End Class

''' <summary>
''' Prices extra release slots for the logged-in head user and returns the chosen count and price to
''' the caller. Load fills the combo with counts 1 to 10, reads the current limit and expiry through
''' update_info, then runs sbCalPayPrice, because the price depends on the two dates that
''' update_info sets. Changing the combo reprices, and after OK the caller reads fnGetPayPrice and
''' fnGetLimitIdx.
''' </summary>
Public Class frmHeadUserLimitPay

    Dim dtpNowDate As Date = Now
    Dim dtpCurrentLimitDate As Date = Now
    Dim intCurrentLimit As Integer = 0
    Dim intPayPrice As Integer = 0

    Private Sub frmHeadUserLimitPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboReleaseCount.Items.Add(New RiverControl.RcCode("1개", "1"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("2개", "2"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("3개", "3"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("4개", "4"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("5개", "5"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("6개", "6"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("7개", "7"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("8개", "8"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("9개", "9"))
        cboReleaseCount.Items.Add(New RiverControl.RcCode("10개", "10"))
        ' Setting the index raises SelectedIndexChanged before the dates are loaded, so that first
        ' price uses two equal dates and comes out 0.
        cboReleaseCount.SelectedIndex = 0

        update_info()

        ' Recomputes the price now that dtpNowDate and dtpCurrentLimitDate hold the loaded values.
        sbCalPayPrice()
    End Sub


    Public Function fnGetPayPrice() As Integer
        Return intPayPrice
    End Function
    Public Function fnGetLimitIdx() As Integer
        Return cboReleaseCount.fnGetSelectedKey
    End Function

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT_HEADUSER",
                                    New SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' If several rows come back, the last row's limit is kept.
                    intCurrentLimit = row("HeadUserLimit")
                Next

            End If

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT",
                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    dtpNowDate = row("NowDate")
                    dtpCurrentLimitDate = row("LimitDate")

                    ' The stored expiry is shown before it is raised to Now, so the user sees the
                    ' real date.
                    txtCurrentDate.Text = RiverControl.RcUserLib.fnFormatDate(dtpCurrentLimitDate)

                    ' An expired limit is priced from today, so the remaining days are never
                    ' negative.
                    If dtpCurrentLimitDate < Now Then dtpCurrentLimitDate = Now

                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls stay disabled until the OK handler re-enables them on failure or in its Finally
        ' block.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' 밸리데이션 체크.
        Return True
    End Function

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        '내용 체크
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Setting DialogResult closes the modal dialog and tells the caller to read the
            ' results.
            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboReleaseCount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReleaseCount.SelectedIndexChanged
        sbCalPayPrice()
    End Sub
    Private Sub sbCalPayPrice()
        If cboReleaseCount.Items.Count = 0 Then Exit Sub

        Try
            intPayPrice = cboReleaseCount.fnGetSelectedKey * 5500

            ' The VB "/" gives a Double that is rounded into an Integer, so 2 slots give 11000 /
            ' 30 = 366.67, which becomes 367 a day.
            Dim intDatePay As Integer = intPayPrice / 30
            Dim intUseDay As Integer = DateDiff(DateInterval.Day, dtpNowDate, dtpCurrentLimitDate)
            ' Under 5 days left, or under 1000 in total, costs nothing. For 100 days at 367 a day
            ' the price is 36700.
            If intUseDay < 5 Or intDatePay * intUseDay < 1000 Then
                intPayPrice = 0
            Else
                intPayPrice = intDatePay * intUseDay
            End If

            ' Longer remaining periods get a bigger discount: 50% at 1088 days or more, 60% at
            ' 723, and 70% at 358.
            If intUseDay >= 365 * 3 - 7 Then
                intPayPrice *= 0.5
            ElseIf intUseDay >= 365 * 2 - 7 Then
                intPayPrice *= 0.6
            ElseIf intUseDay >= 365 * 1 - 7 Then
                intPayPrice *= 0.7
            End If

            ' Adds a further 20% off for a year or more remaining, but only before the cutoff
            ' date.
            If intUseDay >= 365 * 1 - 7 And dtpNowDate < "2023-06-01" Then
                intPayPrice *= 0.8
            End If


            ' Rounds up to the next 100, so 25690 becomes 25700.
            intPayPrice = Math.Ceiling(intPayPrice / 100) * 100

            txtPaymentMoney.Text = RiverControl.RcUserLib.fnFormatComma(intPayPrice) + "원"
        Catch ex As Exception

        End Try
    End Sub
End Class

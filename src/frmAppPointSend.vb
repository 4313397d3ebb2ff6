' Shows a touch-keypad form where an operator enters cash and card amounts, derives member points
' from per-user rates, and sends a point-accrual request to a phone app. On load, update_info
' reads the rates, a default title and the app's registration id for the logged-in user. Writing
' the rate labels fires their TextChanged handlers, so sbPointSum recalculates the points.
' strFocusText routes every keypad button to one of three amount boxes, chosen by the payment and
' point buttons. btnOk_Click then sends the request either by FCM or through the owner form's UDP
' broadcast, depending on the configured connection type.
Imports RiverControl
Imports System.Data.SqlClient

Public Class frmAppPointSend

    '캐쉬당 포인트 적립률
    Private sngCashPerPoint As Single = 0

    '카드결제당 포인트 적립률
    Private sngCreditPerPoint As Single = 0

    '현재 포커스된 컨트롤
    Private strFocusText As String = "B"

    Private Sub frmAppPointSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '항상 위에 표시
        Me.TopMost = My.Settings.CONFIG_POINT_TOPMOST_TF
        Me.chkTopMostTF.Checked = My.Settings.CONFIG_POINT_TOPMOST_TF

        ' Reads the rates and default title before any input, so the first amount entered is
        ' already converted with the stored percentages.
        update_info()

        ' The log box is shown only for user key 1 and hidden for everyone else.
        If VARS.VARS_LOGIN_USER_KEY = 1 Then
            txtLog.Visible = True
        Else
            txtLog.Visible = False
        End If
    End Sub

    '-------------------------------------------------------------------
    ' 포인트 적립 설정을 가져옴
    '-------------------------------------------------------------------
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Fetches this user's point configuration; any exception, including a missing column,
            ' is reported by the Catch and leaves the earlier field values in place.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_POINT_CFG_SELECT",
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                ' If several rows come back, each one overwrites the same fields, so the last
                ' row's values win; with no rows the rates stay 0.
                For Each row As DataRow In dt.Rows
                    sngCashPerPoint = row.Item("CashPerPoint")
                    ' Setting the label text fires txtCashPerPoint_TextChanged, which recalculates
                    ' the points with the new rate.
                    txtCashPerPoint.Text = "(" & sngCashPerPoint & "%적립)"
                    sngCreditPerPoint = row.Item("CreditPerPoint")
                    txtCreditPerPoint.Text = "(" & sngCreditPerPoint & "%적립)"
                    ' TextDefault holds the fallback title that btnOk_Click uses when the title
                    ' box is left empty.
                    txtPointDepositTitle.TextDefault = row.Item("DefaultPointTitle")
                    If row.Item("DefaultPointTitle").ToString.Length > 0 Then
                        ' With a default title available, Tab skips the title box because filling
                        ' it is optional.
                        txtPointDepositTitle.TabStop = False
                    End If

                    ' Stored globally because the FCM branch of btnOk_Click sends to this
                    ' registration id.
                    VARS.VARS_LOGIN_USER_REGID_POINT = row.Item("GcmRegIdPoint").ToString
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '-------------------------------------------------------------------
    ' 적립요청 전송
    '-------------------------------------------------------------------
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Both guards show a message and send nothing: the point app must be enabled, and a point
        ' total of 0 is refused.
        If VARS_APP_POINT.VARS_APP_USE_TF = False Then
            Call FUNC_MSGBOX.ShowMsg("현재 포인트앱 사용이 설정되지 않았습니다. 먼저 포인트앱 설정을 하여주세요.", MsgBoxStyle.Exclamation)
        Else
            If txtRegPoint.GetMoneyValue = 0 Then
                Call FUNC_MSGBOX.ShowMsg("적립할 포인트를 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                Try
                    Me.Cursor = Cursors.WaitCursor
                    Dim isSuccess As Boolean = False

                    ' An empty title falls back to the configured default, which may itself be
                    ' empty if no configuration was loaded.
                    Dim strPointTitle As String = txtPointDepositTitle.Text
                    If strPointTitle.Length = 0 Then
                        strPointTitle = txtPointDepositTitle.TextDefault
                    End If

                    ' Connection type 1 sends a push message and 2 broadcasts through the owner
                    ' form; any other value sends nothing, shows no message and leaves isSuccess
                    ' False.
                    If VARS_APP_POINT.VARS_APP_CONN_TYPE = 1 Then
                        'FCM
                        Dim rcf As rcFcm =
                            New rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)

                        Dim list_regid As New List(Of String)
                        ' Payload read by the phone app: MsgType marks it as a point request, and
                        ' the amounts are stored as strings alongside the user key, title and
                        ' memo.
                        Dim dicObj As New Dictionary(Of String, String)
                        list_regid.Add(VARS.VARS_LOGIN_USER_REGID_POINT)
                        dicObj.Add("MsgType", "PointReq")
                        dicObj.Add("UserKey", VARS.VARS_LOGIN_USER_KEY.ToString)
                        dicObj.Add("PointTitle", strPointTitle)
                        dicObj.Add("PayCash", txtPayCash.GetMoneyValue)
                        dicObj.Add("PayCredit", txtPayCredit.GetMoneyValue)
                        dicObj.Add("MemberPoint", txtRegPoint.GetMoneyValue)
                        dicObj.Add("EtcMemo", txtEtcMemo.Text)

                        Dim strMsg = RcUserLib.fnFormatComma(txtRegPoint.GetMoneyValue) & "포인트를 적립합니다."
                        Dim fcmResult = rcf.SendData(list_regid, "비타민CRM포인트", strMsg, dicObj)

                        ' An empty result from SendData counts as success; any other text is shown
                        ' to the operator in parentheses as the failure reason.
                        If fcmResult.Length = 0 Then
                            isSuccess = True
                            Call FUNC_MSGBOX.ShowMsg("포인트적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        Else
                            Call FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & fcmResult & ")", MsgBoxStyle.Exclamation)
                        End If
                    ElseIf VARS_APP_POINT.VARS_APP_CONN_TYPE = 2 Then
                        'UDP
                        Dim result = DirectCast(Me.Owner, frmMainMdi5).sbBroadcastToPointReq(strPointTitle, txtPayCash.GetMoneyValue, txtPayCredit.GetMoneyValue, txtRegPoint.GetMoneyValue, txtEtcMemo.Text)

                        ' The broadcast result is read as a code: above 0 is success, -1 means the
                        ' point app is not running, and anything else, such as 0, is reported as
                        ' another reason. DirectCast requires the owner to be frmMainMdi5;
                        ' otherwise it throws and the Catch reports it.
                        If result > 0 Then
                            isSuccess = True
                            Call FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 적립 요청이 전송되었습니다.", MsgBoxStyle.Information)
                        ElseIf result = -1 Then
                            Call FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & "비타민CRM포인트 앱이 실행되지 않았습니다." & ")", MsgBoxStyle.Exclamation)
                        Else
                            Call FUNC_MSGBOX.ShowMsg("요청을 전송할 수 없습니다." & vbCrLf & "(" & "기타 사유" & ")", MsgBoxStyle.Exclamation)
                        End If
                    End If

                    ' After a successful send, the cash, card, title and memo inputs are cleared
                    ' and focus returns to the card box; the point box is not reset here.
                    If isSuccess Then
                        txtPayCredit.SetMoneyValue = 0
                        txtPayCash.SetMoneyValue = 0
                        txtPointDepositTitle.Text = ""
                        txtEtcMemo.Text = ""
                        txtPayCredit.Focus()
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                Finally
                    Me.Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    '-------------------------------------------------------------------
    ' 최소화
    '-------------------------------------------------------------------
    Private Sub btnMinimize_Click(sender As Object, e As EventArgs) Handles btnMinimize.Click
        ' Clears the same inputs as a successful send before handing over to the minimized form;
        ' Hide keeps this instance alive, so the rates and strFocusText remain until it is shown
        ' again.
        txtPayCredit.SetMoneyValue = 0
        txtPayCash.SetMoneyValue = 0
        txtPointDepositTitle.Text = ""
        txtEtcMemo.Text = ""
        txtPayCredit.Focus()

        VARS_FORM.frmAppPointMin.Show()
        Me.Hide()
    End Sub

    '-------------------------------------------------------------------
    ' 닫기 클릭
    '-------------------------------------------------------------------
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPayCredit_Click(sender As Object, e As EventArgs) Handles btnPayCredit.Click
        ' Selects the card box as the keypad target and turns automatic points on; the visible
        ' input panel and the green highlight show which amount the keypad edits.
        strFocusText = "B"
        chkAutoPointTF.Checked = True
        txtInputCredit.Visible = True
        txtInputCash.Visible = False
        txtInputPoint.Visible = False

        btnPayCredit.ForeColor = Color.MediumSeaGreen
        btnPayCash.ForeColor = Color.Black
        btnRegPoint.ForeColor = Color.Black
    End Sub

    Private Sub btnPayCash_Click(sender As Object, e As EventArgs) Handles btnPayCash.Click
        ' Checked is set before strFocusText on purpose. Turning automatic points on fires
        ' chkAutoPointTF_CheckedChanged, which clicks the card button and sets the target to "B",
        ' so assigning "A" afterwards is what leaves cash selected.
        chkAutoPointTF.Checked = True
        strFocusText = "A"
        txtInputCredit.Visible = False
        txtInputCash.Visible = True
        txtInputPoint.Visible = False

        btnPayCredit.ForeColor = Color.Black
        btnPayCash.ForeColor = Color.MediumSeaGreen
        btnRegPoint.ForeColor = Color.Black
    End Sub

    Private Sub btnRegPoint_Click(sender As Object, e As EventArgs) Handles btnRegPoint.Click
        strFocusText = "C"
        ' Point entry switches automatic calculation off, so a typed point total is not
        ' overwritten by sbPointSum and txtRegPoint becomes editable.
        chkAutoPointTF.Checked = False
        txtInputCredit.Visible = False
        txtInputCash.Visible = False
        txtInputPoint.Visible = True

        btnPayCredit.ForeColor = Color.Black
        btnPayCash.ForeColor = Color.Black
        btnRegPoint.ForeColor = Color.MediumSeaGreen
    End Sub

    Private Sub btnMoney10000_Click(sender As Object, e As EventArgs) Handles btnMoney10000.Click
        ' Quick-amount buttons add to the current value of the targeted box rather than replacing
        ' it.
        sbMoneyClick(10000)
    End Sub
    Private Sub btnMoney1000_Click(sender As Object, e As EventArgs) Handles btnMoney1000.Click
        sbMoneyClick(1000)
    End Sub

    Private Sub btnMoney100_Click(sender As Object, e As EventArgs) Handles btnMoney100.Click
        sbMoneyClick(100)
    End Sub

    Private Sub btnNum0_Click(sender As Object, e As EventArgs) Handles btnNum0.Click
        ' Digit buttons append to the targeted value through sbNumClick.
        sbNumClick("0")
    End Sub

    Private Sub btnNum1_Click(sender As Object, e As EventArgs) Handles btnNum1.Click
        sbNumClick("1")
    End Sub

    Private Sub btnNum2_Click(sender As Object, e As EventArgs) Handles btnNum2.Click
        sbNumClick("2")
    End Sub

    Private Sub btnNum3_Click(sender As Object, e As EventArgs) Handles btnNum3.Click
        sbNumClick("3")
    End Sub

    Private Sub btnNum4_Click(sender As Object, e As EventArgs) Handles btnNum4.Click
        sbNumClick("4")
    End Sub

    Private Sub btnNum5_Click(sender As Object, e As EventArgs) Handles btnNum5.Click
        sbNumClick("5")
    End Sub

    Private Sub btnNum6_Click(sender As Object, e As EventArgs) Handles btnNum6.Click
        sbNumClick("6")
    End Sub

    Private Sub btnNum7_Click(sender As Object, e As EventArgs) Handles btnNum7.Click
        sbNumClick("7")
    End Sub

    Private Sub btnNum8_Click(sender As Object, e As EventArgs) Handles btnNum8.Click
        sbNumClick("8")
    End Sub

    Private Sub btnNum9_Click(sender As Object, e As EventArgs) Handles btnNum9.Click
        sbNumClick("9")
    End Sub

    Private Sub btnNumRemove_Click(sender As Object, e As EventArgs) Handles btnNumRemove.Click
        ' With no matching target, money stays empty, the trimming is skipped and no box is
        ' written.
        Dim money As String = ""

        If strFocusText = "A" Then
            money = txtPayCash.GetMoneyValueInt
        ElseIf strFocusText = "B" Then
            money = txtPayCredit.GetMoneyValueInt
        ElseIf strFocusText = "C" Then
            money = txtRegPoint.GetMoneyValueInt
        End If

        ' Drops the last digit, e.g. 1234 becomes 123; a single digit such as 5 leaves an empty
        ' string, which becomes 0 so the box never shows blank.
        If money.Length > 0 Then
            money = money.Substring(0, money.Length - 1)
            If money.Length = 0 Then
                money = "0"
            End If
        End If

        If strFocusText = "A" Then
            txtPayCash.Text = money
        ElseIf strFocusText = "B" Then
            txtPayCredit.Text = money
        ElseIf strFocusText = "C" Then
            txtRegPoint.Text = money
        End If
    End Sub

    Private Sub btnNumClear_Click(sender As Object, e As EventArgs) Handles btnNumClear.Click
        ' Resets only the targeted box to 0; the other amounts are kept.
        If strFocusText = "A" Then
            txtPayCash.SetMoneyValue = "0"
        ElseIf strFocusText = "B" Then
            txtPayCredit.SetMoneyValue = "0"
        ElseIf strFocusText = "C" Then
            txtRegPoint.SetMoneyValue = "0"
        End If
    End Sub

    ''' <summary>
    ''' Adds a fixed amount to the targeted value, e.g. 5000 plus the 1000 button gives 6000; with
    ''' no matching target it starts from 0 and writes nothing.
    ''' </summary>
    Private Sub sbMoneyClick(money As Integer)
        Dim go_money As Integer = 0


        If strFocusText = "A" Then
            go_money = txtPayCash.GetMoneyValueInt
        ElseIf strFocusText = "B" Then
            go_money = txtPayCredit.GetMoneyValueInt
        ElseIf strFocusText = "C" Then
            go_money = txtRegPoint.GetMoneyValueInt
        End If
        go_money += money

        If strFocusText = "A" Then
            txtPayCash.SetMoneyValue = go_money
        ElseIf strFocusText = "B" Then
            txtPayCredit.SetMoneyValue = go_money
        ElseIf strFocusText = "C" Then
            txtRegPoint.SetMoneyValue = go_money
        End If

    End Sub


    ''' <summary>
    ''' Appends a digit to the targeted value as text, then reparses it through CInt so leading
    ''' zeros drop: 0 then 5 gives 5, and 12 then 3 gives 123.
    ''' </summary>
    Private Sub sbNumClick(txt As String)
        Dim go_money As String = ""

        If strFocusText = "A" Then
            go_money = txtPayCash.GetMoneyValueInt
        ElseIf strFocusText = "B" Then
            go_money = txtPayCredit.GetMoneyValueInt
        ElseIf strFocusText = "C" Then
            go_money = txtRegPoint.GetMoneyValueInt
        End If
        ' Appending is allowed only below 8 digits, so the value tops out at 99999999 and stays
        ' within Integer range; a further press leaves the value unchanged.
        If go_money.Length < 8 Then
            go_money = CInt(go_money + txt).ToString
        End If

        If strFocusText = "A" Then
            txtPayCash.Text = go_money
        ElseIf strFocusText = "B" Then
            txtPayCredit.Text = go_money
        ElseIf strFocusText = "C" Then
            txtRegPoint.Text = go_money
        End If
    End Sub

    ''' <summary>
    ''' Any change to an amount or a rate label recomputes the point total.
    ''' </summary>
    Private Sub txtPayCash_TextChanged(sender As Object, e As EventArgs) Handles txtPayCash.TextChanged
        Call sbPointSum()
    End Sub

    Private Sub txtPayCredit_TextChanged(sender As Object, e As EventArgs) Handles txtPayCredit.TextChanged
        Call sbPointSum()
    End Sub

    Private Sub txtCashPerPoint_TextChanged(sender As Object, e As EventArgs) Handles txtCashPerPoint.TextChanged
        Call sbPointSum()
    End Sub

    Private Sub txtCreditPerPoint_TextChanged(sender As Object, e As EventArgs) Handles txtCreditPerPoint.TextChanged
        Call sbPointSum()
    End Sub

    '-------------------------------------------------------------------
    ' 포인트 적립 계산
    '-------------------------------------------------------------------
    Private Sub sbPointSum()
        ' Runs only while automatic points are on; otherwise a typed point total is left alone.
        If chkAutoPointTF.Checked = True Then
            Dim cash As Integer = 0
            Dim credt As Integer = 0

            ' Each part is the amount times the percent divided by 100, converted to Integer on
            ' assignment. For example, 15000 cash at 3 gives 450 and 10000 card at 1.5 gives 150,
            ' so txtRegPoint becomes 600. A zero amount or a zero rate adds nothing.
            If txtPayCash.GetMoneyValue > 0 And sngCashPerPoint > 0 Then
                cash = txtPayCash.GetMoneyValue * sngCashPerPoint / 100
            End If

            If txtPayCredit.GetMoneyValue > 0 And sngCreditPerPoint > 0 Then
                credt = txtPayCredit.GetMoneyValue * sngCreditPerPoint / 100
            End If

            txtRegPoint.SetMoneyValue = cash + credt
        End If
    End Sub

    Private Sub chkTopMostTF_CheckedChanged() Handles chkTopMostTF.CheckedChanged
        ' The top-most choice is saved to the user settings immediately, so the next load restores
        ' it.
        My.Settings.CONFIG_POINT_TOPMOST_TF = chkTopMostTF.Checked
        My.Settings.Save()
        Me.TopMost = chkTopMostTF.Checked
    End Sub

    Private Sub chkAutoPointTF_CheckedChanged() Handles chkAutoPointTF.CheckedChanged
        ' Manual point editing is possible only while automatic calculation is off.
        Me.txtRegPoint.Enabled = Not chkAutoPointTF.Checked
        If chkAutoPointTF.Checked Then
            ' Turning automatic points on makes the card box the keypad target by clicking its
            ' button. That click sets Checked to True, which it already is, so no further change
            ' event fires.
            Me.btnPayCredit.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the three amount boxes. When one of them loses focus, focus is pulled back to the
    ''' card box unless an amount box, a keypad or selector button, the title or the memo is
    ''' focused, so the keypad stays usable.
    ''' </summary>
    Private Sub txtPayCash_Leave(sender As Object, e As EventArgs) Handles txtPayCash.Leave, txtPayCredit.Leave, txtRegPoint.Leave
        Dim is_work As Boolean = txtPayCash.Focused Or txtPayCredit.Focused Or txtRegPoint.Focused Or
            btnPayCash.Focused Or btnPayCredit.Focused Or btnRegPoint.Focused Or
            btnMoney10000.Focused Or btnMoney1000.Focused Or btnMoney100.Focused Or
            btnNum7.Focused Or btnNum8.Focused Or btnNum9.Focused Or
            btnNum4.Focused Or btnNum5.Focused Or btnNum6.Focused Or
            btnNum1.Focused Or btnNum2.Focused Or btnNum3.Focused Or
            btnNum0.Focused Or btnNumRemove.Focused Or btnNumClear.Focused

        Dim is_work2 As Boolean = txtPointDepositTitle.Focused Or txtEtcMemo.Focused

        If is_work = False And is_work2 = False Then
            Me.txtPayCredit.Focus()
        End If
    End Sub
End Class

''' <summary>
''' A modal picker that lists agents from the CS_USER_AGENT_SELECT procedure and hands the chosen
''' AgentKey back to its caller. The constructor fixes the type filter, and loading the form,
''' pressing Enter in the keyword box or clicking Search all rerun update_agent with the current
''' keyword. Selecting a row stores its key; OK or a double-click closes with DialogResult.OK only
''' once a key is set. The caller then reads the key through fnGetAgentKey, while the AcceptButton
''' is switched off and on as the keyword box gains and loses focus.
''' </summary>
Public Class frmAgentSearch
    Private intAgentType As Integer = 0
    ''' <summary>
    ''' Stays 0 until a row is selected, and sbAgentSelect treats 0 as no choice.
    ''' </summary>
    Private intAgentKey As Integer = 0

    Public Sub New(Optional AgentType As Integer = 0)
        InitializeComponent()
        intAgentType = AgentType
    End Sub

    Public Function fnGetAgentKey() As Integer
        Return intAgentKey
    End Function

    Private Sub frmAgentSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_agent()
    End Sub

    Private Sub update_agent()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The keyword box's text is sent as typed on each call, so an empty box sends an empty
            ' keyword.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                        "CS_USER_AGENT_SELECT",
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@AgentType", intAgentType),
                                        New SqlClient.SqlParameter("@SearchKeyword", txtKeyword.Text))


            ' EndUpdate in the Finally block pairs with this, so the list repaints even when the
            ' query throws.
            lvAgent.BeginUpdate()
            lvAgent.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each rows As DataRow In dt.Rows

                    Dim lvItem As ListViewItem = lvAgent.Items.Add("", 0)

                    ' Without this, sub items would take the item's style, and the type colour set
                    ' below would tint every column instead of only the first.
                    lvItem.UseItemStyleForSubItems = False

                    lvItem.Tag = New RiverControl.RcCode("", rows)

                    ' An AgentType matching none of the three cases leaves the first column blank
                    ' in the default colour.
                    Select Case CInt(rows("AgentType"))
                        Case AgentKey.Purchase
                            lvItem.Text = "매입"
                            lvItem.ForeColor = Color.DodgerBlue
                        Case AgentKey.Sales
                            lvItem.Text = "매출"
                            lvItem.ForeColor = Color.OrangeRed
                        Case AgentKey.SalesPurchase
                            lvItem.Text = "매입+매출"
                            lvItem.ForeColor = Color.MediumSeaGreen
                    End Select

                    lvItem.SubItems.Add(rows("AgentTitle").ToString)
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(rows("AgentTel").ToString))
                    lvItem.SubItems.Add(rows("AgentUserName").ToString)
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(rows("AgentMobile").ToString))
                    lvItem.SubItems.Add(rows("eSeroEmail").ToString)
                    lvItem.SubItems.Add(rows("EtcMemo").ToString)

                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvAgent.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtKeyword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtKeyword.KeyDown
        ' Down arrow moves into the list and selects the first row, which raises
        ' SelectedIndexChanged and so sets intAgentKey.
        If e.KeyCode = Keys.Down Then
            If lvAgent.Items.Count > 0 Then
                lvAgent.Focus() : lvAgent.Items(0).Selected = True
            End If
        End If
    End Sub

    Private Sub txtKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtKeyword.KeyEnter
        update_agent()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        update_agent()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbAgentSelect()
    End Sub

    Private Sub lvAgent_DoubleClick(sender As Object, e As EventArgs) Handles lvAgent.DoubleClick
        sbAgentSelect()
    End Sub

    Private Sub sbAgentSelect()
        If intAgentKey = 0 Then
            ShowMsg("거래처를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Setting DialogResult closes the modal form, and the caller then reads the key through
        ' fnGetAgentKey.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub lvAgent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAgent.SelectedIndexChanged
        intAgentKey = CInt(lvAgent.fnSelectKey("AgentKey"))
    End Sub

    Private Sub txtKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtKeyword.GotFocus
        ' While the keyword box has focus, Enter runs the search (KeyEnter) instead of confirming the
        ' dialog. No AcceptButton rather than btnSearch: Mono focuses the AcceptButton before its click,
        ' so the Leave below swapped in btnOk first and the click was dropped.
        Me.AcceptButton = Nothing
    End Sub

    Private Sub txtKeyword_Leave(sender As Object, e As EventArgs) Handles txtKeyword.Leave
        ' Once focus leaves the keyword box, Enter confirms the selection again.
        Me.AcceptButton = btnOk
    End Sub
End Class

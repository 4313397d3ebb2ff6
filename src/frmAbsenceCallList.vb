' Lists the call records that CS_MEMBER_CALL_SELECT_ABSENCE returns for the logged-in user and the
' call key given at construction. Adjacent rows with the same time, phone number and receive flag
' are merged into one item. Selecting an item stores its member key and call key. Those keys drive
' the member popup, the edit dialog (which reloads the list on OK) and the MemberPhoneCall event.
' The form does not dial; whoever handles the event places the call.
Imports RiverControl

Public Class frmAbsenceCallList
    Public Delegate Sub MemberPhoneCallEventHandler(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String)
    ''' <summary>
    ''' Raised with the selected row's member key and a phone number stripped of separators.
    ''' </summary>
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler
    Private intCallKey As Integer = 0
    ''' <summary>
    ''' Both keys stay 0 until a list item is selected; sbCallModify treats a zero intMemberDataKey
    ''' as no selection.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intMemberDataKey As Integer = 0

    Public Sub New(CallKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intCallKey = CallKey

    End Sub

    Private Sub frmAbsenceCallList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        update_list()

    End Sub

    Private Sub update_list()
        Try
            Me.Cursor = Cursors.WaitCursor

            'MEMBER_CALL-----------------------------------------------------------
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_CALL_SELECT_ABSENCE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                         New SqlClient.SqlParameter("@CallKey", intCallKey))

            ' BeginUpdate is paired with the EndUpdate in Finally, so the list redraws even if the
            ' query or a row conversion throws.
            lvSmsCallList.BeginUpdate()
            lvSmsCallList.Items.Clear()
            ' Starts empty, so the first row never matches and is always shown.
            Dim strLoopKey As String = ""
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' Only consecutive duplicates are dropped. Two adjacent rows in the same
                    ' second with the same number and flag give one item, but the same pair
                    ' separated by another row gives two.
                    If strLoopKey <> CDate(row("RegDate")).ToString("yyyyMMddHHmmss") & "_" & row("PhoneNumber").ToString & "_" & row("ReceiveTF").ToString Then
                        Dim lvl As ListViewItem = lvSmsCallList.Items.Add("", 0)
                        ' Without this the per-subitem colours set below would be ignored.
                        lvl.UseItemStyleForSubItems = False
                        ' The whole row is kept on the item for the later key lookups by column
                        ' name.
                        lvl.Tag = New RcCode("", row)
                        lvl.Text = fnFormatPhoneNumber(row("RcvTelNumber").ToString)
                        lvl.SubItems.Add(CDate(row("RegDate")).ToString("MM월 dd일"))
                        lvl.SubItems.Add(CDate(row("RegDate")).ToString("HH시 mm분"))
                        lvl.SubItems.Add(fnFormatPhoneNumber(row("PhoneNumber").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        ' Every branch adds exactly three more subitems, so the name, nickname and
                        ' group columns stay aligned for members, blacklisted numbers and unknown
                        ' callers.
                        If CInt(row("MemberKey")) > 0 Then
                            '회원 인 경우
                            If row("MemberName").ToString.Length > 0 Then
                                '이름 있을때
                                lvl.SubItems.Add(FUNC_MEMBER.fnGetName(CInt(row("MemberKey")), row("MemberName"))).ForeColor = IIf(row("MemberKey") = -1, Color.LightGray, Color.Black)
                            ElseIf row("MemberName").ToString.Length = 0 Then
                                '이름 없을때
                                lvl.SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If

                            '별명/그룹
                            lvl.SubItems.Add(row("NickName").ToString)
                            ' GroupBackColor is used as a packed ARGB integer.
                            lvl.SubItems.Add(row("GroupName").ToString).BackColor = Color.FromArgb(row("GroupBackColor"))
                        ElseIf CInt(row("BlackKey")) > 0 Then
                            lvl.SubItems.Add("블랙리스트", System.Drawing.Color.OrangeRed, Color.Black, lvl.Font)
                            lvl.SubItems.Add("")
                            lvl.SubItems.Add("")
                        Else
                            '회원 아닌 경우
                            lvl.SubItems.Add("")
                            lvl.SubItems.Add("")
                            lvl.SubItems.Add("")
                        End If
                    End If
                    ' Updated after every row, shown or skipped, so comparison is always against
                    ' the immediately preceding row.
                    strLoopKey = CDate(row("RegDate")).ToString("yyyyMMddHHmmss") & "_" & row("PhoneNumber").ToString & "_" & row("ReceiveTF").ToString
                Next
            End If

        Catch ex As Exception
            ' Failures are reported, not rethrown; the list may be left partly filled.
            fnErrorReport(Me.Text, ex)
        Finally
            lvSmsCallList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub btnMemberInfoPopup_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnCallModify_Click(sender As Object, e As EventArgs) Handles btnCallModify.Click
        sbCallModify()
    End Sub

    Private Sub lvSmsCallList_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsCallList.DoubleClick
        sbCallModify()
    End Sub

    Private Sub sbCallModify()
        ' A zero here means no item has been selected since the form opened.
        If intMemberDataKey = 0 Then
            ShowMsg("수정할 통화 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim frm As New frmMemberCallModify(intMemberKey, intMemberDataKey)
        ' The list is reloaded only when the dialog returns OK.
        If frm.ShowDialog() = DialogResult.OK Then
            update_list()
        End If
    End Sub

    Private Sub btnMemberCall_Click(sender As Object, e As EventArgs) Handles btnMemberCall.Click
        If lvSmsCallList.SelectedItems.Count = 0 Then
            ShowMsg("통화 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim strPNumber As String = lvSmsCallList.fnSelectKey("PhoneNumber")
            ' Separators are removed one by one, so "010-1234 5678" becomes "01012345678".
            strPNumber = strPNumber.Replace(".", "")
            strPNumber = strPNumber.Replace("_", "")
            strPNumber = strPNumber.Replace("-", "")
            strPNumber = strPNumber.Replace(" ", "")
            RaiseEvent MemberPhoneCall(intMemberKey, strPNumber)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub lvSmsCallList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsCallList.SelectedIndexChanged
        ' Refreshed on every selection change, so the buttons always act on the latest selection.
        intMemberKey = lvSmsCallList.fnSelectKey("MemberKey")
        intMemberDataKey = lvSmsCallList.fnSelectKey("CallKey")
    End Sub

End Class

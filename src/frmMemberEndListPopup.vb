' Shows a popup list of members returned by the CS_MEMBER_SELECT_COUNT_END procedure for the
' logged-in user and the configured day gap. On load, column headers are relabelled when custom
' names are set, then the list is filled. Selecting a row stores its member key. The member-info
' and SMS buttons pass that key, with the parent form, to shared helpers.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Data.SqlClient
Imports RiverControl.RcUserLib


Public Class frmMemberEndListPopup
    ''' <summary>
    ''' Stays 0 until the selection first changes, so a button clicked before any selection passes
    ''' 0.
    ''' </summary>
    Dim intMemberKey As Integer = 0

    Private Sub frmMemberEndListPopup_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCustomName()
        update_list()
    End Sub

    Private Sub sbInitCustomName()
        ' When the flag is off, the headers keep their designer text.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

        End If

    End Sub

    Private Sub update_list()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The day gap comes from user settings, so changing that setting changes which members
            ' are listed.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_COUNT_END", _
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                     New SqlParameter("@DayGap", My.Settings.CONFIG_END_MEMBER_DAYGAP) _
                                    )
            lvMember.BeginUpdate()
            lvMember.Items.Clear()

            ' With no rows the list is simply left empty after the clear above.
            If dt.Rows.Count > 0 Then
                For Each drow As DataRow In dt.Rows
                    ' Image index 10 for Gender 1, 9 for Gender 0, and 0 for any other value.
                    With lvMember.Items.Add("", IIf(drow("Gender") = 1, 10, IIf(drow("Gender") = 0, 9, 0)))
                        ' Must be off, or the group cell's BackColor set below would be ignored.
                        .UseItemStyleForSubItems = False
                        ' The whole data row is kept on the item.
                        .Tag = New RiverControl.RcCode("", drow)
                        .Text = drow("MemberNo").ToString
                        .SubItems.Add(fnGetName(drow("MemberKey"), drow("MemberName")))
                        .SubItems.Add(drow("NickName").ToString)
                        ' GroupBackColor is read as an integer ARGB value.
                        .SubItems.Add(drow("GroupName").ToString).BackColor = Color.FromArgb(drow("GroupBackColor"))
                        .SubItems.Add(fnFormatPhoneNumber(drow("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(drow("ProductName").ToString)
                        .SubItems.Add(fnFormatDate(drow("LimitDate")))
                    End With
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs whether or not the load failed, so the list is always unfrozen and the cursor
            ' restored.
            lvMember.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemberInfoPopup_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMsgSend_Click(sender As Object, e As EventArgs) Handles btnMsgSend.Click
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMember, False)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call Me.Close()
    End Sub

    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged
        intMemberKey = lvMember.fnSelectKey("MemberKey")
    End Sub
End Class

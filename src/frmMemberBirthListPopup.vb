' Builds a popup list of members with an event on today's month and day. On load it applies any
' custom column captions, sets the send buttons from global flags, then fills the list view from
' the CS_MEMBER_ANNIDAY_SELECT stored procedure. Selecting a row stores its member key in a field,
' and the info and message buttons pass that key to shared popup helpers. Gift sending works from
' the list view alone.
Imports RiverControl
Public Class frmMemberBirthListPopup

	''' <summary>
	''' Holds the selected member's key and stays 0 until a row is selected. The info and message
	''' buttons pass whatever value it holds.
	''' </summary>
	Dim intMemberKey As Integer = 0

	Private Sub frmMemberBirthListPopup_Load(sender As Object, e As EventArgs) Handles Me.Load
		sbInitCustomName()
		sbInitPermit()
		update_list()
	End Sub
	Private Sub sbInitCustomName()
		If CUSTOM_NAME_SET_TF Then
			chMemberNo.Text = CUSTOM_NAME_MEMBERNO
			chMemberName.Text = CUSTOM_NAME_MEMBERNAME
			chNickName.Text = CUSTOM_NAME_NICKNAME
			chMemberGroup.Text = CUSTOM_NAME_MEMBERGROUP
			chMobile1.Text = CUSTOM_NAME_MOBILE1
		End If
	End Sub
	Private Sub sbInitPermit()
		' Returns in designer mode so the flag lookups below do not run there.
		If Me.DesignMode Then Return

		Dim admin_tf As Boolean = VARS_ADMIN_TF
		Dim sms_tf As Boolean = VARS_SMS_TF
		Dim mms_tf As Boolean = True

		' Both send buttons follow the SMS flag, and the gift button is also hidden when the gift
		' shop flag is off.
		btnGiftSend.Enabled = VARS_SMS_TF
		btnMsgSend.Enabled = VARS_SMS_TF
		btnGiftSend.Visible = VARS_GIFTSHOP_USE_TF

		If VARS_LOGIN_TEST_MODE_TF = True Then Return

	End Sub
	Private Sub update_list() ' 회원 리스트 갱신
		Try
			Me.Cursor = Cursors.WaitCursor
			' Declares seven slots, indexes 0 to 6, one for each parameter below.
			Dim pa(6) As SqlClient.SqlParameter

			pa(0) = New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
			pa(1) = New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF)
			pa(2) = New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF)
			pa(3) = New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY)
			pa(4) = New SqlClient.SqlParameter("@EventDiv", 1)
			' Uses today's date, so March 7 sends 3 and 7.
			pa(5) = New SqlClient.SqlParameter("@SolarMonth", Now.Month)
			pa(6) = New SqlClient.SqlParameter("@SolarDay", Now.Day)
			dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ANNIDAY_SELECT", pa)

			lvMember.BeginUpdate()
			lvMember.Items.Clear()

			If dt.Rows.Count > 0 Then
				For Each dr As DataRow In dt.Rows

					' Picks the image index from Gender: 1 gives 10, 0 gives 9, and any other
					' value gives 0.
					With lvMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
						' Lets the group cell show its own back color instead of the row style.
						.UseItemStyleForSubItems = False
						.Tag = New RcCode("", dr)

						.Text = dr("MemberNo").ToString

						.SubItems.Add(fnGetName(dr("MemberKey"), dr("MemberName")))

						.SubItems.Add(dr("NickName").ToString)
						.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
						.SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))

						' Event kinds 1 and 2 use the configured captions, and any other kind
						' shows the row's own event name.
						Select Case CInt(dr("EventDiv"))
							Case 1
								.SubItems.Add(CUSTOM_NAME_BIRTH)
							Case 2
								.SubItems.Add(CUSTOM_NAME_WEDDING)
							Case Else
								.SubItems.Add(dr("EventName").ToString)
						End Select

						.SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))
					End With
				Next
			End If

		Catch ex As Exception
			fnErrorReport(Text, ex)
		Finally
			lvMember.EndUpdate()
			' Runs on success or error, so the wait cursor is always reset.
			Me.Cursor = Cursors.Default
		End Try
	End Sub
	Private Sub btnMemberInfoPopup_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopup.Click
		fnMemberPopup(Me.ParentForm, intMemberKey)
	End Sub
	Private Sub btnGiftSend_Click(sender As Object, e As EventArgs) Handles btnGiftSend.Click
		sbSendGift(lvMember)
	End Sub
	Private Sub btnMsgSend_Click(sender As Object, e As EventArgs) Handles btnMsgSend.Click
		fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMember, False)
	End Sub
	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub
	Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged
		' Refreshed on each selection change, so the buttons act on the latest selected row.
		intMemberKey = lvMember.fnSelectKey("MemberKey")
	End Sub
End Class

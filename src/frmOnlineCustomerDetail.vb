''' <summary>
''' Shows one app customer inquiry, chosen by the key given to the constructor, and lets the
''' logged-in user save a reply to it. On load a select procedure fills the title, author, date,
''' contents and any earlier reply, and keeps the author's member key. Saving checks that a reply
''' was typed, writes it, and only on a positive result queues a push message to the author and logs
''' the work. Clicking the author name opens that member's details, which needs the key read on
''' load.
''' </summary>
Public Class frmOnlineCustomerDetail

    Dim intCustomerKey As Integer = 0
	''' <summary>
	''' Stays 0 until the inquiry row is read; the name click treats 0 as no known member.
	''' </summary>
	Dim intAppMemberKey As Integer = 0
	
	Public Sub New(CustomerKey As Integer)

		' 이 호출은 디자이너에 필요합니다.
		InitializeComponent()

		' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
		intCustomerKey = CustomerKey
	End Sub

	Private Sub frmOnlineCustomerDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		UpdateInfo_Customer()
	End Sub

	Private Sub UpdateInfo_Customer()
		Try
			Cursor = Cursors.WaitCursor

			Dim sqlParams As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
											New SqlClient.SqlParameter("@CustomerKey", intCustomerKey)}

			dt = fnGetExecProcSelect(SV_MAIN, "CS_APP_CUSTOMER_SELECT_READ", sqlParams) '고객문의 정보 가져오기

			If dt.Rows.Count > 0 Then
				' With several rows each one overwrites the fields, so the last row wins; with
				' none the fields stay blank.
				For Each dr As DataRow In dt.Rows
                    txtCustomerTitle.Text = dr("CustomerTitle")
                    UcMemberPhoto1.fnSetMemberPhoto(dr("ProfileImageUrl").ToString())
                    intAppMemberKey = dr("AppMemberKey")
					txtAppMemberName.Text = dr("AppMemberName")
					txtRegDate.Text = CDate(dr("RegDate")).ToString("yyyy-MM-dd HH:mm")
					txtCustomerContents.Text = dr("CustomerContents")
					txtReplyContents.Text = dr("ReplyContents")

                Next
            End If

		Catch ex As Exception
			fnErrorReport(Me.Text, ex)
		Finally
			Cursor = Cursors.Default
		End Try
	End Sub

	''' <summary>
	''' Disables the panel and buttons before checking; on failure the caller re-enables them, on
	''' success the save handler's Finally does.
	''' </summary>
	Private Function fnFormValidCheck() As Boolean
		pnlMain.Enabled = False
		btnOk.Enabled = False
		btnCancel.Enabled = False

		' Only an empty reply fails; whitespace alone passes.
		If txtReplyContents.Text.Length = 0 Then
			ShowMsg("답변을 작성하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Return True
	End Function

	Private Sub btnReplySave_Click(sender As Object, e As EventArgs) Handles btnReplySave.Click
		If fnFormValidCheck() = False Then
			pnlMain.Enabled = True
			btnOk.Enabled = True
			btnCancel.Enabled = True
			Exit Sub
		End If

		Try
			Cursor = Cursors.WaitCursor

			Dim sqlParams As SqlClient.SqlParameter() = {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
												   New SqlClient.SqlParameter("@CustomerKey", intCustomerKey),
												   New SqlClient.SqlParameter("@ReplyContents", txtReplyContents.Text)}
			

			Dim intRtn As Integer = fnGetExecProcScalar(SV_MAIN, "CS_APP_CUSTOMER_UPDATE_REPLY", sqlParams)
			' A result of 0 or less shows the generic error and sends no push message.
			If intRtn > 0 Then

				'푸시메시지 전송
				sqlParams = {New SqlClient.SqlParameter("@AppMemberKey", intAppMemberKey),
												New SqlClient.SqlParameter("@SenderUserKey", VARS_LOGIN_USER_KEY),
												New SqlClient.SqlParameter("@MemberKey", 0),
												New SqlClient.SqlParameter("@PushMsg", txtAppMemberName.Text & "님의 이용 문의 답변이 완료되었습니다.")}
				' Its return value is not checked, and an exception here is reported after the
				' reply update has already run.
				fnGetExecProcScalar(SV_MAIN, "CS_APP_MEMBER_PUSHMSG_INSERT", sqlParams)


				'-------------------------------------------------------------
				'로그인 작업로그 등록
				'-------------------------------------------------------------
				fnAddWorking(WORK_UPDATE, "이용문의 답변 저장", 0, 0, 0, 0, False)

				ShowMsg("고객문의 답변이 저장되었습니다.", MsgBoxStyle.Information)
			Else
				ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
			End If
		Catch ex As Exception
			fnErrorReport(Me.Text, ex)
		Finally
			pnlMain.Enabled = True
			btnOk.Enabled = True
			btnCancel.Enabled = True
			Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub txtAppMemberName_Click(sender As Object, e As EventArgs) Handles txtAppMemberName.Click
		If intAppMemberKey = 0 Then
			ShowMsg("회원 정보를 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
			Exit Sub
		End If

		Try
			' Using disposes the dialog once it closes.
			Using rFrm = New frmAppMemberInfo(intAppMemberKey, 0)
				rFrm.ShowDialog()
			End Using
		Catch ex As Exception
			fnErrorReport(Me.Text, ex)
		End Try
	End Sub
End Class

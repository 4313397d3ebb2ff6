''' <summary>
''' A modal dialog that sends a photo registration request to one member. On load it fills the
''' sender combo, sets the limit date three days ahead and reads the shop name and the member's name
''' and mobile into the form, with intMemberKey as the member. The OK button runs fnFormValidCheck,
''' which disables the panel and buttons first. It then inserts the request through a stored
''' procedure, records the work and closes with OK. The shop modify button opens the shop settings
''' dialog and reloads the shop name after it returns OK.
''' </summary>
Public Class frmPhotoAddReq
    Inherits frm00ShowDialog
    ' 회원키
    Public Property intMemberKey As Integer = 0
    ''' <summary>
    ''' Filled only by update_member, and left empty when no row comes back, which makes validation
    ''' refuse to send.
    ''' </summary>
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    ' 폼로드시 
    Private Sub frmPhotoAddReq_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' An empty combo after this fill blocks sending in fnFormValidCheck.
        cboSender.Items.Clear()
        fnSetAutoComboSmsSender(cboSender, "")

        ' 입력기기본설정
        dtpLimitDate.Value = Now.AddDays(3)

        ' 데이터갱신
        update_shop()
        ' intMemberKey must be set before the form loads, because it becomes @MemberKey here.
        update_member()
    End Sub

    ' 매장정보
    Private Sub update_shop()
        Try
            Cursor = Cursors.WaitCursor

            ' 데이터취득
            dt = fnGetServerReqSelect("CS_USER_SHOPINFO_SELECT",
                                      New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlClient.SqlParameter("@ShopKey", 1))
            If dt.Rows.Count > 0 Then
                ' When several rows come back, the last row's ShopName wins; with no rows the
                ' textbox keeps its text.
                For Each r As DataRow In dt.Rows
                    txtShopName.Text = r.Item("ShopName").ToString()
                Next
            End If
        Catch ex As Exception
            ' Errors are reported, not rethrown, and Finally restores the cursor.
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ' 회원상세정보호출
    Private Sub update_member()
        Try
            Cursor = Cursors.WaitCursor

            ' 데이터취득
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' With no rows both fields stay empty, and with several rows the last row
                    ' wins.
                    strMemberName = r.Item("MemberName").ToString()
                    strMemberMobile = r.Item("Mobile1").ToString()
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ' 입력검증
    Private Function fnFormValidCheck() As Boolean
        ' Every failing branch returns with the controls still disabled, so the caller has to
        ' re-enable them.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        ' 입력체크
        If txtShopName.Text.Length = 0 Then
            ShowMsg("매장명이 설정되지 않으면 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf strMemberName.Length = 0 Then
            ShowMsg("회원 이름이 없으면 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf strMemberMobile.Length = 0 Then
            ShowMsg("회원 휴대폰 번호가 없으면 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf cboSender.Items.Count = 0 Then
            ShowMsg("등록된 발신번호가 없으면 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf dtpLimitDate.Value > Now.AddDays(10) Then
            ShowMsg("등록 기간은 10일내로 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf dtpLimitDate.Value <= CDate(Now.ToString("yyyy-MM-dd")) Then
            ShowMsg("등록 기간은 오늘 이후로 설정하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function
    ' 확인클릭
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            ' Undoes the lock that fnFormValidCheck applied.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            ' The insert's scalar result must be positive to log, show the message and return OK.
            ' Otherwise the dialog stays open with no message. MsgType is "T" when
            ' VARS_KAKAO_SENDER_KEY is non-empty and "L" when it is empty.
            Cursor = Cursors.WaitCursor

            ' 사진요청Insert
            If CInt(fnGetExecProcScalar(SV_CSID, "CO_CALROFEN..CS_PHOTOREQ_INSERT",
                                      New SqlClient.SqlParameter("@ProjectKey", 15),
                                      New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                      New SqlClient.SqlParameter("@MemberName", strMemberName),
                                      New SqlClient.SqlParameter("@MemberMobile", strMemberMobile),
                                      New SqlClient.SqlParameter("@LimitDate", dtpLimitDate.Value),
                                      New SqlClient.SqlParameter("@ShopName", txtShopName.Text),
                                      New SqlClient.SqlParameter("@Sender", RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString),
                                      New SqlClient.SqlParameter("@MsgType", IIf(VARS_KAKAO_SENDER_KEY.Length > 0, "T", "L")))) > 0 Then
                ' 업무기록
                fnAddWorking(WORK_RUN, "사진 등록 요청", intMemberKey, 0, 0, 0, False)

                ShowMsg("사진 등록 요청 메시지가 발송되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal dialog and hands OK to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, on a non-positive result and on an exception alike.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub


    ' 매장정보변경
    Private Sub btnShopModify_Click(sender As Object, e As EventArgs) Handles btnShopModify.Click
        Try
            ' Shop key 1 matches the @ShopKey that update_shop reads, and Using disposes the child
            ' dialog.
            Using frmChildInstance As New frmConfigShopInfo(0) With {
                .intShopKey = 1
            }
                If frmChildInstance.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The shop name is reloaded only when the child dialog returns OK.
                    update_shop()
                End If
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class

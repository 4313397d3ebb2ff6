''' <summary>
''' Lets a user replace a member's access card. On load it reads the member's current card and kiosk
''' PIN from the database; on OK it checks the new number and saves it through a stored procedure.
''' The member key, set in the constructor or by fnSetMemberKey, drives both the lookup and the
''' save. strOldCardRF, filled by the lookup, decides whether the check asks to return an existing
''' card. Controls are locked while checking and unlocked on failure or after the save attempt.
''' </summary>
Public Class frmRfCardModify
    Inherits frm00ShowDialog

    Dim intMemberKey As Integer = 0 '회원 고유키(넘어온 회원의 고유번호)
    ''' <summary>
    ''' Empty means the member has no current card, so fnFormValidCheck skips the return prompt.
    ''' </summary>
    Dim strOldCardRF As String = "" '회원정보로부터 넘어온 기존 출입카드 번호

    Public Sub New(ByVal InMemberKey As Integer)

        InitializeComponent()

        intMemberKey = InMemberKey

    End Sub
    Public Function fnGetCardNumber() As String
        Return txtNewCard.Text
    End Function
    Public Sub fnSetCardNumber(strCardNumber As String)
        txtNewCard.Text = strCardNumber
    End Sub
    Public Sub fnSetMemberKey(ByVal InMemberKey As Integer)
        intMemberKey = InMemberKey
        ' Reloads at once so the shown old card and PIN match the new key.
        Call UpdateInfo_MemberCard()
    End Sub


    Private Sub frmMemberCardModify_Load(sender As Object, e As EventArgs) Handles Me.Load

        '출입카드 변경창 클리어
        txtNewCard.Text = ""
        txtNewCard.Focus()

        '회원카드 수정화면 업데이트
        Call UpdateInfo_MemberCard()

    End Sub

    Private Sub UpdateInfo_MemberCard()

        Try

            Me.Cursor = Cursors.WaitCursor


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_CARD_SELECT", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey)})

            ' With no rows, the old card, the PIN and strOldCardRF stay blank.
            strOldCardRF = ""
            txtOldCard.Text = ""
            txtKioskPwd.Text = ""
            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows

                    ' With several rows, each pass overwrites the fields, so the last row's card
                    ' and PIN win.
                    strOldCardRF = row.Item("CardNumber").ToString()

                    If row.Item("CardNumber").ToString().Length = 0 Then
                        txtOldCard.Text = ""
                    Else
                        txtOldCard.Text = row.Item("CardNumber").ToString()
                    End If

                    txtKioskPwd.Text = row.Item("KioskPwd").ToString() '키오스트 비밀번호

                Next

            End If

        Catch ex As Exception

            Call fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean

        '회원 출입카드 발급 화면 잠금
        pnlMain.Enabled = False
        ' Locking happens before any check, and every False path leaves the controls locked, so
        ' the caller must unlock them, as btnOK_Click does.
        btnOk.Enabled = False
        btnCancel.Enabled = False


        ' For example, " 12 34 " becomes "1234", while input of only spaces becomes empty and is
        ' rejected.
        If txtNewCard.Text.Trim.Replace(" ", "").Length = 0 Then

            Call ShowMsg("입력한 카드 번호가 없습니다. 카드 번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False

        ElseIf strOldCardRF.Length > 0 Then

            ' Answering No cancels the save; Yes falls through to return True.
            If ShowMsg("현재 등록된 출입체크 카드가 있습니다." & "[예]를 선택하면 자동으로 반납처리가 됩니다. 계속 하시겠습니까?", vbYesNo + vbQuestion) = Windows.Forms.DialogResult.No Then
                Return False

            End If

        End If

        Return True

    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        '입력체크
        If fnFormValidCheck() = False Then

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Call CardModifyMember()

    End Sub


    Private Sub CardModifyMember()

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Sends the same space-stripped card number that was checked, plus the PIN loaded
            ' earlier, which goes back unchanged unless the user edits it.
            Dim value As Object = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_CARD_INSERT", New SqlClient.SqlParameter() {
                                        New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), '등록자(본인)
                                        New SqlClient.SqlParameter("@MemberKey", intMemberKey), '회원번호
                                        New SqlClient.SqlParameter("@CardNumber", txtNewCard.Text.Trim.Replace(" ", "")), '카드번호
                                        New SqlClient.SqlParameter("@KioskPwd", txtKioskPwd.Text.Trim.Replace(" ", ""))}) '키오스크 비밀번호

            ' 1 means saved: the work is logged, confirmed and the dialog closed with OK. -1 means
            ' the card is already in use. Any other result shows nothing and leaves the dialog
            ' open.
            If value = 1 Then

                '작업로그 기록 START
                Call fnAddWorking(WORK_UPDATE, "출입 카드 변경", intMemberKey, 0, 0, 0, False)
                '작업로그 기록 END

                Call ShowMsg("출입 카드 등록이 완료되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes a modal dialog, and a caller can then read the new
                ' number through fnGetCardNumber.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf value = -1 Then

                Call ShowMsg("사용중인 카드입니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            Call fnErrorReport(Me.Text, ex)

        Finally

            ' Unlocking in Finally restores the controls even when the procedure throws, so the
            ' user can retry.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default

        End Try

    End Sub

End Class

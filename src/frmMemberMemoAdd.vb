Imports System.Data.SqlClient

Public Class frmMemberMemoAdd
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Zero means a new memo. A positive value makes the Load handler read the stored memo, and it
    ''' picks the update log entry and message on save.
    ''' </summary>
    Private intMemberMemoKey As Integer = 0
    Private intMemoColor As Integer = Color.White.ToArgb

    ''' <summary>
    ''' Leaving MemberMemoKey at its default of 0 opens the form in add mode.
    ''' </summary>
    Public Sub New(MemberKey As Integer, Optional MemberMemoKey As Integer = 0)
        InitializeComponent()

        '폼 초기화
        intMemberKey = MemberKey        '회원키
        intMemberMemoKey = MemberMemoKey  '회원메모키
    End Sub

    ''' <summary>
    ''' The order matters: labels and the OK button are set up first, then the author box gets the
    ''' login name, and only then can edit mode overwrite that name with the stored one.
    ''' </summary>
    Private Sub frmMemberMemoAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()

        txtUserName.Text = VARS_LOGIN_USER_NAME
        If intMemberMemoKey > 0 Then
            '폼 초기화
            update_memo()
        End If
    End Sub

    '화면 속성 설정
    Private Sub sbInitPermit()
        ' Skips the permission setup when the form is shown in the designer, where the global
        ' login values are not available.
        If Me.DesignMode Then Exit Sub


        Dim VARS_ADMIN_PERMIT_TF As Boolean = VARS_ADMIN_TF
        Dim VARS_USER_ADMIN_TF As Boolean = VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False

        Dim VARS_USER_COMPANY_TF As Boolean
        VARS_USER_COMPANY_TF = VARS_USE_COMPANY_TF

        Dim VARS_PERMIT_COMPANY_TF As Boolean
        VARS_PERMIT_COMPANY_TF = VARS_USE_COMPANY_TF

        Dim VARS_USER_LOCKER_TF As Boolean
        VARS_USER_LOCKER_TF = VARS_USE_LOCKER_TF

        Dim VARS_PERMIT_LOCKER_TF As Boolean
        VARS_PERMIT_LOCKER_TF = VARS_USE_LOCKER_TF

        Dim VARS_USER_PAYMENT_TF As Boolean
        VARS_USER_PAYMENT_TF = VARS_MENUUSE.VARS_USE_PAYMENT_TF

        Dim VARS_PERMIT_PAYMENT_TF As Boolean
        VARS_PERMIT_PAYMENT_TF = VARS_MENU_MEMBER_PAYMENT_TF

        Dim VARS_USER_PAYMENT_ALL_TF As Boolean
        VARS_USER_PAYMENT_ALL_TF = VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF

        Dim VARS_USER_PAYMENT_RENT_CNT As Integer = VARS_PAYMENT_RENT_COUNT
        Dim VARS_USER_PAYMENT_SERVICE_CNT As Integer = VARS_PAYMENT_SERVICE_COUNT

        Dim VARS_USER_MEMO_TF As Boolean
        VARS_USER_MEMO_TF = VARS_USE_MEMO_TF

        Dim VARS_PERMIT_MEMO_TF As Boolean
        VARS_PERMIT_MEMO_TF = VARS_USE_MEMO_TF

        Dim VARS_USER_RESERVE_TF As Boolean
        VARS_USER_RESERVE_TF = VARS_USE_RESERVE_TF

        Dim VARS_PERMIT_RESERVE_TF As Boolean
        VARS_PERMIT_RESERVE_TF = VARS_MENU_RESERVE_TF

        Dim VARS_USER_COUNSEL_TF As Boolean
        VARS_USER_COUNSEL_TF = VARS_USE_COUNSEL_TF

        Dim VARS_PERMIT_COUNSEL_TF As Boolean
        VARS_PERMIT_COUNSEL_TF = VARS_MENU_COUNSEL_TF

        Dim VARS_USER_ATTEND_TF As Boolean
        VARS_USER_ATTEND_TF = VARS_USE_ATTEND_TF

        Dim VARS_PERMIT_ATTEND_TF As Boolean
        VARS_PERMIT_ATTEND_TF = VARS_MENU_ATTEND_TF


        Dim VARS_USER_POINT_TF As Boolean
        VARS_USER_POINT_TF = VARS_USE_POINT_TF

        Dim VARS_PERMIT_POINT_TF As Boolean
        VARS_PERMIT_POINT_TF = VARS_MENU_POINT_TF


        Dim VARS_USER_FILE_TF As Boolean
        VARS_USER_FILE_TF = VARS_USE_FILE_TF

        Dim VARS_PERMIT_FILE_TF As Boolean
        VARS_PERMIT_FILE_TF = VARS_MENU_FILE_TF

        Dim VARS_USER_FILE_CNT_TF As Boolean
        VARS_USER_FILE_CNT_TF = VARS_USE_FILE_TF

        Dim VARS_USER_LOGIS_TF As Boolean
        VARS_USER_LOGIS_TF = VARS_USE_LOGIS_TF

        Dim VARS_PERMIT_LOGIS_TF As Boolean
        VARS_PERMIT_LOGIS_TF = VARS_MENU_LOGIS_TF

        Dim VARS_USER_LOGIS_ALL_TF As Boolean
        VARS_USER_LOGIS_ALL_TF = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF

        Dim VARS_PERMIT_MEMBER_ADD_TF As Boolean
        VARS_PERMIT_MEMBER_ADD_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF

        Dim VARS_PERMIT_MEMBER_REMOVE_TF As Boolean
        VARS_PERMIT_MEMBER_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        Dim VARS_PERMIT_INFO_ADD_TF As Boolean
        VARS_PERMIT_INFO_ADD_TF = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        ' The OK button is both disabled and hidden when the login lacks the info-add permission,
        ' so no memo can be saved in either add or edit mode.
        btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        Dim VARS_PERMIT_INFO_REMOVE_TF As Boolean
        VARS_PERMIT_INFO_REMOVE_TF = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF


        Dim VARS_USER_SMS_TF As Boolean
        VARS_USER_SMS_TF = VARS_SMS_TF

        Dim VARS_USER_EXCEL_TF As Boolean
        VARS_USER_EXCEL_TF = VARS_EXCEL_TF

        Dim VARS_USER_PRINT_TF As Boolean
        VARS_USER_PRINT_TF = VARS_PRINT_TF

        Dim VARS_USER_PRINT_FORM_TF As Boolean
        VARS_USER_PRINT_FORM_TF = VARS_PRINT_FORM_TF

        Dim VARS_USE_PAYMENT_TF As Boolean
        VARS_USE_PAYMENT_TF = VARS_MENU_PAYMENT_TF


        Dim VARS_USER_STATUS_TF As Boolean
        VARS_USER_STATUS_TF = VARS_MENU_STATUS_TF

        Dim VARS_USER_PRODUCT_TF As Boolean
        VARS_USER_PRODUCT_TF = VARS_MENU_PRODUCT_TF

        Dim VARS_USER_STOCK_TF As Boolean
        VARS_USER_STOCK_TF = VARS_USE_STOCK_TF

        Dim VARS_PERMIT_STOCK_TF As Boolean
        VARS_PERMIT_STOCK_TF = VARS_MENU_STOCK_TF

        Dim VARS_USER_AGENT_TF As Boolean
        VARS_USER_AGENT_TF = VARS_USE_AGENT_TF

        Dim VARS_PERMIT_AGENT_TF As Boolean
        VARS_PERMIT_AGENT_TF = VARS_MENU_AGENT_TF

        Dim VARS_PERMIT_ACCOUNT_TF As Boolean
        VARS_PERMIT_ACCOUNT_TF = VARS_MENU_ACCOUNT_TF '고객지원/계정관리


        Dim VARS_USER_NO_MEMBER_TF As Boolean
        VARS_USER_NO_MEMBER_TF = VARS_USE_NONMEMBER_TF

        Dim cid_open As Boolean
        cid_open = VAR_CID_OPEN

        Dim kakao_open As Boolean
        kakao_open = (VARS_KAKAO_SENDER_KEY.Length > 0)

        Dim intLoginTestMode As Boolean
        intLoginTestMode = VARS_LOGIN_TEST_MODE_TF
    End Sub

    Private Sub sbInitCombo()

    End Sub

    ''' <summary>
    ''' Replaces the author label text only when custom naming is turned on; otherwise the designer
    ''' text stays.
    ''' </summary>
    Private Sub sbInitCustomName()
        '메뉴명 설정
        If CUSTOM_NAME_SET_TF Then
            lblUserName.Text = CUSTOM_NAME_USERNAME         '상담자
        End If
    End Sub

    '메모 값 불러오기
    Private Sub update_memo()
        ' Runs the select procedure for the current login and memo key and copies each returned
        ' row into the controls. If several rows came back, the last one would win. With zero rows
        ' the form keeps its add-mode defaults.
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_MEMO_SELECT",
                                New SqlParameter() {
                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@MemberMemoKey", intMemberMemoKey)
                                    }
                                )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtMemberMemo.Text = dr("MemberMemo")   '메모 내용

                    txtUserName.Text = dr("MemoUserName")
                    ' The author box is locked only when a stored author name exists, so an edit
                    ' keeps the original author. An empty stored name leaves the box editable.
                    If dr("MemoUserName").ToString.Length > 0 Then
                        txtUserName.ReadOnly = True
                    End If
                    ' Both pickers get the same stored value. On save, btnOk_Click takes the date
                    ' part from the first picker and the hour and minute from the second, so a
                    ' stored time of 14:37:52 is written back as 14:37:00.
                    dtpMemoDate.Value = dr("MemoDate")      '메모 연/월/일
                    dtpMemoTime.Value = dr("MemoDate")      '메모 시/분

                    Dim intMemoColor As Integer = dr("MemoBackColor")   '메모 색상
                    ' The stored ARGB is compared with each button's back color in turn. If none
                    ' matches, no button changes state, and the color field keeps whatever value
                    ' it already had.
                    If intMemoColor = btnMemoColorW.BackColor.ToArgb Then
                        btnMemoColorW.Checked = True
                    ElseIf intMemoColor = btnMemoColorY.BackColor.ToArgb Then
                        btnMemoColorY.Checked = True
                    ElseIf intMemoColor = btnMemoColorG.BackColor.ToArgb Then
                        btnMemoColorG.Checked = True
                    ElseIf intMemoColor = btnMemoColorR.BackColor.ToArgb Then
                        btnMemoColorR.Checked = True
                    ElseIf intMemoColor = btnMemoColorB.BackColor.ToArgb Then
                        btnMemoColorB.Checked = True
                    End If
                    chkImportantTF.Checked = CBool(dr("ImportantTF")).ToString   '중요메모 체크 상태
                Next
            End If
        Catch ex As Exception
            ' Errors are reported instead of thrown, and the Finally block always puts the cursor
            ' back.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before checking. On failure it returns with them still
    ''' locked, and the caller unlocks them. On success the Finally block in btnOk_Click unlocks
    ''' them after the save.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Empty text is the only thing rejected, so a memo of spaces passes. The 1,000-byte limit
        ' is enforced earlier by sbContentsLengthCal.
        If txtMemberMemo.Text.Length = 0 Then
            ShowMsg("메모를 입력하여 주세요.", vbExclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            '화면이 비활성화 되어 있으면 종료
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Builds the memo time from the date of one picker and the hour and minute of the
            ' other, with the seconds set to zero.
            Dim reserve_dt As New Date(dtpMemoDate.Value.Year, dtpMemoDate.Value.Month, dtpMemoDate.Value.Day, dtpMemoTime.Value.Hour, dtpMemoTime.Value.Minute, 0)
            ' The same procedure is called in both modes. On the client side only intMemberMemoKey
            ' tells an add from an edit, and any scalar result above zero counts as success.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_MEMO_INSERT",
                                                       New SqlParameter() {
                                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@MemberMemoKey", intMemberMemoKey),
                                                        New SqlParameter("@MemberKey", intMemberKey),
                                                        New SqlParameter("@MemberMemo", txtMemberMemo.Text),
                                                        New SqlParameter("@MemoUserName", txtUserName.Text), '담당자
                                                        New SqlParameter("@MemoDate", reserve_dt),
                                                        New SqlParameter("@MemoBackColor", intMemoColor),
                                                        New SqlParameter("@ImportantTF", chkImportantTF.Checked)
                                                       }
                                                      )
            ' On success, the work log entry and the message depend on the mode. Setting
            ' DialogResult to OK then closes the modal dialog for the caller.
            If intResult > 0 Then
                If intMemberMemoKey = 0 Then
                    '작업로그 기록
                    fnAddWorking(WORK_INSERT, "회원 메모 등록", intMemberKey, 0, 0, 0, False)

                    ShowMsg("회원 메모가 등록되었습니다.", vbInformation)
                Else
                    '작업로그 기록
                    fnAddWorking(WORK_UPDATE, "회원 메모 수정", intMemberKey, 0, 0, 0, False)

                    ShowMsg("회원 메모가 수정되었습니다.", vbInformation)
                End If

                Me.DialogResult = Windows.Forms.DialogResult.OK     '대화창 닫기
            Else
                ' Exit Sub inside the Try still runs the Finally block, so the controls are
                ' unlocked and the form stays open for another try.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
                Exit Sub
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, on failure and on exception alike, so the panel and buttons are
            ' never left locked after a save attempt.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all five color buttons and rebuilds the whole state each time. The
    ''' checked button gets a thick dim gray border and sets the color field, and every other button
    ''' gets a thin silver border. Because the handler fires for both the button losing the check
    ''' and the one gaining it, the order of those events does not matter. If several were checked,
    ''' the last checked one in the order W, Y, G, R, B would set the color.
    ''' </summary>
    Private Sub Color_CheckedChanged(sender As Object, e As EventArgs) Handles btnMemoColorW.CheckedChanged,
        btnMemoColorB.CheckedChanged,
        btnMemoColorR.CheckedChanged,
        btnMemoColorG.CheckedChanged,
        btnMemoColorY.CheckedChanged

        If btnMemoColorW.Checked Then
            intMemoColor = btnMemoColorW.BackColor.ToArgb
            btnMemoColorW.FlatAppearance.BorderSize = 2
            btnMemoColorW.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorW.FlatAppearance.BorderSize = 1
            btnMemoColorW.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorY.Checked Then
            intMemoColor = btnMemoColorY.BackColor.ToArgb
            btnMemoColorY.FlatAppearance.BorderSize = 2
            btnMemoColorY.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorY.FlatAppearance.BorderSize = 1
            btnMemoColorY.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorG.Checked Then
            intMemoColor = btnMemoColorG.BackColor.ToArgb
            btnMemoColorG.FlatAppearance.BorderSize = 2
            btnMemoColorG.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorG.FlatAppearance.BorderSize = 1
            btnMemoColorG.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorR.Checked Then
            intMemoColor = btnMemoColorR.BackColor.ToArgb
            btnMemoColorR.FlatAppearance.BorderSize = 2
            btnMemoColorR.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorR.FlatAppearance.BorderSize = 1
            btnMemoColorR.FlatAppearance.BorderColor = Color.Silver
        End If
        If btnMemoColorB.Checked Then
            intMemoColor = btnMemoColorB.BackColor.ToArgb
            btnMemoColorB.FlatAppearance.BorderSize = 2
            btnMemoColorB.FlatAppearance.BorderColor = Color.DimGray
        Else
            btnMemoColorB.FlatAppearance.BorderSize = 1
            btnMemoColorB.FlatAppearance.BorderColor = Color.Silver
        End If
    End Sub


    ''' <summary>
    ''' Every text change, including the one caused by truncation, recounts and enforces the byte
    ''' limit.
    ''' </summary>
    Private Sub txtMemoContents_TextChanged(sender As Object, e As EventArgs) Handles txtMemberMemo.TextChanged
        '메모 자리수 계산
        sbContentsLengthCal()
    End Sub

    Private Sub txtMemberMemo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMemberMemo.KeyUp
        If txtMemberMemo.TextByteLength > 1000 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the current byte length with thousands separators against the fixed 1,000-byte limit,
    ''' and cuts the text back when it goes over.
    ''' </summary>
    Private Sub sbContentsLengthCal()
        Try
            txtMemoLength.Text = RiverControl.RcUserLib.fnFormatComma(CStr(txtMemberMemo.TextByteLength)) + " / 1,000Bytes"

            If txtMemberMemo.TextByteLength > 1000 Then
                ' Encodes the text with the default system encoding and decodes only the first
                ' 1000 bytes. A cut through a multi-byte character can leave a replacement
                ' character at the end that is not in the original text.
                Dim strMemo As String = System.Text.Encoding.Default.GetString(System.Text.Encoding.Default.GetBytes(txtMemberMemo.Text), 0, 1000)
                ' Drops trailing characters until the result fits in 1000 bytes and is an exact
                ' prefix of the original. For example, in a code page with two-byte characters,
                ' one ASCII letter plus 500 such characters is 1001 bytes. The first 1000 bytes
                ' decode to the letter, 499 characters and a replacement for the lone lead byte.
                ' The loop removes that replacement, leaving 999 bytes.
                Do While strMemo.Length > 0 AndAlso (System.Text.Encoding.Default.GetByteCount(strMemo) > 1000 OrElse Not txtMemberMemo.Text.StartsWith(strMemo, StringComparison.Ordinal))
                    strMemo = strMemo.Substring(0, strMemo.Length - 1)
                Loop
                ' Assigning Text raises TextChanged again and reruns this method. The text now
                ' fits, so the second pass only updates the counter.
                txtMemberMemo.Text = strMemo
            End If
        Catch ex As Exception
            ' A failure while counting or cutting is reported and leaves the text as it was.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class

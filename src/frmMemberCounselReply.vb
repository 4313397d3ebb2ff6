''' <summary>
''' Shows one member counsel record and lets the user send a reply, optionally emailing the member.
''' On Load, the form sets up the controls and permissions, then reads the shop details and then the
''' counsel record. That order matters because update_counsel builds the email title from
''' strShopName, which update_shop fills. update_counsel also sets blnCompleteTF, which
''' fnFormValidCheck uses to ask before a second notice is sent. btnOk_Click saves the reply through
''' a stored procedure, and on success it logs and sends the optional email, writes a work log and
''' closes the form.
''' </summary>
Public Class frmMemberCounselReply
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' The member key given to the constructor. It is passed to the side member panel, the email
    ''' log and the work log; update_counsel treats the value -1 as a special case.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intMemberCounselKey As Integer = 0
    ''' <summary>
    ''' Set to True only when the loaded record's status is "처리완료" and never reset. While True,
    ''' fnFormValidCheck asks for confirmation before sending SMS or email again.
    ''' </summary>
    Private blnCompleteTF As Boolean = False
    ''' <summary>
    ''' These four shop fields are filled by update_shop. They are then used in the email title and
    ''' passed to the mail form builder, so they stay empty if the shop query returns no rows.
    ''' </summary>
    Private strShopName As String = ""
    Private strShopTel As String = ""
    Private strShopUrl As String = ""
    Private strShopAddress As String = ""

    ''' <summary>
    ''' Stays False until Load has set up the controls, so rsModal_CheckedChanged ignores any check
    ''' changes made before then.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Only stores the two keys. Nothing is read from the database until the Load event runs.
    ''' </summary>
    Public Sub New(MemberKey As Integer, MemberCounselKey As Integer)

        ' 등록 호출
        ' This call is required by the designer.
        InitializeComponent()

        ' 회원번호 설정
        intMemberKey = MemberKey
        intMemberCounselKey = MemberCounselKey

    End Sub


    ''' <summary>
    ''' The order matters: the member panel must be set before update_counsel reads the member name,
    ''' and update_shop must run before update_counsel.
    ''' </summary>
    Private Sub frmMemberCounselAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' 로긴유져명
        lblUserName.Text = RenriLia.VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

        ' 콤보 초기화
        sbInitCombo()

        ' 권한체크
        sbInitPermit()

        ' 회원정보 설정
        UcSideMemberInfo1.sbSetMemberInfo("C", intMemberKey)

        ' 문자발송설정
        UcSideMemberInfo1.sbSetSmsSend("상담 완료 알림", True)

        ' Both properties use the same test, so when no sender account ID is configured the email
        ' option is unchecked and locked, and btnOk_Click never enters its email branch.
        chkEmailTF.Checked = VARS_EMAIL_ID.Length > 0
        chkEmailTF.Enabled = VARS_EMAIL_ID.Length > 0

        ' 폼 로드 완료
        FORM_LOAD_COMPLETE_TF = True

        ' 상담먼저 달라고 함!
        ' 매장정보
        update_shop()

        ' 해당 콜 상세보기 초기화
        update_counsel()

    End Sub

    ''' <summary>
    ''' Runs on every activation. When the form is not shown through ShowDialog, rsModal is hidden
    ''' and txtModalMsg is shown in its place.
    ''' </summary>
    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' 모달창 관련
        If Me.Modal = False Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If

    End Sub

    Private Sub sbInitPermit()

        ' Skipped in the designer, so the global settings are read only at run time.
        If Not Me.DesignMode Then

            ' 관리자권한
            Dim blnAdminTF As Boolean = VARS_ADMIN_TF
            ' 로그인관리자권한
            Dim blnLoginAdminTF As Boolean = VARS_LOGIN_LOGINUSER_KEY > 0 And Not VARS_ADMIN_PERMIT_TF

            ' 매장메뉴권한
            Dim blnUseCompanyTF As Boolean = VARS_USE_COMPANY_TF
            ' 매장권한
            Dim blnMenuCompanyTF As Boolean = VARS_USE_COMPANY_TF

            ' 락카메뉴사용
            Dim blnUseMenuLockerTF As Boolean = VARS_USE_LOCKER_TF
            ' 락카메뉴권한
            Dim blnMenuLockerTF As Boolean = VARS_USE_LOCKER_TF

            ' 결제메뉴사용
            Dim blnUseMenuPaymentTF As Boolean = VARS_USE_PAYMENT_TF
            ' 결제메뉴권한
            Dim blnMenuPaymentTF As Boolean = VARS_MENU_MEMBER_PAYMENT_TF
            ' 회원결제권한
            Dim blnPermitMemberPaymentTF As Boolean = VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF
            ' 이용권구분
            Dim intRentCountTF As Integer = VARS_PAYMENT_RENT_COUNT
            Dim intServiceCountTF As Integer = VARS_PAYMENT_SERVICE_COUNT

            ' 메모메뉴사용
            Dim blnUseMenuMemoTF As Boolean = VARS_USE_MEMO_TF
            ' 메모메뉴권한
            Dim blnMenuMemoTF As Boolean = VARS_USE_MEMO_TF

            ' 예약메뉴사용
            Dim blnUseMenuReserveTF As Boolean = VARS_USE_RESERVE_TF
            ' 예약메뉴권한
            Dim blnMenuReserverTF As Boolean = VARS_MENU_RESERVE_TF

            ' 상담메뉴사용
            Dim blnUseMenuCounselTF As Boolean = VARS_USE_COUNSEL_TF
            ' 상담메뉴권한
            Dim blnMenuCounselTF As Boolean = VARS_MENU_COUNSEL_TF

            ' 부킹메뉴사용
            Dim blnUseMenuAttendTF As Boolean = VARS_USE_ATTEND_TF
            ' 부킹메뉴권한
            Dim blnMenuAttendTF As Boolean = VARS_MENU_ATTEND_TF

            ' 포인트메뉴사용
            Dim blnUseMenuPointTF As Boolean = VARS_USE_POINT_TF
            ' 포인트메뉴권한
            Dim blnMenuPointTF As Boolean = VARS_MENU_POINT_TF

            ' 파일메뉴사용
            Dim blnUseMenuFileTF As Boolean = VARS_USE_FILE_TF
            ' 파일메뉴권한
            Dim blnMenuFileTF As Boolean = VARS_MENU_FILE_TF
            ' 인바디측정시 파일사용
            Dim blnInbodyFileTF As Boolean = VARS_USE_FILE_TF

            ' 전신이미지메뉴사용
            Dim blnUseMenuAllImageTF As Boolean = VARS_USE_LOGIS_TF
            ' 전신이미지메뉴권한
            Dim blnMenuAllImageTF As Boolean = VARS_MENU_LOGIS_TF
            ' 전신이미지권한
            Dim blnPermitAllImageTF As Boolean = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF

            ' 회원추가
            Dim blnPermitMemberAddTF As Boolean = VARS_PERMIT_MEMBER_ADD_TF
            ' 회원삭제
            Dim blnPermitMemberRemoveTF As Boolean = VARS_PERMIT_MEMBER_REMOVE_TF
            ' 회원정보추가
            Dim blnPermitInfoAddTF As Boolean = VARS_PERMIT_INFO_ADD_TF
            ' Without the permission to add member info, the OK button is both disabled and
            ' hidden, so the record can be viewed but not answered.
            Me.btnOk.Enabled = blnPermitInfoAddTF
            Me.btnOk.Visible = blnPermitInfoAddTF
            ' 회원정보삭제
            Dim blnPermitInfoRemoveTF As Boolean = VARS_PERMIT_INFO_REMOVE_TF

            ' SMS사용
            Dim blnSmsTF As Boolean = VARS_SMS_TF
            ' 엑셀사용
            Dim blnExcelTF As Boolean = VARS_EXCEL_TF
            ' 프린터사용
            Dim blnPrintTF As Boolean = VARS_PRINT_TF
            ' 서식출력사용
            Dim blnPrintFormTF As Boolean = VARS_PRINT_FORM_TF

            ' 결제메뉴사용
            Dim blnMenuPayment As Boolean = VARS_MENU_PAYMENT_TF

            ' 입장현황메뉴사용
            Dim blnMenuStatus As Boolean = VARS_MENU_STATUS_TF

            ' 상품메뉴사용
            Dim blnMenuProductTF As Boolean = VARS_MENU_PRODUCT_TF

            ' 재고사용
            Dim blnUseStockTF As Boolean = VARS_USE_STOCK_TF
            ' 재고사용
            Dim blnMenuStockTF As Boolean = VARS_MENU_STOCK_TF

            ' 지점사용
            Dim blnUseAgentTF As Boolean = VARS_USE_AGENT_TF
            ' 지점사용
            Dim blnMenuAgentTF As Boolean = VARS_MENU_AGENT_TF

            ' 장부관리 열림
            Dim blnMenuAccountTF As Boolean = VARS_MENU_ACCOUNT_TF

            ' 사외회원사용
            Dim blnUseNonMemberTF As Boolean = VARS_USE_NONMEMBER_TF

            Dim blnCidOpenTF As Boolean = VAR_CID_OPEN

            ' 카카오사용여부
            Dim intKakao As Integer = VARS_KAKAO_SENDER_KEY.Length
            Dim blnLoginTestModeTF As Boolean = VARS_LOGIN_TEST_MODE_TF
        End If

    End Sub

    ''' <summary>
    ''' Fills the template combo. Its selected key is later passed to CS_EMAIL_INSERT and to the
    ''' mail form builder.
    ''' </summary>
    Private Sub sbInitCombo()

        ' 이메일 템플릿
        fnSetAutoComboEmailTemplate(cboMailTemplate, "없음")


    End Sub
    ''' <summary>
    ''' 콜 상세보기 표시
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub update_counsel()

        ' Any error from the query or from filling the fields goes to fnErrorReport, and the
        ' Finally block always restores the cursor.
        Try

            ' 커서 대기
            Cursor = Cursors.WaitCursor

            ' dt is shared with update_shop, so this call replaces the shop result. The counsel is
            ' looked up by intMemberCounselKey together with the login user's scope flags.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                          New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                                                                          New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                                                                          New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                                                          New SqlClient.SqlParameter("@CounselKey", intMemberCounselKey)})

            ' 데이터 확인
            If dt.Rows.Count > 0 Then

                ' 첫 번째 행 읽기
                For Each dr As DataRow In dt.Rows

                    ' The status "접수완료" is shown as the shorter "접수"; every other status is shown
                    ' as stored.
                    If dr("CounselStatus").ToString = "접수완료" Then
                        txtCounselStatus.Text = "접수"
                    Else
                        txtCounselStatus.Text = dr("CounselStatus").ToString()
                    End If

                    txtCounselDiv.Text = dr("CounselDivName").ToString()
                    txtCounselMethod.Text = dr("CounselMethod").ToString()
                    txtCounselUserName.Text = dr("CounselUserName").ToString()
                    txtRegDate.Text = CStr(dr("RegDate"))

                    ' Converting CRLF to LF and then LF to CRLF gives uniform CRLF breaks without
                    ' doubling them. For example, "a\nb\r\nc" becomes "a\nb\nc" and then
                    ' "a\r\nb\r\nc", which the multiline box displays line by line.
                    txtCounselContents.Text = dr("CounselContents").ToString.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
                    txtCounselSolution.Text = dr("CounselSolution").ToString.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)

                    ' 완료여부
                    If dr("CounselStatus").ToString = "처리완료" Then
                        blnCompleteTF = True
                    End If

                    ' With member key -1, the SMS option is set again with a different label and
                    ' False as the second argument, replacing the setting made in Load.
                    If intMemberKey = -1 Then
                        UcSideMemberInfo1.sbSetSmsSend("상담 등록 알림", False)
                    End If

                Next

            End If

            ' 이메일 타이틀 추가
            If strShopName.Length > 0 Then
                ' This runs even when no counsel row was found. For shop "A" and member "Kim", the
                ' title becomes "[A] Kim님 문의 답변이 완료되었습니다.". Because update_shop replaces an empty
                ' shop name with the company title, the Else branch runs only when the shop query
                ' gave no rows or both names are empty.
                txtEmailTitle.Text = "[" & strShopName & "] " & UcSideMemberInfo1.fnGetMemberName() & "님 문의 답변이 완료되었습니다."
            Else
                txtEmailTitle.Text = UcSideMemberInfo1.fnGetMemberName() & "님의 문의 답변이 완료되었습니다."
            End If

        Catch ex As Exception

            ' 오류가 있으면 표시
            fnErrorReport(Me.Text, ex)

        Finally

            ' 커서 기본값
            Cursor = System.Windows.Forms.Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Loads the sender details for the email. The loop visits every row, so if several come back,
    ''' the last one's values are kept.
    ''' </summary>
    Private Sub update_shop()

        Try
            ' 커서 대기
            Cursor = Cursors.WaitCursor

            ' 쿼리실행 및 결과값 가져오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SHOPINFO_SELECT", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})

            ' 데이터 확인
            If dt.Rows.Count > 0 Then

                ' 첫 번째 행 읽기
                For Each dr As DataRow In dt.Rows

                    strShopName = dr("ShopName").ToString
                    ' An empty ShopName falls back to the login company title, so the email title
                    ' and signature still carry a name.
                    If strShopName.Length = 0 Then strShopName = VARS_LOGIN_COMPANY_TITLE
                    strShopTel = dr("ShopTel").ToString
                    strShopUrl = dr("ShopUrl").ToString
                    strShopAddress = dr("ShopAddress").ToString

                Next

            End If

        Catch ex As Exception

            ' 오류가 있으면 표시
            fnErrorReport(Text, ex)

        Finally

            ' 커서 기본값
            Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before checking, so a double click cannot start a second
    ''' save. When the check fails, the caller unlocks them. When it passes, they stay locked until
    ''' the Finally block in btnOk_Click.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        Dim blnReturnTF As Boolean = False

        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' 답변체크
        If txtCounselSolution.Text.Length = 0 Then

            ' 메시지 표시
            ShowMsg("답변 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' Only a zero-length answer is rejected; an answer of spaces alone passes.
            blnReturnTF = False

        ElseIf blnCompleteTF AndAlso (UcSideMemberInfo1.fnGetSmsSendTF() Or chkEmailTF.Checked) AndAlso ShowMsg("이미 답변이 완료된 내역입니다. 메시지가 중복 발송될 수 있습니다. 그래도 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then

            blnReturnTF = False

        Else

            blnReturnTF = True

        End If

        Return blnReturnTF

    End Function

    ''' <summary>
    ''' 확인 버튼 클릭 (다이어로그 인 경우 삭제하여 주십시오)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' 폼 검사가 실패하면 종료
        If Not fnFormValidCheck() Then

            ' Undoes the locking done in fnFormValidCheck so the user can correct the input.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True

            Exit Sub

        End If

        ' The update's scalar result must be above zero to count as success. Otherwise a generic
        ' error message is shown and the form stays open. The SMS choice is passed to the
        ' procedure only as a parameter.
        Try

            ' 커서 대기
            Cursor = Cursors.WaitCursor

            ' 상담내역 수정
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_UPDATE", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                  New SqlClient.SqlParameter("@CounselKey", intMemberCounselKey),
                                                                                                  New SqlClient.SqlParameter("@CounselSolution", txtCounselSolution.Text),
                                                                                                  New SqlClient.SqlParameter("@SendSmsTF", UcSideMemberInfo1.fnGetSmsSendTF())})) > 0 Then


                ' An email is sent only when the option is checked and the member has an address.
                ' Without an address, the reply is saved silently with no email.
                If chkEmailTF.Checked And UcSideMemberInfo1.fnGetMemberEmail().Length > 0 Then

                    ' 이메일 제목
                    Dim intEmailKey As Integer = 0
                    Dim strEmailTitle As String = txtEmailTitle.Text
                    Dim strEmailContents As String = ""
                    Dim strEmailResult As String

                    ' 발송로그 입력!
                    Try
                        ' If this log insert fails, the error is reported and intEmailKey stays 0.
                        ' Sending still goes ahead, and the key 0 is passed to the mail form and
                        ' to the later log update.
                        intEmailKey = CType(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_INSERT", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                                                                New SqlClient.SqlParameter("@EmailUserName", UcSideMemberInfo1.fnGetMemberName()),
                                                                                                                New SqlClient.SqlParameter("@EmailAddr", UcSideMemberInfo1.fnGetMemberEmail()),
                                                                                                                New SqlClient.SqlParameter("@EmailTitle", strEmailTitle),
                                                                                                                New SqlClient.SqlParameter("@EmailContents", txtCounselSolution.Text),
                                                                                                                New SqlClient.SqlParameter("@AttachFileName", ""),
                                                                                                                New SqlClient.SqlParameter("@TemplateKey", cboMailTemplate.fnGetSelectedKey())}), Integer)
                    Catch ex As Exception
                        ' 오류가 있으면 표시
                        fnErrorReport(Text, ex)
                    End Try

                    ' 내용치환
                    strEmailContents = txtCounselSolution.Text.Replace(vbCrLf, "<br>")
                    ' Line breaks in the answer become <br>. The result is then wrapped by the
                    ' shared mail form with a greeting that uses the member's name, the chosen
                    ' template and the shop details.
                    strEmailContents = frmEmailSend.fnGetZalsanixMailForm(intEmailKey, "안녕하세요. " & UcSideMemberInfo1.fnGetMemberName() & "님", strEmailContents, cboMailTemplate.fnGetSelectedKey(), False, strShopName, strShopTel, strShopUrl, strShopAddress)

                    ' 이메일발송
                    strEmailResult = RiverControl.RcEmail.fnSendMail(VARS_EMAIL_SERVER, VARS_EMAIL_PORT, VARS_EMAIL_ID, VARS_EMAIL_PWD,
                                                        UcSideMemberInfo1.fnGetMemberEmail(), VARS_EMAIL_SENDER, strEmailTitle,
                                                        strEmailContents, "", strShopName,
                                                        UcSideMemberInfo1.fnGetMemberName(), "",
                                                        VARS_EMAIL_SSL)

                    ' 발송로그 업데이트!
                    Try
                        ' An empty result string from fnSendMail counts as success; otherwise the
                        ' returned text is stored as the failure reason. A failure here is
                        ' reported but does not stop the save from finishing.
                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_UPDATE_SEND", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                        New SqlClient.SqlParameter("@EmailKey", intEmailKey),
                                                                                                        New SqlClient.SqlParameter("@SuccessTF", strEmailResult.Length = 0),
                                                                                                        New SqlClient.SqlParameter("@FailReason", strEmailResult)})
                    Catch ex As Exception
                        ' 오류가 있으면 표시
                        fnErrorReport(Text, ex)
                    End Try

                End If

                ' 작업로그
                fnAddWorking(WORK_INSERT, "상담 답변", intMemberKey, 0, 0, intMemberCounselKey, False)

                ' 메시지 표시
                ShowMsg("상담 답변이 완료되었습니다.", MsgBoxStyle.Information)

                ' 폼 종료
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' Setting DialogResult ends a ShowDialog call, but a form shown modeless must be
                ' closed explicitly.
                If Not Me.Modal Then Me.Close()

            Else

                ' 메시지 표시
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            ' 오류가 있으면 표시
            fnErrorReport(Me.Text, ex)

        Finally

            ' Runs on every path, including after a successful save, so the controls are always
            ' unlocked again.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True

            ' 커서 기본값
            Cursor = System.Windows.Forms.Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' 취소 버튼 클릭 (다이어로그 인 경우 삭제하여 주십시오)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        ' 취소시 폼종료
        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds a standalone HTML mail with the company title in the header and footer. The title row
    ''' is added only for a non-empty strTitle. strContents and strTitle are inserted as given, with
    ''' no HTML encoding.
    ''' </summary>
    Public Function fnGetMailForm(strContents As String, Optional strTitle As String = "") As String

        Dim strMailForm As String = ""

        Try

            ' 타이틀
            strMailForm = "<html>" &
                                 "<head>" &
                                 "<title>샘플 웹메일</title>" &
                                 "<style>" &
                                    "body, table, tr, td, a { line-height:160%; font-family:""맑은 고딕""; border:0; text-decoration:none; </style>" &
                                 "</head>" &
                                 "<body style=""line-height:160%; font-family:'맑은 고딕'; border:0; text-decoration:none;"">" &
                                 "<div align=""left"">" &
                                 "<table width=""700px"" border=""0"" cellpadding=""0"" cellspacing=""0"">" &
                                    "<tr>" &
                                        "<td style=""font-family:'맑은 고딕'; padding-top:10px; padding-bottom:10px;"">" &
                                            "<font size=""4""><strong>" & VARS_LOGIN_COMPANY_TITLE & "</strong></font>" &
                                        "</td>" &
                                    "</tr>" &
                                    "<tr>" &
                                        "<td style=""font-family:'맑은 고딕'; padding:0px; border-left:1px solid #dedede; border-right:1px solid #dedede; border-top:1px solid #dedede;"">" &
                                        "</td>" &
                                    "</tr>"

            ' With an empty title, the content row follows the header border row directly.
            If strTitle.Length > 0 Then
                ' 제목
                strMailForm &= "<tr>" &
                                        "<td style=""font-family:'맑은 고딕'; padding:20px 20px 0px 20px; border-left:1px solid #dedede; border-right:1px solid #dedede"">" &
                                            "<font size=""4""><strong>" & strTitle & "</strong></font>" &
                                        "</td>" &
                                   "</tr>"
            End If

            ' The content row and the footer row close the table; the footer repeats the company
            ' title on a grey background.
            strMailForm &= "<tr>" &
                                        "<td style=""font-family:'맑은 고딕'; padding:20px; border-left:1px solid #dedede; border-right:1px solid #dedede;"">" &
                                            "<font size=""3"">" & strContents & "</font>" &
                                        "</td>" &
                                    "</tr>" &
                                    "<tr>" &
                                        "<td style=""font-family:'맑은 고딕'; padding:20px; border-left:1px solid #dedede; border-right:1px solid #dedede; border-bottom:1px solid #dedede; background-color:#f8f8f8; text-align:center;"" width=""700px"">" &
                                            "<font size=""2"">ⓒ <strong>" & VARS_LOGIN_COMPANY_TITLE & "</strong> &nbsp; </font>" &
                                        "</td>" &
                                    "</tr>" &
                                "</table>" &
                                 "</div>" &
                                 "</body>" &
                                 "</html>"

        Catch ex As Exception

            ' On any exception, the plain contents are returned instead of the HTML.
            strMailForm = strContents

        End Try

        Return strMailForm

    End Function


    ''' <summary>
    ''' The title box and template combo are usable only while the email option is both checked and
    ''' enabled. When the option is locked by a missing account ID in Load, they stay disabled.
    ''' </summary>
    Private Sub chkEmailTF_CheckedChanged() Handles chkEmailTF.CheckedChanged

        If chkEmailTF.Checked And chkEmailTF.Enabled Then
            txtEmailTitle.Enabled = True
            cboMailTemplate.Enabled = True
        Else
            txtEmailTitle.Enabled = False
            cboMailTemplate.Enabled = False
        End If

    End Sub

    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged

        ' Unchecking rsModal after Load sets DialogResult to No, which ends a form shown with
        ' ShowDialog. Checking it again does nothing here.
        If FORM_LOAD_COMPLETE_TF Then
            If Not rsModal.Checked Then
                ' 체크해제 후 No 있음
                DialogResult = DialogResult.No
            End If
        End If

    End Sub

End Class

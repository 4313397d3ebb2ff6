' Shows an app member's profile with the ID and email partly masked. When a linked member key is
' given, it also lets the user edit the relation name and copy the app member's photo to that
' member. The constructor stores both keys, and Load fills the app-member fields before it handles
' the linked-member part. Saving the relation checks the input, calls a stored procedure and
' writes a work log. Saving the photo writes the displayed image to a local JPEG, uploads it over
' FTP, then updates the photo status and logs the work.
Imports FluentFTP

Public Class frmAppMemberInfo

    Dim intAppMemberKey As Integer = 0
    ''' <summary>
    ''' Zero, the default, means no linked member, so Load hides the relation and photo controls.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Public Sub New(ByVal AppMemberKey As Integer, Optional ByVal MemberKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
        intAppMemberKey = AppMemberKey
        intMemberKey = MemberKey
    End Sub

#Region "LOAD"
    Private Sub frmAppMemberInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The app member loads first because it sets UcMemberPhoto1 from ProfileImageUrl, the
        ' image that btnSaveMemberPhoto_Click later saves for the linked member.
        Call UpdateInfo_AppMember() '앱회원 정보 불러오기
        Call UpdateInfo_Member() '연결회원 정보 불러오기
    End Sub
#End Region

#Region "정보 수정"
    ''' <summary>
    ''' 앱회원 정보 불러오기
    ''' </summary>
    Private Sub UpdateInfo_AppMember()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim Param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@AppMemberKey", intAppMemberKey)}
            ' The result goes into dt, not a local variable, and UpdateInfo_Member reuses dt the
            ' same way.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_MEMBER_SELECT", Param)

            Dim strMobileNumber As String = ""

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls. An AppId shows its first four characters
                ' and stars for the rest, so "abcdef" becomes "(abcd**)". Without an AppId the
                ' social login columns are checked in order: Naver, Kakao, Google, then Apple. If
                ' all are empty, txtAppId keeps its earlier text.
                For Each dr As DataRow In dt.Rows
                    '프로필 사진
                    UcMemberPhoto1.fnSetMemberPhoto(dr("ProfileImageUrl").ToString)
                    '이름
                    txtAppMemberName.Text = CStr(dr("AppMemberName"))
                    '아이디
                    If dr("AppId").ToString.Length > 0 Then
                        '앱 회원가입으로 가입한 회원의 경우
                        txtAppId.Text = "(" & dr("AppId").ToString.Substring(0, Math.Min(4, dr("AppId").ToString.Length)) & StrDup(Math.Max(dr("AppId").ToString.Length - 4, 0), "*") & ")"
                    ElseIf dr("NaverIdx").ToString.Length > 0 Then
                        '네이버로 가입한 회원의 경우
                        txtAppId.Text = "(네이버 아이디로 로그인)"
                    ElseIf dr("KakaoIdx").ToString.Length > 0 Then
                        '카카오계정으로 가입한 회원의 경우
                        txtAppId.Text = "(카카오 아이디로 로그인)"
                    ElseIf dr("GoogleIdx").ToString.Length > 0 Then
                        '구글 계정으로 가입한 회원의 경우
                        txtAppId.Text = "(구글 아이디로 로그인)"
                    ElseIf dr("AppleIdx").ToString.Length > 0 Then
                        '애플 계정으로 가입한 회원의 경우
                        txtAppId.Text = "(애플 아이디로 로그인)"
                    End If
                    '핸드폰 번호
                    strMobileNumber = RiverControl.RcUserLib.fnFormatPhoneNumber(CStr(dr("MobileNumber")), 1)

                    ' strMobileNumber is then reused to hold the email address.
                    txtMobileNumber.Text = strMobileNumber
                    '이메일
                    strMobileNumber = dr("EmailAddr").ToString
                    If strMobileNumber.Split("@"c).Length > 1 Then
                        txtEmailAddr.Text = strMobileNumber.Split("@"c)(0).ToString.Substring(0, Math.Min(2, strMobileNumber.Split("@"c)(0).ToString.Length)) & StrDup(Math.Max(strMobileNumber.Split("@"c)(0).ToString.Length - 2, 0), "*") & "@" &
                                            strMobileNumber.Split("@"c)(1).ToString.Substring(0, Math.Min(2, strMobileNumber.Split("@"c)(1).ToString.Length)) & StrDup(Math.Max(strMobileNumber.Split("@"c)(1).ToString.Length - 2, 0), "*")
                    Else
                        ' An address with no "@" is cleared rather than shown.
                        txtEmailAddr.Text = ""
                    End If

                Next
            End If
        Catch ex As Exception
            ' Errors are reported under the form's title, and Finally always restores the cursor.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 연결된 사용자의 정보
    ''' </summary>
    Private Sub UpdateInfo_Member()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The relation is read only for a linked member, and the query is also scoped to the
            ' logged-in user's key.
            If intMemberKey > 0 Then
                Dim Param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@AppMemberKey", intAppMemberKey),
                                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                         New SqlClient.SqlParameter("@MemberKey", intMemberKey)}
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_SELECT", Param)
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        '고객과의 관계
                        txtRelation.Text = CStr(dr("Relation"))
                    Next
                End If
            Else
                ' With no linked member, relation editing and photo copying are hidden, so neither
                ' click handler can run with a zero MemberKey.
                lblRelation.Visible = False
                txtRelation.Visible = False
                btnRelationModify.Visible = False
                btnSaveMemberPhoto.Visible = False
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' The panel and buttons are disabled before the check. On success they stay disabled until the
    ''' caller's Finally turns them back on. An empty relation is rejected, but spaces alone pass.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        '화면 비활성화
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtRelation.Text.Length = 0 Then
            ShowMsg("관계명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtRelation.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnRelationModify_Click(sender As Object, e As EventArgs) Handles btnRelationModify.Click
        ' The Try below is skipped here, so the controls disabled by the check must be re-enabled
        ' by hand.
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@AppMemberKey", intAppMemberKey),
                                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                     New SqlClient.SqlParameter("@Relation", txtRelation.Text)}
            ' A result greater than zero counts as success. Zero or less shows the generic error,
            ' and a value CInt cannot convert goes to the Catch.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_UPDATE_RELATION", Param)) > 0 Then
                ' The log entry carries no member or other keys, only the description.
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "앱회원 관계명 변경", 0, 0, 0, 0, False)
                ShowMsg("관계명이 변경되었습니다.", MsgBoxStyle.Information)
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs whether the update succeeded, failed or threw, so the form is never left
            ' disabled.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "해당 앱회원 이름의 대표 사진을 회원정보의 사진으로 변경"
    Private Sub btnSaveMemberPhoto_Click(sender As Object, e As EventArgs) Handles btnSaveMemberPhoto.Click
        Dim PhotoData As Image
        ' Answering No leaves both the photo and the status unchanged.
        If ShowMsg("회원정보의 사진을 앱회원의 사진으로 변경합니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Try

            Dim strFilename As String = "" '전송할 파일 경로
            ' The local file is named after the linked member key inside the temp folder under
            ' VARS_PATH.
            strFilename = String.Format("{0}\temp\m_{1}.jpg", VARS.VARS_PATH, intMemberKey)
            PhotoData = UcMemberPhoto1.fnGetImage
            PhotoData.Save(strFilename, Drawing.Imaging.ImageFormat.Jpeg)

            Using cnFtp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                cnFtp.Connect()
                ' The remote path is the work directory, then member/<user key>/m_<member
                ' key>.jpg. An existing file is replaced. The False argument means missing remote
                ' folders are not created, and the upload is neither verified nor tracked for
                ' progress.
                Dim nRet As FtpStatus = cnFtp.UploadFile(strFilename, VARS_FTP.FtpWorkDir & "member/" & VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg", FtpRemoteExists.Overwrite, False, FtpVerify.None, Nothing)
                ' The status update and the log happen only after a successful upload. Any status
                ' other than Success or Failed shows no message.
                If nRet = FtpStatus.Success Then
                    '회원 사진 업데이트
                    Call FUNC_MEMBER.sbMemberPhotoStatusUpdate(intMemberKey, True)
                    '사진 등록시 업로드 후 워킹로그 저장
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원 사진 등록", intMemberKey, 0, 0, 0, False)
                    ShowMsg("메인 사진이 변경되었습니다.", MsgBoxStyle.Information)
                ElseIf nRet = FtpStatus.Failed Then
                    ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using

        Catch ex As Exception
            ' Errors from saving, connecting or uploading all end here. No Finally is needed
            ' because this handler never changes the cursor.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

End Class

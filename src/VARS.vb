Imports System.Data.SqlClient

Module VARS
    ' 환경변수, 공용코드 처리 vars + 속성
    Public Const VARS_PROJECT_KEY As Integer = 15
    Public Const VARS_PROJECT_CODE As String = "RenriLia"                 ' 프로젝트 코드
    Public Const VARS_PROJECT_MSGCODE As String = "Vitamin"                 ' 문자발송 회사코드
    Public Const VARS_PROJECT_DB_NAME As String = "PJ_RenriLia"           ' 디비네임
    Public Const VARS_PROJECT_TITLE As String = "비타민CRM"             ' 프로젝트 이름


    Public VARS_PATH As String = ""

    Public VARS_ADMIN_TF As Boolean = False
    Public VARS_LOGIN_TEST_MODE_TF As Boolean = False
    Public VARS_LOGIN_DUAL_MODE_TF As Boolean = False
    Public VARS_LOGIN_USER_KEY As Integer = 0
    Public VARS_LOGIN_USER_ID As String = ""
    Public VARS_LOGIN_LOGINUSER_KEY As Integer = 0
    Public VARS_LOGIN_LOGINUSER_ID As String = ""
    Public VARS_LOGIN_HEADUSER_KEY As Integer = 0

    Public VARS_START_USER_KEY As Integer = 0

    Public VARS_LOGIN_COMPANY_TITLE As String = "" '회사명
    Public VARS_LOGIN_USER_NAME As String = "" '사용자 이름
    Public VARS_LOGIN_USER_TEL As String = ""
    Public VARS_LOGIN_USER_MOBILE As String = ""
    Public VARS_LOGIN_USER_REGID_ADMIN As String = ""
    Public VARS_LOGIN_USER_REGID As String = ""
    Public VARS_LOGIN_USER_REGID_POINT As String = ""
    Public VARS_LOGIN_USER_REGID_PAGE As String = ""

    Public VARS_LOGIN_WHITE_TF As Boolean = False
    Public VARS_LOGIN_SPAMWARN_TF As Boolean = False
    Public VARS_LOGIN_SPAMBLOCK_TF As Boolean = False
    Public VARS_LOGIN_NAME_AUTH_TF As Boolean = False
    Public VARS_LOGIN_COUNT As Integer = 0

    Public VARS_PROGRAM_NAME As String = "" 'WINDOW CAPTION
    Public VARS_PROGRAM_MAIN_LOGO As String = ""

    Public VARS_PAY_UI_TYPE As Integer = 1 '1: 금액별 대분류 2: 매출항목별 대분류
    Public VARS_PAY_ITEM_SIZE As Integer = 152 '152 : 대분류 2개 122 : 대분류 4개
    Public VARS_DOUBLE_POPUP As Integer = 1 ' 0: 한명씩팝업 1: 두명씩팝업
    Public VARS_DOUBLE_COUNSEL As Integer = 0 ' 0: 신규상담 1: 재상담

    '포인트액션 비율설정
    Public VAR_POINT_CASH_PER As Single = 5
    Public VAR_POINT_CREDIT_PER As Single = 5

    Public VARS_EMAIL_SERVER As String = ""
    Public VARS_EMAIL_PORT As Integer = 0
    Public VARS_EMAIL_SSL As Boolean = False
    Public VARS_EMAIL_ID As String = ""
    Public VARS_EMAIL_PWD As String = ""
    Public VARS_EMAIL_SENDER As String = ""

    Public VARS_PAYMENT_SELL_COUNT As Integer = 0 '매출 개별설정 건수
    Public VARS_PAYMENT_SERVICE_COUNT As Integer = 0 '서비스 개별설정 건수
    Public VARS_PAYMENT_RENT_COUNT As Integer = 0 '대관 개별설정 건수

    Public VARS_SHOP_KEY As Integer = 0 '결제목록 지점변경 
    Public VARS_MEMBER_COUNT As Integer = 0 '관리회원 건수
    Public VARS_DEFAULT_SORT As String = "MemberName" '기본정렬값

    '비즈엠 발신프로필키
    Public VARS_KAKAO_SENDER_KEY As String = ""

    '수신 번호
    Public VARS_ARS_080_NUMBER As String = "0801234567"

    Public VARS_TIME_START_TF As Boolean = False

    Public VARS_FCM_APIKEY As String = ""
    Public VARS_FCM_SENDERID As String = ""
    ''' <summary>
    ''' The query runs only while VARS_FCM_APIKEY is empty, so a failed or empty result leaves it
    ''' empty and the next call queries again; once set, later calls do nothing.
    ''' </summary>
    Public Sub initFcmInfo()
        Try
            If VARS_FCM_APIKEY.Length = 0 Then
                Dim dt As DataTable = DBREQ.fnGetServerReqSelect("CS_DEF_FCM_SELECT")

                If dt.Rows.Count > 0 Then
                    ' Each row overwrites the pair, so with several rows the last one wins.
                    For Each dr As DataRow In dt.Rows
                        ' A DBNull column cannot convert to String; the exception ends the load
                        ' silently. Both columns are read before either is assigned, so the pair
                        ' is never left half set.
                        Dim apiKey As String = dr("FcmApiKey")
                        Dim senderId As String = dr("FcmSenderId")
                        VARS_FCM_APIKEY = apiKey
                        VARS_FCM_SENDERID = senderId
                    Next
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Module

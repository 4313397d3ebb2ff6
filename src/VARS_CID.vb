''' <summary>
''' Holds caller-ID state shared across the program: the current call and member keys, the number,
''' the start time, settings for texting unregistered callers, multi-line server options and
''' recording status. Each field holds whatever was last written to it.
''' </summary>
Module VARS_CID
    ' CID에서 재핑가능하도록 공용 변수 선언부
    Public VAR_CID_OPEN As Boolean = False
    Public VAR_CID_CALL_KEY As Integer = 0
    Public VAR_CID_MEMBER_KEY As Integer = 0
    Public VAR_CID_NUMBER As String = ""
    Public VAR_CID_RECEIVE_TF As Boolean = False
    Public VAR_CID_START_CALL_TF As Boolean = False
    ''' <summary>
    ''' Until code sets it, this holds the time the module's fields were initialized, not the start
    ''' of any call.
    ''' </summary>
    Public VAR_CID_START_TIME As Date = Now  '통화시작시간
    Public VAR_CID_UNREG_SMS_SEND_TF As Boolean = False
    Public VAR_CID_UNREG_SMS_NUMBER As String = ""
    Public VAR_CID_UNREG_SMS_MESSAGE As String = ""
    Public VAR_CID_MISS_CALL_PUSH_TF As Boolean = False

    'CID 옵션 설정
    Public VAR_CID_MULTI_TF As Boolean = False
    Public VAR_CID_MULTI_ON_TF As Boolean = False
    Public VAR_CID_MULTI_SERVER_TF As Boolean = False
    Public VAR_CID_MULTI_SERVER_IP As String = "127.0.0.1"
    Public VAR_CID_MULTI_SERVER_PORT As Integer = 30029
    Public VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF As Boolean = False

    Public VAR_RECORD_STATUS As String = ""
    Public VAR_RECORD_PROCESS As Boolean = False
    Public VAR_RECORD_PATH As String = ""
End Module

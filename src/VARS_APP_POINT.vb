Module VARS_APP_POINT
    ' 앱포인트 관련
    Public VARS_APP_USE_TF As Boolean = False 'false-사용안함 true-사용함
    Public VARS_APP_CONN_TYPE As Integer = 1 '1: 서버접속 2: 직접접속
    ''' <summary>
    ''' The server IP starts empty, and no default host accompanies the default port.
    ''' </summary>
    Public VARS_APP_SERVER_IP As String = "" '포인트 앱서비스 서버 아이피 주소
    Public VARS_APP_SERVER_PORT As Integer = 30037 '포인트 앱서비스 서버 포트번호 (중계서버 전용)
End Module

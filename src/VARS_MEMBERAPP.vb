''' <summary>
''' All three flags start false, so member-app features begin off.
''' </summary>
Module VARS_MEMBERAPP
    ' 회원앱 관련 부가정보 환경값
    Public VARS_MEMBERAPP_USE_TF As Boolean = False
    Public VARS_MEMBERAPP_USE_ATTEND_TF As Boolean = False 'true회원 출결표시 
    Public VARS_MEMBERAPP_USE_COUNSEL_TF As Boolean = False 'true 회원 상담내역 표시
End Module

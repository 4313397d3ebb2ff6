Module VARS_USEPLAN
    ' 과금제를 위한 처리
    Public VARS_PRICE_KEY As Integer = 0 '결제번호 - 카드로 결제했을때만
    ''' <summary>
    ''' Now is read when the module first loads, so until assigned this holds that moment rather
    ''' than a real limit.
    ''' </summary>
    Public VARS_PRICE_LIMITDATE As Date = Now   '다음 서비스제공 종료일
    Public VARS_PRICE_TALK_TEMPLATE_TF As Boolean = False   '0: 사용불가 1: 사용가능
    Public VARS_ONETIME_PERMIT_TF As Boolean = False    '잔여건수 확인하여, 문제 없으면, 서버에 별도 시간 요청하여 알림 발생

    Public VARS_PRICE_NOWDATE As Date = Now

End Module

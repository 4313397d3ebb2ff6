Module VARS_MENUUSE

    ' 사용자메뉴 사용권한
    Public VARS_USE_COMPANY_TF As Boolean = False
    Public VARS_USE_PHOTO_TF As Boolean = False
    Public VARS_USE_LOCKER_TF As Boolean = False
    Public VARS_USE_TAG_TF As Boolean = False
    Public VARS_USE_FRIEND_TF As Boolean = False

    '메모, 예약, 출결
    Public VARS_USE_PAYMENT_TF As Boolean = True
    Public VARS_USE_MEMO_TF As Boolean = True
    Public VARS_USE_RESERVE_TF As Boolean = True
    Public VARS_USE_COUNSEL_TF As Boolean = True
    Public VARS_USE_ATTEND_TF As Boolean = True
    Public VARS_USE_POINT_TF As Boolean = True
    Public VARS_USE_FILE_TF As Boolean = True
    Public VARS_USE_LOGIS_TF As Boolean = True
    Public VARS_USE_NONMEMBER_TF As Boolean = True
    Public VARS_USE_NORLALIO_TF As Boolean = True

    ' 문자,재고,에이전시,지점원,회계 사용권한
    Public VARS_USE_MSG_TF As Boolean = True
    Public VARS_USE_STOCK_TF As Boolean = True
    Public VARS_USE_AGENT_TF As Boolean = True
    Public VARS_USE_STAFF_TF As Boolean = True
    Public VARS_USE_BIZ_TF As Boolean = True
    Public VARS_USE_PLAN_TF As Boolean = True

    Public VARS_ADMIN_PERMIT_TF As Boolean = False
    Public VARS_ALL_MEMBER_TF As Boolean = False
    Public VARS_ALL_GROUP_TF As Boolean = False

    '사용권한부여 - 출결(종료된 회원 처리)
    Public VARS_LOGIN_ATTEND_TF As Boolean = False
    ''' <summary>
    ''' Now is read once, when the module first loads, not at each login.
    ''' </summary>
    Public VARS_LOGIN_ATTEND_STARTDATE As Date = Now
    Public VARS_LOGIN_ATTEND_ENDDATE As Date = Now

    '사용권한 부여 - UI 사용 제한 권한
    Public VARS_MENU_MEMBER_PAYMENT_TF As Boolean = False '회원매출
    Public VARS_MENU_RESERVE_TF As Boolean = False '예약
    Public VARS_MENU_COUNSEL_TF As Boolean = False '상담
    Public VARS_MENU_ATTEND_TF As Boolean = False '출결
    Public VARS_MENU_POINT_TF As Boolean = False '포인트
    Public VARS_MENU_FILE_TF As Boolean = False '파일
    Public VARS_MENU_LOGIS_TF As Boolean = False '로지스
    Public VARS_MENU_PAYMENT_TF As Boolean = False '회계
    Public VARS_MENU_STATUS_TF As Boolean = False '외형
    Public VARS_MENU_PRODUCT_TF As Boolean = False '제품
    Public VARS_MENU_STOCK_TF As Boolean = False '재고
    Public VARS_MENU_AGENT_TF As Boolean = False '에이전시
    Public VARS_MENU_ACCOUNT_TF As Boolean = False '회계
    Public VARS_MENU_STAFF_TF As Boolean = False '지점원

    '사용권한부여 - 이름보기
    Public VARS_NAME_MASK_TF As Integer = 0 '0: 전체 1: 출결제외 2: 로그인자만
    '사용권한부여 - 휴대번호 보기(클라우드 좌측 인덱스) 현제(마스킹안함) 전체(마스킹만 숫자-1344) 담당자(명단출력 마스킹)
    Public VARS_MOBILE_MASK_LIST_TF As Integer = 0 '0: 마스킹없음 1: 마스킹 1 2: 마스킹 1,3
    '사용권한부여 - 휴대번호 보기(회원상세, 회원목록)
    Public VARS_MOBILE_MASK_INFO_TF As Integer = 0 '0: 마스킹없음 1: 마스킹 1 2: 마스킹 1,3

    ' 회원정보 수정삭제 권한 관리
    Public VARS_PERMIT_MEMBER_ADD_TF As Boolean = False
    Public VARS_PERMIT_MEMBER_REMOVE_TF As Boolean = False
    Public VARS_PERMIT_INFO_ADD_TF As Boolean = False
    Public VARS_PERMIT_INFO_REMOVE_TF As Boolean = False

    ' 회원담당자 수정 권한 관리
    Public VARS_PERMIT_MEMBER_USER_TF As Boolean = False

    'Sms 사용권한
    Public VARS_SMS_TF As Boolean = False

    '엑셀 사용권한
    Public VARS_EXCEL_TF As Boolean = False

    '출력 사용권한
    Public VARS_PRINT_TF As Boolean = False
    Public VARS_PRINT_FORM_TF As Boolean = False
End Module

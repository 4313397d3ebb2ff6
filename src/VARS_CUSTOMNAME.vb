''' <summary>
''' Every label is empty until assigned; only CUSTOM_NAME_NONMEMBER has a default text.
''' </summary>
Module VARS_CUSTOMNAME
    ' 사용자지정 항목
    Public CUSTOM_NAME_SET_TF As Boolean = True
    Public CUSTOM_NAME_MEMBERGROUP As String = ""    '그룹
    Public CUSTOM_NAME_MEMBERNO As String = ""    '번호
    Public CUSTOM_NAME_MEMBERNAME As String = ""    '회원명
    Public CUSTOM_NAME_CALLNAME As String = ""    '호칭
    Public CUSTOM_NAME_NICKNAME As String = ""    '애칭
    Public CUSTOM_NAME_AGERANGE As String = ""  '연령대
    Public CUSTOM_NAME_USERNAME As String = ""    '담당자
    Public CUSTOM_NAME_MOBILE1 As String = ""    '휴대폰1
    Public CUSTOM_NAME_MOBILE2 As String = ""    '휴대폰2
    Public CUSTOM_NAME_TELNUM As String = ""    '연락처
    Public CUSTOM_NAME_FAXNUM As String = ""    '팩스번호
    Public CUSTOM_NAME_TELMEMO As String = ""    '연락처메모
    Public CUSTOM_NAME_CARNAME As String = ""       '차량명
    Public CUSTOM_NAME_CARNUMBER As String = ""     '차량번호
    Public CUSTOM_NAME_BIRTH As String = ""    '생일
    Public CUSTOM_NAME_WEDDING As String = ""    '결혼기념일
    Public CUSTOM_NAME_MEMBERPOINT As String = ""    '포인트
    Public CUSTOM_NAME_ADVERCHANNEL As String = ""    '홍보채널
    Public CUSTOM_NAME_REGREASON As String = ""    '유입경로
    Public CUSTOM_NAME_ETC1 As String = ""    '추가정보1
    Public CUSTOM_NAME_ETC2 As String = ""    '추가정보2
    Public CUSTOM_NAME_NONMEMBER As String = "비회원"    '비회원

End Module

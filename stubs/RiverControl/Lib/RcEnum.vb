' Stand-in for RcEnum of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: the shared enumerations. Product types follow the program's own stored codes
' (0 sale, 1 term, 2 coupon, 3 time, 4 rental; 99 is treated as a sale too), and so do the kinds
' of trading partner (0 purchase, 1 sales, 2 both).

Namespace RiverControl
    Public Module RcEnum

        Public Enum ENUM_PRODUCT_TYPE
            PRODUCT_SELL = 0        ' 판매
            PRODUCT_RENT = 1        ' 기간
            PRODUCT_COUPON = 2      ' 쿠폰
            PRODUCT_TERM = 3        ' 시간
            PRODUCT_RENT_SELL = 4   ' 대여
        End Enum

        Public Enum PRODUCTTYPE
            PRODUCT = 0     ' 판매
            SERVICE = 1     ' 기간
            COUP = 2        ' 쿠폰
            TIME = 3        ' 시간
            RENT = 4        ' 대여
            GOODS = 99      ' 판매
        End Enum

        ''' <summary>Kinds of trading partner, as the program stores them (AgentType).</summary>
        Public Enum AgentKey
            Purchase = 0        ' 매입
            Sales = 1           ' 매출
            SalesPurchase = 2   ' 매입+매출
        End Enum

        ''' <summary>The maker's program codes; the program sends 15 for itself to the maker's services.</summary>
        Public Enum cs00ProgramDiv
            RenriLia = 15
        End Enum

    End Module
End Namespace

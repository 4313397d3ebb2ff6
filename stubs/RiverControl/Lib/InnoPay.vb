' Stand-in for InnoPay and InnoResult of the maker's RiverControl library (not served anywhere),
' written from their callers in src/: the request to a card/SMS payment gateway and its answer. No
' gateway can be had: every request answers result = False with a message, so no payment, cash
' receipt or cancellation is ever reported as done.

Namespace RiverControl
    Public Class InnoResult
        Public result As Boolean = False
        Public resultCode As String = ""
        Public resultMsg As String = ""
        Public tranKey As String = ""
        Public orderUrl As String = ""
        Public moid As String = ""
        Public goodsName As String = ""
        Public amt As String = "0"
        Public dutyFreeAmt As String = "0"
        Public buyerTel As String = ""
        Public payExpDate As String = ""
    End Class

    Public Class InnoPay
        Private Const NotAvailable As String = "결제 서비스에 연결할 수 없습니다."

        Private ReadOnly intProjectKey As Integer
        Private ReadOnly intUserKey As Integer

        Public svcCd As String = ""
        Public moid As String = ""
        Public tid As String = ""
        Public goodsName As String = ""
        Public goodsAmt As Long = 0
        Public dutyFreeAmt As Long = 0
        Public buyerName As String = ""
        Public buyerPhoneNo As String = ""
        Public buyerEmail As String = ""
        Public payExpDate As String = ""
        Public receiptType As String = ""
        Public receiptIdentity As String = ""
        Public intMemberKey As Integer = 0
        Public strMemberNo As String = ""
        Public strMemberName As String = ""
        Public strNickName As String = ""
        Public cancelAmt As Long = 0
        Public cancelMsg As String = ""
        Public cancelPwd As String = ""
        Public refundBankCd As String = ""
        Public refundAcctNo As String = ""
        Public refundAcctNm As String = ""

        Public Sub New(intProjectKey As Integer, intUserKey As Integer)
            Me.intProjectKey = intProjectKey
            Me.intUserKey = intUserKey
        End Sub

        Private Function fnNotDone() As InnoResult
            Return New InnoResult With {.result = False, .resultMsg = NotAvailable, .moid = moid, .goodsName = goodsName,
                                        .amt = goodsAmt.ToString, .dutyFreeAmt = dutyFreeAmt.ToString, .buyerTel = buyerPhoneNo, .payExpDate = payExpDate}
        End Function

        ''' <summary>A payment request sent to the buyer by SMS: not sent.</summary>
        Public Function fnSmsPayReq() As InnoResult
            Return fnNotDone()
        End Function

        ''' <summary>A cash receipt: not issued.</summary>
        Public Function fnCashReceiptReq() As InnoResult
            Return fnNotDone()
        End Function

        ''' <summary>A cancellation: not made.</summary>
        Public Function fnInnoPayCancel(Optional blnSavePasswordTF As Boolean = False) As InnoResult
            Return fnNotDone()
        End Function
    End Class
End Namespace

' Stand-ins for the maker's messaging services in its RiverControl library (not served anywhere),
' written from their callers in src/: RcSms (sends to and through the maker's admins), RcKakao
' (the maker's KakaoTalk business-channel gateway), rcFcm (push through the maker's Firebase
' project) and RcNotice (the maker's notice board). None of these services can be had: every call
' answers that nothing was sent, registered or found, and no identity check or payment request
' goes through.
Imports Newtonsoft.Json.Linq

Namespace RiverControl
    Public Module RcSms

        Private Const NotAvailable As String = "메시지 서비스에 연결할 수 없습니다."

        ''' <summary>A push to the maker's admin app: not sent; answers the reason.</summary>
        Public Function fnPushSendAdmin(strAdminMobile As String, strTitle As String, strMessage As String, dicData As Object) As String
            Return NotAvailable
        End Function

        ''' <summary>An SMS through the maker's admin line (e.g. an authentication number): not sent.</summary>
        Public Function fnSmsSendAdmin(strReceiver As String, strSender As String, strMessage As String, strSubject As String,
                                       strDiv As String, strReserveDate As String, intMemberKey As Integer, strMsgType As String) As Boolean
            Return False
        End Function

        ''' <summary>A request to the maker to confirm a bank deposit: not sent.</summary>
        Public Function fnSmsBankingReq(intProjectKey As Integer, strProgramName As String, intUserKey As Integer, strUserName As String,
                                        strUserMobile As String, strDepositorName As String, intPayPrice As Integer, strPayDate As String) As Boolean
            Return False
        End Function

    End Module

    Public Module RcKakao

        ''' <summary>The channel is not known (no gateway).</summary>
        Public Function fnKakaoSenderSearch(strSenderKey As String) As Boolean
            Return False
        End Function

        ''' <summary>No channel categories (no gateway).</summary>
        Public Function fnKakaoGetCategory() As JArray
            Return Nothing
        End Function

        ''' <summary>No authentication token is sent (no gateway).</summary>
        Public Function fnKakaoGetToken(strYellowId As String, strPhoneNumber As String, strCategoryCode As String) As Boolean
            Return False
        End Function

        ''' <summary>No sender key comes back (no gateway): "".</summary>
        Public Function fnKakaoRegisterToken(strYellowId As String, strToken As String) As String
            Return ""
        End Function

        Public Function fnKakaoRegisterGroup(strSenderKey As String) As Boolean
            Return False
        End Function

        ''' <summary>No template answer (no gateway): "".</summary>
        Public Function fnKakaoTemplateSearch(strSenderKey As String, strTemplateCode As String) As String
            Return ""
        End Function

        Public Function fnKakaoTemplateAdd(strSenderKey As String, strTemplateCode As String, strTemplateName As String,
                                           strMessage As String, strButtonName As String, strButtonLink As String) As Boolean
            Return False
        End Function

        Public Function fnKakaoTemplateUpdate(strSenderKey As String, strTemplateCode As String, strTemplateName As String,
                                              strMessage As String, strButtonName As String, strButtonLink As String) As Boolean
            Return False
        End Function

        Public Function fnKakaoTemplateDelete(strSenderKey As String, strTemplateCode As String) As Boolean
            Return False
        End Function

    End Module

    ''' <summary>Push messages through the maker's Firebase project: none is sent; each call answers the reason ("" would mean sent).</summary>
    Public Class rcFcm

        Private ReadOnly _strApiKey As String
        Private ReadOnly _strSenderId As String

        Public Sub New(strApiKey As String, strSenderId As String)
            _strApiKey = strApiKey
            _strSenderId = strSenderId
        End Sub

        Public Function SendNotify(strRegId As String, strTitle As String, strMessage As String, Optional dicData As Dictionary(Of String, String) = Nothing) As String
            Return "푸시 서비스에 연결할 수 없습니다."
        End Function

        Public Function SendData(lstRegId As List(Of String), strTitle As String, strMessage As String, Optional dicData As Dictionary(Of String, String) = Nothing) As String
            Return "푸시 서비스에 연결할 수 없습니다."
        End Function

    End Class

    Public Module RcNotice

        ''' <summary>Shows the maker's new notices for this program; the notice board can't be reached, so there are none to show.</summary>
        Public Sub fnViewNotice(strProgramName As String, intProjectKey As Integer, intUserKey As Integer, icon As Icon)
        End Sub

    End Module
End Namespace

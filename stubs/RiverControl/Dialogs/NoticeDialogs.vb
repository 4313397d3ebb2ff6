' Stand-ins for the maker's notice and error dialogs in its RiverControl library (not served
' anywhere), written from their callers in src/: each shows the text it is given (or the plain
' fact it stands for) and answers the button the user chose. The maker's banner and ad windows
' have nothing to show here, so they say they are not to be shown.

Namespace RiverControl
    ''' <summary>The server status the check reported (title, message and state).</summary>
    Public Class frmServerStatusPopup
        Inherits Form
        Public Sub New(icon As Icon, status As RcServerStatus.ServerStatus)
            sbInitDialog(Me, "서버 상태", icon, 420, 220)
            Dim strText As String = If(status Is Nothing, "", String.Join(vbCrLf & vbCrLf,
                {If(status.Title, ""), If(status.Message, ""), "상태: " & If(status.Result, "")}.Where(Function(s) s.Length > 0)))
            fnAddText(Me, strText)
            fnAddButtons(Me, "확인", DialogResult.OK)
        End Sub
    End Class

    ''' <summary>The program's settings file could not be read (Main has removed it).</summary>
    Public Class frmConfigErrorView
        Inherits Form
        Public Sub New(strProgramName As String, icon As Icon)
            sbInitDialog(Me, strProgramName, icon, 420, 180)
            fnAddText(Me, strProgramName & "의 설정 파일에 오류가 있어 설정을 초기화하였습니다." & vbCrLf & vbCrLf &
                          "프로그램을 다시 실행하여 주세요.")
            fnAddButtons(Me, "확인", DialogResult.OK)
        End Sub
    End Class

    ''' <summary>The program needs to run with administrator rights.</summary>
    Public Class frmAdminPermitErrorView
        Inherits Form
        Public Sub New(strProgramName As String, icon As Icon)
            sbInitDialog(Me, strProgramName, icon, 420, 180)
            fnAddText(Me, strProgramName & "을(를) 실행할 권한이 없습니다." & vbCrLf & vbCrLf &
                          "관리자 권한으로 실행하여 주세요.")
            fnAddButtons(Me, "확인", DialogResult.OK)
        End Sub
    End Class

    ''' <summary>The rules for advertising messages; OK confirms the message is not an advertisement.</summary>
    Public Class frmSmsNotice
        Inherits Form
        Public Sub New(icon As Icon)
            sbInitDialog(Me, "광고성 메시지 안내", icon, 460, 230)
            fnAddText(Me, "여러 명에게 보내는 영리 목적의 메시지는 광고성 정보입니다." & vbCrLf &
                          "광고성 정보는 정보통신망법에 따라 (광고) 표시와 무료 수신거부 방법을 넣어 보내야 합니다." & vbCrLf & vbCrLf &
                          "광고가 아닌 메시지이면 [광고 아님]을, 광고로 보내려면 [취소]를 눌러 주세요.")
            fnAddButtons(Me, "광고 아님", DialogResult.OK, "취소", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>The account was flagged for spam; OK accepts the notice and asks for the release.</summary>
    Public Class frmSpamNotice
        Inherits Form
        Public Sub New(icon As Icon, strUserName As String)
            sbInitDialog(Me, "스팸 발송 안내", icon, 460, 230)
            fnAddText(Me, If(strUserName, "") & "님의 계정에서 스팸으로 의심되는 메시지 발송이 확인되었습니다." & vbCrLf & vbCrLf &
                          "불법 스팸 메시지를 보내지 않을 것을 확인하면 [확인]을 눌러 주세요.")
            fnAddButtons(Me, "확인", DialogResult.OK, "취소", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>Asks for consent to receive event and marketing messages; OK agrees, Cancel refuses.</summary>
    Public Class frmEventMsgRcvInfo
        Inherits Form
        Public Sub New(strProgramName As String, strCaption As String, icon As Icon)
            sbInitDialog(Me, strProgramName, icon, 440, 200)
            fnAddText(Me, strProgramName & "의 이벤트 및 혜택 " & strCaption & " 수신에 동의하시겠습니까?" & vbCrLf & vbCrLf &
                          "동의하지 않아도 프로그램은 그대로 사용할 수 있습니다.")
            fnAddButtons(Me, "동의", DialogResult.OK, "동의 안 함", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>One notice of the maker's notice board: the board can't be reached, so only its number is shown.</summary>
    Public Class frmNotice
        Inherits Form
        Public intProjectKey As Integer
        Public intUserKey As Integer
        Public Sub New(intNoticeKey As Integer, icon As Icon)
            sbInitDialog(Me, "공지사항", icon, 420, 180)
            fnAddText(Me, "공지사항 " & intNoticeKey.ToString & vbCrLf & vbCrLf & "공지사항 서버에 연결할 수 없어 내용을 표시할 수 없습니다.")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>The maker's pop-up banner: there is no banner to show (fnGetFormAd answers 0).</summary>
    Public Class frmPopupBanner
        Inherits Form
        Public Sub New(intProjectKey As Integer, intUserKey As Integer, icon As Icon)
            sbInitDialog(Me, "", icon, 300, 120)
        End Sub
        Public Function fnGetFormAd() As Integer
            Return 0
        End Function
    End Class

    ''' <summary>The maker's caller-ID service banner: not to be shown.</summary>
    Public Class frmPopupBannerCid
        Inherits Form
        Public Sub New(icon As Icon)
            sbInitDialog(Me, "", icon, 300, 120)
        End Sub
        Public Function fnGetShowValidTF() As Boolean
            Return False
        End Function
    End Class

    ''' <summary>The payment service banner: not to be shown.</summary>
    Public Class frmInnoPayNotice
        Inherits Form
        Public Sub New(imgBanner As Image, strUrl As String, icon As Icon)
            sbInitDialog(Me, "", icon, 300, 120)
        End Sub
        Public Function fnGetShowValidTF() As Boolean
            Return False
        End Function
    End Class

    ''' <summary>The maker's gift shop: it can't be reached, so nothing is sent (strSendResult stays "").</summary>
    Public Class frmGiftShop
        Inherits Form
        Public intProjectKey As Integer
        Public intUserKey As Integer
        Public strUserName As String = ""
        Public strUserMobile As String = ""
        Public intMemberKey As Integer
        Public strMemberName As String = ""
        Public strMemberMobile As String = ""
        Public intMemberPoint As Integer = -1
        Public lvSourceList As ListView
        Public strSendResult As String = ""
        Public strSendGoodsName As String = ""
        Public intSendGoodsPrice As Integer
        Public intSendCount As Integer
        Public Sub New()
            sbInitDialog(Me, "기프트샵", Nothing, 400, 160)
            fnAddText(Me, "기프트샵 서버에 연결할 수 없어 선물을 보낼 수 없습니다.")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>A request to the maker's service desk: it can't be sent from here.</summary>
    Public Class frmStoreContactAdd
        Inherits Form
        Public Sub New(intDiv As Integer, intProjectKey As Integer, intUserKey As Integer, icon As Icon)
            sbInitDialog(Me, "서비스 신청", icon, 400, 160)
            fnAddText(Me, "신청 서버에 연결할 수 없어 신청을 보낼 수 없습니다.")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
        End Sub
    End Class

    ''' <summary>Where to pay the maker by bank transfer: the depositor and amount; the maker's account can't be had here.</summary>
    Public Class frmCalroFenBankView
        Inherits Form
        Public Sub New(strDepositorName As String, intPayPrice As Integer, icon As Icon)
            Me.New(0, strDepositorName, intPayPrice, icon)
        End Sub
        Public Sub New(intProjectKey As Integer, strDepositorName As String, intPayPrice As Integer, icon As Icon)
            sbInitDialog(Me, "무통장 입금 안내", icon, 400, 200)
            fnAddText(Me, "입금자명: " & If(strDepositorName, "") & vbCrLf &
                          "입금액: " & RcUserLib.fnFormatComma(intPayPrice) & "원" & vbCrLf & vbCrLf &
                          "입금 계좌 정보는 결제 서버에서 받아야 하나, 연결할 수 없습니다.")
            fnAddButtons(Me, "확인", DialogResult.OK)
        End Sub
    End Class

    ''' <summary>Mobile phone authentication: the authentication service can't be reached, so it never succeeds.</summary>
    Public Class frmMobileAuth
        Inherits Form
        Public Sub New(strProgramName As String, strMobile As String, icon As Icon)
            sbInitDialog(Me, "휴대폰 인증", icon, 400, 160)
            fnAddText(Me, "휴대폰 인증 서버에 연결할 수 없어 인증할 수 없습니다.")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
        End Sub
        Public Sub New(intProjectKey As Integer, strProgramName As String, icon As Icon)
            Me.New(strProgramName, "", icon)
        End Sub
        Public Sub New(strProgramName As String, icon As Icon)
            Me.New(strProgramName, "", icon)
        End Sub
        ''' <summary>The number that passed authentication: none.</summary>
        Public Function fnGetNumber() As String
            Return ""
        End Function
    End Class

    ''' <summary>Waits for a name (identity) check done on the maker's page: that page can't be reached, so no check completes.</summary>
    Public Class frmNameAuthWaiting
        Inherits Form
        Public strMode As String = ""
        Public intSenderKey As Integer
        Public intTransKey As Integer
        Public blnValidCheckTF As Boolean
        Public strNewUserName As String = ""

        Public Sub New()
            sbInitDialog(Me, "본인 인증", Nothing, 420, 170)
            fnAddText(Me, "본인 인증 서버에 연결할 수 없어 인증할 수 없습니다.")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
        End Sub
        Public Sub New(icon As Icon, strDatabase As String, strProc As String, intUserKey As Integer, strAuthUrl As String)
            Me.New()
            If icon IsNot Nothing Then Me.Icon = icon : ShowIcon = True
        End Sub
        Public Sub New(icon As Icon, strConnection As String, strDatabase As String, strProc As String, intUserKey As Integer, strAuthUrl As String)
            Me.New(icon, strDatabase, strProc, intUserKey, strAuthUrl)
        End Sub
    End Class
End Namespace

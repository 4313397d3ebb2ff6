' Stand-ins for the maker's input dialogs in its RiverControl library (not served anywhere),
' written from their callers in src/: address entry (the user types it; there is no address
' search service), the bank/ERP sign-in form, the terms agreement, the special-character and
' emoticon pickers, the photo viewer and a page viewer that shows a page's text.

Imports System.Text.RegularExpressions

Namespace RiverControl
    ''' <summary>Address entry: the user types the postcode and address.</summary>
    Public Class frmZipApi
        Inherits Form
        Public strZip As String = ""
        Public strAddress As String = ""
        Private ReadOnly txtZip As TextBox
        Private ReadOnly txtAddress As TextBox

        Public Sub New(icon As Icon)
            sbInitDialog(Me, "주소 입력", icon, 460, 130)
            txtZip = fnAddField(Me, "우편번호", "", 16)
            txtAddress = fnAddField(Me, "주소", "", 46)
            fnAddButtons(Me, "확인", DialogResult.OK, "취소", DialogResult.Cancel)
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If DialogResult = DialogResult.OK Then
                strZip = txtZip.Text.Trim
                strAddress = txtAddress.Text.Trim
            End If
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    ''' <summary>Asks for the bank/ERP service's ID and password.</summary>
    Public Class frmBaroErpLogin
        Inherits Form
        Private ReadOnly txtId As TextBox
        Private ReadOnly txtPwd As TextBox

        Public Sub New(icon As Icon, strId As String)
            sbInitDialog(Me, "금융 서비스 로그인", icon, 380, 130)
            txtId = fnAddField(Me, "아이디", strId, 16)
            txtPwd = fnAddField(Me, "비밀번호", "", 46, True)
            fnAddButtons(Me, "확인", DialogResult.OK, "취소", DialogResult.Cancel)
            If Not String.IsNullOrEmpty(strId) Then ActiveControl = txtPwd
        End Sub

        Public Function fnGetId() As String
            Return txtId.Text.Trim
        End Function

        Public Function fnGetPwd() As String
            Return txtPwd.Text
        End Function
    End Class

    ''' <summary>
    ''' The terms to agree to before signing up: the two required agreements enable OK; the third
    ''' (advertising messages) is optional and read with fnGetAdMsgTF.
    ''' </summary>
    Public Class frmAgreementV2
        Inherits Form
        Private ReadOnly chkTerms As New CheckBox With {.Text = "이용약관에 동의합니다. (필수)", .AutoSize = True, .Location = New Point(16, 16)}
        Private ReadOnly chkPrivacy As New CheckBox With {.Text = "개인정보 수집 및 이용에 동의합니다. (필수)", .AutoSize = True, .Location = New Point(16, 44)}
        Private ReadOnly chkAdMsg As New CheckBox With {.Text = "광고성 정보 수신에 동의합니다. (선택)", .AutoSize = True, .Location = New Point(16, 72)}
        Private ReadOnly btnOk As Button

        Public Sub New(icon As Icon)
            sbInitDialog(Me, "약관 동의", icon, 420, 150)
            Controls.AddRange({chkTerms, chkPrivacy, chkAdMsg})
            fnAddButtons(Me, "동의", DialogResult.OK, "취소", DialogResult.Cancel)
            btnOk = DirectCast(AcceptButton, Button)
            btnOk.Enabled = False
            AddHandler chkTerms.CheckedChanged, AddressOf sbCheck
            AddHandler chkPrivacy.CheckedChanged, AddressOf sbCheck
        End Sub

        Private Sub sbCheck(sender As Object, e As EventArgs)
            btnOk.Enabled = chkTerms.Checked AndAlso chkPrivacy.Checked
        End Sub

        Public Function fnGetAdMsgTF() As Boolean
            Return chkAdMsg.Checked
        End Function
    End Class

    ''' <summary>Special characters for SMS text.</summary>
    Public Class frmSmsSpCharInput
        Inherits Form
        Private ReadOnly txtChars As TextBox
        Public Sub New(icon As Icon)
            txtChars = fnBuildPicker(Me, "특수문자", icon,
                       ("★ ☆ ♥ ♡ ♣ ♧ ♠ ♤ ◆ ◇ ■ □ ● ○ ▲ △ ▼ ▽ ▶ ▷ ◀ ◁ ※ ☎ ☏ ♪ ♬ ✔ ✖ ☞ ☜ → ← ↑ ↓ ↔ " &
                        "『 』 「 」 【 】 《 》 〈 〉 ㉠ ㉡ ㉢ ① ② ③ ④ ⑤ ⑥ ⑦ ⑧ ⑨ ⑩ ㈜ ℡ ™ ° ℃ ￦ ＄ ± × ÷ ≠ ≤ ≥ ∞ ♂ ♀ · … ~ ^^ ^-^ ㅋㅋ ㅎㅎ").Split(" "c), 36)
        End Sub
        Public Function fnGetChars() As String
            Return txtChars.Text
        End Function
    End Class

    ''' <summary>Text emoticons for KakaoTalk messages.</summary>
    Public Class frmTalkKakaoEmoticonInput
        Inherits Form
        Private ReadOnly txtChars As TextBox
        Public Sub New(icon As Icon)
            txtChars = fnBuildPicker(Me, "이모티콘", icon,
                       "(미소) (윙크) (방긋) (반함) (눈물) (하하) (감동) (하트) (최고) (축하) (박수) (감사) (부끄) (깜짝) (졸려) (화이팅) (선물) (케익) (꽃) (별)".Split(" "c), 74)
        End Sub
        Public Function fnGetChars() As String
            Return txtChars.Text
        End Function
    End Class

    ''' <summary>Shows a photo (an image or an image file), scaled to the window.</summary>
    Public Class frmPhotoView
        Inherits Form
        Public Sub New(icon As Icon, objImage As Object)
            Text = "사진 보기"
            If icon IsNot Nothing Then Me.Icon = icon
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(640, 480)
            Dim img As Image = TryCast(objImage, Image)
            If img Is Nothing AndAlso objImage IsNot Nothing AndAlso IO.File.Exists(objImage.ToString) Then
                img = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(objImage.ToString)))
            End If
            Controls.Add(New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .Image = img, .BackColor = Color.Black})
        End Sub
    End Class

    ''' <summary>
    ''' A page viewer: there is no browser engine here, so the page is fetched and its text shown;
    ''' fnGetDocumentBody answers that text.
    ''' </summary>
    Public Class frmWebView
        Inherits Form
        Private ReadOnly _strUrl As String
        Private _blnMobileTF As Boolean
        Private _strBody As String = ""
        Private ReadOnly txtBody As TextBox

        Public Sub New(strTitle As String, strUrl As String, intHeight As Integer, icon As Icon, blnResizeTF As Boolean, blnScrollTF As Boolean)
            sbInitDialog(Me, strTitle, icon, 600, Math.Max(200, intHeight))
            If blnResizeTF Then FormBorderStyle = FormBorderStyle.Sizable
            _strUrl = If(strUrl, "")
            fnAddButtons(Me, "닫기", DialogResult.Cancel)
            txtBody = fnAddText(Me, "")
        End Sub

        ''' <summary>Asks for the mobile version of the page.</summary>
        Public Sub fnSetMobileF(blnMobileTF As Boolean)
            _blnMobileTF = blnMobileTF
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _strBody = fnFetch()
            Dim strText As String = Regex.Replace(_strBody, "<(script|style)[^>]*>.*?</\1>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            strText = Net.WebUtility.HtmlDecode(Regex.Replace(strText, "<[^>]+>", " "))
            strText = Regex.Replace(strText, "[ \t]+", " ")
            txtBody.Text = If(_strBody.Length = 0, _strUrl & vbCrLf & vbCrLf & "페이지를 불러올 수 없습니다.", strText.Trim)
        End Sub

        Private Function fnFetch() As String
            Try
                Dim req As Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(_strUrl), Net.HttpWebRequest)
                req.Timeout = 15000
                ' The mobile version is asked for the way browsers on phones ask for it.
                If _blnMobileTF Then req.UserAgent = "Mozilla/5.0 (Linux; Android 10; Mobile)"
                Using resp As Net.WebResponse = req.GetResponse(), sr As New IO.StreamReader(resp.GetResponseStream(), System.Text.Encoding.UTF8)
                    Return sr.ReadToEnd
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ''' <summary>The page as it was fetched ("" when it could not be).</summary>
        Public Function fnGetDocumentBody() As String
            Return _strBody
        End Function
    End Class
End Namespace

Public Class ucMsgBox
    Dim strMsgType As String = "" '문자 유형
    Dim intReceiveCount As Integer = 0 '고객 수
    Dim intSmsByteCount As Integer = 0 '메시지 바이트 수
    Dim blnSavedImageTF As Boolean = False '서버에서 가져온 이미지 여부
    Dim strMmsFileName As String = ""
    Dim strMmsUUID As String = ""
    Dim strKakaoTempCode As String = ""
    Dim strKakaoTempMessage As String = ""
    Dim strKakaoButtonName As String = ""
    Dim strKakaoButtonUrl As String = ""
    Dim strKakaoImageUrl As String = ""
    Dim strKakaoImageLink As String = ""
    Dim blnValidTF As Boolean = True
    Dim blnAdverTF As Boolean = False
    Dim blnAdverEnableTF As Boolean = False
    Public Event AdverEnabledChange(AdverEnableTF As Boolean)
    Public Event MsgTypeChange(MsgType As String)

    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Double buffering is switched on before anything is drawn. The load-complete flag is set
    ''' last, so CheckedChanged events raised while the control is still being built skip the mode
    ''' setup.
    ''' </summary>
    Private Sub ucMsgBox_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SetStyle(System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        lblAdverFooter.Text = "무료수신거부" & vbCrLf & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
        sbInitSmsStatus()
        FORM_LOAD_COMPLETE_TF = True
    End Sub

    ''' <summary>
    ''' The sender-number check comes before the identity check, so the first missing requirement is
    ''' the one reported. In both failure cases editing is locked. The ad flag stays the host's
    ''' (fnSetAdverTF, from its 광고 checkbox).
    ''' </summary>
    Public Sub sbInitSmsStatus()
        '폼디자인 모드에서는 실행 안함
        If Me.DesignMode = True Then Return
        ' Sender numbers are checked first, so a user missing both a sender number and identity
        ' verification sees only the sender-number notice.
        If VARS_COMBO.dtSenderNum.Rows.Count = 0 Then
            txtContents.Text = "등록된 발신번호가 없습니다. 발신번호를 먼저 등록하여 주세요. [발신번호 등록] 버튼을 클릭하면 등록할 수 있습니다."
            txtContents.Enabled = False

            btnSpCharAdd.Enabled = False
            btnAttachImage.Enabled = False
        ElseIf VARS_LOGIN_NAME_AUTH_TF = False Then
            txtContents.Text = "정보통신망법에 따라서 메시지를 보내기 위해서는 반드시 본인 확인을 거쳐야 합니다. [본인 인증] 버튼을 클릭하면 본인 인증이 가능합니다."
            txtContents.Enabled = False

            btnSpCharAdd.Enabled = False
            btnAttachImage.Enabled = False
        Else
            txtContents.Text = ""
            txtContents.Enabled = True

            btnSpCharAdd.Enabled = True
            btnAttachImage.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This reflects the lock set by sbInitSmsStatus, which disables the text box when a
    ''' requirement is missing. Template mode only makes the box read-only, so a template message
    ''' still counts as valid here.
    ''' </summary>
    Public Function fnGetValidTF() As Boolean
        Return txtContents.Enabled
    End Function

    Public Function fnGetSavedImage() As Boolean
        Return blnSavedImageTF
    End Function

    ''' <summary>
    ''' True means text sending (SMS/LMS/MMS) and False means talk sending. Setting a new value
    ''' raises CheckedChanged, which does the full mode switch.
    ''' </summary>
    Public Property fnSetMsgDiv As Boolean
        Set(TF As Boolean)
            rsMessageDiv.Checked = TF
        End Set
        Get
            Return rsMessageDiv.Checked
        End Get
    End Property

    '광고설정 임시 보관용
    Public Property fnSetAdverTF As Boolean
        Set(TF As Boolean)
            ' Recalculated right away, because the ad flag adds bytes in text mode and shows or
            ' hides the ad header and footer.
            blnAdverTF = TF
            sbContentsLengthCal()
        End Set
        Get
            Return blnAdverTF
        End Get
    End Property

    Public Property fnSetContents As String
        Set(strContents As String)
            ' Assigning the text raises TextChanged, so the byte count and message type are
            ' recomputed without a separate call.
            txtContents.Text = strContents
        End Set
        Get
            Return txtContents.Text
        End Get
    End Property

    ''' <summary>
    ''' This sets an MMS image from a local path given by the caller. Unlike the picker path, no
    ''' byte-size or pixel checks run here. Clearing the saved flag marks the image as a new upload
    ''' rather than one already stored on the server.
    ''' </summary>
    Public Sub fnSetMmsFile(MmsFile As String)
        pnlMmsImage.Visible = True
        picMmsImage.Image = RiverControl.RcUserLib.fnResizeImage(MmsFile, 350)
        blnSavedImageTF = False
        txtMmsFileName.Text = MmsFile.Substring(MmsFile.LastIndexOf("\"))
        strMmsFileName = MmsFile
        '유니크문자열 생성
        Randomize()
        ' The key is a minute-precision timestamp, an underscore, and CInt(Rnd()*100)+1. Because
        ' CInt rounds, that number ranges from 1 to 101.
        strMmsUUID = Now.ToString("yyMMddHHmm") & "_" & (CInt(Rnd() * 100) + 1).ToString
        sbContentsLengthCal()
    End Sub

    ''' <summary>
    ''' This reloads an image already stored for a message. The path is bucketed by the user key
    ''' modulo 10. For example, user key 1234 and message key 56 give mms/4/saved_1234_56.jpg.
    ''' </summary>
    Public Sub fnSetMmsImageServer(intMessageKey As Integer, strFileName As String)
        pnlMmsImage.Visible = True
        picMmsImage.Image = RiverControl.RcUserLib.fnGetUrlImage(String.Format(fnFilesUrl("http://files.example/Service/RenriLia/") & "mms/{0}/saved_{1}_{2}.jpg", VARS_LOGIN_USER_KEY Mod 10, VARS_LOGIN_USER_KEY, intMessageKey))
        ' Saved-image mode counts as MMS in sbContentsLengthCal even though strMmsFileName is left
        ' unchanged.
        blnSavedImageTF = True
        txtMmsFileName.Text = strFileName
        '유니크문자열 생성
        Randomize()
        strMmsUUID = Now.ToString("yyMMddHHmm") & "_" & (CInt(Rnd() * 100) + 1).ToString
        sbContentsLengthCal()
    End Sub

    Public Function fnGetKakaoButtonName() As String
        Return strKakaoButtonName
    End Function

    Public Function fnGetKakaoButtonUrl() As String
        Return strKakaoButtonUrl
    End Function

    Public Function fnGetKakaoTempCode() As String
        Return strKakaoTempCode
    End Function

    Public Function fnGetMmsFileName() As String
        Return strMmsFileName
    End Function

    Public Function fnGetMmsUUID() As String
        Return strMmsUUID
    End Function

    Public Function fnGetKakaoImageUrl() As String
        Return strKakaoImageUrl
    End Function
    Public Function fnGetKakaoImageLink() As String
        Return strKakaoImageLink
    End Function

    ''' <summary>
    ''' Whatever the emoticon dialog returns is appended at the caret's end. The append raises
    ''' TextChanged, so the byte count updates.
    ''' </summary>
    Private Sub btnKakaoEmoticon_Click(sender As Object, e As EventArgs) Handles btnKakaoEmoticon.Click
        Try
            Dim spCharInput As New RiverControl.frmTalkKakaoEmoticonInput(My.Resources.vitamin_icon)
            If spCharInput.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtContents.AppendText(spCharInput.fnGetChars())
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '특수문자 추가
    Private Sub btnSpCharAdd_Click(sender As Object, e As EventArgs) Handles btnSpCharAdd.Click
        Try
            Dim spCharInput As New RiverControl.frmSmsSpCharInput(My.Resources.vitamin_icon)
            If spCharInput.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtContents.AppendText(spCharInput.fnGetChars())
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '이미지 첨부
    Private Sub btnAttachImage_Click(sender As Object, e As EventArgs) Handles btnAttachImage.Click
        ' The same button attaches a file for MMS in text mode and picks a hosted image in talk
        ' mode.
        If rsMessageDiv.Checked = True Then
            '문자발송
            sbCallImageMms()
        Else
            '카카오 발송
            sbCallImageKakao()
        End If

    End Sub

    ''' <summary>
    ''' The chosen file passes three gates in order: file size, then pixel size, then the size of
    ''' whichever file will actually be sent. Each resize overwrites the same temp JPEG, and
    ''' strMmsFileName then points there instead of at the original.
    ''' </summary>
    Private Sub sbCallImageMms()
        Dim MmsFile As String = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '해당 파일위치 가져온다.
            MmsFile = OpenFileDialog1.FileName
            '파일의 사이즈를 체크한다.
            Dim strm As System.IO.Stream = OpenFileDialog1.OpenFile()
            '이미지를 가져온다.
            Dim tempImage As Image = Image.FromStream(strm)

            '파일용량이 256,000 보다 클경우 리사이징 여부를 묻는다.
            If strm.Length > 256000 Then
                ' Both sides must exceed 800 px to be offered the 800 resize. Declining does not
                ' return, so the final size check decides. Otherwise, only the 400 resize is
                ' offered, and declining cancels. For example, a 300,000-byte 1000×600 image gets
                ' the 400 offer.
                If tempImage.Width > 800 And tempImage.Height > 800 Then
                    If FUNC_MSGBOX.ShowMsg("이미지 파일은 256KB 보다 작아야 합니다. 리사이징을 통하여 크기를 줄이시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                        '리사이징
                        tempImage = RiverControl.RcUserLib.fnResizeImage(tempImage, 800)
                        MmsFile = VARS_PATH + "\temp\temp_mms.jpg"
                        tempImage.Save(MmsFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                    End If
                Else
                    If FUNC_MSGBOX.ShowMsg("이미지 파일은 256KB 보다 작아야 합니다. 자동으로 사이즈를 줄이시겠습니까? (화질이 저하될 수 있습니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                        '리사이징
                        tempImage = RiverControl.RcUserLib.fnResizeImage(tempImage, 400)
                        MmsFile = VARS_PATH + "\temp\temp_mms.jpg"
                        tempImage.Save(MmsFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Else
                        Return
                    End If
                End If
            End If

            '픽셀 확인
            If tempImage.Width > 1500 Or tempImage.Height > 1500 Then
                If FUNC_MSGBOX.ShowMsg("이미지 파일은 1500px × 1500px 이하로만 등록이 가능합니다. 리사이징을 통하여 크기를 줄이시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                    '리사이징
                    tempImage = RiverControl.RcUserLib.fnResizeImage(tempImage, 1500)
                    MmsFile = VARS_PATH + "\temp\temp_mms.jpg"
                    tempImage.Save(MmsFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                Else
                    Return
                End If
            End If

            '256KB
            '1. 리사이징 후에도 256KB 이하가 아니면 오류
            Dim strImgTest As New System.IO.FileInfo(MmsFile)
            '파일용량이 256,000 보다 클 경우 발송 정지
            If strImgTest.Length > 256000 Then
                FUNC_MSGBOX.ShowMsg("첨부한 이미지가 너무 커서 전송할 수 없습니다. 이미지를 256KB 이하로 조정하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return
            End If
            pnlMmsImage.Visible = True
            ' The preview gets its own Bitmap copy before the stream that backs tempImage is
            ' closed.
            picMmsImage.Image = New Bitmap(tempImage)
            strm.Close()
            blnSavedImageTF = False
            txtMmsFileName.Text = OpenFileDialog1.SafeFileName
            strMmsFileName = MmsFile
            '유니크문자열 생성
            strMmsUUID = Now.ToString("yyMMddHHmm") & "_" & (CInt(Rnd() * 100) + 1).ToString
            sbContentsLengthCal()
        End If
    End Sub

    ''' <summary>
    ''' This only stores the hosted image's URL and link. No local file is involved, and
    ''' strMmsFileName is left empty.
    ''' </summary>
    Private Sub sbCallImageKakao()
        Try
            Dim fKatalkImageSelect As New frmKakaoImageSelect
            If fKatalkImageSelect.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtMmsFileName.Text = fKatalkImageSelect.fnGetImageName
                strKakaoImageUrl = fKatalkImageSelect.fnGetImageUrl
                strKakaoImageLink = fKatalkImageSelect.fnGetImageLink
                pnlMmsImage.Visible = True
                picMmsImage.Image = RiverControl.RcUserLib.fnGetUrlImage(strKakaoImageUrl)

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub txtMmsFileRemove_Click(sender As Object, e As EventArgs) Handles txtMmsFileRemove.Click
        sbCallImageRemove()
        sbContentsLengthCal()
    End Sub

    ''' <summary>
    ''' This clears both the MMS state and the talk image state, but not the template or button. It
    ''' does not recount; callers run sbContentsLengthCal afterwards.
    ''' </summary>
    Public Sub sbCallImageRemove()
        blnSavedImageTF = False
        pnlMmsImage.Visible = False
        picMmsImage.Image = Nothing
        txtMmsFileName.Text = ""
        strMmsFileName = ""
        strMmsUUID = ""
        strKakaoImageUrl = ""
        strKakaoImageLink = ""
    End Sub
    ''' <summary>
    ''' The button toggles template mode. With no template code, it opens the picker. With a code,
    ''' it clears the template. Its caption names the mode a click will switch to.
    ''' </summary>
    Private Sub btnKakaoTemplateSelect_Click(sender As Object, e As EventArgs) Handles btnKakaoTemplateSelect.Click
        Try
            If strKakaoTempCode.Length = 0 Then
                Dim templateSelect As New frmKakaoTemplateSelect
                If templateSelect.ShowDialog = Windows.Forms.DialogResult.OK Then
                    '선택한 이미지 제거 처리
                    sbCallImageRemove()
                    btnKakaoTemplateSelect.Text = "친구톡"
                    strKakaoTempCode = templateSelect.fnGetTempCode
                    strKakaoTempMessage = templateSelect.fnGetTempMessage
                    strKakaoButtonName = templateSelect.fnGetButtonName
                    strKakaoButtonUrl = templateSelect.fnGetButtonUrl
                    lblKakaoTalk.Visible = True
                    txtContents.ReadOnly = True
                    ' This assignment triggers a recount before the ad flags below are reset. The
                    ' explicit recount at the end of the method makes the final type reflect the
                    ' finished state.
                    txtContents.Text = strKakaoTempMessage
                    txtKaKaoButton.Text = strKakaoButtonName
                    ' The button panel appears only when the template has both message text and a
                    ' button name.
                    If strKakaoTempMessage.Length > 0 And strKakaoButtonName.Length > 0 Then
                        pnlKakaoButton.Visible = True
                    Else
                        pnlKakaoButton.Visible = False
                    End If
                    ' Template messages turn the ad option off, and the host learns this through
                    ' AdverEnabledChange below.
                    blnAdverTF = False
                    blnAdverEnableTF = False
                    btnAttachLinkButton.Enabled = False
                    btnAttachImage.Enabled = False
                    btnSpCharAdd.Enabled = False
                    btnKakaoEmoticon.Enabled = False
                End If
            Else
                btnKakaoTemplateSelect.Text = "알림톡"
                strKakaoTempCode = ""
                strKakaoTempMessage = ""
                strKakaoButtonName = ""
                strKakaoButtonUrl = ""

                lblKakaoTalk.Visible = False
                txtContents.ReadOnly = False
                txtKaKaoButton.Text = ""
                pnlKakaoButton.Visible = False
                blnAdverEnableTF = True
                btnAttachLinkButton.Enabled = True
                btnAttachImage.Enabled = True
                btnSpCharAdd.Enabled = True
                btnKakaoEmoticon.Enabled = True
            End If
            RaiseEvent AdverEnabledChange(blnAdverEnableTF)
            sbContentsLengthCal()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' This toggles the link button. With no button set, it opens the setup dialog. With one set,
    ''' it clears it. Confirming the dialog with an empty name also clears it, and the caption
    ''' switches between "해제" and "버튼" to show the next action.
    ''' </summary>
    Private Sub btnAttachLinkButton_Click(sender As Object, e As EventArgs) Handles btnAttachLinkButton.Click
        Try
            If strKakaoButtonName.Length = 0 Then
                Dim buttonSetup As New frmKakaoButtonSet(strKakaoButtonName, strKakaoButtonUrl)
                If buttonSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If buttonSetup.fnGetKakaoButtonName.Length > 0 Then
                        pnlKakaoButton.Visible = True
                        strKakaoButtonName = buttonSetup.fnGetKakaoButtonName
                        strKakaoButtonUrl = buttonSetup.fnGetKakaoButtonUrl
                        txtKaKaoButton.Text = strKakaoButtonName
                        btnAttachLinkButton.Text = "해제"
                    Else
                        pnlKakaoButton.Visible = False
                        strKakaoButtonName = ""
                        strKakaoButtonUrl = ""
                        btnAttachLinkButton.Text = "버튼"
                    End If
                End If
            Else
                pnlKakaoButton.Visible = False
                strKakaoButtonName = ""
                strKakaoButtonUrl = ""
                btnAttachLinkButton.Text = "버튼"
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' This opens whatever URL is stored, including an empty one when no button is set.
    ''' </summary>
    Private Sub txtKaKaoButton_Click(sender As Object, e As EventArgs) Handles txtKaKaoButton.Click
        RiverControl.RcUserLib.fnShowWebPage(strKakaoButtonUrl)
    End Sub

    Private Sub lblAdverFooter_Click(sender As Object, e As EventArgs) Handles lblAdverFooter.Click
        FUNC_MSGBOX.ShowMsg("메시지 수신자가 위 번호로 전화를 걸면 등록정보의 광고 메시지 항목이 거부로 변경됩니다.", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' This runs only after load. Any image is dropped on every switch because MMS files and talk
    ''' images are not interchangeable. Checked means text mode, where the talk-only buttons are
    ''' disabled. Unchecked means talk mode, which requires a registered talk sender key.
    ''' </summary>
    Private Sub rsMessageDiv_CheckedChanged() Handles rsMessageDiv.CheckedChanged
        Dim blnSmsButtonEnabled As Boolean = False
        Dim blnKakaoButtonEnabled As Boolean = True

        If FORM_LOAD_COMPLETE_TF = True Then
            If Me.DesignMode = True Then Return
            sbCallImageRemove()
            If rsMessageDiv.Checked = True Then
                'Sms 설정
                btnKakaoEmoticon.Enabled = blnSmsButtonEnabled And blnValidTF

                btnAttachLinkButton.Text = "버튼"
                btnKakaoTemplateSelect.Enabled = blnSmsButtonEnabled And blnValidTF
                btnKakaoTemplateSelect.Text = "알림톡"
                btnAttachLinkButton.Enabled = blnSmsButtonEnabled And blnValidTF

                pnlContents.BackColor = Color.WhiteSmoke

                lblAdverFooter.Size = New Size(lblAdverFooter.Width, 36)
                lblAdverFooter.Text = "무료수신거부" & vbCrLf & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                lblAdverFooter.TextAlign = ContentAlignment.TopLeft
                lblAdverFooter.ForeColor = Color.Gray
                lblAdverFooter.BackColor = Color.WhiteSmoke

                lblAdverHeader.ForeColor = Color.Gray
                lblAdverHeader.BackColor = Color.WhiteSmoke

                ' The template and button state are cleared because text messages cannot carry
                ' them.
                strKakaoTempCode = ""
                strKakaoTempMessage = ""
                strKakaoButtonName = ""
                strKakaoButtonUrl = ""

                lblKakaoTalk.Visible = False
                txtContents.ReadOnly = False
                txtKaKaoButton.Text = ""
                pnlKakaoButton.Visible = False

                btnAttachImage.Enabled = True
                btnSpCharAdd.Enabled = True
            Else
                'KakaoTalk 설정
                If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                    ' Without a sender key the switch cannot stay in talk mode. Declining flips
                    ' the switch back to text mode. That raises this handler again for text setup,
                    ' so the current run returns.
                    If FUNC_MSGBOX.ShowMsg("카카오톡 메시지을 위해서 카카오톡채널 아이디를 먼저 등록하여야 합니다. 지금 등록하시겠습니까?",
                                           MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                        Try
                            Dim frmMessageConfig As New frmConfigMessage("F")
                            frmMessageConfig.ShowDialog()

                            If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                                ' If the channel is still not registered, the switch is flipped
                                ' back to text sending. Once it is, this handler runs again for
                                ' the talk-mode setup below; the Return skips the rest of this run.
                                rsMessageDiv.Checked = True
                            Else
                                ' The switch value has not changed here, so no event fires. The
                                ' handler is called directly to run the talk-mode setup now that
                                ' the key exists.
                                rsMessageDiv_CheckedChanged()
                            End If
                        Catch ex As Exception

                        End Try
                        Return
                    Else
                        rsMessageDiv.Checked = True
                        Return
                    End If
                Else
                    btnKakaoEmoticon.Enabled = blnKakaoButtonEnabled And blnValidTF
                    btnKakaoTemplateSelect.Enabled = blnKakaoButtonEnabled And blnValidTF
                    btnAttachLinkButton.Enabled = blnKakaoButtonEnabled And blnValidTF

                    pnlContents.BackColor = Color.FromArgb(186, 206, 224)
                    lblAdverFooter.Size = New Size(lblAdverFooter.Width, 24)
                    lblAdverFooter.Text = "수신거부: 홈 > 채널 차단"
                    lblAdverFooter.TextAlign = ContentAlignment.TopRight
                    lblAdverFooter.ForeColor = Color.FromArgb(74, 82, 90)
                    lblAdverFooter.BackColor = Color.FromArgb(186, 206, 224)

                    lblAdverHeader.ForeColor = Color.FromArgb(38, 38, 38)
                    lblAdverHeader.BackColor = Color.FromArgb(186, 206, 224)

                    ' A button name kept from earlier talk use brings its panel back.
                    If strKakaoButtonName.Length > 0 Then
                        pnlKakaoButton.Visible = True
                    End If
                End If
            End If
            ' Both modes end with ads allowed. The event is raised only on a change from False,
            ' such as after a template disabled ads.
            If blnAdverEnableTF = False Then
                blnAdverEnableTF = True
                RaiseEvent AdverEnabledChange(blnAdverEnableTF)
            End If

            sbContentsLengthCal()
        End If
    End Sub

    Private Sub txtContents_TextChanged(sender As Object, e As EventArgs) Handles txtContents.TextChanged
        sbContentsLengthCal()
    End Sub
    ''' <summary>
    ''' This recomputes the byte count, shows or hides the ad header and footer, picks the message
    ''' type, and raises MsgTypeChange on every call, even if the type is unchanged. Exceptions, for
    ''' example from GetEncoding, are reported, and that recount is skipped.
    ''' </summary>
    Private Sub sbContentsLengthCal()
        Try
            ' Counted in the Korean code page 949: a Hangul syllable counts 2 bytes and an ASCII
            ' letter 1, so "안녕abc" is 7 bytes.
            intSmsByteCount = System.Text.Encoding.GetEncoding(949).GetByteCount(txtContents.Text)
            If blnAdverTF = True Then
                lblAdverHeader.Visible = True
                lblAdverFooter.Visible = True
            Else
                lblAdverHeader.Visible = False
                lblAdverFooter.Visible = False
            End If

            If rsMessageDiv.Checked = True Then
                '문자발송
                If blnAdverTF = True Then
                    ' In text mode an ad message adds 34 bytes to the count. For example, 70 bytes
                    ' of text with ads on gives 104, which makes it LMS.
                    intSmsByteCount += 34
                End If

                ' An image forces MMS whatever the length. Otherwise 80 bytes or more is LMS, so
                ' exactly 80 is already LMS and 79 stays SMS.
                If blnSavedImageTF = True Or strMmsFileName.Length > 0 Then
                    strMsgType = "MMS"
                    txtSmsDiv.Text = "멀티 (" & RiverControl.RcUserLib.fnFormatComma(intSmsByteCount) & "/2,000)"
                Else
                    If intSmsByteCount >= 80 Then
                        strMsgType = "LMS"
                        txtSmsDiv.Text = "장문 (" & RiverControl.RcUserLib.fnFormatComma(intSmsByteCount) & "/2,000)"
                    Else
                        strMsgType = "SMS"
                        txtSmsDiv.Text = "단문 (" & intSmsByteCount & "/80)"
                    End If
                End If
            Else
                ' In talk mode, an image takes precedence over a template, and the ad bytes are
                ' not added. The plain template type shows no count because its text comes fixed
                ' from the template.
                If strKakaoImageUrl.Length > 0 Then
                    strMsgType = "TALKIMG"
                    txtSmsDiv.Text = "이미지톡 (" & intSmsByteCount & "/2,000)"
                ElseIf strKakaoTempCode.Length > 0 Then
                    strMsgType = "TALK"
                    txtSmsDiv.Text = "알림톡"
                Else
                    strMsgType = "TALKF"
                    txtSmsDiv.Text = "친구톡 (" & intSmsByteCount & "/2,000)"
                End If
            End If
            RaiseEvent MsgTypeChange(strMsgType)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class

' Provides a dialog that adds or edits a chat image record, validating a picked picture, uploading
' it for new records and saving it through a stored procedure. A positive intImageKey makes Load
' fill the form from the database and lock the file picker; zero means a new image. Picking a file
' resizes and checks the picture, leaving its local path in strImageFileName. OK validates, posts
' that file to the upload service only for new images, then passes the returned image URL to
' sbSave, whose success closes the dialog with OK.
Imports System.IO
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports System.Net.Http.Headers
Imports System.Drawing.Imaging
Imports System.Data.SqlClient

Public Class frmConfigTalkImageAdd
    ''' <summary>
    ''' Set by the caller before the form loads; 0 selects new-image mode and any positive value
    ''' loads that record for editing.
    ''' </summary>
    Property intImageKey As Integer = 0
    ''' <summary>
    ''' Local path of the file to upload; empty until a pick passes every check in
    ''' btnImageFileName_Click.
    ''' </summary>
    Private strImageFileName As String = ""

    Private Sub frmConfigTalkImageAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If intImageKey > 0 Then update_info()
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            ' The query is filtered by both the logged-in user key and the image key.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_USER_AUTOTALK_IMAGE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                    New SqlParameter("@ImageKey", intImageKey))

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so with several rows the last one's
                ' values are shown.
                For Each dr As DataRow In dt.Rows
                    txtImageTitle.Text = dr("ImageTitle").ToString
                    txtImageFileName.Text = dr("ImageFileName").ToString
                    chkUseTF.Checked = CBool(dr("UseTF"))

                    ' An existing record's file cannot be replaced here; only title and UseTF are
                    ' editable.
                    txtImageFileName.Enabled = False
                    btnImageFileName.Enabled = False
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are locked before checking; btnOk_Click re-enables them itself on failure, or
        ' in its Finally block on success.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtImageTitle.Text.Length = 0 Then
            ShowMsg("이미지 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf intImageKey = 0 And strImageFileName.Length = 0 Then
            ShowMsg("이미지를 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Dim strImageUrlKakao As String = ""

            ' Only new records upload; an edit goes straight to sbSave with an empty URL.
            If intImageKey = 0 And strImageFileName.Length > 0 Then
                '// 이미지 신규 등록 시 카카오 서버 업로드
                Using formData As New MultipartFormDataContent()
                    Dim streamContent = New StreamContent(File.OpenRead(strImageFileName))
                    streamContent.Headers.ContentType = New MediaTypeHeaderValue("image/jpeg")
                    formData.Headers.Add("auth_key", "YOUR_AUTH_KEY")
                    formData.Headers.Add("siteid", "YOUR_SITE_ID")
                    formData.Add(New StringContent(txtImageTitle.Text), "name")
                    formData.Add(streamContent, "image", strImageFileName)

                    Using client = New HttpClient()
                    ' Result blocks the UI thread until the upload answers; a non-success status
                    ' throws and lands in the Catch below.
                    Using response = client.PostAsync("https://api.biztalk.co.kr/v1/ft/upload_image", formData).Result
                    response.EnsureSuccessStatusCode()
                    client.Dispose()
                    Dim result = response.Content.ReadAsStringAsync().Result

                    If result.Length > 0 Then
                        Dim obj = JObject.Parse(result)
                        ' The URL is kept only when the JSON body's code field reads 200;
                        ' otherwise it stays empty and the failure message is shown.
                        If obj.SelectToken("code").ToString = "200" Then
                            strImageUrlKakao = obj.SelectToken("image").ToString
                        End If
                    End If
                    End Using
                    End Using
                End Using
            End If

            If intImageKey > 0 Or strImageUrlKakao.Length > 0 Then
                sbSave(strImageUrlKakao)
            Else
                ShowMsg("카카오톡 서버로 이미지를 등록할 수 없습니다.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End Try
    End Sub

    Private Sub sbSave(strImageUrlKakao As String)
        Try
            Cursor = Cursors.WaitCursor

            ' One procedure serves both insert and update, told apart by ImageKey; a scalar above
            ' 0 counts as success.
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_USER_AUTOTALK_IMAGE_INSERT",
                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@ImageKey", intImageKey),
                                        New SqlParameter("@ImageTitle", txtImageTitle.Text),
                                        New SqlParameter("@ImageUrlKakao", strImageUrlKakao),
                                        New SqlParameter("@ImageFileName", txtImageFileName.Text),
                                        New SqlParameter("@UseTF", chkUseTF.Checked))) > 0 Then

                ' Success is logged as a work entry before the dialog is closed.
                fnAddWorking(WORK_INSERT, "[설정] 카카오톡 이미지 등록(" & txtImageTitle.Text & ")", 0, 0, 0, 0, False)

                ShowMsg("카카오톡 이미지가 등록되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal form and reports OK to the caller.
                DialogResult = Windows.Forms.DialogResult.OK

            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnImageFileName_Click(sender As Object, e As EventArgs) Handles btnImageFileName.Click
        Try
            Dim strFileName As String = ""

            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                strFileName = OpenFileDialog1.FileName

                '// 파일 정보 취득
                Using st As System.IO.Stream = OpenFileDialog1.OpenFile
                ' img is passed through fnReplaceImage on every resize, so the Finally block below
                ' disposes only the image still in use.
                Dim img As Image = Image.FromStream(st)
                Try

                '// 500KB 초과인 경우 사이즈 리사이징
                If st.Length > 500000 Then
                    ' Both sides must exceed 720 to take the 720 resize; any other picture over
                    ' 500000 bytes is resized with 500 instead.
                    If img.Width > 720 And img.Height > 720 Then
                        '// 가로세로 720px 초과할 경우 720 사이즈 리사이징
                        img = fnReplaceImage(img, RiverControl.RcUserLib.fnResizeImage(img, 720))
                        ' Every resize path writes the same working file. A pick that passes the
                        ' checks is copied to the upload file.
                        strFileName = VARS_PATH & "\temp\temp_talk_pick.jpg"
                        img.Save(strFileName, ImageFormat.Jpeg)
                    Else
                        '// 가로세로 720px 이하이나 500KB 초과인 경우 500 사이즈 리사이징
                        img = fnReplaceImage(img, RiverControl.RcUserLib.fnResizeImage(img, 500))
                        strFileName = VARS_PATH & "\temp\temp_talk_pick.jpg"
                        img.Save(strFileName, ImageFormat.Jpeg)
                    End If
                End If

                ' This runs after the size-driven resize, so an image still wider or taller than
                ' 720 needs the user's consent or the pick is abandoned.
                If img.Width > 720 Or img.Height > 720 Then
                    '// 가로세로 720px 보다 크면 리사이징 작업 해준다.
                    If ShowMsg("이미지 파일은 720px × 720px 이하로만 등록이 가능합니다. 리사이징을 통하여 크기를 줄이시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.Yes Then
                        img = fnReplaceImage(img, RiverControl.RcUserLib.fnResizeImage(img, 720))
                        strFileName = VARS_PATH & "\temp\temp_talk_pick.jpg"
                        img.Save(strFileName, ImageFormat.Jpeg)
                    Else
                        Exit Sub
                    End If
                End If

                ' strFileName is still the original path when no resize happened, so the original
                ' file's size is checked then.
                Dim fi As New System.IO.FileInfo(strFileName)
                If fi.Length > 500000 Then
                    ShowMsg("첨부한 이미지가 너무 커서 전송할 수 없습니다. 이미지를 500KB 이하로 조정하여 주시기 바랍니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
                ElseIf img.Width < 500 Then
                    ShowMsg("이미지 가로 사이즈는 500px 이상이어야 합니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
                ElseIf (CSng(img.Width) / CSng(img.Height) > 2.0F) Then
                    ShowMsg("이미지 파일은 최소 2:1 비율 이상이어야 합니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
                ElseIf (CSng(img.Width) / CSng(img.Height) < 0.75F) Then
                    ShowMsg("이미지 파일은 최대 3:4 비율 이하여야 합니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
                Else
                    ' A differing path means a resize wrote the pick file.
                    If strFileName <> OpenFileDialog1.FileName Then
                        strFileName = VARS_PATH & "\temp\temp_talk.jpg"
                        File.Copy(VARS_PATH & "\temp\temp_talk_pick.jpg", strFileName, True)
                    End If
                    strImageFileName = strFileName
                    ' The box shows only the picked file's name, while the upload uses
                    ' strImageFileName.
                    txtImageFileName.Text = OpenFileDialog1.SafeFileName
                End If
                Finally
                    img.Dispose()
                End Try
                End Using
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Function fnReplaceImage(img As Image, newImg As Image) As Image
        ' The old image is disposed only when the resize returned a new instance, so returning the
        ' same object never disposes an image still in use.
        If newImg IsNot img Then img.Dispose()
        Return newImg
    End Function
End Class

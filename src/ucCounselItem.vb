' A card control for one counsel or member entry that loads its picture in the background and
' raises click events carrying its stored keys. A caller first calls one of the fnSetMember
' overloads or fnSetCounsel, which store the keys and a mode number in fields and then start
' BackgroundWorker1. DoWork reads those shared fields, fetches the image off the UI thread and
' hands it to pnlAttachImage through Invoke. fnSetCounselText fills the labels, fnSetSelectTF
' swaps the highlight artwork, and the click handlers raise Selected, MemberClick or CounselClick
' with the stored member and counsel keys.
Imports System.ComponentModel
Public Class ucCounselItem
    ''' <summary>
    ''' Picks the DoWork branch: 1 loads a history photo by photo key, 2 loads a member photo, and 3
    ''' loads a counsel attachment; any other value loads nothing.
    ''' </summary>
    Dim intPhotoType As Integer = 1
    Dim intMemberKey As Integer = 0
    Dim intPhotoKey As Integer = 0
    Dim intCounselKey As Integer = 0
    Dim blnPhotoTF As Boolean = False
    ''' <summary>
    ''' Used only in mode 2, where it is passed with blnPhotoTF to fnGetMemberPhoto.
    ''' </summary>
    Public Property dtpPhotoRegDate As DateTime = Now
    Dim blnSelectTF As Boolean = False

    ''' <summary>
    ''' 카드 선택시 이벤트
    ''' </summary>
    ''' <param name="strCounselName">이름</param>
    ''' <param name="intMemberKey">회원식별키</param>
    ''' <param name="intCounselKey">상담식별키</param>
    Public Event Selected(ByVal strCounselName As String, ByVal intMemberKey As Integer, ByVal intCounselKey As Integer)
    ''' <summary>
    ''' 이름 클릭시 이벤트
    ''' </summary>
    ''' <param name="intMemberKey">회원식별키</param>
    ''' <param name="intCounselKey">상담식별키</param>
    Public Event MemberClick(ByVal intMemberKey As Integer, ByVal intCounselKey As Integer)
    ''' <summary>
    ''' 상담 이벤트 클릭시 이벤트
    ''' </summary>
    ''' <param name="intMemberKey">회원식별키</param>
    ''' <param name="intCounselKey">상담식별키</param>
    Public Event CounselClick(ByVal intMemberKey As Integer, ByVal intCounselKey As Integer)

    Private Sub ucCounselItem_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' These styles are set when the control loads, so later card repaints draw
        ' double-buffered.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)                                              ' 더블버퍼로딩
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()
    End Sub

    Public Sub fnSetMember(ByVal MemberKey As Integer, ByVal PhotoKey As Integer)
        Try
            intPhotoType = 1
            intMemberKey = MemberKey
            intPhotoKey = PhotoKey

            ' The fields above are already overwritten before this call; if the worker is still
            ' busy, RunWorkerAsync throws InvalidOperationException, which is caught and reported.
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Public Sub fnSetMember(ByVal MemberKey As Integer, ByVal PhotoTF As Boolean, ByVal PhotoRegDate As Date)
        Try
            intPhotoType = 2
            intMemberKey = MemberKey
            blnPhotoTF = PhotoTF
            dtpPhotoRegDate = PhotoRegDate

            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Public Sub fnSetCounsel(ByVal MemberKey As Integer, ByVal CounselKey As Integer)
        Try
            intPhotoType = 3
            intMemberKey = MemberKey
            intCounselKey = CounselKey

            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try

            Dim Bmp As Image = Nothing
            Select Case intPhotoType
                Case 1
                    ' The folder comes from the logged-in user's key rather than intMemberKey;
                    ' photo key 42 gives a file named p_42.jpg under that user's History folder.
                    Bmp = RiverControl.RcUserLib.fnGetUrlImage(fnFilesUrl("http://crm-files.example/") & VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/" & "History/" & "p_" & intPhotoKey & ".jpg")
                Case 2
                    Bmp = FUNC_MEMBER.fnGetMemberPhoto(intMemberKey, blnPhotoTF, dtpPhotoRegDate)
                Case 3
                    ' Counsel files are bucketed by the login user key Mod 10, so user key 1234
                    ' and counsel key 7 give counsel/4/1234/c_7.jpg.
                    Bmp = RiverControl.RcUserLib.fnGetUrlImage(fnFilesUrl("http://crm-files.example") & VARS_FTP.FtpWorkDir & "counsel/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/c_" & intCounselKey & ".jpg")
            End Select
            ' A Nothing result leaves any earlier background image in place.
            If Bmp IsNot Nothing Then
                ' DoWork runs on a pool thread, so the control is updated on its UI thread through
                ' Invoke.
                Invoke(New MethodInvoker(Sub() pnlAttachImage.BackgroundImage = Bmp))
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    '선택여부 지정
    Public Sub fnSetSelectTF(ByVal SelTF As Boolean)
        blnSelectTF = SelTF
        If blnSelectTF Then
            btnImage.Image = My.Resources.counsel_gallery_top_over
            pnlCounselDate.BackgroundImage = My.Resources.counsel_gallery_bottom_over
        Else
            btnImage.Image = My.Resources.counsel_gallery_top
            pnlCounselDate.BackgroundImage = My.Resources.counsel_gallery_bottom
        End If
    End Sub

    ''' <summary>
    ''' 상담 텍스트 설정
    ''' </summary>
    ''' <param name="MemberNo">회원번호</param>
    ''' <param name="MemberName">회원이름</param>
    ''' <param name="NickName">회원별명</param>
    ''' <param name="CounselContents">상담내용</param>
    Public Sub fnSetCounselText(ByVal MemberNo As String, ByVal MemberName As String, ByVal NickName As String, ByVal CounselContents As String)
        Try
            ' Only the text before the first line separator is kept.
            If CounselContents.Split(vbCrLf).Length > 0 Then
                CounselContents = CounselContents.Split(vbCrLf)(0)
            End If
            ' Longer text is cut to 20 characters plus "...", so a 25-character line shows as 23
            ' characters.
            If CounselContents.Length > 20 Then
                CounselContents = CounselContents.Substring(0, 20) & "..."
            End If

            ' An empty number shows only the name; name Kim with number 007 shows Kim(007).
            If MemberNo.Length > 0 Then
                txtMemberName.Text = MemberName & "(" & MemberNo & ")"
            Else
                txtMemberName.Text = MemberName
            End If

            txtNickName.Text = NickName
            txtCounselContents.Text = CounselContents

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '클릭
    Private Sub btnImage_Click(sender As Object, e As EventArgs) Handles btnImage.Click
        ' The control's own Name is passed as the name argument.
        RaiseEvent Selected(Me.Name, intMemberKey, intCounselKey)
    End Sub

    '더블클릭
    Private Sub btnImage_DoubleClick(sender As Object, e As EventArgs) Handles btnImage.DoubleClick
        ' With no image loaded yet, or after a failed load, a message is shown instead of the
        ' viewer.
        If pnlAttachImage.BackgroundImage Is Nothing Then
            FUNC_MSGBOX.ShowMsg("등록된 사진이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim _frmPhotoView As New RiverControl.frmPhotoView(My.Resources.vitamin_icon, pnlAttachImage.BackgroundImage)

            _frmPhotoView.Show()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    '회원이름 클릭
    Private Sub txtMemberName_Click(sender As Object, e As EventArgs) Handles txtMemberName.Click
        ' Carries the same keys set by the last fnSetMember or fnSetCounsel call.
        RaiseEvent MemberClick(intMemberKey, intCounselKey)
    End Sub
    '상담 클릭
    Private Sub txtCounselContents_Click(sender As Object, e As EventArgs) Handles txtCounselContents.Click
        ' Both keys come from the last setter call, so intCounselKey is still 0 after a
        ' fnSetMember call on a new card.
        RaiseEvent CounselClick(intMemberKey, intCounselKey)
    End Sub
End Class

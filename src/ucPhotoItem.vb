''' <summary>
''' A user control that shows one photo thumbnail with its registration date and reports clicks to
''' its owner. The constructor stores the photo key and date. On load, a background worker downloads
''' the image from a URL built from VARS.VARS_LOGIN_USER_KEY and the photo key. It then switches to
''' the UI thread to scale the image, place it and fill the date label. Hovering changes the
''' background colour, and clicking the picture or the date label raises Click with the key, memo
''' and flag.
''' </summary>
Public Class ucPhotoItem

#Region "Public Property"

    Public Property intPhotoKey As Integer = 0
    Public Property dtpRegDate As Date = Now
    Public Property strPhotoMemo As String = ""
    Public Property blnImportantTF As Boolean = False

#End Region

#Region "Constructor"

    Public Sub New(ByVal PhotoKey As Integer, ByVal RegDate As Date)

        InitializeComponent()

        intPhotoKey = PhotoKey
        dtpRegDate = RegDate

    End Sub

#End Region

#Region "제어"

    Private Sub ucMemberItem_Load(sender As Object, e As EventArgs) Handles Me.Load

        If (BackgroundWorkerPhoto.IsBusy) Then

            BackgroundWorkerPhoto.CancelAsync()

        End If

        BackgroundWorkerPhoto.RunWorkerAsync()

    End Sub

    Private Sub BackgroundWorkerPhoto_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerPhoto.DoWork

        Try

            '### 이미지를 설정한다.
            Dim bImage As Image = RiverControl.RcUserLib.fnGetUrlImage(Trim(fnFilesUrl("http://photos.example/Service/RenriLia/") & "member/" + CStr(VARS.VARS_LOGIN_USER_KEY) + "/History/p_" + CStr(intPhotoKey) + ".jpg"))

            ' DoWork runs off the UI thread, so all control updates are marshalled through Invoke.
            Me.Invoke(Sub()
            If bImage IsNot Nothing Then

                Dim iW As Integer = bImage.Size.Width
                Dim iH As Integer = bImage.Size.Height

                Dim iTargetW = 198
                Dim iTargetH = 115

                ' Scales to cover the 198x115 box, not fit it: a 100x200 image gives 0.5 < 1.72,
                ' so the width becomes 198 and the height becomes 200/100*198 = 396.
                If CDbl(iTargetW) / CDbl(iTargetH) > CDbl(iW) / CDbl(iH) Then
                    iH = CInt(iH / iW * iTargetW)
                    iW = iTargetW
                Else
                    iW = CInt(iW / iH * iTargetH)
                    iH = iTargetH
                End If

                picMemberPhoto.Size = New Size(iW, iH)
                ' Centres the picture, and the offset goes negative when it overflows. For the
                ' 198x396 case, y = CInt(-140.5) = -140, so the extra height is clipped equally
                ' top and bottom.
                picMemberPhoto.Location = New Point(CInt((iTargetW - iW) / 2), CInt((iTargetH - iH) / 2))
                picMemberPhoto.Image = bImage

            Else

                picMemberPhoto.Image = Nothing

            End If

            lblRegDate.Text = RiverControl.RcUserLib.fnFormatDate(dtpRegDate)
            End Sub)

        Catch ex As Exception

            ' On any failure, the picture is cleared on the UI thread and the error is reported
            ' under the control's Text.
            Me.Invoke(Sub() picMemberPhoto.Image = Nothing)
            FUNC_COMMON.fnErrorReport(Text, ex)

        End Try

    End Sub

    Private Sub picMemberPhoto_MouseEnter(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseEnter
        Me.BackColor = Color.SteelBlue
    End Sub

    Private Sub lblMemberName_MouseEnter(sender As Object, e As EventArgs) Handles lblRegDate.MouseEnter
        Me.BackColor = Color.SteelBlue
    End Sub

    Private Sub picMemberPhoto_MouseLeave(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseLeave
        Me.BackColor = Color.LightBlue
    End Sub

    Private Sub lblMemberName_MouseLeave(sender As Object, e As EventArgs) Handles lblRegDate.MouseLeave
        Me.BackColor = Color.LightBlue
    End Sub

    Private Sub lblMemberName_Click(sender As Object, e As EventArgs) Handles lblRegDate.Click
        ' The picture and the date label both raise the same Click, so either target selects the
        ' photo.
        RaiseEvent Click(intPhotoKey, strPhotoMemo, blnImportantTF)
    End Sub

    Private Sub picMemberPhoto_Click(sender As Object, e As EventArgs) Handles picMemberPhoto.Click
        RaiseEvent Click(intPhotoKey, strPhotoMemo, blnImportantTF)
    End Sub

#End Region

#Region "Public Event"

    Public Event Click(ByVal intPhotoKey As Integer, ByVal strPhotoMemo As String, ByVal blnImportantTF As Boolean)

#End Region

End Class

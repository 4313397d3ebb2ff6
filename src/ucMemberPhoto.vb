''' <summary>
''' Displays one member photo scaled to fill the control and opens it in a separate viewer window
''' when clicked. The photo comes either from a URL or from fnGetMemberPhoto for a member key. Both
''' setters fall back to fnInitMemberPhoto on empty input or when no image comes back. Otherwise
''' they pass the image to sbImageValidate, which sizes, centres and assigns it. The stored key and
''' URL are used only in the error report from the click handler.
''' </summary>
Public Class ucMemberPhoto
    Private intMemberKey As Integer = 0
    Private strImageUrl As String = ""
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Function fnGetImage() As Image
        Return picMemberPhoto.Image
    End Function
    Public Sub fnSetMemberPhoto(ByVal ImageUrl As String)
        If ImageUrl.Length = 0 Then
            Call fnInitMemberPhoto()
        Else
            Dim imgMember As Drawing.Image = RiverControl.RcUserLib.fnGetUrlImage(ImageUrl)

            If IsNothing(imgMember) Then
                Call fnInitMemberPhoto()
            Else
                ' Only the URL is recorded here; the member key keeps whatever value it already
                ' had.
                strImageUrl = ImageUrl
                Call sbImageValidate(imgMember)
            End If
        End If
    End Sub
    Public Sub fnSetMemberPhoto(ByVal MemberKey As Integer, ByVal bPhotoTF As Boolean, ByVal dtPhotoRegDate As DateTime)
        If MemberKey = 0 Then
            Call fnInitMemberPhoto()
        Else
            Dim imgUser As Drawing.Image = fnGetMemberPhoto(MemberKey, bPhotoTF, dtPhotoRegDate)

            If IsNothing(imgUser) Then
                Call fnInitMemberPhoto()
            Else
                intMemberKey = MemberKey
                Call sbImageValidate(imgUser)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scales the image to cover the control on both axes while keeping its aspect ratio, then
    ''' centres it so the overflow falls equally off opposite edges. For a 100x100 control and a
    ''' 200x100 image, the control ratio of 1 is not above 2. So the width becomes 2*100=200, the
    ''' height 100, and the location (-50, 0). Any exception is swallowed and the image is not
    ''' assigned.
    ''' </summary>
    Private Sub sbImageValidate(ByVal imgMember As Drawing.Image)
        Try
            Dim nNewWidth As Integer = imgMember.Size.Width
            Dim nNewHeight As Integer = imgMember.Size.Height
            Dim nWidth As Integer = Me.Size.Width
            Dim nHeight As Integer = Me.Size.Height

            If ((nWidth / nHeight) > (nNewWidth / nNewHeight)) Then
                nNewHeight = (nNewHeight / nNewWidth) * nWidth
                nNewWidth = nWidth
            Else
                nNewWidth = (nNewWidth / nNewHeight) * nHeight
                nNewHeight = nHeight
            End If

            Me.picMemberPhoto.Size = New Drawing.Size(nNewWidth, nNewHeight)
            Me.picMemberPhoto.Location = New Drawing.Point(((nWidth - nNewWidth) / 2), ((nHeight - nNewHeight) / 2))
            Me.picMemberPhoto.Image = imgMember
        Catch ex As Exception

        End Try
    End Sub
    Public Sub fnInitMemberPhoto()
        intMemberKey = 0
        strImageUrl = ""
        If picMemberPhoto.Image IsNot Nothing Then
            picMemberPhoto.Image = Nothing
            ' Restores a full-size box at the origin, undoing the enlarged, offset layout left by
            ' sbImageValidate.
            picMemberPhoto.Size = New Drawing.Size(Me.Size.Width, Me.Size.Height)
            picMemberPhoto.Location = New Drawing.Point(0, 0)
        End If
    End Sub
    Private Sub picMemberPhoto_Click(sender As Object, e As EventArgs) Handles picMemberPhoto.Click
        If picMemberPhoto.Image IsNot Nothing Then
            Try
                Dim frm As New RiverControl.frmPhotoView(My.Resources.vitamin_icon, picMemberPhoto.Image)
                frm.Show()
            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex, "MemberKey: " & intMemberKey & "/strImageUrl: " + strImageUrl)
            End Try
        End If
    End Sub
End Class

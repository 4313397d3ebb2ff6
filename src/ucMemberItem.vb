''' <summary>
''' Shows one member as a tile. On load it displays a locally cached photo for the member key when
''' the photo flag is set, and otherwise shows the member's name in a label. The key, name and flag
''' are set only by the constructor and are read by the Load handler, so they must be passed at
''' construction. Hovering over the photo or the label highlights the tile and raises MemberChange.
''' Clicking either one raises Click with the tile itself as sender, so handlers receive the item
''' rather than its child control.
''' </summary>
Public Class ucMemberItem
    Public Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event MemberChange(ByVal sender As Object, ByVal e As System.EventArgs)
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private blnPhotoTF As Boolean = false
    Public Sub New(ByVal InMemberKey As Integer, ByVal InMemberName As String, ByVal PhotoTF As Boolean)
        InitializeComponent()
        intMemberKey = InMemberKey
        strMemberName = InMemberName
        blnPhotoTF = PhotoTF
    End Sub
    Private Sub ucMemberItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim strThumb As String = Trim(fnFilesUrl("http://photos.example/Service/RenriLia/") & "member/" & VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg")
            Try
                Dim strFile As String = VARS_PATH + "\Photo\" + "m_" & intMemberKey & ".jpg"
                ' A false flag skips the file check entirely, so even an existing cached file is
                ' not shown.
                If blnPhotoTF = True Then
                    '삭제되어있거나 동기화 대상이 아닐경우 로컬 이미지 있어도 보여주지않음
                    If System.IO.File.Exists(strFile) = True Then
                        ' Read through a stream: Mono's image loader takes the path's backslashes
                        ' as part of the name, where MONO_IOMAP maps them to folders.
                        picMemberPhoto.Image = System.Drawing.Bitmap.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(strFile)))
                    End If
                End If
            Catch ex As Exception
                ' A failed read or decode leaves no image, so the name label below is shown
                ' instead.
                picMemberPhoto.Image = Nothing
            End Try
        Catch ex As Exception
            ' Exceptions that reach this point are reported, and the tile still falls through to
            ' the name display below.
            Call fnErrorReport(Me.Text, ex)
        End Try

        ' Exactly one of the photo and the label ends up visible, whichever way loading went.
        If picMemberPhoto.Image Is Nothing Then
            If strMemberName.Length > 0 Then
                lblMemberName.Text = fnGetName(intMemberKey, strMemberName)
            Else
                ' An empty name shows a fixed placeholder text instead of going through fnGetName.
                lblMemberName.Text = "(모름)"
            End If
            lblMemberName.Visible = True
            picMemberPhoto.Visible = False
        Else
            lblMemberName.Text = ""
            lblMemberName.Visible = False
            picMemberPhoto.Visible = True
        End If
    End Sub
    Private Sub picMemberPhoto_MouseEnter(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseEnter
        Me.BackColor = Color.SteelBlue
        RaiseEvent MemberChange(Me, e)
    End Sub
    Private Sub lblMemberName_MouseEnter(sender As Object, e As EventArgs) Handles lblMemberName.MouseEnter
        Me.BackColor = Color.SteelBlue
        RaiseEvent MemberChange(Me, e)
    End Sub
    Private Sub picMemberPhoto_MouseLeave(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseLeave
        Me.BackColor = Color.LightBlue
    End Sub
    Private Sub lblMemberName_MouseLeave(sender As Object, e As EventArgs) Handles lblMemberName.MouseLeave
        Me.BackColor = Color.LightBlue
    End Sub
    Private Sub lblMemberName_Click(sender As Object, e As EventArgs) Handles lblMemberName.Click
        RaiseEvent Click(Me, e)
    End Sub
    Private Sub picMemberPhoto_Click(sender As Object, e As EventArgs) Handles picMemberPhoto.Click
        RaiseEvent Click(Me, e)
    End Sub
End Class

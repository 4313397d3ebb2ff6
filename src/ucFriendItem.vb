''' <summary>
''' Shows one related member as a clickable tile, or an "add relationship" tile when the member key
''' is 0. On Load, a member tile takes its photo from the local Photo folder under VARS_PATH when
''' PhotoTF is set and the file exists. Otherwise, or on any load error, it shows a default friend
''' icon. Its label is the relationship plus the name from fnGetName. Hovering over the photo or
''' label highlights the tile and raises MemberChange, and leaving restores the colour. Clicking
''' either raises this tile's Click event with the tile as sender.
''' </summary>
Public Class ucFriendItem

    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private strRelationship As String = ""
    Private blnPhotoTF As Boolean = False

    Public Sub New(MemberKey As Integer, MemberName As String, Relationship As String, PhotoTF As Boolean)

        ' 디자이너가 이 호출을 필요로 합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        strMemberName = MemberName
        strRelationship = Relationship
        blnPhotoTF = PhotoTF
    End Sub

    Private Sub ucMemberItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A key of 0 marks the add tile, which shows the add icon and a fixed label instead of
        ' member data.
        If (intMemberKey = 0) Then
            picMemberPhoto.Image = My.Resources.ic_friend_add
            lblMemberName.Text = "관계 등록"
        Else

            Try

                Dim strURL As String
                strURL = fnFilesUrl("http://photos.example/Service/RenriLia/") & "member/" + CStr(VARS_LOGIN_USER_KEY) + "/m_" + CStr(intMemberKey) + ".jpg" 'RAW 소스

                Trim(strURL)

                Try

                    Dim strFileName As String
                    strFileName = VARS_PATH + "\Photo\m_" + CStr(intMemberKey) + ".jpg"

                    ' The file is read only when the caller says a photo exists and it is present
                    ' on disk.
                    If (blnPhotoTF = True) Then
                        If (System.IO.File.Exists(strFileName) = True) Then
                            ' The image is copied so the file is not held open while it is in use.
                            Using imgFile As System.Drawing.Image = System.Drawing.Image.FromFile(strFileName)
                                picMemberPhoto.Image = New System.Drawing.Bitmap(imgFile)
                            End Using
                        End If

                    End If

                Catch ex As Exception
                    ' A failed image read leaves Image as Nothing, so the default icon below is
                    ' used.
                    picMemberPhoto.Image = Nothing
                End Try


            Catch ex As Exception
                ' Errors raised while building the address are reported, and the tile still falls
                ' back to the default icon.
                Call fnErrorReport(Me.Text, ex)
            End Try

            If (IsNothing(picMemberPhoto.Image) = True) Then
                picMemberPhoto.Image = My.Resources.ic_friend
            End If

            ' The label is the relationship text, a space, then the name returned by fnGetName for
            ' this key and stored name.
            lblMemberName.Text = strRelationship + " " + fnGetName(intMemberKey, strMemberName)

        End If

    End Sub

    Private Sub picMemberPhoto_MouseEnter(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseEnter


        ' MemberChange fires on hover, not on click, so listeners can react as the pointer moves
        ' across tiles.
        Me.BackColor = Color.SteelBlue
        RaiseEvent MemberChange(Me, e)

    End Sub

    Private Sub lblMemberName_MouseEnter(sender As Object, e As EventArgs) Handles lblMemberName.MouseEnter


        Me.BackColor = Color.SteelBlue
        RaiseEvent MemberChange(Me, e)

    End Sub

    Private Sub picMemberPhoto_MouseLeave(sender As Object, e As EventArgs) Handles picMemberPhoto.MouseLeave

        ' Each child has its own leave handler, so moving between photo and label briefly resets
        ' then re-highlights the tile.
        Me.BackColor = Color.LightBlue

    End Sub

    Private Sub lblMemberName_MouseLeave(sender As Object, e As EventArgs) Handles lblMemberName.MouseLeave

        Me.BackColor = Color.LightBlue

    End Sub

    Public Event Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event MemberChange(ByVal sender As System.Object, ByVal e As EventArgs)

    Private Sub lblMemberName_Click(sender As Object, e As EventArgs) Handles lblMemberName.Click

        RaiseEvent Click(Me, e)

    End Sub

    Private Sub picMemberPhoto_Click(sender As Object, e As EventArgs) Handles picMemberPhoto.Click

        RaiseEvent Click(Me, e)

    End Sub

End Class

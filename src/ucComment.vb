''' <summary>
''' Displays one comment as a user control. The constructor stores the comment, author, viewer, icon
''' index, nickname, text and date, and Load later copies them into the child controls, so they must
''' be set before the control is shown. Load also sets the height from an estimate of the number of
''' wrapped text lines. A double-click anywhere raises evDoubleClick with this control as sender,
''' and the key getters let the handler tell which comment, author and viewer are involved.
''' </summary>
Public Class ucComment

    Private intCommentKey As Integer = 0
    Private intUserKey As Integer = 0
    Private intLoginUserKey As Integer = 0
    Private intUserIcon As Integer = 0
    Private strUserNickName As String = ""
    Private strCommentContents As String = ""
    Private dtpRegDate As DateTime = Now

    Public Sub New(CommentKey As Integer, UserKey As Integer, LoginUserKey As Integer, UserIcon As Integer, UserNickName As String, CommentContents As String, RegDate As DateTime)

        ' 디자이너가 이 호출을 필요로 합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intCommentKey = CommentKey
        intUserKey = UserKey
        intLoginUserKey = LoginUserKey
        intUserIcon = UserIcon
        strUserNickName = UserNickName
        strCommentContents = CommentContents
        dtpRegDate = RegDate

    End Sub

    Public Function fnGetCommentKey() As Integer
        Return intCommentKey
    End Function

    Public Function fnGetUserKey() As Integer
        Return intUserKey
    End Function

    Public Function fnGetLoginKey() As Integer
        Return intLoginUserKey
    End Function

    Private Sub ucComment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Double buffering with all painting done in WM_PAINT reduces flicker when many comment
        ' controls are drawn.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.EnableNotifyMessage, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()

        txtUserIcon.ImageIndex = intUserIcon
        txtUserNickName.Text = strUserNickName
        txtCommentContents.Text = strCommentContents
        txtRegDate.Text = dtpRegDate.ToString("MM-dd HH:mm")

        ' Height is 36 fixed pixels plus 17 per estimated line, where lines = ceil(chars × 10 /
        ' (box width − 16)), with a minimum of 1. For example, 100 chars in a 216-wide box gives
        ' 1000/200 = 5 lines, so 36 + 85 = 121, and empty text gives 53.
        Dim intNewHeight As Integer = CInt(32 + 4 + (Math.Max(1, Math.Ceiling((strCommentContents.Length * 10) / (txtCommentContents.Width - 16))) * 17))
        Me.Size = New Size(Me.Size.Width, intNewHeight)

    End Sub


    Public Event evDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' One handler covers every child and the control itself, so a double-click on any part is
    ''' reported with Me as sender.
    ''' </summary>
    Private Sub ucComment_DoubleClick(sender As Object, e As EventArgs) Handles txtRegDate.DoubleClick _
        , txtCommentContents.DoubleClick, txtUserNickName.DoubleClick, txtUserIcon.DoubleClick, MyBase.DoubleClick

        RaiseEvent evDoubleClick(Me, e)
    End Sub

End Class

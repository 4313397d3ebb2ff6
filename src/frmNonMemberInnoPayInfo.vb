''' <summary>
''' Collects a non-member's display name and mobile number in a dialog. strMemberName is copied into
''' the name box on load, and focus moves to the mobile box when a name was supplied. Each mobile
''' edit decides whether OK is enabled, and OK only sets DialogResult.OK. The values are read back
''' through fnGetMemberName, which falls back to "비회원" when blank, and through fnGetMemberMobile.
''' </summary>
Public Class frmNonMemberInnoPayInfo

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    Public Property strMemberName As String = ""

    Private Sub frmNonMemberInnoPayInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.txtMemberName.Text = strMemberName

        If Me.strMemberName.Length > 0 Then
            Me.txtMobile1.Focus()
        End If

    End Sub

    Public Function fnGetMemberName() As String
        Dim result As String = Me.txtMemberName.Text
        If result.Length = 0 Then result = "비회원"
        Return result
    End Function

    Public Function fnGetMemberMobile() As String
        Return Me.txtMobile1.Text
    End Function

    Private Sub txtMobile1_TextChanged(sender As Object, e As EventArgs) Handles txtMobile1.TextChanged
        Dim bValid As Boolean = False
        Dim strMobile1 As String = Me.txtMobile1.Text

        ' For example, "01012345678" (11 characters, prefix 010) enables OK, while "0201234567"
        ' fails the prefix test and disables it.
        If (strMobile1.Length = 10 Or strMobile1.Length = 11) AndAlso (strMobile1.StartsWith("010") Or strMobile1.StartsWith("011") Or strMobile1.StartsWith("016") Or strMobile1.StartsWith("017") Or strMobile1.StartsWith("018") Or strMobile1.StartsWith("019")) Then
            bValid = True
        End If

        Me.btnOk.Enabled = bValid
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Me.DialogResult = DialogResult.OK
        Return

    End Sub

End Class

''' <summary>
''' Sets the name and web address of the link button attached to a Kakao message. An empty name
''' saved here clears the button at the caller.
''' </summary>
Public Class frmKakaoButtonSet
    Public Sub New(ButtonName As String, ButtonUrl As String)
        InitializeComponent()
        txtButtonName.Text = ButtonName
        txtButtonUrl.Text = ButtonUrl
    End Sub

    Public Function fnGetKakaoButtonName() As String
        Return txtButtonName.Text.Trim
    End Function

    Public Function fnGetKakaoButtonUrl() As String
        Return txtButtonUrl.Text.Trim
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnGetKakaoButtonName.Length > 0 AndAlso fnGetKakaoButtonUrl.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("연결 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtButtonUrl.Focus()
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

''' <summary>
''' Shown once the new account is stored. Display only; Cancel ("확인") closes it.
''' </summary>
Public Class frmUserRegisterFinish
    Inherits frm00ShowDialog

    Dim intHeadUserKey As Integer = 0

    Public Sub New(ByVal HeadUserKey As Integer, ByVal UserName As String, ByVal CompanyTitle As String, ByVal UserId As String)
        InitializeComponent()

        intHeadUserKey = HeadUserKey
        txtUserName.Text = UserName
        txtCompanyTitle.Text = CompanyTitle
        txtUserId.Text = UserId
    End Sub
End Class

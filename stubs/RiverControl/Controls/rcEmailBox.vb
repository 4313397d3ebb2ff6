' Stands in for rcEmailBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a box for an e-mail address (user id "@" mail server, a UserControl so that
' it can take a transparent BackColor as the designers give it), read and set whole or by parts.
Namespace RiverControl
    Public Class rcEmailBox
        Inherits UserControl

        Private ReadOnly txtUser As New TextBox()
        Private ReadOnly lblAt As New Label()
        Private ReadOnly txtServer As New TextBox()

        Public Sub New()
            lblAt.Text = "@"
            lblAt.AutoSize = False
            lblAt.TextAlign = ContentAlignment.MiddleCenter
            Controls.AddRange(New Control() {txtUser, lblAt, txtServer})
            LayoutParts()
        End Sub

        ''' <summary>The whole address; "" while both parts are empty.</summary>
        Public Property fnSetEmailAddress As String
            Get
                Dim strUser As String = txtUser.Text.Trim()
                Dim strServer As String = txtServer.Text.Trim()
                If strUser.Length = 0 AndAlso strServer.Length = 0 Then Return ""
                Return strUser & "@" & strServer
            End Get
            Set(value As String)
                Dim strValue As String = If(value, "").Trim()
                Dim idx As Integer = strValue.IndexOf("@"c)
                txtUser.Text = If(idx < 0, strValue, strValue.Substring(0, idx))
                txtServer.Text = If(idx < 0, "", strValue.Substring(idx + 1))
            End Set
        End Property

        ''' <summary>The part before "@".</summary>
        Public Property fnSetUserID As String
            Get
                Return txtUser.Text.Trim()
            End Get
            Set(value As String)
                txtUser.Text = If(value, "")
            End Set
        End Property

        ''' <summary>The part after "@".</summary>
        Public Property fnSetMailServer As String
            Get
                Return txtServer.Text.Trim()
            End Get
            Set(value As String)
                txtServer.Text = If(value, "")
            End Set
        End Property

        Private Sub LayoutParts()
            If txtServer Is Nothing Then Return
            Dim w As Integer = Math.Max(0, (ClientSize.Width - 20) \ 2)
            txtUser.SetBounds(0, 0, w, ClientSize.Height)
            lblAt.SetBounds(w, 0, 20, ClientSize.Height)
            txtServer.SetBounds(w + 20, 0, ClientSize.Width - w - 20, ClientSize.Height)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            LayoutParts()
        End Sub
    End Class
End Namespace

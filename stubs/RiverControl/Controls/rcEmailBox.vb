' Stands in for rcEmailBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a TextBox for an e-mail address, read and set whole or as its user id and
' mail server parts.
Namespace RiverControl
    Public Class rcEmailBox
        Inherits TextBox

        ''' <summary>The whole address.</summary>
        Public Property fnSetEmailAddress As String
            Get
                Return Text.Trim()
            End Get
            Set(value As String)
                Text = If(value, "")
            End Set
        End Property

        ''' <summary>The part before "@".</summary>
        Public Property fnSetUserID As String
            Get
                Dim idx As Integer = Text.IndexOf("@"c)
                Return If(idx < 0, Text, Text.Substring(0, idx)).Trim()
            End Get
            Set(value As String)
                SetParts(If(value, ""), fnSetMailServer)
            End Set
        End Property

        ''' <summary>The part after "@".</summary>
        Public Property fnSetMailServer As String
            Get
                Dim idx As Integer = Text.IndexOf("@"c)
                Return If(idx < 0, "", Text.Substring(idx + 1)).Trim()
            End Get
            Set(value As String)
                SetParts(fnSetUserID, If(value, ""))
            End Set
        End Property

        Private Sub SetParts(strUser As String, strServer As String)
            Text = If(strServer.Length = 0, strUser, strUser & "@" & strServer)
        End Sub
    End Class
End Namespace

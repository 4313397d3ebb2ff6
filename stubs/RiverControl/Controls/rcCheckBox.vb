' Stands in for rcCheckBox of the maker's RiverControl library (not served anywhere), written from
' its callers in src/: a CheckBox whose text the designers set as fnGetText, that raises CheckClick
' when the user clicks it, and that ignores clicks while EventEnabled is False.
Namespace RiverControl
    Public Class rcCheckBox
        Inherits CheckBox

        ''' <summary>Raised after a click of the user has toggled the box.</summary>
        Public Event CheckClick(sender As Object)

        Private mEventEnabled As Boolean = True

        ''' <summary>When False, clicks of the user leave the box as it is; code can still set Checked.</summary>
        Public Property EventEnabled As Boolean
            Get
                Return mEventEnabled
            End Get
            Set(value As Boolean)
                mEventEnabled = value
            End Set
        End Property

        ''' <summary>The text beside the box.</summary>
        Public Property fnGetText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If Not mEventEnabled Then Return
            MyBase.OnClick(e)
            RaiseEvent CheckClick(Me)
        End Sub
    End Class
End Namespace

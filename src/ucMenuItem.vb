' Implements a clickable menu entry as a label that raises MenuClick. It shows a marker image
' chosen by the new and tutorial flags and colours its text by an active state. Hovering sets
' white text whatever the state, and MouseLeave restores the colour from the stored state.
Imports System.ComponentModel

''' <summary>
''' Makes MenuClick the event the designer wires up on a double-click.
''' </summary>
<DefaultEvent("MenuClick")> _
Public Class ucMenuItem
    Public Event MenuClick()
    Private blnActiveTF As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub lblMenuItem_Click(sender As Object, e As EventArgs) Handles lblMenuItem.Click
        RaiseEvent MenuClick()
    End Sub
    Public Property fnSetText() As String
        Get
            Return lblMenuItem.Text
        End Get
        Set(ByVal value As String)
            lblMenuItem.Text = value
        End Set
    End Property
    ''' <summary>
    ''' This and fnSetTutorialTF share the label's ImageIndex, so the last one set wins, and setting
    ''' either to False clears the other's marker too.
    ''' </summary>
    Public WriteOnly Property fnSetNewTF() As Boolean
        Set(ByVal value As Boolean)
            If value = True Then
                lblMenuItem.ImageIndex = 1
            Else
                lblMenuItem.ImageIndex = 0
            End If
        End Set
    End Property
    Public WriteOnly Property fnSetTutorialTF() As Boolean
        Set(ByVal value As Boolean)
            If value = True Then
                lblMenuItem.ImageIndex = 2
            Else
                lblMenuItem.ImageIndex = 0
            End If
        End Set
    End Property
    Public WriteOnly Property fnSetActiveTF() As String
        Set(ByVal value As String)
            ' The string goes through CBool, so "True", "False" or numeric text is accepted and
            ' other text throws InvalidCastException. Colours are reapplied only when the state
            ' actually changes.
            If blnActiveTF <> CBool(value) Then
                blnActiveTF = CBool(value)
                Call sbSetActivation()
            End If
        End Set
    End Property
    Private Sub sbSetActivation()
        If blnActiveTF = True Then
            lblMenuItem.ForeColor = Color.Aquamarine
        Else
            lblMenuItem.ForeColor = Color.Gainsboro
        End If
    End Sub
    Private Sub lblMenuItem_MouseEnter(sender As Object, e As EventArgs) Handles lblMenuItem.MouseEnter
        lblMenuItem.BackColor = Color.FromArgb(51, 56, 69)
        lblMenuItem.ForeColor = Color.White
    End Sub
    Private Sub lblMenuItem_MouseLeave(sender As Object, e As EventArgs) Handles lblMenuItem.MouseLeave
        lblMenuItem.BackColor = Color.FromArgb(65, 71, 85)
        If blnActiveTF = True Then
            lblMenuItem.ForeColor = Color.Aquamarine
        Else
            lblMenuItem.ForeColor = Color.Gainsboro
        End If
    End Sub
End Class

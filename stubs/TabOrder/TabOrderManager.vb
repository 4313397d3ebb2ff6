' Stand-in for SMcMaster's TabOrderManager (not served by NuGet), written from its callers in src/
' (frm00ShowDialog, uc00UserControl): sets the TabIndex of every control in a container, and in
' the containers inside it, from its position on screen.

Namespace Global.SMcMaster

    Public Class TabOrderManager

        Public Enum TabScheme
            ''' <summary>Across each row from left to right, rows from top to bottom.</summary>
            AcrossFirst
        End Enum

        Private ReadOnly container As Control

        Public Sub New(container As Control)
            Me.container = container
        End Sub

        Public Sub SetTabOrder(scheme As TabScheme)
            Order(container)
        End Sub

        Private Shared Sub Order(parent As Control)
            Dim children As List(Of Control) = parent.Controls.Cast(Of Control)().OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList()
            For i As Integer = 0 To children.Count - 1
                children(i).TabIndex = i
                Order(children(i))
            Next
        End Sub

    End Class

End Namespace

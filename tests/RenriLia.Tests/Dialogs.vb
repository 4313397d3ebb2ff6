' Answers the program's modal windows during a test, as a user clicking through them would:
' each one that opens is noted (its type and texts) and closed with the given answer.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Public Sub New(Optional answer As DialogResult = DialogResult.OK)
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           Seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Lets the window's own events run for a while, as an idle user would.</summary>
    Public Shared Sub Pump(Optional intMilliseconds As Integer = 500)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < intMilliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Clicks a control as a user would (labels and panels serve as buttons too).</summary>
    Public Shared Sub Click(ctl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

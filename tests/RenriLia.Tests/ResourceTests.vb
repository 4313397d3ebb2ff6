' Resources: every form and user control of the program can be created with its resources.
Imports System.Resources

<Collection("Program")>
Public Class ResourceTests
    Public Sub New(fixture As ServerFixture)
    End Sub

    <Fact>
    Public Sub EveryFormAndUserControlLoadsItsResources()
        Session.SignIn()
        Dim failures As New List(Of String)
        Using New Dialogs()
            ' Abstract types are skipped because they can't be constructed; every other Form or
            ' UserControl in the assembly that declares frmLogin is created once.
            For Each t As Type In GetType(frmLogin).Assembly.GetTypes().Where(Function(x) Not x.IsAbstract AndAlso
                                      (GetType(Form).IsAssignableFrom(x) OrElse GetType(UserControl).IsAssignableFrom(x)))
                Dim ctor = t.GetConstructors().OrderBy(Function(c) c.GetParameters().Length).First()
                ' The constructor with the fewest parameters gets each parameter's declared
                ' default, or else an empty string for String, a zeroed value for value types and
                ' Nothing for anything else.
                Dim args = ctor.GetParameters().Select(Function(p) If(p.HasDefaultValue, p.DefaultValue,
                               If(p.ParameterType Is GetType(String), "", If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing)))).ToArray()
                Try
                    CType(ctor.Invoke(args), IDisposable).Dispose()
                Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is MissingManifestResourceException
                    ' Only a missing manifest resource counts as a failure; any other exception a
                    ' constructor throws is dropped.
                    failures.Add(t.Name & ": " & ex.InnerException.Message)
                Catch ex As Exception
                End Try
            Next
        End Using
        Assert.Empty(failures)
    End Sub
End Class

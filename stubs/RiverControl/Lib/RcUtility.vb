' Stand-in for RcUtility and RcWin of the maker's RiverControl library (not served anywhere),
' written from their callers in src/: small value and window helpers.

Namespace RiverControl
    Public Module RcUtility

        ''' <summary>The value, or objDefault when it is Nothing or DBNull.</summary>
        Public Function CTypeDBNull(objValue As Object, objDefault As Object) As Object
            If objValue Is Nothing OrElse IsDBNull(objValue) Then Return objDefault
            Return objValue
        End Function

    End Module

    Public Module RcWin

        ''' <summary>
        ''' The title of the window in front. Only this program's own windows can be seen here:
        ''' the active form's title, else "".
        ''' </summary>
        Public Function GetForgroundWindowTitle() As String
            Dim frm As Form = Form.ActiveForm
            If frm Is Nothing Then Return ""
            Return frm.Text
        End Function

    End Module
End Namespace

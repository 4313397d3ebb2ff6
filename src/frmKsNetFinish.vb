''' <summary>
''' Completion notice only; OK is hidden, so Cancel closes it.
''' </summary>
Public Class frmKsNetFinish
    Inherits frm00ShowDialog

    Public Sub New()
        '디자이너에 대한 호출입니다.
        InitializeComponent()
    End Sub

End Class

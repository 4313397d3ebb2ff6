''' <summary>
''' Modal dialog that shows the text given to fnSetMessage and returns OK when its button is
''' clicked.
''' </summary>
Public Class frmTutorialMessage

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

    End Sub

    Public Sub fnSetMessage(ByVal strMessage As String)
        Me.txtMessage.Text = strMessage
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

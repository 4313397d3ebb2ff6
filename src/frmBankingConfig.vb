''' <summary>
''' Bank checkboxes start unchecked; the last two are disabled in the designer.
''' </summary>
Public Class frmBankingConfig
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub
End Class

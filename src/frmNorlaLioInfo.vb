''' <summary>
''' Dialog that hands OK back to its caller from one button and opens the app's store listing pages
''' through RcUserLib.fnShowWebPage from two others.
''' </summary>
Public Class frmNorlaLioInfo
    Dim blnViewTF As Boolean = True

    Sub New(Optional ViewTF As Boolean = True)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' Stored after InitializeComponent; defaults to True when the caller omits it.
        blnViewTF = ViewTF
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    Private Sub frmPremiumUpgradeInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' When the form was shown with ShowDialog, setting DialogResult closes it and returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnPlayStore_Click(sender As Object, e As EventArgs) Handles btnPlayStore.Click
        Call RiverControl.RcUserLib.fnShowWebPage("https://play.google.com/store/apps/details?id=com.example.norlalio")
    End Sub

    Private Sub btnAppStore_Click(sender As Object, e As EventArgs) Handles btnAppStore.Click
        Call RiverControl.RcUserLib.fnShowWebPage("https://apps.apple.com/kr/app/norlalio/id0000000000?platform=iphone")
    End Sub
End Class

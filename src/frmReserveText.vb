''' <summary>
''' Shows a reservation text and copies it to the clipboard. The text is stored by the constructor
''' and put into the text box on Load. The box is made read-only when the text is an agreement.
''' </summary>
Public Class frmReserveText
    Private strReserveText As String = ""

    Sub New(ReserveText As String, Optional blnAgreementTF As Boolean = False)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        strReserveText = ReserveText

        '동의문일 경우 이름 변경
        If blnAgreementTF = True Then
            Me.Text = "예약 동의문"
            Me.lblFormTitle.Text = "예약 동의문"
            Me.txtFormDesc.Text = "비타홈을 통한 예약 접수시점에 고객에게 표시된 동의문입니다."
            Me.txtReserveText.ReadOnly = True
        End If

    End Sub

    Private Sub frmBookingText_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.txtReserveText.Text = strReserveText

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The copy takes the box's current contents, so any edits the user made are included.
        Clipboard.SetText(Me.txtReserveText.Text)

        Call ShowMsg("전체 텍스트가 복사되었습니다. 원하는 곳에 붙여넣기하여 사용하세요.", vbInformation)
    End Sub

End Class

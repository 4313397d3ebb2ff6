''' <summary>
''' A user control that shows one numbered counseling question and takes its answer. When the answer
''' count is zero the answer goes in a free text box; otherwise it is picked from a combo box that
''' FUNC_COMBO fills for the question key on Load. An answer can be set before or after Load,
''' because it is kept in strAnswerText and applied again when the combo is filled.
''' </summary>
Public Class ucCounselQues
    Private intNo As Integer = 0
    Private intQuesKey As Integer = 0
    Private strQuesTitle As String = ""
    Private intAnswerCount As Integer = 0
    Private intAnswerKey As Integer = 0
    Private strAnswerText As String = ""

    Public Sub New(No As Integer, QuesKey As Integer, QuesTitle As String, AnswerCount As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intNo = No
        intQuesKey = QuesKey
        strQuesTitle = QuesTitle
        intAnswerCount = AnswerCount
    End Sub
    Private Sub ucCounselQues_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_info()
    End Sub
    Private Sub update_info()
        txtNo.Text = intNo.ToString & "."
        txtQuesTitle.Text = strQuesTitle

        ' Only a count of exactly zero gives a text answer; any other value, including a negative
        ' one, uses the combo.
        If intAnswerCount = 0 Then
            '주관식
            txtAnswerText.Visible = True
            cboAnswerText.Visible = False
        Else
            '객관식
            txtAnswerText.Visible = False
            cboAnswerText.Visible = True
            Call FUNC_COMBO.fnSetAutoComboCounselQuesAnswer(cboAnswerText, intQuesKey, "선택")

            ' Puts back an answer that was set before Load, once the combo has been filled.
            If strAnswerText.Length > 0 Then
                cboAnswerText.Text = strAnswerText
            End If
        End If
    End Sub
    Public Function fnSetAnswerText(AnswerText As String) As Boolean
        Dim blnRet As Boolean = True
        Try
            strAnswerText = AnswerText
            If intAnswerCount = 0 Then
                txtAnswerText.Text = strAnswerText
            Else
                cboAnswerText.Text = strAnswerText
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
        Return blnRet
    End Function
    Public Function fnGetAnswerText() As String
        If intAnswerCount = 0 Then
            strAnswerText = txtAnswerText.Text
        Else
            ' A selected key of 0 counts as no answer and returns an empty string.
            If cboAnswerText.fnGetSelectedKey = 0 Then
                strAnswerText = ""
            Else
                strAnswerText = cboAnswerText.Text
            End If
        End If
        Return strAnswerText
    End Function
    Public Function fnGetQuesKey() As Integer
        Return intQuesKey
    End Function

End Class

Partial Public Class ucPaymentList
    Inherits uc00UserControl

    'Windows Form 디자이너에 필요합니다.

    ''' <summary>
    ''' Zero means nothing selected; all the keys below start the same way.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intPaymentKey As Integer = 0
    Private intTransactionKey As Integer = 0
    '송금요청 결과
    Private intInnoPayKey As Integer = 0  '이노페이 대사
    Private intKsCatKey As Integer = 0    '카드사대사
    Private intAccountKey As Integer = 0  '계좌 거래내역
    Private intBankingKey As Integer = 0  '에듀파인 거래내역
    Private intLogisKey As Integer = 0    '물류사 대사
    Private intPointKey As Integer = 0    '포인트 거래내역
    ''' <summary>
    ''' Stays False until the screen has loaded.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base control is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

Imports RiverControl.RcUserLib

''' <summary>
''' Result dialog for one send batch; counts are fixed at construction, then shown and logged on
''' Load.
''' </summary>
Public Class frmSmsSendResult
    Private strMsgType As String = ""
    Private intSuccess As Integer = 0
    Private intUseMoney As Integer = 0
    Private intErrorNumber As Integer = 0
    Private intErrorMoney As Integer = 0
    Private intErrorLimit As Integer = 0
    Private intErrorSender As Integer = 0
    Private intErrorNameAuth As Integer = 0
    Private intErrorEtc As Integer = 0
    Public Sub New(MsgType As String, Success As Integer, UseMoney As Integer, ErrorNumber As Integer, ErrorMoney As Integer, ErrorLimit As Integer, ErrorSender As Integer, ErrorNameAuth As Integer, ErrorEtc As Integer)

        Call InitializeComponent()

        strMsgType = MsgType
        intSuccess = Success
        intUseMoney = UseMoney
        intErrorNumber = ErrorNumber
        intErrorMoney = ErrorMoney
        intErrorLimit = ErrorLimit
        intErrorSender = ErrorSender
        intErrorNameAuth = ErrorNameAuth
        intErrorEtc = ErrorEtc
    End Sub
    Private Sub frmSmsSendResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtSuccess.Text = fnFormatComma(CStr(intSuccess))
        ' The failure total is the sum of the six causes, e.g. 2 number + 1 balance + 3 other = 6;
        ' a new cause must be added here as well.
        txtFail.Text = fnFormatComma(CStr(intErrorNumber + intErrorMoney + intErrorLimit + intErrorSender + intErrorNameAuth + intErrorEtc))
        txtUseMoney.Text = fnFormatComma(CStr(intUseMoney))
        ' The balance is read when the dialog loads, not passed in by the caller.
        txtSmsMoney.Text = fnFormatComma(CStr(FUNC_SMS.fnGetSmsMoney("SmsMoney")))
        txtErrorNumber.Text = fnFormatComma(CStr(intErrorNumber))         '수신번호 오류
        txtErrorMoney.Text = fnFormatComma(CStr(intErrorMoney))           '잔액 부족
        txtErrorLimit.Text = fnFormatComma(CStr(intErrorLimit))           '발송 한도 초과
        txtErrorSender.Text = fnFormatComma(CStr(intErrorSender))         '발신번호 오류
        txtErrorNameAuth.Text = fnFormatComma(CStr(intErrorNameAuth))     '본인 미인증
        txtErrorEtc.Text = fnFormatComma(CStr(intErrorEtc))               '기타 오류

        ' Each outcome kind logs one entry; only the success entry carries a count, and failure
        ' entries name just the cause.
        If intSuccess > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, strMsgType & " 메시지 전송(" & CStr(intSuccess) & "건)", 0, 0, 0, 0, False)
        End If

        ' Receiving-number errors count toward the failure total but get no work-log entry.
        If intErrorMoney > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 실패(잔액부족)", 0, 0, 0, 0, False)
        End If

        If intErrorLimit > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 실패(발송한도초과)", 0, 0, 0, 0, False)
        End If

        If intErrorSender > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 실패(미등록발신번호)", 0, 0, 0, 0, False)
        End If

        If intErrorNameAuth > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 실패(본인미인증)", 0, 0, 0, 0, False)
        End If

        If intErrorEtc > 0 Then '입력한 건수가 0보다 크면
            '입력한 값은 작업내역에 기록한다.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 실패(기타)", 0, 0, 0, 0, False)
        End If
    End Sub
End Class

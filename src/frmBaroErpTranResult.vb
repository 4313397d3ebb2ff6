''' <summary>
''' Waits for a bulk transfer that the user completes in a web browser, then records the transfer as
''' finished. On load it opens the transfer page, attaches the erp completion and error handlers,
''' logs in, and starts Timer1. Timer1 then polls fnRunGetTranResult for ErpRegNo up to 30 times,
''' and each activation of the form polls once more. When a completion event carries the matching
''' code, the result table is read. The first row marked finished stops polling, sets TranKey's
''' status to complete, writes a work log entry and sets DialogResult to OK.
''' </summary>
Public Class frmBaroErpTranResult

    ''' <summary>
    ''' These start from the stored global credentials; if either is empty, sbBaroErpLogin asks for
    ''' them.
    ''' </summary>
    Dim strBaroErpId As String = VARS_BAROERP.VAR_BAROERP_ID
    Dim strBaroErpPwd As String = VARS_BAROERP.VAR_BAROERP_PWD
    Public Property TranKey As Integer = 0
    Public Property ErpRegNo As String = ""
    Dim erp As New RiverControl.BaroErp(DBCONN.ConnectionStringMain, "PJ_RenriLia")
    ''' <summary>
    ''' Counts timer polls; the timer stops on the 30th tick.
    ''' </summary>
    Dim intTryCnt As Integer = 0
    Dim wbPopup As WebBrowser = Nothing
    ''' <summary>
    ''' Set by the first finished row, so later events or rows cannot repeat the status update and
    ''' message.
    ''' </summary>
    Dim blnCompleted As Boolean = False

    Private Sub frmBaroErpTranResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbCallBrowser()
        erp.intUserKey = VARS.VARS_LOGIN_USER_KEY
        ' Handlers are attached before login starts the timer, so no result raised by a poll is
        ' missed.
        AddHandler erp.evTranCompleted, AddressOf evTranCompleted
        AddHandler erp.evTranError, AddressOf evTranError
        sbBaroErpLogin()
    End Sub

    Private Sub frmBaroErpTranResult_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The timer stops before erp is closed, so no tick calls into a closed object.
        Timer1.Stop()
        If erp Is Nothing = False Then erp.close()
        If wbPopup Is Nothing = False Then wbPopup.Dispose()
    End Sub

    Private Sub frmBaroErpTranResult_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Polls immediately whenever the form regains focus, for example after the user returns
        ' from the browser, in addition to the timer ticks.
        erp.fnRunGetTranResult(ErpRegNo)
    End Sub

    Private Sub sbCallBrowser()
        Try
            ' The hidden WebBrowser is used only when this executable exists; its script opens the
            ' transfer page in a popup. Otherwise the page opens through fnShowWebPage after a
            ' prompt.
            If IO.File.Exists("C:\Program Files\Internet Explorer\iexplore.exe") = True Then
                wbPopup = New WebBrowser() With {
                    .AllowWebBrowserDrop = False,
                    .IsWebBrowserContextMenuEnabled = False,
                    .WebBrowserShortcutsEnabled = False,
                    .ScriptErrorsSuppressed = True,
                    .DocumentText = "<html><head><script>window.open('https://obiz.kbstar.com/quics?page=C066733', '_blank', 'width=880,height=700,resizable=no,scrollbars=yes,toolbar=no,menubar=no,location=no,directories=no,status=no');</script></head></html>"
                }
            Else
                FUNC_MSGBOX.ShowMsg("웹브라우저에서 인증서를 통하여 이체를 완료하여 주세요.", MsgBoxStyle.Information)
                RiverControl.RcUserLib.fnShowWebPage("https://obiz.kbstar.com/quics?page=C066733")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub sbBaroErpLogin()
        If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
            Try
                Using q As New RiverControl.frmBaroErpLogin(Me.Icon, strBaroErpId)
                If (q.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                    strBaroErpId = q.fnGetId()
                    strBaroErpPwd = q.fnGetPwd()
                Else
                    ' Cancelling restores the stored values, so at least one stays empty and the
                    ' check below skips sbInit.
                    strBaroErpId = VARS_BAROERP.VAR_BAROERP_ID
                    strBaroErpPwd = VARS_BAROERP.VAR_BAROERP_PWD
                End If
                End Using
            Catch ex As Exception

            End Try
        End If

        If strBaroErpId.Length > 0 And strBaroErpPwd.Length > 0 Then
            erp.sbInit(strBaroErpId, strBaroErpPwd)
            ' Polling starts only if sbInit reports readiness; otherwise the user is warned and
            ' only Activated polls.
            If erp.BaroErpReady = True Then
                Timer1.Start()
            Else
                FUNC_MSGBOX.ShowMsg("바로ERP 사용을 위한 필수 파일을 설치하지 못하였습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        intTryCnt += 1
        erp.fnRunGetTranResult(ErpRegNo)
        ' Polling stops after the 30th tick; after that, only activation of the form triggers a
        ' poll.
        If intTryCnt = 30 Then
            Timer1.Stop()
        End If
    End Sub

    Private Sub evTranCompleted(strTranCd As String, strResult As String)
        ' Only this transaction code leads to result handling; any other completion is ignored.
        If strTranCd.Equals("CB1101311") = True Then
            Call update_result()
        End If
    End Sub

    Private Sub update_result()
        Dim dt As DataTable

        Try
            dt = erp.getResultTable()

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' The flag is compared case-insensitively, so "y" also counts as finished.
                    If row.Item("prcss_fnsh_yn").ToString.ToUpper = "Y" AndAlso blnCompleted = False Then
                        blnCompleted = True
                        Timer1.Stop()
                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_KB_TRAN_UPDATE_STATUS", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@TranKey", TranKey),
                               New SqlClient.SqlParameter("@TranStatus", "완료")})
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "대량 이체", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("대량이체가 완료되었습니다.", MsgBoxStyle.Information)
                        ' On a form shown with ShowDialog, this closes it, which runs the Closing
                        ' handler.
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK

                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            ' Errors are reported here instead of being thrown back into the erp event.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub evTranError(strCode As String, strErrMsg As String)
        FUNC_MSGBOX.ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub btnCopyLink_Click(sender As Object, e As EventArgs) Handles btnCopyLink.Click
        ' Lets the user paste the transfer page into a browser of their choice.
        Clipboard.SetText("https://obiz.kbstar.com/quics?page=C066733")
        FUNC_MSGBOX.ShowMsg("이체 진행을 위한 링크가 복사되었습니다. 웹브라우저에 입력하여 주세요.", MsgBoxStyle.Information)
    End Sub

End Class

' Shows one call-history record for editing and saves the editable fields back to the database.
' The constructor takes two keys: the call key chooses which record is loaded and updated, and the
' member key is used only when logging the change. On load, the receiving-user combo is filled
' first, then update_call reads the record into the controls. The OK button sends the flags,
' receiving user and memo to the update procedure. It logs the work and sets the dialog result
' only when the procedure returns a positive value.
Imports RiverControl
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient

Public Class frmMemberCallModify
    Dim intMemberKey As Integer = 0
    Dim intMemberCallKey As Integer = 0
    Public Sub New(ByVal MemberKey As Integer, ByVal MemberCallKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
        intMemberCallKey = MemberCallKey
    End Sub
    ''' <summary>
    ''' The combo must be filled before update_call runs, so that the stored receiving-user name can
    ''' be set as its text.
    ''' </summary>
    Private Sub frmMemberCallModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblUserName.Text = CUSTOM_NAME_USERNAME

        fnSetAutoComboLoginUserName(cboRcvUserName, "미지정", True)
        Call update_call()
    End Sub
    ''' <summary>
    ''' Runs the select procedure with the login context and the call key, then copies each field of
    ''' the result into the controls.
    ''' </summary>
    Private Sub update_call()

        Dim dr As DataRow
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_SELECT",
                                     New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                         New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                                         New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                                         New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                         New SqlParameter("@CallKey", intMemberCallKey)})


            If dt.Rows.Count > 0 Then
                ' Every row overwrites the same controls, so if several rows come back, the last
                ' one is what is shown.
                For Each dr In dt.Rows
                    ' SmsTF is tested before ReceiveTF, so a row with both flags true is shown as
                    ' a text message.
                    If CBool(dr("SmsTF")) = True Then '문자전송
                        txtReceiverDiv.Text = "문자"
                        txtReceiverDiv.ForeColor = Color.MediumSeaGreen
                        ' Text-message records are view-only: the memo and both checkboxes are
                        ' locked and the OK button is hidden, so they cannot be saved from here.
                        txtCallEtcMemo.ReadOnly = True
                        chkCallReqTF.Enabled = False
                        chkCallSpamTF.Enabled = False

                        btnOk.Text = "답장"
                        btnOk.Visible = False
                    ElseIf CBool(dr("ReceiveTF")) = True Then '수신
                        txtReceiverDiv.Text = "수신"
                        txtReceiverDiv.ForeColor = Color.OrangeRed
                    Else '발신
                        txtReceiverDiv.Text = "발신"
                        txtReceiverDiv.ForeColor = Color.DodgerBlue
                    End If
                    txtCallDate.Text = dr("RegDate").ToString
                    If CBool(dr("MobileTF")) = True Then
                        txtMobileDiv.Text = "모바일"
                    Else
                        txtMobileDiv.Text = "PC"
                    End If


                    ' Only the caller's number is formatted with the mobile-mask flag; the
                    ' receiving number uses the formatter's default.
                    txtPhoneNumber.Text = RcUserLib.fnFormatPhoneNumber(dr("PhoneNumber").ToString, VARS_MOBILE_MASK_INFO_TF)
                    txtRcvTelNumber.Text = RcUserLib.fnFormatPhoneNumber(dr("RcvTelNumber").ToString)
                    chkCallReqTF.Checked = CBool(dr("CallReqTF"))
                    chkCallSpamTF.Checked = CBool(dr("CallSpamTF"))
                    ' An empty name leaves the combo with the value it was given on load.
                    If dr("RcvUserName").ToString.Length > 0 Then
                        cboRcvUserName.Text = dr("RcvUserName").ToString
                    End If
                    txtCallEtcMemo.Text = dr("CallEtcMemo").ToString
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before the save and returns True; the caller re-enables
    ''' them if this returns False.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor


            ' The scalar result decides success: a positive value is treated as an updated record.
            Dim i As Integer = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_CALL_UPDATE",
                                              New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                  New SqlParameter("@CallKey", intMemberCallKey),
                                                                  New SqlParameter("@CallReqTF", chkCallReqTF.Checked),
                                                                  New SqlParameter("@CallSpamTF", chkCallSpamTF.Checked),
                                                                  New SqlParameter("@RcvUserName", fnGetComboTextValue(cboRcvUserName)),
                                                                  New SqlParameter("@CallEtcMemo", txtCallEtcMemo.Text)
                                                                  })


            If i > 0 Then


                ' The work log records the member key, not the call key.
                fnAddWorking(WORK_UPDATE, "통화 내역 수정", intMemberKey, 0, 0, 0, False)

                Call ShowMsg("통화 내역이 수정되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes the dialog and tells the caller the record changed;
                ' on failure the form stays open.
                Me.DialogResult = DialogResult.OK

            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If



        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally

            ' Runs after success, failure or an exception, so the controls disabled by
            ' fnFormValidCheck are always enabled again.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try


    End Sub

End Class

' A dialog for creating or editing a counterparty (agent) record of the logged-in user, with an
' optional account-holder check through a web request. When it is opened with a positive key, the
' load handler fills every control from a select procedure. OK validates the form, packs all
' fields into parameters, and calls one stored procedure for both new and changed records, telling
' them apart only by the key. The bank check button sends the selected bank's code and the account
' number, then compares the returned holder name with the one typed in.
Imports System.Data.SqlClient

Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_MSGBOX

Imports RiverControl.RcUserLib
Imports RiverControl.RcCode

Public Class frmAgentAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Key of the record being edited. It stays 0 for a new record, and both the load and save
    ''' paths branch on it.
    ''' </summary>
    Dim intAgentKey As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Edit-mode constructor. The key is stored after InitializeComponent, so the Load handler can
    ''' use it to decide whether to fetch the record.
    ''' </summary>
    Public Sub New(InAgentKey As Integer)
        InitializeComponent()
        intAgentKey = InAgentKey
    End Sub

    Private Sub frmConfigAgentAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call RiverControl.RcCombo.fnSetComboBank(Me.cboBankName, "은행 선택")

        ' Only a key greater than zero triggers loading. The bank combo is filled first, so the
        ' saved bank name can be put into it afterwards.
        If Not intAgentKey <= 0 Then
            update_info()
        End If
    End Sub

    ''' <summary>
    ''' Fetches the record for the current user and key and copies each column into its control. Any
    ''' exception is reported instead of thrown, and the cursor is always restored.
    ''' </summary>
    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor
            Dim sqlParams As New List(Of SqlParameter)
            sqlParams.Add(New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            sqlParams.Add(New SqlParameter("@AgentKey", intAgentKey))
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT", sqlParams.ToArray)
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' An AgentType outside 0 to 2 checks no radio button, leaving the designer
                    ' default in place.
                    Select Case CInt(dr.Item("AgentType"))
                        Case 0
                            rdoAgentType0.Checked = True
                        Case 1
                            rdoAgentType1.Checked = True
                        Case 2
                            rdoAgentType2.Checked = True
                    End Select
                    txtAgentTitle.Text = dr.Item("AgentTitle").ToString
                    txtAgentUserName.Text = dr.Item("AgentUserName").ToString
                    txtAgentMobile.Text = dr.Item("AgentMobile").ToString
                    txtAgentTel.Text = dr.Item("AgentTel").ToString
                    txtAgentFax.Text = dr.Item("AgentFax").ToString
                    txtAgentHomepage.Text = dr.Item("AgentHomepage").ToString
                    txtEtcMemo.Text = dr.Item("EtcMemo").ToString

                    txtCompanyTitle.Text = dr.Item("CompanyTitle").ToString
                    txtOwnerName.Text = dr.Item("OwnerName").ToString

                    ' A stored business number such as "123-45-67890" is split on hyphens into its
                    ' three boxes, giving "123", "45" and "67890". An empty value leaves the boxes
                    ' as they are.
                    If Not dr.Item("BusinessNum").ToString.Length <= 0 Then
                        txtBusinessNum1.Text = dr.Item("BusinessNum").ToString.Split("-"c)(0)
                        txtBusinessNum2.Text = dr.Item("BusinessNum").ToString.Split("-"c)(1)
                        txtBusinessNum3.Text = dr.Item("BusinessNum").ToString.Split("-"c)(2)
                    End If

                    txtCompanyAddress.Text = dr.Item("CompanyAddress").ToString
                    txtBusinessType.Text = dr.Item("BusinessType").ToString
                    txtBusinessItem.Text = dr.Item("BusinessItem").ToString

                    cboBankName.Text = dr.Item("BankName").ToString
                    txtBankNumber.Text = dr.Item("BankNumber").ToString
                    txtBankOwner.Text = dr.Item("BankOwner").ToString

                    txteSeroEmail.fnSetEmailAddress = dr.Item("eSeroEmail").ToString
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Locks the panel and both buttons before checking. On a False result the caller must
        ' unlock them. On True they stay locked until the Finally block in btnOk_Click.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAgentTitle.Text.Length = 0 Then
            ShowMsg("거래처명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAgentTitle.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Re-enables the controls that fnFormValidCheck disabled, because the save path's Finally
        ' block never runs on this early exit.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Defaults to 0 when no radio button is checked.
            Dim iAgentType As Integer = 0

            If rdoAgentType0.Checked Then
                iAgentType = 0
            ElseIf rdoAgentType1.Checked Then
                iAgentType = 1
            ElseIf rdoAgentType2.Checked Then
                iAgentType = 2
            End If

            Dim sqlParams As New List(Of SqlParameter)
            sqlParams.Add(New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' A key of 0 signals a new record to the shared insert procedure; a nonzero key marks
            ' the row to change.
            sqlParams.Add(New SqlParameter("@AgentKey", intAgentKey))
            sqlParams.Add(New SqlParameter("@AgentType", iAgentType))
            sqlParams.Add(New SqlParameter("@AgentTitle", txtAgentTitle.Text))
            sqlParams.Add(New SqlParameter("@AgentUserName", txtAgentUserName.Text))
            sqlParams.Add(New SqlParameter("@AgentMobile", txtAgentMobile.Text))
            sqlParams.Add(New SqlParameter("@AgentTel", txtAgentTel.Text))
            sqlParams.Add(New SqlParameter("@AgentFax", txtAgentFax.Text))
            sqlParams.Add(New SqlParameter("@AgentHomepage", txtAgentHomepage.Text))

            sqlParams.Add(New SqlParameter("@CompanyTitle", txtCompanyTitle.Text))
            sqlParams.Add(New SqlParameter("@OwnerName", txtOwnerName.Text))
            ' The three boxes are always joined with hyphens, so empty boxes are sent as "--".
            sqlParams.Add(New SqlParameter("@BusinessNum", txtBusinessNum1.Text & "-" & txtBusinessNum2.Text & "-" & txtBusinessNum3.Text))

            sqlParams.Add(New SqlParameter("@CompanyAddress", txtCompanyAddress.Text))
            sqlParams.Add(New SqlParameter("@BusinessType", txtBusinessType.Text))
            sqlParams.Add(New SqlParameter("@BusinessItem", txtBusinessItem.Text))

            sqlParams.Add(New SqlParameter("@BankName", fnGetComboTextValue(cboBankName)))
            sqlParams.Add(New SqlParameter("@BankNumber", txtBankNumber.Text))
            sqlParams.Add(New SqlParameter("@BankOwner", txtBankOwner.Text))

            sqlParams.Add(New SqlParameter("@eSeroEmail", txteSeroEmail.fnSetEmailAddress))
            sqlParams.Add(New SqlParameter("@EtcMemo", txtEtcMemo.Text))

            ' The scalar result is discarded. Success is assumed when no exception is thrown.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AGENT_INSERT", sqlParams.ToArray)

            ' The activity log entry and message depend only on whether the key was 0 when the
            ' dialog opened.
            If intAgentKey = 0 Then
                fnAddWorking(WORK_INSERT, "[설정] 거래처 등록(" & txtAgentTitle.Text & ")", 0, 0, 0, 0, False)
                ShowMsg("새로운 거래처가 등록되었습니다.", MsgBoxStyle.Information)
            Else
                fnAddWorking(WORK_UPDATE, "[설정] 거래처 수정(" & txtAgentTitle.Text & ")", 0, 0, 0, 0, False)
                ShowMsg("거래처 정보가 변경되었습니다.", MsgBoxStyle.Information)
            End If

            ' Setting DialogResult closes the modal dialog with OK. If an exception occurs, the
            ' line is skipped and the dialog stays open.
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' Unlocks the controls on both success and failure.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks the account holder name for the selected bank and account number. A missing bank
    ''' selection or an empty account number stops the check before any request is made.
    ''' </summary>
    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click
        If cboBankName.fnGetSelectedKey = 0 Then
            ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtBankNumber.Text.Length = 0 Then
            ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim iCodeValue As String = ""
        Dim iCodeText As String = ""
        Try
            Cursor = Cursors.WaitCursor
            ' The bank code sent to the service is element 1 of the selected item's code. An empty
            ' value means the bank cannot be queried, and this Exit Sub still runs the Finally
            ' block.
            Dim sBankNumber As String = CStr(cboBankName.fnGetSelectedRcCode.fnCode(1))
            If sBankNumber.Length = 0 Then
                ShowMsg("예금주를 조회할 수 없는 은행입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The request carries an MD5 hash of a fixed prefix, the bank code and the account
            ' number. The account number is URL-escaped in the query but hashed as typed.
            Dim sHashText As String = fnGetMD5("zensatec" & sBankNumber & txtBankNumber.Text)
            Dim sResult As String = fnHttpWebReq("http://banking-name.example/kb/getBankingName.aspx?mnrcvBnkCd=" & Uri.EscapeDataString(sBankNumber) & "&mnrcvAcno=" & Uri.EscapeDataString(txtBankNumber.Text) & "&hash=" & sHashText, "", "POST", "UTF-8", "")

            ' The reply is a two-character status followed by text. For example, "OKabc" gives the
            ' status "OK" and the holder name "abc". A reply shorter than two characters throws,
            ' is reported, and leaves the status empty.
            iCodeValue = sResult.Substring(0, 2)
            iCodeText = sResult.Substring(2)
        Catch ex As Exception
            fnErrorReport(MyBase.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' Any status other than "OK", including the empty status left by a failure, shows the
        ' returned text as a warning.
        If iCodeValue.Equals("OK") Then
            ' An empty owner box is filled with the returned name. A typed name must match it
            ' exactly, or a mismatch warning shows the name the service returned.
            If txtBankOwner.Text.Length = 0 Or iCodeText = txtBankOwner.Text Then
                txtBankOwner.Text = iCodeText

                ShowMsg("예금주 확인이 완료되었습니다.", MsgBoxStyle.Information)
            Else
                ShowMsg("입력한 예금주와 계좌의 예금주가 일치하지 않습니다." & vbCrLf &
                        "(예금주: " & iCodeText & ")", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Else
            ShowMsg(iCodeText, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
    End Sub

End Class

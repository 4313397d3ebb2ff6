' A modal form that records one delivery for a member, either as a new entry or as an edit of an
' existing one. The constructor stores the keys. On load, the courier combo is filled and
' permissions are applied. Then the fields are prefilled: from the stored delivery when a delivery
' key is given, otherwise from the member's own details. On OK, the form checks the input and
' sends every field to one procedure for both cases. A positive result closes the dialog with OK.
Imports System.Data.SqlClient
Imports RiverControl
Public Class frmMemberLogisAdd
    ''' <summary>
    ''' Keys are captured once in the constructor and read by the load, prefill and save code; a
    ''' delivery key of 0 means a new record.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim intLogisKey As Integer = 0
    Dim intPaymentKey As Integer = 0
    Public Sub New(ByVal MemberKey As Integer, Optional ByVal LogisKey As Integer = 0, Optional ByVal PaymentKey As Integer = 0)
        InitializeComponent()
        intMemberKey = MemberKey
        intLogisKey = LogisKey
        intPaymentKey = PaymentKey
    End Sub


    ''' <summary>
    ''' The combo is filled before update_counsel assigns cboLogisName.Text, so that the loaded name
    ''' can match an item already in the list.
    ''' </summary>
    Private Sub frmMemberLogisAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCombo()
        sbInitPermit()
        If intLogisKey > 0 Then
            update_counsel()
        Else
            update_member()
        End If
    End Sub
    Private Sub sbInitPermit()
        ' The guard stops the permission flag from being applied while the form is open in the
        ' designer.
        If Not Me.DesignMode Then
            ' Without the add permission, OK is both disabled and hidden, so the form can only be
            ' read and cancelled.
            btnOk.Enabled = VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_PERMIT_INFO_ADD_TF
            btnZipSearch.Enabled = VARS_PERMIT_INFO_ADD_TF
        End If
    End Sub

    Private Sub sbInitCombo()
        RcCombo.fnSetComboLogis(cboLogisName, "배송회사 선택")
    End Sub
    ''' <summary>
    ''' Prefills only the receiver fields for a new delivery. If the query returns several rows, the
    ''' last row's values remain.
    ''' </summary>
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect( _
                0, _
                "CS_MEMBER_SELECT_DETAIL", _
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                New SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtRcvName.Text = dr("MemberName").ToString
                    txtRcvMobile.Text = RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString)
                    txtRcvAddress.Text = dr("MemberAddr").ToString
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Loads the stored delivery for editing. It maps the stored type text onto the four radio
    ''' buttons.
    ''' </summary>
    Private Sub update_counsel()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect( _
                0, _
                "CS_MEMBER_LOGIS_SELECT", _
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                New SqlParameter("@LogisKey", intLogisKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Select Case dr("LogisType").ToString
                        Case "택배"
                            rdoLogisType1.Checked = True
                        ' Both stored values select the second button. Saving that button always
                        ' writes "우편", so a record loaded as "등기" is saved back as "우편".
                        Case "등기", "우편"
                            rdoLogisType2.Checked = True
                        Case "퀵서비스"
                            rdoLogisType3.Checked = True
                        Case "직접수령"
                            rdoLogisType4.Checked = True
                    End Select
                    cboLogisName.Text = dr("LogisName")
                    txtLogisNumber.Text = dr("LogisNumber")
                    dtpSendDate.Value = dr("SendDate")
                    txtRcvName.Text = dr("RcvName")
                    txtRcvMobile.Text = dr("RcvMobile")
                    txtRcvAddress.Text = dr("RcvAddress")
                    txtReqMsg.Text = dr("ReqMsg")
                    txtEtcMemo.Text = dr("EtcMemo")
                    chkDeliveryCompTF.Checked = dr("DeliveryCompTF")
                    dtpDeliveryCompDate.Value = dr("DeliveryCompDate")
                    txtDeliveryName.Text = dr("DeliveryName")
                    ' On an edit the SMS option is forced off and locked, so re-saving does not
                    ' request a second message.
                    chkSmsSendTF.Checked = False
                    chkSmsSendTF.Enabled = False
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before any prompt. The caller unlocks them again on False,
    ''' and btnOk_Click's Finally does so after a save attempt.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty tracking number is allowed only if the user confirms the Yes/No prompt; any
        ' other answer than No continues.
        If txtLogisNumber.Text.Length = 0 Then
            If ShowMsg("운송장번호가 없습니다. 그래도 등록하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If
        End If

        Return True
    End Function
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Stays empty if no radio button is checked, and is sent that way.
            Dim strType As String = ""
            If rdoLogisType1.Checked Then
                strType = "택배"
            ElseIf rdoLogisType2.Checked Then
                strType = "우편"
            ElseIf rdoLogisType3.Checked Then
                strType = "퀵서비스"
            ElseIf rdoLogisType4.Checked Then
                strType = "직접수령"
            End If


            ' The same procedure serves insert and update; intLogisKey (0 for new) and
            ' intPaymentKey are passed as given.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar( _
                0, _
                "CS_MEMBER_LOGIS_INSERT", _
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                New SqlParameter("@LogisKey", intLogisKey), _
                New SqlParameter("@MemberKey", intMemberKey), _
                New SqlParameter("@PaymentKey", intPaymentKey), _
                New SqlParameter("@LogisType", strType), _
                New SqlParameter("@LogisName", RcCode.fnGetComboValue(cboLogisName)), _
                New SqlParameter("@LogisNumber", txtLogisNumber.Text), _
                New SqlParameter("@SendDate", dtpSendDate.Value), _
                New SqlParameter("@RcvName", txtRcvName.Text), _
                New SqlParameter("@RcvMobile", txtRcvMobile.Text), _
                New SqlParameter("@RcvAddress", txtRcvAddress.Text), _
                New SqlParameter("@ReqMsg", txtReqMsg.Text), _
                New SqlParameter("@EtcMemo", txtEtcMemo.Text), _
                New SqlParameter("@DeliveryCompTF", chkDeliveryCompTF.Checked), _
                New SqlParameter("@DeliveryCompDate", dtpDeliveryCompDate.Value), _
                New SqlParameter("@DeliveryName", txtDeliveryName.Text), _
                New SqlParameter("@SendSmsTF", chkSmsSendTF.Checked))
            ' A result of 0 or less leaves the form open without a message, and the Finally block
            ' unlocks the controls.
            If intResult > 0 Then
                ' The log entry and the message are chosen by whether a delivery key was supplied,
                ' not by what the procedure returned.
                If intLogisKey = 0 Then
                    fnAddWorking(WORK_INSERT, "배송 정보 등록", intMemberKey, 0, 0, 0, False)
                    ShowMsg("배송 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "배송 정보 수정", intMemberKey, 0, 0, 0, False)
                    ShowMsg("배송 정보가 수정되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult closes the modal form and tells the caller to refresh.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnZipSearch_Click(sender As Object, e As EventArgs) Handles btnZipSearch.Click
        Dim objPopup As RiverControl.frmZipApi
        objPopup = New RiverControl.frmZipApi(Me.Icon)
        ' The address field is replaced only when the popup returns OK; the popup is disposed
        ' either way.
        If objPopup.ShowDialog() = DialogResult.OK Then
            txtRcvAddress.Text = objPopup.strAddress
        End If
        objPopup.Dispose()

    End Sub
    ''' <summary>
    ''' Keeps the completion date and deliverer name editable only while completion is checked. It
    ''' also runs when update_counsel sets the checkbox to a different value.
    ''' </summary>
    Private Sub chkDeliveryCompTF_CheckedChanged() Handles chkDeliveryCompTF.CheckedChanged
        dtpDeliveryCompDate.Enabled = chkDeliveryCompTF.Checked
        txtDeliveryName.Enabled = chkDeliveryCompTF.Checked
    End Sub

End Class

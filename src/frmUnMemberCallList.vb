' Loads the calls of the constructor's number on Load and again after each accepted edit. OK and
' double-click both go through sbCallModify, which opens frmMemberCallModify for the selected
' CallKey. blnModifiedTF records that an edit was accepted, and FormClosing turns it into the
' dialog result.
Imports System.Data.SqlClient

''' <summary>
''' Lists the calls of one phone number that belongs to no member. A call can be edited from
''' here; the dialog closes with OK when one was changed, so the caller reloads its list.
''' </summary>
Public Class frmUnMemberCallList
    Private strPhoneNumber As String = ""
    ''' <summary>
    ''' Once set, it stays true, even if later edit dialogs are cancelled.
    ''' </summary>
    Private blnModifiedTF As Boolean = False

    Public Sub New(PhoneNumber As String)
        InitializeComponent()
        strPhoneNumber = PhoneNumber
    End Sub

    Private Sub frmUnMemberCallList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitle.Text = "비회원 통화 내역 (" & RiverControl.RcUserLib.fnFormatPhoneNumber(strPhoneNumber) & ")"
        UpdateList_Call()
    End Sub

    Private Sub UpdateList_Call()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_CALL_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@PhoneNumber", strPhoneNumber))
            lvCall.BeginUpdate()
            lvCall.Items.Clear()
            For Each dr As DataRow In dt.Rows
                With lvCall.Items.Add(CDate(dr("RegDate")).ToString("yyyy-MM-dd HH:mm"))
                    .Tag = New RiverControl.RcCode("", dr)
                    ' ReceiveTF true marks an incoming call and false an outgoing one. IIf returns
                    ' Object, hence the ToString.
                    .SubItems.Add(IIf(CBool(dr("ReceiveTF")), "수신", "발신").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("PhoneNumber").ToString))
                    .SubItems.Add(dr("CallEtcMemo").ToString)
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCall.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvCall_DoubleClick(sender As Object, e As EventArgs) Handles lvCall.DoubleClick
        sbCallModify()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbCallModify()
    End Sub

    Private Sub sbCallModify()
        ' OK and double-click both land here, so the empty selection is checked once for both.
        If lvCall.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 통화 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' The list is reloaded only when the edit dialog reports OK; a cancelled edit leaves
            ' it and the flag as they were.
            Dim frm As New frmMemberCallModify(0, CInt(lvCall.fnSelectKey("CallKey")))
            If frm.ShowDialog() = DialogResult.OK Then
                blnModifiedTF = True
                UpdateList_Call()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmUnMemberCallList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close path, including the window's close box, so any accepted edit reaches
        ' the caller as OK.
        If blnModifiedTF Then Me.DialogResult = DialogResult.OK
    End Sub
End Class

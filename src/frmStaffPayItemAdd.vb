' Dialog for adding or editing a pay item, made of a name and a two-way type held in a checkbox.
' The keyless constructor leaves the key at 0 for a new item. The keyed constructor stores an
' existing key, and Load prefills the name and type. On OK, fnFormValidCheck locks the form and
' checks the name. One stored procedure call then inserts or updates depending on the key, and its
' scalar result chooses the message, the work-log entry and the dialog result.
Imports System.Data.SqlClient

Public Class frmStaffPayItemAdd
    ''' <summary>
    ''' A value of 0 means a new pay item; any other value is sent as the existing key. Only
    ''' positive values trigger the prefill on Load.
    ''' </summary>
    Private intPayItemKey As Integer = 0

    ''' <summary>
    ''' 급여항목 등록
    ''' </summary>
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    ''' <summary>
    ''' 급여항목 수정
    ''' </summary>
    Public Sub New(PayItemKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intPayItemKey = PayItemKey
    End Sub

    ''' <summary>
    ''' The prefill runs only when a positive key was passed to the constructor.
    ''' </summary>
    Private Sub frmStaffGroupAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        If intPayItemKey > 0 Then
            '기존 값 업데이트
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                New SqlClient.SqlParameter("@PayItemKey", intPayItemKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtPayItemName.Text = dr("PayItemName").ToString
                    ' A stored type of 1 checks the box; any other value leaves it unchecked.
                    chkPayItemType.Checked = IIf(dr("PayItemType") = 1, True, False)
                    ' The type is locked once an existing item is loaded, so only a new item can
                    ' have its type chosen.
                    chkPayItemType.Enabled = False
                Next
            End If
        Catch ex As Exception
            ' On failure the fields keep their defaults and the checkbox stays enabled.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The form is locked before checking. On False the caller must unlock it; on True it stays
        ' locked until the Finally block in btnOk_Click.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only an empty name is rejected; whitespace alone is accepted.
        If txtPayItemName.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("항목명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtPayItemName.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        '서버에 전송
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The type is sent as 1 when checked and 2 otherwise, the reverse of the read in
            ' update_info. For example, an item stored with type 2 loads unchecked and is saved
            ' back as 2.
            Dim resultValue As Integer

            'Return값이 -1이면 중복
            resultValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                         New SqlClient.SqlParameter("@PayItemKey", intPayItemKey),
                                                                                         New SqlClient.SqlParameter("@PayItemType", IIf(chkPayItemType.Checked = True, 1, 2)),
                                                                                         New SqlClient.SqlParameter("@PayItemName", txtPayItemName.Text))

            ' A result above 0 is success and the only case that sets DialogResult to OK. A result
            ' of -1 means the name already exists; anything else shows the generic error, and the
            ' dialog stays open in both cases.
            If resultValue > 0 Then
                If intPayItemKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 급여 항목 등록(" & txtPayItemName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("급여 항목이 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 급여 항목 수정(" & txtPayItemName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("급여 항목이 수정 되었습니다.", MsgBoxStyle.Information)
                End If

                '등록 or 수정 후 값을 리턴
                Me.DialogResult = DialogResult.OK
            ElseIf (resultValue = -1) Then
                Call FUNC_MSGBOX.ShowMsg("이미 등록된 항목명입니다.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' These run on every path, including success and exceptions, so the controls disabled
            ' in fnFormValidCheck are always restored.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class

' Shows a dialog for creating or editing a registration purpose, made of a text and a text colour.
' The caller sets intRegReasonKey, and optionally intInsertKey, before the dialog is shown; Load
' reads existing data only when the key is positive. OK validates the text and sends both values
' to one stored procedure that inserts or updates. A positive result is written back into
' intRegReasonKey, so after OK the caller can read the saved record's key.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Public Class frmConfigRegReasonAdd

    ''' <summary>
    ''' 0 means new; after a successful save it holds the key the procedure returned.
    ''' </summary>
    Public Property intRegReasonKey As Integer = 0
    ''' <summary>
    ''' Passed unchanged to the save procedure; nothing in this form sets or reads it otherwise.
    ''' </summary>
    Public Property intInsertKey As Integer = 0

    ''' <summary>
    ''' 등록 목적 설정 창 띄우기
    ''' </summary>
    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 등록 목적 설정 창 Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmConfigRegReasonAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Zero or negative keys skip loading, so a new record starts with the designer's text and
        ' colour.
        If intRegReasonKey > 0 Then
            update_info()
        End If

    End Sub

    ''' <summary>
    ''' 등록 목적 정보 가져오기
    ''' </summary>
    Private Sub update_info()

        Try

            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_REGREASON_SELECT", New SqlParameter() {
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@RegReasonKey", intRegReasonKey)
                            }
                        )

            If dt.Rows.Count > 0 Then
                ' With several rows the last one wins; a null colour makes CInt throw into the
                ' Catch.
                For Each dr As DataRow In dt.Rows
                    txtRegReason.Text = dr("RegReason").ToString
                    btnColorPicker.fnSetColor(CInt(dr("RegReasonTextColor")))
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Locks the inputs before checking, so the caller must unlock them on False; only an empty
    ''' text fails.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtRegReason.Text.Length = 0 Then
            ShowMsg("등록 목적을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtRegReason.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 등록 목적 저장
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Restores the controls that validation locked.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' Key 0 requests an insert and a positive key an update; the colour goes as the
            ' integer the picker returns.
            Dim intRetrunValue As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_REGREASON_INSERT", New SqlParameter() {
                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                New SqlParameter("@RegReasonKey", intRegReasonKey),
                                New SqlParameter("@RegReason", txtRegReason.Text),
                                New SqlParameter("@RegReasonTextColor", btnColorPicker.fnGetColor()),
                                New SqlParameter("@InsertKey", intInsertKey)
                                }
                            ))

            If intRetrunValue > 0 Then
                If intRegReasonKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 등록 목적 등록(" & txtRegReason.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("등록 목적이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 등록 목적 수정(" & txtRegReason.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("등록 목적이 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Must come after the key-based branch above, because that branch still needs the
                ' key that was sent.
                intRegReasonKey = intRetrunValue
                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intRetrunValue = -1 Then
                ' On -1 the purpose text already exists; clearing and focusing it keeps the dialog
                ' open for another try.
                ShowMsg("이미 등록된 등록 목적입니다.", MsgBoxStyle.Exclamation)
                txtRegReason.Text = ""
                txtRegReason.Focus()
            Else
                ' Zero or any negative value other than -1 ends up here, and the dialog stays
                ' open.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path and unlocks the controls, even after success.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub



End Class

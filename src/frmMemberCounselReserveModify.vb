' Lets the user view and change one member's counseling flag and reserved counseling date-time. On
' load, the member's detail row is read with the logged-in user key and the member key, and the
' checkbox and both pickers are filled from it. OK joins the date picker's day with the time
' picker's hour and minute and sends them with the flag to an update procedure. The form's
' controls stay locked while the update runs and are unlocked again afterwards.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmMemberCounselReserveModify
    Private intMemberKey As Integer = 0

    Public Sub New(MemberKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey

    End Sub

    Private Sub frmMemberCounselReserveModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateInfo_MemberInfo()
    End Sub

    Private Sub UpdateInfo_MemberInfo()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", intMemberKey))

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the controls, so if several rows come back, the last one
                ' wins. A null CounselReserve makes CDate throw, which is reported, leaving the
                ' remaining controls unchanged.
                For Each r As DataRow In dt.Rows
                    chkCounselTF.Checked = CBool(r.Item("CounselTF"))
                    dtpCounselReserve.Value = CDate(r.Item("CounselReserve"))
                    dtpCounselReserveTime.Value = CDate(r.Item("CounselReserve"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Locks input so the update cannot be started twice. btnOk_Click unlocks it again in its
    ''' Finally block.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '유효성 검사 후 return = false이면 종료
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Seconds are dropped. For example, a picker time of 14:30:45 gives 14:30:00 on the
            ' chosen day.
            Dim dtmReserve As Date = New Date(dtpCounselReserve.Value.Year, dtpCounselReserve.Value.Month, dtpCounselReserve.Value.Day, dtpCounselReserveTime.Value.Hour, dtpCounselReserveTime.Value.Minute, 0)
            Dim intReturnValue As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_UPDATE_COUNSELRESERVE",
                                                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                       New SqlParameter("@MemberKey", intMemberKey),
                                                                       New SqlParameter("@CounselTF", chkCounselTF.Checked),
                                                                       New SqlParameter("@CounselReserve", dtmReserve)))
            ' A positive scalar means success. Setting DialogResult closes the dialog when it was
            ' shown modally.
            If intReturnValue > 0 Then
                Call fnAddWorking(WORK_UPDATE, "상담 예정일 수정", intMemberKey, 0, 0, 0, False)
                ShowMsg("상담 예정일이 수정 되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)

        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default


        End Try


    End Sub

    ''' <summary>
    ''' Loading a changed Checked value also raises this, so the pickers follow the stored flag.
    ''' </summary>
    Private Sub chkCounselTF_CheckedChanged() Handles chkCounselTF.CheckedChanged
        dtpCounselReserve.Enabled = chkCounselTF.Checked
        dtpCounselReserveTime.Enabled = chkCounselTF.Checked
    End Sub

End Class

' Shows one member's name, mobile number and current group, and saves a different group that the
' user picks. The constructor stores the member key. Load applies custom labels, fills the group
' combo and reads the member's details, which also records the current group key. Clicking OK
' first checks that the picked group differs from the current one, then runs the update procedure,
' logs the change and returns OK. The panel and both buttons are disabled during the check and the
' save, and every exit path enables them again.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmMemberGroupModify
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Set only by the constructor; both the detail query and the group update use it.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    ''' <summary>
    ''' Filled by update_member and compared in fnFormValidCheck; it stays 0 if the detail query
    ''' returns no row.
    ''' </summary>
    Private intMemberGroupKey As Integer = 0

#Region "Form 생성자"
    Sub New(MemberKey As Integer)

        ' 디자이너 코드에는 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
    End Sub
#End Region

#Region "Form Load"
    Private Sub frmMemberGroupModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()
        Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, "")
        ' Must run after the combo is filled and before any save, because it sets the current
        ' group key that validation compares against.
        Call update_member()
    End Sub
#End Region

#Region "커스텀 네이밍"
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            Me.Text = "회원 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 변경"
            lblFormTitle.Text = "회원 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 변경"
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            lblMemberGroup.Text = "현재 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            lblMemberGroupModify.Text = "변경 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chkSmsSendTF.fnGetText = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 변경 알림"
        End If
    End Sub
#End Region

#Region "회원 수정"
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            'DB 연결
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", _
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@MemberKey", intMemberKey))

            If dt.Rows.Count > 0 Then
                ' If several rows came back, the values from the last row remain.
                For Each dr As DataRow In dt.Rows
                    strMemberName = dr("MemberName").ToString()
                    strMemberMobile = dr("Mobile1").ToString()
                    ' The value goes through a string first; a non-numeric value throws here, and
                    ' the Catch reports it, so later fields stay unfilled.
                    intMemberGroupKey = CType(dr("MemberGroupKey").ToString(), Integer)

                    ' A non-empty name is formatted by fnGetName in black; an empty name shows a
                    ' light-gray placeholder instead.
                    If dr("MemberName").ToString().Length > 0 Then
                        txtMemberName.Text = FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf dr("MemberName").ToString().Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If

                    txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    txtMemberGroup.Text = dr("GroupName").ToString()
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "폼 입력 값 검증"
    Private Function fnFormValidCheck() As Boolean
        ' btnOk_Click enables these again when this returns False; on True, its Finally block does
        ' that.
        pnlMain.Enabled = False

        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' For example, if the current group key is 3 and the combo's selected key is 3, a warning
        ' is shown, focus moves to the combo and False is returned.
        If intMemberGroupKey = cboMemberGroup.fnGetSelectedKey() Then
            Call FUNC_MSGBOX.ShowMsg("현재 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "(와)과 변경할 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "이(가) 같습니다. 다른 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "을(를) 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboMemberGroup.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region "저장 버튼 클릭"
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True

            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The new group key comes from the combo, with "0" as the default when nothing usable
            ' is selected; the checkbox decides whether the procedure is asked to send an SMS.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_UPDATE_GROUP",
                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@MemberKey", intMemberKey),
                                        New SqlParameter("@MemberGroupKey", CType(RcCode.fnGetComboValue(cboMemberGroup, "0"), Integer)),
                                        New SqlParameter("@SendSmsTF", chkSmsSendTF.Checked)))

            ' A scalar above zero counts as success: the change is logged, confirmed and the
            ' dialog result set to OK.
            If intResult > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "그룹 변경", intMemberKey, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("회원 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "이(가) 변경되었습니다.", MsgBoxStyle.Information)

                Me.DialogResult = DialogResult.OK
            Else
                ' On a zero or negative result the dialog stays open, so the user can try again.
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, failure and exception alike, so the form never stays locked after a
            ' save attempt.
            pnlMain.Enabled = True

            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class

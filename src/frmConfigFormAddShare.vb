''' <summary>
''' Lists forms, or labels, that other users have shared, and lets the user preview one or copy it
''' into their own set. The constructor's FormDiv value is 1 for forms and anything else for labels.
''' It picks the argument sent to the stored procedure and the captions and columns shown. Load
''' fills the list first, then adjusts the captions. Selecting a row stores the owner's UserKey and
''' FormKey from the row's tag, and both preview and save refuse to run while either key is 0.
''' </summary>
Public Class frmConfigFormAddShare
    ''' <summary>
    ''' FormDiv is stored before Load fires, so update_form queries with the chosen mode.
    ''' </summary>
    Sub New(Optional ByVal FormDiv As Integer = 1)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intFormDiv = FormDiv
    End Sub

    Private Sub frmConfigFormAddShare_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_form()
        Call update_form_div()
    End Sub

    ''' <summary>
    ''' In label mode the orientation column is hidden by setting its width to zero. The type column
    ''' is renamed to show size, matching the width×height text that update_form writes there. Any
    ''' error here is swallowed.
    ''' </summary>
    Private Sub update_form_div()
        Try
            If intFormDiv = 1 Then
                strFormName = "폼"
                Me.Text = "공유폼 가져오기"
                Me.lblFormTitle.Text = "공유폼 가져오기"
            Else
                strFormName = "라벨"
                Me.Text = "공유라벨 가져오기"
                Me.lblFormTitle.Text = "공유라벨 가져오기"
                Me.chLandscape.Width = 0
                Me.chFormType.Text = "크기"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub update_form()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT_SHARE", New SqlClient.SqlParameter("@FormDiv", intFormDiv))

            ' EndUpdate is in Finally, so the list resumes drawing even if a row throws partway
            ' through.
            Me.lvForm.BeginUpdate()
            Me.lvForm.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dtRow As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = Me.lvForm.Items.Add("", 0)
                    ' Without this, the per-subitem ForeColor set below would be ignored and the
                    ' row style used instead.
                    lvItem.UseItemStyleForSubItems = False
                    ' The whole DataRow rides on the tag, so selection can later read UserKey and
                    ' FormKey without another query.
                    lvItem.Tag = New RiverControl.RcCode("", dtRow)

                    lvItem.Text = dtRow("FormName").ToString
                    If dtRow("FormLandscape") Then
                        lvItem.SubItems.Add("가로")
                    Else
                        lvItem.SubItems.Add("세로")
                    End If
                    If intFormDiv = 1 Then
                        ' Only FormType codes 0 to 3 add a coloured caption. Any other value adds
                        ' no subitem, so that row's count and date move one column left.
                        Select Case CInt(dtRow("FormType"))
                            Case 0 : lvItem.SubItems.Add("없음").ForeColor = Color.Silver
                            Case 1 : lvItem.SubItems.Add("판매 정보").ForeColor = Color.MediumSeaGreen
                            Case 2 : lvItem.SubItems.Add("상담 정보").ForeColor = Color.DodgerBlue
                            Case 3 : lvItem.SubItems.Add("예약 정보").ForeColor = Color.OrangeRed
                        End Select
                    Else
                        ' Width and height join into one text, for example 100 and 50 become
                        ' "100×50".
                        lvItem.SubItems.Add(dtRow("FormWidth") & "×" & dtRow("FormHeight"))
                    End If
                    lvItem.SubItems.Add(dtRow("ShareCount"))
                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dtRow("RegDate")))
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvForm.EndUpdate()

            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region "변수선언"
    Private strFormName As String = "폼"

    Private intFormDiv As Integer = 1

    ''' <summary>
    ''' Both keys stay 0 while no row is selected, which the preview and save handlers check.
    ''' </summary>
    Private intUserKey As Integer = 0
    Private intFormKey As Integer = 0
#End Region

    Private Sub lvForm_DoubleClick(sender As Object, e As EventArgs) Handles lvForm.DoubleClick
        Call sbFormPreview()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Call sbFormPreview()
    End Sub

    Private Sub sbFormPreview()
        ' A key of 0 means no valid selection, so the user is warned and nothing opens.
        If Me.intUserKey = 0 Or Me.intFormKey = 0 Then
            FUNC_MSGBOX.ShowMsg("미리보기할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Using disposes the preview window once its modal ShowDialog returns.
            Using frmPreview As New frmConfigFormReceipt(Me.intUserKey, Me.intFormKey)
                frmPreview.ShowDialog()
            End Using
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnLoadBackground_Click(sender As Object, e As EventArgs) Handles btnLoadBackground.Click
        If Me.intUserKey = 0 Or Me.intFormKey = 0 Then
            FUNC_MSGBOX.ShowMsg("나에게 저장할 폼을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The procedure's scalar result decides the outcome: 1 counts as success, and any
            ' other value shows a generic error.
            Dim intRtn As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_FORM_INSERT_SHARE",
                                                               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                               New SqlClient.SqlParameter("@ShareUserKey", Me.intUserKey),
                                                               New SqlClient.SqlParameter("@ShareFormKey", Me.intFormKey))

            If intRtn = 1 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 폼 가져오기", 0, 0, 0, 0, False)

                Call FUNC_MSGBOX.ShowMsg("새로운 폼이 등록되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes this modal form and tells the caller a form was
                ' added.
                Me.DialogResult = DialogResult.OK
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvForm.SelectedIndexChanged
        ' The keys are reset when the selection empties, so preview and save cannot act on a row
        ' that is no longer selected.
        If Me.lvForm.SelectedItems.Count = 0 Then
            intUserKey = 0
            intFormKey = 0
            Exit Sub
        End If

        Try
            Me.intUserKey = RiverControl.RcCode.fnCtype(Me.lvForm.SelectedItems(0).Tag).fnCodeRow("UserKey")
            Me.intFormKey = RiverControl.RcCode.fnCtype(Me.lvForm.SelectedItems(0).Tag).fnCodeRow("FormKey")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class

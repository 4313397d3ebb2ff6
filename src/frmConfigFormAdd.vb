' Dialog that creates or edits a form or label definition stored through database procedures. The
' caller sets intFormKey before showing it: a positive key makes Load read that row into the
' controls, while zero starts a new entry with a default font. Load runs update_info before
' update_form_div, so the intFormDiv read from the row decides which panel and captions appear. On
' OK, btnOk_Click calls fnSave, which validates with fnFormValidCheck, sends every field in one
' procedure call and returns a key or status that btnOk_Click turns into a log entry, a message
' and the dialog result. The three font fields are shared by the loading code, the font picker and
' the save.
Imports System.Data.SqlClient

Public Class frmConfigFormAdd
    Public Property intFormKey As Integer = 0
    Private Dim strFormName As String = "폼"
    ''' <summary>
    ''' 1 selects the form layout; any other value is treated as a label, which also turns on the
    ''' millimetre size checks in fnFormValidCheck.
    ''' </summary>
    Private Dim intFormDiv As Integer = 1
    Private Dim strFontName As String = ""
    Private Dim intFontSize As Integer = 0
    Private Dim intFontStyle As Integer = 0
    ''' <summary>
    ''' The constructor value is only a starting point: in edit mode update_info overwrites it with
    ''' the stored FormDiv.
    ''' </summary>
    Public Sub New(Optional ByVal FormDiv As Integer = 1)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        intFormDiv = FormDiv
        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmConfigGroupAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' New entries get a fixed default font here, so the font dialog and the save always have a
        ' name and size to work with.
        If intFormKey > 0 Then
            update_info()
        Else
            strFontName = "맑은 고딕"
            intFontSize = 10

            txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"
        End If

        ' Runs last so that a FormDiv loaded by update_info, not only the constructor value, picks
        ' the panel and title.
        update_form_div()
    End Sub

    Private Sub update_form_div()
        Try
            ' Only the value 1 shows the form panel; every other value falls to the label branch.
            If intFormDiv = 1 Then
                strFormName = "폼"
                Text = "폼 등록"
                lblFormTitle.Text = "폼 등록"
                pnlForm.Visible = True
                pnlLabel.Visible = False
            Else
                strFormName = "라벨"
                Text = "라벨 등록"
                lblFormTitle.Text = "라벨 등록"
                pnlForm.Visible = False
                pnlLabel.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the controls from CS_FORM_SELECT for intFormKey; if several rows come back, the last
    ''' row's values stay on screen. Errors are reported and the cursor is always restored by
    ''' Finally.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            '01. select로 해당 폼을 읽는다.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT", {
                                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@Formkey", intFormKey),
                                                   New SqlParameter("@FormDiv", 0)
                                                   })

            '02. 정보 뿌리기
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows

                    intFormDiv = CType(r("FormDiv"), Integer)

                    txtFormName.Text = r("FormName").ToString
                    ' The radio button is checked when the stored flag is false, and fnSave
                    ' negates it again, so the value round-trips unchanged.
                    rsFormLandscape.Checked = Not CType(r("FormLandscape"), Boolean)    '가로 1, 세로 0
                    txtFormWidth.SetMoneyValue = CType(r("FormWidth"), String)
                    txtFormHeight.SetMoneyValue = CType(r("FormHeight"), String)

                    '출력 종류 1 : 판매 정보 / 2 : 상담 정보 / 3 : 예약 정보
                    Select Case CType(r("FormType"), Integer)
                        Case 1
                            chkPaymentTF.Checked = True
                        Case 2
                            chkCounselTF.Checked = True
                        Case 3
                            chkReserveTF.Checked = True
                        Case Else

                    End Select

                    '연동 항목이 있으면 변경 불가
                    If CType(r("FormType"), Integer) > 0 Then
                        chkPaymentTF.Enabled = False
                        chkCounselTF.Enabled = False
                        chkReserveTF.Enabled = False
                    End If

                    strFontName = r("FontName").ToString
                    intFontSize = CType(r("FontSize"), Integer)
                    intFontStyle = CType(r("FontStyle"), Integer)
                    txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"

                    chkUseTF.Checked = CType(r("UseTF"), Boolean) '사용
                    chkShareTF.Checked = CType(r("ShareTF"), Boolean) '공유

                    ' A shared entry cannot be un-shared from this dialog; its checkbox is locked
                    ' after loading.
                    If chkShareTF.Checked Then
                        chkShareTF.Enabled = False
                    End If

                Next
            End If

        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons first; fnSave turns them back on whether this returns True or
    ''' False.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtFormName.Text.Length = 0 Then
            ShowMsg(strFormName & " 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtFormName.Focus()
            Return False
        End If

        ' Label sizes are checked in order: zero, hard minimum, soft minimum, hard maximum, soft
        ' maximum. For example width 15 and height 50 pass the first two checks and reach the
        ' prompt at under 20, while width 150 and height 50 reach the prompt at over 120, and
        ' width 200 is rejected outright.
        If intFormDiv = 2 Then
            If txtFormWidth.GetMoneyValueInt = 0 Or txtFormHeight.GetMoneyValueInt = 0 Then
                ShowMsg("라벨의 크기를 mm 단위로 입력해 주세요.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtFormWidth.GetMoneyValueInt < 10 Or txtFormHeight.GetMoneyValueInt < 10 Then
                ShowMsg("라벨의 크기가 너무 작습니다. 숫자는 mm 단위로 입력해 주세요.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtFormWidth.GetMoneyValueInt < 20 Or txtFormHeight.GetMoneyValueInt < 20 Then
                ' A Yes answer falls through to Return True; only No stops the save.
                If ShowMsg("라벨의 크기가 너무 작은 것 같습니다. 그대로 생성하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                    Return False
                End If
            ElseIf txtFormWidth.GetMoneyValueInt > 180 Or txtFormHeight.GetMoneyValueInt > 180 Then
                ShowMsg("라벨의 크기가 너무 큽니다. 숫자는 mm 단위로 입력해 주세요.", MsgBoxStyle.Exclamation)
                Return False
            ElseIf txtFormWidth.GetMoneyValueInt > 120 Or txtFormHeight.GetMoneyValueInt > 120 Then
                If ShowMsg("라벨의 크기가 너무 큰 것 같습니다. 그대로 생성하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim intResult As Integer = fnSave()
        '0 : 시스템오류  / -1 : 이름이 중복되는 경우  / 신규 : 앞자리 / 수정 : 영향받은 행의 수

        If intResult > 0 Then
            If intFormKey = 0 Then
                '정상적으로 처리 되었다면 로그
                Call fnAddWorking(WORK_INSERT, String.Format("[설정] {0} 등록", strFormName), 0, 0, 0, 0, False)
                ShowMsg(String.Format("새로운 {0}이 등록되었습니다.", strFormName), MsgBoxStyle.Information)
            Else
                '정상적으로 처리 되었다면 로그
                Call fnAddWorking(WORK_UPDATE, String.Format("[설정] {0} 수정", strFormName), 0, 0, 0, 0, False)
                ShowMsg(String.Format("{0} 정보가 변경되었습니다.", strFormName), MsgBoxStyle.Information)
            End If
            ' Setting DialogResult closes a modal dialog and tells the caller to refresh.
            DialogResult = DialogResult.OK
        ElseIf intResult = 0 Then

        ElseIf intResult = -1 Then
            ShowMsg(String.Format("이미 등록된 {0} 이름입니다.", strFormName), MsgBoxStyle.Exclamation)
            txtFormName.Text = ""
            txtFormName.Focus()
        Else
            ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 without touching the database when validation fails; otherwise returns the scalar
    ''' from CS_FORM_INSERT, or 0 if the call throws.
    ''' </summary>
    Private Function fnSave() As Integer
        Dim intResultFormkey As Integer = 0

        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return 0
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intFormType As Integer = 0

            ' The checkbox handlers keep at most one checked, so at most one of these lines
            ' applies; none checked leaves type 0, meaning no linked output.
            If chkPaymentTF.Checked Then intFormType = 1
            If chkCounselTF.Checked Then intFormType = 2
            If chkReserveTF.Checked Then intFormType = 3

            '01. insert/update로 해당 폼을 생성/수정한다.
            intResultFormkey = CType(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_FORM_INSERT", {
                                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@FormKey", intFormKey),
                                                   New SqlParameter("@FormDiv", intFormDiv),
                                                   New SqlParameter("@FormName", txtFormName.Text),
                                                   New SqlParameter("@FormLandscape", Not rsFormLandscape.Checked),
                                                   New SqlParameter("@FormWidth", txtFormWidth.GetMoneyValueInt),
                                                   New SqlParameter("@FormHeight", txtFormHeight.GetMoneyValueInt),
                                                   New SqlParameter("@FormType", intFormType),
                                                   New SqlParameter("@FontName", strFontName),
                                                   New SqlParameter("@FontSize", intFontSize),
                                                   New SqlParameter("@FontStyle", intFontStyle),
                                                   New SqlParameter("@UseTF", chkUseTF.Checked),
                                                   New SqlParameter("@ShareTF", chkShareTF.Checked)
                                                   }), Integer)

        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            ' Runs even after an exception so the dialog never stays locked.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

        Return intResultFormkey
    End Function

    Private Sub btnFontModify_Click(sender As Object, e As EventArgs) Handles btnFontModify.Click
        Try
            Dim oDlgFont As New FontDialog

            ' Starts the picker at the current font so cancelling leaves everything as it was.
            oDlgFont.Font = New System.Drawing.Font(strFontName, intFontSize, CType(intFontStyle, System.Drawing.FontStyle))

            If oDlgFont.ShowDialog = DialogResult.OK Then
                strFontName = oDlgFont.Font.Name
                ' The size is rounded to a whole number for storage and display, so a picked
                ' 10.5pt is kept as 10.
                intFontSize = CInt(oDlgFont.Font.Size)
                ' The FontStyle flags are kept as their integer value and cast back when the
                ' dialog reopens.
                intFontStyle = oDlgFont.Font.Style

                txtFontInfo.Text = strFontName & ", " & intFontSize.ToString & "pt"
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the three output types behave as one choice. Clearing another box raises its own
    ''' handler, which does nothing because that box is now unchecked, so the handlers do not loop.
    ''' </summary>
    Private Sub chkPaymentTF_CheckedChanged() Handles chkPaymentTF.CheckedChanged
        If chkPaymentTF.Checked Then
            chkCounselTF.Checked = False
            chkReserveTF.Checked = False
        End If
    End Sub

    Private Sub chkCounselTF_CheckedChanged() Handles chkCounselTF.CheckedChanged
        If chkCounselTF.Checked Then
            chkPaymentTF.Checked = False
            chkReserveTF.Checked = False
        End If
    End Sub

    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        If chkReserveTF.Checked Then
            chkCounselTF.Checked = False
            chkPaymentTF.Checked = False
        End If
    End Sub
End Class

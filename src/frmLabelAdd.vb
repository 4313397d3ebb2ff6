''' <summary>
''' A dialog that adds or edits one of the logged-in user's label-sheet layouts: its name, label
''' size, grid counts, margins, gaps and memo. The key passed to the constructor picks the mode. A
''' positive key makes Load fill the fields from CS_USER_LABEL_SELECT, and zero leaves them blank.
''' OK runs fnFormValidCheck, which locks the panel and buttons. It then sends every field, with the
''' same key, to CS_USER_LABEL_INSERT, and btnOk_Click re-enables the controls on every path. Focus
''' handlers swap a preview image, and a shared TextChanged handler shows the sheet's total width
''' and height in cm as the user types.
''' </summary>
Public Class frmLabelAdd : Inherits frm00ShowDialog
    ''' <summary>
    ''' Zero means a new label and a positive value means an existing one; the save step passes it
    ''' unchanged to the insert procedure and also uses it to choose the log entry and message.
    ''' </summary>
    Private intLabelKey As Integer = 0
    ''' <summary>
    ''' Called with no argument, the key stays 0 and the dialog opens in add mode.
    ''' </summary>
    Public Sub New(Optional ByVal LabelKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 원본 초기화 코드를 추가하세요.
        intLabelKey = LabelKey
    End Sub

    ''' <summary>
    ''' Only an existing key triggers a database read; in add mode the fields keep their designer
    ''' defaults.
    ''' </summary>
    Private Sub frmLabelAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        If intLabelKey > 0 Then
            update_label()
        End If
    End Sub

    Private Sub update_label()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The lookup filters on both the current user's key and the label key, so another
            ' user's label key returns no rows.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LABEL_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@LabelKey", intLabelKey))
            If dt.Rows.Count > 0 Then
                ' If more than one row came back, each pass overwrites the fields, so the last
                ' row's values are the ones shown.
                For Each dr As DataRow In dt.Rows
                    txtLabelName.Text = dr("LabelName").ToString
                    txtLabelWidth.SetMoneyValue = dr("LabelWidth").ToString
                    txtLabelHeight.SetMoneyValue = dr("LabelHeight").ToString
                    txtCountX.SetMoneyValue = dr("CountX").ToString
                    txtCountY.SetMoneyValue = dr("CountY").ToString
                    txtMarginTop.SetMoneyValue = dr("MarginTop").ToString
                    txtMarginLeft.SetMoneyValue = dr("MarginLeft").ToString
                    txtGapHorizon.SetMoneyValue = dr("GapHorizon").ToString
                    txtGapVertical.SetMoneyValue = dr("GapVertical").ToString
                    txtEtcMemo.Text = dr("EtcMemo").ToString
                Next
            End If
        Catch ex As Exception
            ' On failure the error is reported and the form stays open, with any fields already
            ' filled left as they are.
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Function fnFormValidCheck() As Boolean
        ' Input is locked before any check; it stays locked even when True is returned, so
        ' btnOk_Click must re-enable it on both paths.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtLabelName.Text.Length = 0 Then
            ShowMsg("라벨 이름을 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtLabelWidth.GetMoneyValue) = 0 Then
            ShowMsg("가로 크기를 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtLabelHeight.GetMoneyValue) = 0 Then
            ShowMsg("세로 크기를 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtCountX.GetMoneyValue) = 0 Then
            ShowMsg("가로 갯수를 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtCountY.GetMoneyValue) = 0 Then
            ShowMsg("세로 갯수를 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtMarginTop.GetMoneyValue) = 0 Then
            ShowMsg("상단 여백을 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf CDbl(txtMarginLeft.GetMoneyValue) = 0 Then
            ShowMsg("좌측 여백을 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf txtGapHorizon.Text.Length = 0 Then
            ShowMsg("가로 간격을 입력하여 주세요.", vbExclamation)
            Return False
        ElseIf txtGapVertical.Text.Length = 0 Then
            ShowMsg("세로 간격을 입력하여 주세요.", vbExclamation)
            Return False
        Else
            ' Total width is (label width + horizontal gap) × columns + left margin, checked
            ' against A4's 21 cm; e.g. (6.35 + 0.3) × 3 + 0.7 = 20.65, which passes.
            Dim dbWidth As Single = (CSng(txtLabelWidth.GetMoneyValue) + CSng(txtGapHorizon.GetMoneyValue)) * CInt(txtCountX.GetMoneyValue) + CSng(txtMarginLeft.GetMoneyValue)
            If dbWidth > 21 Then
                ShowMsg("가로 길이가 A4 가로 길이보다 큽니다. 입력한 값을 확인하여 주세요.", vbExclamation)
                Return False
            End If

            ' Same rule vertically against 29.7 cm; e.g. (3.81 + 0) × 7 + 1.5 = 28.17, which
            ' passes.
            Dim dbHeight As Single = (CSng(txtLabelHeight.GetMoneyValue) + CSng(txtGapVertical.GetMoneyValue)) * CInt(txtCountY.GetMoneyValue) + CSng(txtMarginTop.GetMoneyValue)
            If dbHeight > 29.7 Then
                ShowMsg("세로 길이가 A4 세로 길이보다 큽니다. 입력한 값을 확인하여 주세요.", vbExclamation)
                Return False
            End If
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Validation left the controls disabled, so they are restored here before leaving.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' One procedure serves both add and edit, told apart by @LabelKey. A scalar above zero
            ' counts as success, and a result CInt cannot convert throws into the Catch below.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LABEL_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                          New SqlClient.SqlParameter("@LabelKey", intLabelKey),
                                                                          New SqlClient.SqlParameter("@LabelName", txtLabelName.Text),
                                                                          New SqlClient.SqlParameter("@LabelWidth", txtLabelWidth.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@LabelHeight", txtLabelHeight.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@CountX", txtCountX.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@CountY", txtCountY.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@MarginTop", txtMarginTop.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@MarginLeft", txtMarginLeft.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@GapHorizon", txtGapHorizon.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@GapVertical", txtGapVertical.GetMoneyValue),
                                                                          New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text))) > 0 Then
                ' A zero key logs an insert work entry and a positive key logs an update, each
                ' with its matching message.
                If intLabelKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 라벨 등록", 0, 0, 0, 0, False)
                    ShowMsg("새로운 라벨이 등록되었습니다.", vbInformation)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 라벨 수정", 0, 0, 0, 0, False)
                    ShowMsg("라벨이 변경되었습니다.", vbInformation)
                End If
                ' Setting DialogResult on a modal dialog closes it and returns OK to the caller.
                Me.DialogResult = DialogResult.OK
            Else
                ' A zero or negative result keeps the dialog open with the user's input intact, so
                ' they can retry.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, on failure and on an exception alike, undoing the lock set by
            ' fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each dimension field shows a preview image of the measurement it controls when it gains
    ''' focus.
    ''' </summary>
    Private Sub txtLabelWidth_GotFocus(sender As Object, e As EventArgs) Handles txtLabelWidth.GotFocus
        lblLabelPreview.Image = My.Resources.label_width
    End Sub


    Private Sub txtLabelHeight_GotFocus(sender As Object, e As EventArgs) Handles txtLabelHeight.GotFocus
        lblLabelPreview.Image = My.Resources.label_height
    End Sub

    Private Sub txtCountX_GotFocus(sender As Object, e As EventArgs) Handles txtCountX.GotFocus
        lblLabelPreview.Image = My.Resources.label_countx
    End Sub

    Private Sub txtCountY_GotFocus(sender As Object, e As EventArgs) Handles txtCountY.GotFocus
        lblLabelPreview.Image = My.Resources.label_county
    End Sub

    Private Sub txtMarginTop_GotFocus(sender As Object, e As EventArgs) Handles txtMarginTop.GotFocus
        lblLabelPreview.Image = My.Resources.label_margintop
    End Sub

    Private Sub txtMarginLeft_GotFocus(sender As Object, e As EventArgs) Handles txtMarginLeft.GotFocus
        lblLabelPreview.Image = My.Resources.label_marginleft
    End Sub

    Private Sub txtGapHorizon_GotFocus(sender As Object, e As EventArgs) Handles txtGapHorizon.GotFocus
        lblLabelPreview.Image = My.Resources.label_gaphorizon
    End Sub

    Private Sub txtGapVertical_GotFocus(sender As Object, e As EventArgs) Handles txtGapVertical.GotFocus
        lblLabelPreview.Image = My.Resources.label_gapvertical
    End Sub

    ''' <summary>
    ''' Name and memo have no dimension to illustrate, so both show the empty preview.
    ''' </summary>
    Private Sub txtLabelName_GotFocus(sender As Object, e As EventArgs) Handles txtLabelName.GotFocus
        lblLabelPreview.Image = My.Resources.label_empty
    End Sub
    Private Sub txtEtcMemo_GotFocus(sender As Object, e As EventArgs) Handles txtEtcMemo.GotFocus
        lblLabelPreview.Image = My.Resources.label_empty
    End Sub

    ''' <summary>
    ''' Repeats the validation formulas on every change to any of the eight numeric fields, giving a
    ''' live total without checking the A4 limits.
    ''' </summary>
    Private Sub sbSizeCal(sender As Object, e As EventArgs) Handles txtMarginLeft.TextChanged, txtMarginTop.TextChanged, txtGapVertical.TextChanged, txtGapHorizon.TextChanged, txtCountY.TextChanged, txtCountX.TextChanged, txtLabelWidth.TextChanged, txtLabelHeight.TextChanged
        Dim dbWidth As Single = (CSng(txtLabelWidth.GetMoneyValue) + CSng(txtGapHorizon.GetMoneyValue)) * CInt(txtCountX.GetMoneyValue) + CSng(txtMarginLeft.GetMoneyValue)

        Dim dbHeight As Single = (CSng(txtLabelHeight.GetMoneyValue) + CSng(txtGapVertical.GetMoneyValue)) * CInt(txtCountY.GetMoneyValue) + CSng(txtMarginTop.GetMoneyValue)

        ' Rounds to one decimal: 20.66 × 10 = 206.6, CInt gives 207, and 207 / 10 = 20.7. CInt
        ' rounds exact halves to the even integer.
        dbWidth = CInt(dbWidth * 10) / 10
        dbHeight = CInt(dbHeight * 10) / 10

        ' A zero total, for instance when a count is 0 and its margin is 0, shows "-" instead of
        ' "0cm".
        If dbWidth = 0 Then
            txtSizeWidth.Text = "-"
        Else
            txtSizeWidth.Text = dbWidth.ToString & "cm"
        End If

        If dbHeight = 0 Then
            txtSizeHeight.Text = "-"
        Else
            txtSizeHeight.Text = dbHeight.ToString & "cm"
        End If
    End Sub
End Class

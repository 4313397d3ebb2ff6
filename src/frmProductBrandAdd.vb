Imports System.Data.SqlClient

Public Class frmProductBrandAdd

    ''' <summary>
    ''' Zero means a new brand is being added; the second constructor sets a positive key to edit an
    ''' existing brand, and that choice decides whether Load fills the text box and which log entry
    ''' and message follow a save.
    ''' </summary>
    Private intBrandKey As Integer = 0

    Sub New()

        ' 디자이너에 필요한 호출입니다.
        InitializeComponent()

    End Sub

    Sub New(BrandKey As Integer)

        ' 디자이너에 필요한 호출입니다.
        InitializeComponent()

        intBrandKey = BrandKey

    End Sub


    Private Sub frmProductBrandAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only an existing brand is fetched, so a new brand starts with an empty text box.
        If intBrandKey > 0 Then
            update_info()
        End If

    End Sub


    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_BRAND_SELECT" _
                            , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                            , New SqlParameter("@BrandKey", intBrandKey)
                            )
            If dt.Rows.Count > 0 Then

                ' If several rows come back, the last row's BrandName is the one that stays in the
                ' text box.
                For Each Row As DataRow In dt.Rows

                    txtBrandName.Text = Row.Item("BrandName").ToString

                Next

            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before checking, so every caller must re-enable them.
    ''' btnOk_Click does this on failure here and in its Finally otherwise. An empty name or a name of
    ''' spaces alone is rejected.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtBrandName.Text.Trim().Length = 0 Then
            ShowMsg("브랜드를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True
            txtBrandName.Focus()
            Return False

        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' One procedure serves both adding and editing, told apart by the key passed. A
            ' positive result means success, -1 means the name already exists, and anything else
            ' is a general failure. A result that cannot convert to Integer throws and is reported
            ' by the Catch.
            Dim Ret As Integer = CType(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BRAND_INSERT" _
                                    , New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                    , New SqlParameter("@BrandKey", intBrandKey) _
                                    , New SqlParameter("@BrandName", txtBrandName.Text)
                                    ), Integer)

            If Ret > 0 Then

                If intBrandKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 브랜드 등록(" & txtBrandName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("브랜드가 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 브랜드 수정(" & txtBrandName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("브랜드가 수정 되었습니다.", MsgBoxStyle.Information)
                End If

                ' When the form was opened with ShowDialog, this closes it and returns OK to the
                ' caller; only success does this, so after a duplicate the form stays open for
                ' another name.
                DialogResult = Windows.Forms.DialogResult.OK

            ElseIf Ret = -1 Then

                ShowMsg("이미 등록된 브랜드명입니다.", MsgBoxStyle.Exclamation)

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally
            ' This runs on every outcome, exceptions included, and undoes the disabling done in
            ' fnFormValidCheck so the user can correct the name and retry.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class

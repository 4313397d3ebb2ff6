' Dialog for adding a new option to a product or editing an existing one. The constructors store
' the product key and, for editing, the option key. On load, update_info fills the product labels
' and, when an option key is set, the option fields from stored procedures. The OK button
' validates the input, then sends one insert call that carries the option key, whatever the mode.
' It reads the scalar result: a positive value means success, -1 means a duplicate name, and
' anything else is a generic error.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl.RcUserLib

Public Class frmProductOptionAdd
    Private intProductKey As Integer = 0
    ''' <summary>
    ''' Zero means a new option and nonzero means editing. The same insert procedure receives it in
    ''' both cases, and the success message and work-log type depend on it.
    ''' </summary>
    Private intOptionKey As Integer = 0
    Private intProductType As Integer = 0

    Public Sub New(ByVal InProductKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = InProductKey
    End Sub

    Public Sub New(ByVal InProductKey As Integer, ByVal InOptionKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = InProductKey
        intOptionKey = InOptionKey
    End Sub

    Private Sub frmConfigSubjectAdd_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        update_info()
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            ' If several rows come back, the loop leaves the last row's values in the labels. The
            ' price gets comma formatting and a currency suffix.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ProductKey", intProductKey))
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    lblProductName.Text = row("ProductName").ToString()
                    lblProductPrice.Text = fnFormatComma(row("ProductPrice").ToString()) & "원"
                    intProductType = CType(row("ProductType"), Integer)
                Next
            End If

            ' Only edit mode loads the existing option's name, price and use flag into the inputs.
            If intOptionKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_SELECT",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@ProductKey", intProductKey),
                                                New SqlParameter("@OptionKey", intOptionKey),
                                                New SqlParameter("@UseOnlyTF", 0))
                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        txtOptionName.Text = row("OptionName").ToString()

                        txtOptionPrice.SetMoneyValue = row("OptionPrice").ToString()

                        chkUseTF.Checked = CType(row("UseTF"), Boolean)
                    Next
                End If
            End If
        Catch ex As Exception
            ' Any exception is reported under the form caption, and Finally still restores the
            ' cursor.
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons first and leaves them disabled on every return path, so the
    ''' caller must re-enable them. Because of AndAlso, the zero-price confirmation appears only
    ''' when the price is 0. For example, with a name entered, a price of 0 and the answer No, focus
    ''' moves to the price and the function returns False.
    ''' </summary>
    Private Overloads Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtOptionName.Text.Length = 0 Then
            ShowMsg("판매 옵션을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtOptionName.Focus()
            Return False

        ElseIf CType(txtOptionPrice.GetMoneyValue, Integer) = 0 AndAlso
            ShowMsg("옵션 가격이 0원입니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            txtOptionPrice.Focus()
            Return False

        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) _
        Handles btnOk.Click

        ' Validation left the controls disabled, so they are re-enabled before leaving.
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' The procedure's scalar result is converted to Integer. With intOptionKey 0 this is
            ' an insert, and otherwise it is an update of that option.
            Dim intResult As Integer = CType(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_INSERT",
                                                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                        New SqlParameter("@ProductKey", intProductKey),
                                                                        New SqlParameter("@OptionKey", intOptionKey),
                                                                        New SqlParameter("@OptionName", txtOptionName.Text),
                                                                        New SqlParameter("@OptionPrice", txtOptionPrice.GetMoneyValue),
                                                                        New SqlParameter("@UseTF", chkUseTF.Checked)), Integer)

            If intResult > 0 Then

                If intOptionKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 상품 옵션 등록" & "(" & txtOptionName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("새 옵션이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 상품 옵션 수정" & "(" & txtOptionName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("옵션 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult to OK tells the caller the save succeeded, and it closes
                ' the form when shown modally.
                Me.DialogResult = DialogResult.OK

            ElseIf intResult = -1 Then
                ' The server reported a duplicate option name, so the name is cleared for re-entry
                ' and the dialog stays open.
                ShowMsg("이미 등록된 옵션명입니다.", MsgBoxStyle.Exclamation)
                txtOptionName.Text = ""
                txtOptionName.Focus()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' Runs after success, duplicate, error or exception alike, so the form becomes usable
            ' again after every save attempt.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Form_HelpButtonClicked(sender As Object, e As CancelEventArgs) _
        Handles Me.HelpButtonClicked
        fnShowWebPage("https://help.example/product-option")
        ' Cancelling stops the default help-cursor behaviour after the page is opened.
        e.Cancel = True
    End Sub
End Class

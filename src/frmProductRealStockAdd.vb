' Records a physical stock count for one product, or shows a count already recorded for it. On
' load it reads the product's code, name and current stock, then, when a count key was passed,
' overlays the saved count, memo and date. Confirming asks whether to replace the stock with the
' counted quantity. It then sends the product key, the stock read at load and the entered values
' to one procedure, writes a work log entry and closes with OK when the result is positive.
Imports System.Data.SqlClient
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_WORKLOG
Imports RiverControl

Public Class frmProductRealStockAdd
    Private intProductKey As Integer = 0
    ''' <summary>
    ''' Zero means a new count; a positive key selects an existing record to show and resubmit.
    ''' </summary>
    Private intRealStockKey As Integer = 0
    ''' <summary>
    ''' Stock as read at load time, sent unchanged as the source count when saving.
    ''' </summary>
    Private intStockCount As Integer = 0

    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Public Sub New(ByVal ProductKey As Integer, Optional ByVal RealStockKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        intProductKey = ProductKey
        intRealStockKey = RealStockKey

    End Sub
    Private Sub frmProductStockAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_product()
        FORM_LOAD_COMPLETE_TF = True

        ' Runs after update_product so the saved count replaces the prefilled stock: with stock 50
        ' and a saved count of 45, the box first shows 50, then 45, and is locked.
        If intRealStockKey > 0 Then
            update_info()
        End If
    End Sub
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                 New SqlParameter("@ProductKey", intProductKey))
            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values remain in the fields.
                For Each dr As DataRow In dt.Rows
                    txtProductCode.Text = dr("ProductCode").ToString
                    txtProductName.Text = dr("ProductName").ToString
                    intStockCount = dr("StockCount")
                    txtStockCount.Text = RcUserLib.fnFormatComma(intStockCount)
                    ' The count box starts at the current stock, so the user edits from that
                    ' number.
                    txtRealStockCount.SetMoneyValue = intStockCount
                Next
            End If
        Catch ex As Exception
            fnErrorReport(MyClass.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_REALSTOCK_SELECT_DETAIL", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                     New SqlParameter("@RealStockKey", intRealStockKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtRealStockCount.Text = RcUserLib.fnFormatComma(dr("RealStockCount"))
                    ' A recorded count cannot be edited here; only the memo and date stay open.
                    txtRealStockCount.Enabled = False
                    txtRealEtcMemo.Text = dr("RealEtcMemo")
                    dtpRealDate.Value = dr("RealDate")
                Next
            End If
        Catch ex As Exception
            fnErrorReport(MyClass.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before the prompt, so the caller must re-enable them when this
        ' returns False.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If ShowMsg("현재 재고를 실사 수량으로 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Return False


        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ' One procedure handles both new and existing counts, told apart by RealStockKey; a
            ' positive scalar result is treated as success.
            Dim CNT As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_REALSTOCK_INSERT", _
            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
            New SqlParameter("@RealStockKey", intRealStockKey), _
            New SqlParameter("@ProductKey", intProductKey), _
            New SqlParameter("@SourceStockCount", intStockCount), _
            New SqlParameter("@RealStockCount", txtRealStockCount.GetMoneyValue), _
            New SqlParameter("@RealEtcMemo", txtRealEtcMemo.Text), _
            New SqlParameter("@RealDate", dtpRealDate.Value))

            If CNT > 0 Then
                ' The log text for a new count includes the product key and the entered quantity.
                If intRealStockKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(WORK_INSERT, "재고 실사(" & intProductKey & "/" & txtRealStockCount.GetMoneyValue & ")", 0, 0, 0, 0, False)

                    ShowMsg("재고 실사가 완료 되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(WORK_UPDATE, "재고 실사 수정", 0, 0, 0, 0, False)

                    ShowMsg("재고 실사 정보가 변경 되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult on a modal form closes it with OK.
                Me.DialogResult = DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(MyClass.Text, ex)
        Finally
            ' Controls are re-enabled whether the save succeeded, returned zero or threw.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

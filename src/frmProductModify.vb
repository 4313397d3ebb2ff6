''' <summary>
''' Edits one product, identified by the key passed to the constructor. On load it fills the agent,
''' standard, unit and brand combo boxes, then reads the product's detail row for the logged-in user
''' into the controls. On OK, a check locks the panel and buttons and may ask to confirm a zero sale
''' price. The handler then sends every field to an update procedure and closes with OK only when
''' the scalar result is positive.
''' </summary>
Public Class frmProductModify
    Dim intProductKey As Integer = 0

    Public Sub New(ProductKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intProductKey = ProductKey
    End Sub

    Private Sub frmProductStockModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The combo boxes must be filled before update_info runs, because it selects their items
        ' by key.
        Call FUNC_COMBO.fnSetAutoComboAgent(cboAgent, "매입처")
        Call FUNC_COMBO.fnSetAutoComboStd(cboProductStd, "규격")
        Call FUNC_COMBO.fnSetAutoComboUnit(cboProductUnit, "단위")
        Call FUNC_COMBO.fnSetAutoComboBrand(cboProductBrand, "브랜드")

        Call update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The user key is passed along with the product key, so the lookup is limited to the
            ' current user.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@ProductKey", intProductKey))
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the controls, so if several rows come back the last one's
                ' values remain. An empty result leaves the controls blank.
                For Each dr As DataRow In dt.Rows
                    txtProductCode.Text = dr("ProductCode").ToString()
                    txtProductName.Text = dr("ProductName").ToString()
                    txtBarCode.Text = dr("BarCode").ToString()
                    txtProductPriceIn.SetMoneyValue = dr("ProductPriceIn").ToString
                    txtProductPrice.SetMoneyValue = dr("ProductPrice").ToString()
                    ' CInt throws on a DBNull key, which skips the remaining fields and goes to
                    ' the Catch handler.
                    cboAgent.fnSetKey("") = CInt(dr("AgentKey"))
                    cboProductStd.fnSetKey("") = CInt(dr("ProductStdKey"))
                    cboProductUnit.fnSetKey("") = CInt(dr("ProductUnitKey"))
                    cboProductBrand.fnSetKey("") = CInt(dr("ProductBrandKey"))
                    txtStableCount.SetMoneyValue = dr("StableCount").ToString
                    chkTaxFreeTF.Checked = dr("TaxFreeTF")
                    chkAutoStockOutTF.Checked = dr("AutoStockOutTF")
                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons and never re-enables them, so the caller must restore
    ''' them after either result.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' A zero sale price is kept only if the user answers Yes. Answering No puts focus back on
        ' the price box and cancels the save.
        If CInt(txtProductPrice.GetMoneyValue) = 0 Then
            If ShowMsg("판매가격이 0원입니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                txtProductPrice.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The Try/Finally below is not reached on this path, so the controls are re-enabled here
        ' before leaving.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intRowCount As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_STOCK_UPDATE",
                                              New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                              New SqlClient.SqlParameter("@ProductKey", intProductKey),
                                              New SqlClient.SqlParameter("@ProductCode", txtProductCode.Text),
                                              New SqlClient.SqlParameter("@ProductPriceIn", txtProductPriceIn.GetMoneyValue), ' 입고 단가
                                              New SqlClient.SqlParameter("@ProductPrice", txtProductPrice.GetMoneyValue),
                                              New SqlClient.SqlParameter("@AgentKey", cboAgent.fnGetSelectedKey()),
                                              New SqlClient.SqlParameter("@ProductStdKey", cboProductStd.fnGetSelectedKey()),
                                              New SqlClient.SqlParameter("@ProductUnitKey", cboProductUnit.fnGetSelectedKey()),
                                              New SqlClient.SqlParameter("@ProductBrandKey", cboProductBrand.fnGetSelectedKey()),
                                              New SqlClient.SqlParameter("@StableCount", txtStableCount.GetMoneyValue),
                                              New SqlClient.SqlParameter("@TaxFreeTF", chkTaxFreeTF.Checked),
                                              New SqlClient.SqlParameter("@BarCode", txtBarCode.Text),
                                              New SqlClient.SqlParameter("@AutoStockOutTF", chkAutoStockOutTF.Checked))
            ' The scalar is treated as a count of changed rows. Zero or less shows the error
            ' message and leaves the form open.
            If intRowCount > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 품목 정보 수정(" & txtProductName.Text & ")", 0, 0, 0, 0, False)
                Call ShowMsg("품목 정보가 변경되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal form and returns OK to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, failure or an exception, so the form is usable again if the
            ' update did not go through.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub btnAgentSearch_Click(sender As Object, e As EventArgs) Handles btnAgentSearch.Click
        Try
            Using sf As New frmAgentSearch(0)
                If sf.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The selected agent is replaced only when the search dialog returns OK. Using
                    ' disposes that dialog afterwards.
                    cboAgent.fnSetKey("") = sf.fnGetAgentKey()
                End If
            End Using
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class

''' <summary>
''' Gathers keystrokes into a barcode buffer and, on Enter or the OK button, looks the buffer up for
''' the logged-in user through the CS_USER_PRODUCT_SELECT procedure. A found product key is kept for
''' fnGetProductKey. In single-search mode the form then closes with OK; otherwise BardCodeScanned
''' is raised and the form stays open for the next scan. The buffer is emptied after every lookup
''' attempt, whether it succeeds or fails.
''' </summary>
Public Class frmProductSearchBarcode

    ''' <summary>
    ''' Scanner input builds up here one character at a time until Enter ends the barcode.
    ''' </summary>
    Private strBarCode As String = ""
    Private intProductKey As Integer = 0

    ''' <summary>단건만 조회하고 닫는 모드 여부</summary>
    Public Property blnModeSingleSearchTF As Boolean = False

    ''' <summary>바코드 인식 후 해당 상품 고유번호를 전달하는 이벤트 핸들러</summary>
    Public Event BardCodeScanned(ByVal intProductKey As Integer)

    Private Sub frmProductSearchBarcode_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reopening the form starts with no product and an empty buffer, so a key from an earlier
        ' use is not returned.
        intProductKey = 0
        strBarCode = ""
    End Sub

    ''' <summary>바코드를 통해 상품 고유번호를 가져옴</summary>
    Public Function fnGetProductKey() As Integer
        Return intProductKey
    End Function

    Private Sub frmProductSearchBarcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        txtNotFound.Visible = False

        ' Enter with an empty buffer does nothing, so a stray Enter does not run a query.
        If e.KeyChar = ControlChars.Cr Then '엔터
            If strBarCode.Length > 0 Then
                sbProductSearch()
            End If
        ElseIf e.KeyChar = ChrW(27) Then '이스케이프

        Else
            ' Every other character is appended as typed, and nothing is removed.
            strBarCode &= e.KeyChar
        End If

        txtBarcode.Text = strBarCode
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        txtNotFound.Visible = False

        If strBarCode.Length > 0 Then
            sbProductSearch()
        End If

        txtBarcode.Text = strBarCode
    End Sub

    Private Sub sbProductSearch()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT", _
                                                          New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                          New SqlClient.SqlParameter("@BarCode", strBarCode))
            ' Cleared after the query returns; if it throws, the Catch block clears it so new keys
            ' start a fresh barcode.
            strBarCode = ""

            If dt.Rows.Count > 0 Then
                ' If several rows match, the key of the last row is the one kept.
                For Each dr As DataRow In dt.Rows
                    intProductKey = CInt(dr("ProductKey"))
                Next
            Else
                ' Resetting here means a failed scan cannot resend the previous product.
                intProductKey = 0
                txtNotFound.Visible = True
            End If
        Catch ex As Exception
            strBarCode = ""
            intProductKey = 0
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_USER_PRODUCT_SELECT")
        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' Only a positive key acts, so a miss or an error neither closes the form nor raises the
        ' event.
        If intProductKey > 0 Then
            If blnModeSingleSearchTF = True Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                RaiseEvent BardCodeScanned(intProductKey)
            End If
        End If
    End Sub

End Class

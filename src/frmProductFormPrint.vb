' Shows a product's group, name and code, and lets the user pick a label form to print for it. On
' load, the product detail for intProductKey is fetched first, then the printable forms of
' division 2 are loaded into cboForm, and each item carries its whole data row. Pressing OK builds
' a PrintForm from the selected row's FormKey, the product key and the label count. It sizes the
' paper from the row's width and height and prints through a print dialog. The chosen form's name
' is kept so a caller can read it back as the print title.
Option Explicit On
Imports System.Data.SqlClient
Imports RiverControl
Imports System.Drawing.Printing

Public Class frmProductFormPrint

    ''' <summary>
    ''' Must be set before the form loads, because Load queries the product detail with this key.
    ''' </summary>
    Public Property intProductKey() As Integer = 0
    Dim strFormName As String = ""
    Dim blnFormLandscape As Boolean = False
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    ''' <summary>
    ''' Returns an empty string until sbSelectForm has read a selected form.
    ''' </summary>
    Public Function fnGetPrintTitle() As String
        Return strFormName
    End Function

    Private Sub frmMemberFormPrint_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Product detail is loaded first, then the form list; both calls fill the shared dt in
        ' turn.
        update_info()
        update_info_form()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim params() As SqlParameter = {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                            , New SqlParameter("@ProductKey", Me.intProductKey) _
                                            }
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_DETAIL", params)
            If dt.Rows.Count > 0 Then

                ' If several rows come back, each one overwrites the text boxes, so the last row
                ' wins.
                For Each row As DataRow In dt.Rows
                    Me.txtProductGroup.Text = row("GroupName").ToString
                    Me.txtProductName.Text = row("ProductName").ToString
                    Me.txtProductCode.Text = row("ProductCode").ToString
                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_info_form()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim params() As SqlParameter = {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                            , New SqlParameter("@FormDiv", 2) _
                                            }
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT_PRINT", params)

            cboForm.BeginUpdate()
            cboForm.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    cboForm.Items.Add(New RcCode(row("FormName").ToString, row))
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs even when the query fails, so the combo never stays in update mode; an empty
            ' list disables it, otherwise the first form is preselected.
            cboForm.EndUpdate()
            If cboForm.Items.Count = 0 Then
                cboForm.Enabled = False
            Else
                cboForm.SelectedIndex = 0
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        ' The dialog closes with OK whenever a form was selected and no exception was raised, even
        ' if the user cancelled the print dialog.
        If sbSelectForm() = True Then
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Function sbSelectForm(Optional ByVal printType As Integer = 0) As Boolean
        ' A selected key of 0 counts as no selection; the user is warned and the dialog stays
        ' open.
        If cboForm.fnGetSelectedKey() = 0 Then
            ShowMsg("출력할 라벨을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                Dim selectedItem As RcCode = cboForm.fnGetSelectedRcCode
                Me.strFormName = selectedItem.fnCode("FormName").ToString

                ' Convert.ToInt32 on the Decimal label count rounds any fraction to the nearest
                ' even integer.
                Dim print As New PrintForm(CInt(selectedItem.fnCode("FormKey")), 0, 0, 0, 0, Me.intProductKey, Convert.ToInt32(Me.nudLabelCount.Value))
                If printType = 0 Then

                    Dim printdialog As New PrintDialog()
                    printdialog.PrinterSettings.DefaultPageSettings.Landscape = False
                    ' PaperSize takes hundredths of an inch, and one hundredth is 0.254 mm, so a
                    ' FormWidth of 100 gives 100 / 0.254 ≈ 393.7, which CInt rounds to 394.
                    printdialog.PrinterSettings.DefaultPageSettings.PaperSize = New PaperSize("LABEL", CInt(selectedItem.fnCode("FormWidth") / 0.254), CInt(selectedItem.fnCode("FormHeight") / 0.254))
                    If printdialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                        print.sbPrintDocument(printdialog.PrinterSettings)
                    End If
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
                ' Any failure while building the print job or printing returns False, so
                ' btnOk_Click does not close the dialog.
                Return False
            End Try
        End If
        Return True
    End Function

End Class

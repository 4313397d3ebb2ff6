' Builds a settings dialog from a list of seven menu items, each tagged with a letter, and shows
' one panel per tag. On load the items and combo boxes are filled, then the item at
' intDisplayIndex is selected. That raises lvConfig_SelectedIndexChanged, which hides every panel
' and shows the one for the selected tag. A non-empty seed menu then selects another item by tag
' through ViewPnlConfig, which goes through the same handler.
Imports System.Drawing.Printing
Imports RiverControl

Partial Public Class frmConfigReceipt
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Letter tag of the selected item, kept by the selection handler.
    ''' </summary>
    Dim strCurrentMenuIndex As String = ""
    ''' <summary>
    ''' Stays 0 here, so loading first selects the "B" item.
    ''' </summary>
    Dim intDisplayIndex As Integer = 0
    Dim strSeedMenu As String = ""
    Dim intKey As Integer = 0
    Dim intTranReceiptPreset As Integer = 0
    Dim blnNewTranWaterMarkTF As Boolean = False 'INGENICO 공급행 버젼 

    Public Sub New(Optional SeedMenu As String = "")
        InitializeComponent()
        strSeedMenu = SeedMenu
    End Sub

    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Cursor = Cursors.WaitCursor
            ' The tags, not the list order, pick the panel, so items can be reordered without
            ' touching the Select Case.
            lvConfig.Items.Add("출력폼 설정", 0).Tag = "B"
            lvConfig.Items.Add("명세서 설정", 0).Tag = "A"
            lvConfig.Items.Add("영수증 설정", 0).Tag = "D"
            lvConfig.Items.Add("단말기 출력", 0).Tag = "C"
            lvConfig.Items.Add("전자영수증", 0).Tag = "E"
            lvConfig.Items.Add("상품라벨", 0).Tag = "G"
            lvConfig.Items.Add("할인쿠폰", 0).Tag = "F"
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
        ' These run after the Try block, so their errors are not passed to fnErrorReport.
        update_combo()
        update_info()

        ' Selecting raises SelectedIndexChanged, so the first panel is shown before any seed menu
        ' is applied.
        lvConfig.Items.Item(intDisplayIndex).Selected = True
        If strSeedMenu.Length > 0 Then
            ViewPnlConfig(strSeedMenu)
        End If


    End Sub

    Private Sub update_combo()
        With cboReceiptCouponCase
            ' Each RcCode pairs display text with a key; these cases use keys 0 to 2.
            .Items.Add(New RcCode("설정 확률로 무작위 발행", 0))
            .Items.Add(New RcCode("설정 금액 이상 구매시", 1))
            .Items.Add(New RcCode("무조건 발행", 2))
            .SelectedIndex = 0
        End With

        With cboCouponLimitDate
            .Items.Add(New RcCode("발행일로부터 1주일", 0))
            .Items.Add(New RcCode("발행일로부터 2주일", 1))
            .Items.Add(New RcCode("발행일로부터 1개월", 2))
            .Items.Add(New RcCode("발행일로부터 3개월", 3))
            .Items.Add(New RcCode("발행일로부터 6개월", 4))
            .Items.Add(New RcCode("발행일로부터 1년", 5))
            ' Index 2 makes the third entry the default.
            .SelectedIndex = 2
        End With


        With cboKsSignType
            ' This combo uses letter keys rather than numbers.
            .Items.Add(New RcCode("5만원이하 무서명", "X"))
            .Items.Add(New RcCode("모든 거래 전자서명", "F"))
            .SelectedIndex = 0
        End With

        For Each sPrinter As String In PrinterSettings.InstalledPrinters
            ' Empty printer names are skipped.
            If sPrinter.Length > 0 Then
                cboPrintReceiptPrinter.Items.Add(New RcCode(sPrinter, sPrinter))
            End If
        Next

        Dim printSet As New PrintDocument
        ' A new PrintDocument starts on the system default printer, whose name is passed to
        ' fnSetKey for the receipt printer combo.
        If printSet.PrinterSettings.IsDefaultPrinter Then
            cboPrintReceiptPrinter.fnSetKey("") = printSet.PrinterSettings.PrinterName
        End If
    End Sub

    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' Clearing a selection also raises this event; with nothing selected the panels are left
        ' as they are.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub
        Try
            strCurrentMenuIndex = lvConfig.SelectedItems.Item(0).Tag.ToString
            pnlTranReceipt.Visible = False
            pnlForm.Visible = False
            pnlKsNet.Visible = False
            pnlForm.Visible = False
            pnlSam4s.Visible = False
            pnlEReceipt.Visible = False
            pnlLabel.Visible = False
            pnlAutoCoupon.Visible = False
            Select Case strCurrentMenuIndex
                Case "B"
                    pnlForm.Visible = True
                    ' Only the "B" and "G" panels reload their contents each time they are shown.
                    update_form()
                Case "A"
                    pnlTranReceipt.Visible = True
                Case "C"
                    pnlKsNet.Visible = True
                Case "D"
                    pnlSam4s.Visible = True
                Case "E"
                    pnlEReceipt.Visible = True
                Case "G"
                    pnlLabel.Visible = True
                    update_label()
                Case "F"
                    pnlAutoCoupon.Visible = True

            End Select


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' A tag that matches no item selects nothing, and the current panel stays.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)
        For Each itm As ListViewItem In lvConfig.Items
            If itm.Tag.ToString = ItemIndex Then
                itm.Selected = True
                Exit For
            End If
        Next

    End Sub
End Class

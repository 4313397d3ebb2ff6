Imports System.Data.SqlClient
Public Class frmUserRegisterStep4
    Public Property intPriceKey As Integer = 0
    Public Property intMonthPrice As Integer = 0
    Private Sub frmUserRegisterStep4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lvPricceTable1.HeaderStyle = ColumnHeaderStyle.None
        lvPricceTable2.HeaderStyle = ColumnHeaderStyle.None
        update_info()
    End Sub
    ''' <summary>
    ''' Fills the two plan panels from the price table result. The first row goes to plan 1. Every
    ''' later row overwrites plan 2, so if three or more rows come back, plan 2 shows the last one.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBREQ.fnGetServerReqSelect("CS_VITAMIN_PRICETABLE_SELECT_LIST")
            ' BeginUpdate on both lists is matched by EndUpdate in Finally, so redrawing resumes
            ' even when the query or a column lookup throws.
            lvPricceTable1.BeginUpdate()
            lvPricceTable1.Items.Clear()
            lvPricceTable2.BeginUpdate()
            lvPricceTable2.Items.Clear()
            Dim inx As Integer = 0
            ' With no rows the dialog closes with OK while intPriceKey and intMonthPrice remain 0,
            ' so callers cannot tell this case from a choice by DialogResult alone.
            If dt.Rows.Count > 0 Then
                'PriceUserLimit 부계정 수
                'PayPrice 월정액 
                For Each row As DataRow In dt.Rows
                    If (inx = 0) Then
                        txtPlan1Title.Text = "   " & row.Item("PriceName")
                        ' The "원/월" suffix must match the Replace in the click handlers exactly,
                        ' because the monthly price is parsed back from this text rather than kept
                        ' from the row.
                        txtPlan1Price.Text = RiverControl.RcUserLib.fnFormatComma(row.Item("PayPrice")) & "원/월"
                        btnPlan1.Text = row.Item("PriceName") & " 선택"
                        ' Tag carries PriceKey to the click handler, which implicitly converts it
                        ' to Integer.
                        btnPlan1.Tag = row.Item("PriceKey")
                        lvPricceTable1.Items.Add("알림톡", 0).SubItems.Add(row.Item("talk").ToString & "원")
                        lvPricceTable1.Items.Add("친구톡", 0).SubItems.Add(row.Item("talkF").ToString & "원")
                        lvPricceTable1.Items.Add("SMS", 0).SubItems.Add(row.Item("sms").ToString & "원")
                        lvPricceTable1.Items.Add("LMS", 0).SubItems.Add(row.Item("lms").ToString & "원")
                        lvPricceTable1.Items.Add("MMS", 0).SubItems.Add(row.Item("mms").ToString & "원")
                        lvPricceTable1.Items.Add("부계정", 0).SubItems.Add(row.Item("PriceUserLimit").ToString & "명")
                    Else
                        txtPlan2Title.Text = "   " & row.Item("PriceName")
                        txtPlan2Price.Text = RiverControl.RcUserLib.fnFormatComma(row.Item("PayPrice")) & "원/월"
                        btnPlan2.Text = row.Item("PriceName") & " 선택"
                        btnPlan2.Tag = row.Item("PriceKey")
                        ' Clearing before each refill keeps only one row's rates in the second
                        ' list instead of appending every later row.
                        lvPricceTable2.Items.Clear()
                        lvPricceTable2.Items.Add("알림톡", 0).SubItems.Add(row.Item("talk").ToString & "원")
                        lvPricceTable2.Items.Add("친구톡", 0).SubItems.Add(row.Item("talkF").ToString & "원")
                        lvPricceTable2.Items.Add("SMS", 0).SubItems.Add(row.Item("sms").ToString & "원")
                        lvPricceTable2.Items.Add("LMS", 0).SubItems.Add(row.Item("lms").ToString & "원")
                        lvPricceTable2.Items.Add("MMS", 0).SubItems.Add(row.Item("mms").ToString & "원")
                        lvPricceTable2.Items.Add("부계정", 0).SubItems.Add(row.Item("PriceUserLimit").ToString & "명")
                    End If
                    inx += 1
                Next
            Else
                ' Setting DialogResult on a modal form closes it, here straight from Load.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            ' Errors are reported with the form caption, and the cursor is reset in Finally either
            ' way.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvPricceTable1.EndUpdate()
            lvPricceTable2.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnPlan1_Click(sender As Object, e As EventArgs) Handles btnPlan1.Click
        ' Tag is an Object, so this assignment converts implicitly, and an unset Tag gives 0.
        intPriceKey = btnPlan1.Tag
        ' The displayed price text, minus its suffix, is handed to fnFormatInteger to recover the
        ' monthly amount.
        intMonthPrice = RiverControl.RcUserLib.fnFormatInteger(txtPlan1Price.Text.Replace("원/월", ""))
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnPlan2_Click(sender As Object, e As EventArgs) Handles btnPlan2.Click
        ' Mirrors btnPlan1_Click for the second panel, reading btnPlan2.Tag and txtPlan2Price.
        intPriceKey = btnPlan2.Tag
        intMonthPrice = RiverControl.RcUserLib.fnFormatInteger(txtPlan2Price.Text.Replace("원/월", ""))
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class

' Load lists the member's memberships of product type 3 and keeps each whole DataRow in its item's
' Tag. Double-click and OK both go through sbSelect, which checks the row again with fnUsableTF,
' copies it into the public fields and closes with OK. The fields keep their defaults unless
' sbSelect reached OK.
Imports System.Data.SqlClient

''' <summary>
''' Picks one of a member's time memberships for a room. After OK the caller reads the public
''' fields of the picked membership.
''' </summary>
Public Class frmInstallSaleProductSelect
    Private intMemberKey As Integer = 0

    ''' <summary>
    ''' Filled only by sbSelect, just before it sets OK.
    ''' </summary>
    Public intPaymentKey As Integer = 0
    Public strProductName As String = ""
    Public intRemainTime As Integer = 0
    Public blnLimitMinuteTF As Boolean = False
    ''' <summary>
    ''' Holds the Date default until a membership is picked.
    ''' </summary>
    Public dtpLimitDate As Date

    Public Sub New(MemberKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub

    Private Sub frmInstallSaleProductSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SERVICE",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", intMemberKey),
                                            New SqlParameter("@ProductType", 3))
            lvProduct.BeginUpdate()
            lvProduct.Items.Clear()
            For Each r As DataRow In dt.Rows
                With lvProduct.Items.Add(r("ProductName").ToString)
                    ' Wrapping the row lets sbSelect read every column back through fnCodeRow
                    ' without another query.
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(r("RemainTime").ToString)
                    .SubItems.Add(CDate(r("LimitDate")).ToString("yyyy-MM-dd"))
                    ' A membership with no time left or past its limit date is shown grey and
                    ' cannot be picked.
                    If Not fnUsableTF(r) Then .ForeColor = Color.Silver
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs in Finally, so the list repaints even when the read fails partway.
            lvProduct.EndUpdate()
        End Try
    End Sub

    ' The same rule the caller applies when a member has a single membership.
    Private Function fnUsableTF(r As DataRow) As Boolean
        ' Usable means more than 0 time left and a limit date no earlier than today's midnight, so
        ' a membership whose limit date is today can be picked all day.
        Return CInt(r("RemainTime")) > 0 AndAlso CDate(r("LimitDate")) >= Now.Date
    End Function

    Private Sub lvProduct_DoubleClick(sender As Object, e As EventArgs) Handles lvProduct.DoubleClick
        sbSelect()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbSelect()
    End Sub

    Private Sub sbSelect()
        If lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("회원권을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Grey rows can still be selected, so the rule is checked again here instead of relying on
        ' the colour.
        Dim r As DataRow = RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow
        If Not fnUsableTF(r) Then
            FUNC_MSGBOX.ShowMsg("남은 시간이 없거나 유효기간이 지난 회원권입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        intPaymentKey = CInt(r("PaymentKey"))
        strProductName = r("ProductName").ToString
        intRemainTime = CInt(r("RemainTime"))
        ' The column is copied as stored; this form does not use it.
        blnLimitMinuteTF = CBool(r("LimitMinuteTF"))
        dtpLimitDate = CDate(r("LimitDate"))
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

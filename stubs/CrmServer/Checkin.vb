' Stand-in for the maker's data service: the checkin verb of schema.txt, the kiosk's check-in
' (a stored procedure with branches that the other verbs can't say). From the parameters
' MemberInfoKey, CardNumber or PhoneNumber (the member's key, or the last digits of the card
' number or of the mobile number), KioskPwd (the kiosk's PIN, where its keypad asks one: only a member whose
' KioskPwd it is is found) and PaymentInfoKey (a membership picked on the kiosk):
'   no member, or several            no row written; MemberKey 0, MemberCnt the members found
'   an entry today not yet left      an exit (AttendType 1) on that entry's membership
'   entered and left today           no row written; AttendType -3 (already checked in), MemberKey 0
'   no valid membership              no row written; AttendType -1 (expired)
'   several valid, none picked       no row written; PaymentCnt the valid ones (the kiosk asks
'                                    which); a call without PaymentInfoKey (the card reader, which
'                                    can't ask) takes the one that ends first (earliest LimitDate,
'                                    then the earliest sold)
'   one valid (or the one picked)    an entry (AttendType 0); a visit membership (ProductType 2)
'                                    loses one visit (MinusCount 1), as CS_MEMBER_ATTEND_INSERT_COUPON
' A valid membership: the member's period, visit or time membership (ProductType 1, 2, 3), not
' refunded, started, its LimitDate today or later, with visits (2) or time (3) left.
' The row written is numbered in the line's first filter (AttendKey) as an insert's row is.
' The answer carries the line's columns, read on the row written (or on one that isn't stored).
Imports System.Globalization

Public Module Checkin

    Public Function Run(spec As ProcSpec, params As Dictionary(Of String, String)) As DataTable
        Dim fnParam As Func(Of String, String) = Function(s) If(params.ContainsKey(s), params(s).Trim(), "")
        Dim fnDigits As Func(Of String, String) = Function(s) New String(s.Where(AddressOf Char.IsDigit).ToArray())
        Dim dtAttend As DataTable = Store.GetTable(spec.Table)
        Dim rowAnswer As DataRow = New DataTable().NewRow()
        Dim fnMine As Func(Of DataRow, Boolean) = Function(r) Verbs.Canon(Verbs.Value(r, "UserKey")) = Verbs.Canon(fnParam("UserKey"))

        Dim members As List(Of DataRow) = Store.GetTable("MEMBER").Rows.Cast(Of DataRow)().Where(fnMine).Where(
            Function(r) If(Verbs.ToNumber(fnParam("MemberInfoKey")) > 0, Verbs.Canon(Verbs.Value(r, "MemberKey")) = Verbs.Canon(fnParam("MemberInfoKey")),
                        If(fnParam("CardNumber").Length > 0, Verbs.Value(r, "CardNumber").Trim().EndsWith(fnParam("CardNumber")),
                           fnDigits(fnParam("PhoneNumber")).Length > 0 AndAlso fnDigits(Verbs.Value(r, "Mobile1")).EndsWith(fnDigits(fnParam("PhoneNumber")))))).Where(
            Function(r) fnParam("KioskPwd").Length = 0 OrElse Verbs.Value(r, "KioskPwd").Trim() = fnParam("KioskPwd")).ToList()
        Store.Put(rowAnswer, "MemberCnt", members.Count.ToString(CultureInfo.InvariantCulture))
        Store.Put(rowAnswer, "MemberKey", "0")
        If members.Count <> 1 Then Return Verbs.Answer(spec.Columns, {rowAnswer}.ToList(), Nothing)
        Dim strMemberKey As String = Verbs.Value(members(0), "MemberKey")
        Store.Put(rowAnswer, "MemberKey", strMemberKey)

        ' Today's entries and exits of the member, in the order they were made.
        Dim today As List(Of DataRow) = dtAttend.Rows.Cast(Of DataRow)().Where(fnMine).Where(
            Function(r) Verbs.Canon(Verbs.Value(r, "MemberKey")) = Verbs.Canon(strMemberKey) AndAlso Verbs.ToDate(Verbs.Value(r, "AttendDate"), r).Date = Date.Today AndAlso
                        {"0", "1"}.Contains(Verbs.Canon(Verbs.Value(r, "AttendType")))).ToList()
        If today.Count > 0 AndAlso Verbs.Canon(Verbs.Value(today.Last(), "AttendType")) = "1" Then
            Store.Put(rowAnswer, "AttendType", "-3")
            Store.Put(rowAnswer, "MemberKey", "0")
            Return Verbs.Answer(spec.Columns, {rowAnswer}.ToList(), Nothing)
        End If

        Dim strPaymentKey As String = "0"
        Dim strAttendType As String = "1"
        Dim pass As DataRow = Nothing
        If today.Count > 0 Then
            strPaymentKey = Verbs.Value(today.Last(), "PaymentKey")
        Else
            Dim passes As List(Of DataRow) = Store.GetTable("MEMBER_PAYMENT").Rows.Cast(Of DataRow)().Where(fnMine).Where(
                Function(r) Verbs.Canon(Verbs.Value(r, "MemberKey")) = Verbs.Canon(strMemberKey) AndAlso {"1", "2", "3"}.Contains(Verbs.Canon(Verbs.Value(r, "ProductType"))) AndAlso
                            Verbs.Canon(Verbs.Value(r, "RefundTF")) <> "1" AndAlso Verbs.ToDate(Verbs.Value(r, "StartDate"), r).Date <= Date.Today AndAlso
                            Verbs.ToDate(Verbs.Value(r, "LimitDate"), r).Date >= Date.Today AndAlso
                            (Verbs.Canon(Verbs.Value(r, "ProductType")) <> "2" OrElse Verbs.ToNumber(Verbs.Value(r, "RemainCount")) > 0) AndAlso
                            (Verbs.Canon(Verbs.Value(r, "ProductType")) <> "3" OrElse Verbs.ToNumber(Verbs.Value(r, "RemainTime")) > 0) AndAlso
                            (Verbs.ToNumber(fnParam("PaymentInfoKey")) <= 0 OrElse Verbs.Canon(Verbs.Value(r, "PaymentKey")) = Verbs.Canon(fnParam("PaymentInfoKey")))).ToList()
            If passes.Count > 1 AndAlso Not params.ContainsKey("PaymentInfoKey") Then
                passes = passes.OrderBy(Function(r) Verbs.ToDate(Verbs.Value(r, "LimitDate"), r)).ThenBy(Function(r) Verbs.ToDate(Verbs.Value(r, "SellDate"), r)).Take(1).ToList()
            End If
            Store.Put(rowAnswer, "PaymentCnt", passes.Count.ToString(CultureInfo.InvariantCulture))
            If passes.Count = 0 Then Store.Put(rowAnswer, "AttendType", "-1")
            If passes.Count <> 1 Then Return Verbs.Answer(spec.Columns, {rowAnswer}.ToList(), Nothing)
            pass = passes(0)
            strPaymentKey = Verbs.Value(pass, "PaymentKey")
            strAttendType = "0"
        End If

        Dim given As New Dictionary(Of String, String)(params, StringComparer.OrdinalIgnoreCase)
        given("MemberKey") = strMemberKey
        given("PaymentKey") = strPaymentKey
        given("AttendType") = strAttendType
        given("AttendDate") = Now.ToString("s", CultureInfo.InvariantCulture)
        given("MinusCount") = If(pass IsNot Nothing AndAlso Verbs.Canon(Verbs.Value(pass, "ProductType")) = "2", "1", "0")
        Dim rowNew As DataRow = Verbs.Insert(dtAttend, spec, given)
        Store.Save(dtAttend)
        For Each dc As DataColumn In dtAttend.Columns
            Store.Put(rowAnswer, dc.ColumnName, Verbs.Value(rowNew, dc.ColumnName))
        Next
        Store.Put(rowAnswer, "PaymentCnt", If(pass Is Nothing, "0", "1"))
        If given("MinusCount") = "1" Then
            Store.Put(pass, "RemainCount", (Verbs.ToNumber(Verbs.Value(pass, "RemainCount")) - 1).ToString(CultureInfo.InvariantCulture))
            Store.Save(pass.Table)
        End If
        Return Verbs.Answer(spec.Columns, {rowAnswer}.ToList(), Nothing)
    End Function
End Module

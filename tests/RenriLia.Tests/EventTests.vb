' Events that the first commit left without a handler: each now reaches one.
Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Joins the "Program" collection, so xUnit runs these tests one after another with the other
''' classes of that collection, against one shared ServerFixture, rather than in parallel.
''' </summary>
<Collection("Program")>
Public Class EventTests
    ''' <summary>
    ''' xUnit passes in the collection's shared ServerFixture here; this class reads nothing from
    ''' it.
    ''' </summary>
    Public Sub New(fixture As ServerFixture)
    End Sub

    ''' <summary>
    ''' One row per type in the RenriLia namespace: column 0 is the type name, column 1 a
    ''' comma-separated list of Control.Event pairs, where Me stands for the instance itself. The
    ''' test builds each type and expects every pair to have at least one handler attached;
    ''' "lvStock.DoubleClick" under ucProductList, for example, reads that screen's lvStock control
    ''' and looks for a DoubleClick handler on it.
    ''' </summary>
    Private Shared ReadOnly Joined As String(,) = {
        {"frmAgentInfo", "Me.Closing, Me.KeyUp, Me.Load"},
        {"frmConfigReserve", "btnCancelReasonAdd.Click, btnCancelReasonDown.Click, btnCancelReasonModify.Click, btnCancelReasonRemove.Click, btnCancelReasonUp.Click, btnHolidayList.Click, btnOpenBackFileReserve.Click, btnProductDown.Click, btnProductModify.Click, btnProductUp.Click, btnReserveClose.Click, btnReserveRoomAdd.Click, btnReserveRoomDown.Click, btnReserveRoomModify.Click, btnReserveRoomRemove.Click, btnReserveRoomUp.Click, btnReserveTypeAdd.Click, btnReserveTypeDown.Click, btnReserveTypeMofidy.Click, btnReserveTypeRemove.Click, btnReserveTypeUp.Click, btnReserveWeekTimeSet.Click, cboOutDupliCheckTF.SelectedIndexChanged, cboReserveKioskBackType.SelectedIndexChanged, cboSmsReserveAdd.SelectedIndexChanged, cboSmsReserveCancel.SelectedIndexChanged, cboTimeCalcMethod.SelectedIndexChanged, chkAddrTF.CheckedChanged, chkConfirmCancelTF.CheckedChanged, chkMobileAuthTF.CheckedChanged, chkNickNameTF.CheckedChanged, chkOutReserveTF.CheckedChanged, chkOutUseCountTF.CheckedChanged, chkOutUseProductTF.CheckedChanged, chkOutUseRoomTF.CheckedChanged, chkOutUseTypeTF.CheckedChanged, chkOutUseUserTF.CheckedChanged, chkRequestMentTF.CheckedChanged, chkReserveNotifyTF.CheckedChanged, chkShowNameTF.CheckedChanged, chkShowPhoneTF.CheckedChanged, lvCancelReason.DoubleClick, lvCancelReason.SelectedIndexChanged, lvConfig.SelectedIndexChanged, lvProduct.DoubleClick, lvProduct.SelectedIndexChanged, lvReserveRoom.DoubleClick, lvReserveRoom.SelectedIndexChanged, lvReserveType.DoubleClick, lvReserveType.SelectedIndexChanged"},
        {"frmConfigService", "lvConfig.SelectedIndexChanged"},
        {"frmKiosk", "Me.Closing, Me.KeyDown, Me.KeyUp, Me.Load, pnlHeadMove.MouseDown"},
        {"frmProductInfo", "Me.Closing, Me.KeyUp, Me.Load"},
        {"ucCommunityList", "BackgroundWorker1.DoWork, BackgroundWorker1.ProgressChanged, BackgroundWorker1.RunWorkerCompleted, TabControl1.SelectedIndexChanged"},
        {"ucMemberInfo", "lvMember.ItemMouseHover, lvMember.KeyDown, lvMember.KeyUp, lvMember.MouseWheel"},
        {"ucMemberList", "btnAllExcel.Click, btnAllRefresh.Click, btnMemberAddAll.Click, btnMemberAttend.Click, btnMemberModifyAll.Click, btnMemberPoint.Click, btnMemberRemoveAll.Click, btnMemberSearchAll.Click, btnMemberSearchModify.Click, btnPaymentAdd.Click, btnSearchKeywordCompany.Click, lvMemberListAll.DoubleClick, lvMemberListAll.SelectedIndexChanged, lvMemberListLocker.DoubleClick, lvMemberListLocker.SelectedIndexChanged, txtMemberSearchAll.KeyEnter, txtMemberSearchModify.KeyEnter, txtSearchKeywordCompany.KeyEnter"},
        {"ucProductList", "btnAgentExcel.Click, btnAgentModify.Click, btnAgentRefresh.Click, btnStockExcel.Click, btnStockKeyword.Click, btnStockModify.Click, btnStockPrint.Click, btnStockRefresh.Click, btnStockRemove.Click, btnStockTaxExcel.Click, dtpStockDate.DateValueChanged, lvStock.DoubleClick, lvStock.SelectedIndexChanged, txtStockKeyword.KeyEnter"},
        {"ucSms", "RiverButton1.Click, UcMsgBox1.AdverEnabledChange, UcMsgBox1.MsgTypeChange, btnCallKeyIn.Click, btnEmailCall.Click, btnEmailDetail.Click, btnEmailExcel.Click, btnEmailMemberPopup.Click, btnEmailRefresh.Click, btnEmailSms.Click, btnRecordCall.Click, btnRecordDownload.Click, btnRecordExcel.Click, btnRecordPlay.Click, btnRecordRefresh.Click, btnRecordSms.Click, btnRecordStop.Click, btnReserveAdd.Click, btnSmsSearchMember.Click, btnTalkSearchMember.Click, chkMemberMatchTF.CheckedChanged, dtpRecordDate.DateValueChanged, lvRecordOn.DoubleClick, lvRecordOn.SelectedIndexChanged, rsShowDivTF.CheckedChanged, rsTalkShowDivTF.CheckedChanged, txtRecordSearchKeyword.KeyEnter"},
        {"ucStaffList", "btnGiftSend.Click, btnStaffHolidayAccept.Click, btnStaffHolidayDeny.Click, btnStaffHolidayModify.Click, btnStaffHolidayRemove.Click, btnStaffMemberGroupPermit.Click, btnWorkLogExcel.Click, btnWorkLogKeyword.Click, btnWorkLogPrint.Click, cboStatusDiv.SelectedIndexChanged, dtpMemberDate.DateValueChanged, dtpStaffHoliday.DateValueChanged, dtpWorkDate.DateValueChanged, txtWorkLogKeyword.KeyEnter"}
    }

    ' A Windows Forms event keeps its handlers in Component.Events under a static key named
    ' <Event>Event; a field-like event (VB, C#) in an instance field of that name.
    Private Shared Function fnHasHandler(target As Object, strEvent As String) As Boolean
        ' Walks up from the runtime type through its base types, one declared level at a time, and
        ' returns at the first level with a matching field. A name found at no level throws, so a
        ' misspelt entry in Joined stops the test instead of being reported as a missing handler.
        Dim t As Type = target.GetType()
        While t IsNot Nothing
            ' Both spellings are tried at each level, in this order: for strEvent "Load", first
            ' LoadEvent, then Load.
            For Each strName As String In {strEvent & "Event", strEvent}
                Dim fld As FieldInfo = t.GetField(strName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
                ' An instance field of delegate type holds a field-like event's handlers itself,
                ' so Nothing there means none is attached; the static key below is then not looked
                ' at for this level.
                If fld IsNot Nothing AndAlso GetType([Delegate]).IsAssignableFrom(fld.FieldType) Then Return fld.GetValue(target) IsNot Nothing
                Dim key As FieldInfo = t.GetField(strName, BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                ' A static field that is not a delegate is taken as the key object. The handlers
                ' are looked up under that key in Component's protected Events list, read by
                ' reflection, and an absent key gives Nothing.
                If key IsNot Nothing AndAlso Not GetType([Delegate]).IsAssignableFrom(key.FieldType) Then
                    Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target), EventHandlerList)
                    Return events(key.GetValue(Nothing)) IsNot Nothing
                End If
            Next
            ' DeclaredOnly limits each lookup to one level, so the walk itself climbs to the base
            ' type.
            t = t.BaseType
        End While
        Throw New ArgumentException(target.GetType().Name & " has no event " & strEvent)
    End Function

    <Fact>
    Public Sub EveryListedEventReachesItsHandler()
        Session.SignIn()
        Dim missing As New List(Of String)
        ' The types are built but never shown; any modal window their constructors open is
        ' answered OK, so the loop is not held up.
        Using New Dialogs()
            For i As Integer = 0 To Joined.GetLength(0) - 1
                ' Each type is looked up by name in the program's own assembly, the one that
                ' declares frmLogin.
                Dim t As Type = GetType(frmLogin).Assembly.GetType("RenriLia." & Joined(i, 0))
                ' The constructor with the fewest parameters is used. Each parameter gets its
                ' declared default, or an empty string when it declares none.
                Dim ctor = t.GetConstructors().OrderBy(Function(c) c.GetParameters().Length).First()
                Dim obj As Object = ctor.Invoke(ctor.GetParameters().Select(Function(p) If(p.HasDefaultValue, p.DefaultValue, "")).ToArray())
                For Each strJoin As String In Joined(i, 1).Split(","c).Select(Function(s) s.Trim())
                    ' The text before the first dot names the control, and the text after it names
                    ' the event.
                    Dim strCtl As String = strJoin.Split("."c)(0)
                    ' Me targets the built instance itself; any other name is read as a property
                    ' of the type, public or not, which is how the designer's controls are
                    ' reached.
                    Dim target As Object = If(strCtl = "Me", obj, t.GetProperty(strCtl, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(obj))
                    ' Misses are collected rather than asserted one at a time, so a single run
                    ' reports every unhandled pair, each formatted as "type: control.Event".
                    If Not fnHasHandler(target, strJoin.Split("."c)(1)) Then missing.Add(Joined(i, 0) & ": " & strJoin)
                Next
                ' Each instance is disposed before the next row's type is built.
                CType(obj, IDisposable).Dispose()
            Next
        End Using
        ' An empty list passes; otherwise the assertion message shows every miss at once.
        Assert.Empty(missing)
    End Sub
End Class

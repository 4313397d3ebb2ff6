' The layout of ucAttendList, which stood nowhere: its designer files declare the controls but no
' InitializeComponent creates them. Written from the code that uses them: six tabs (list, daily,
' board, coupon, time, non-member), each a search row, a button row, a list whose columns follow
' the order in which its loader adds the cells, and a status line.
Partial Class ucAttendList

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker() With {.WorkerReportsProgress = True, .WorkerSupportsCancellation = True}
        Me.TabControl1 = New TabControl() With {.Name = "TabControl1", .Dock = DockStyle.Fill}

        ' Every declared control is made, so that none is Nothing where the code reads it.
        ' (Set through each WithEvents property, so that the Handles clauses join them.)
        For Each prop As Reflection.PropertyInfo In GetType(ucAttendList).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
            If prop.CanWrite AndAlso prop.GetIndexParameters().Length = 0 AndAlso prop.GetValue(Me) Is Nothing AndAlso
               (GetType(Control).IsAssignableFrom(prop.PropertyType) OrElse prop.PropertyType Is GetType(ColumnHeader)) Then
                Dim obj As Object = Activator.CreateInstance(prop.PropertyType)
                If TypeOf obj Is Control Then CType(obj, Control).Name = prop.Name
                If TypeOf obj Is ColumnHeader Then CType(obj, ColumnHeader).Name = prop.Name
                prop.SetValue(Me, obj)
            End If
        Next

        Dim strMember As String() = {"회원번호", "회원명", "호칭", "닉네임", "그룹", "성별", "연령대", "휴대폰"}

        sbLayoutTab(tabAttendList, "출입 내역", RiverPanel1, lvAttendList, stAttendList, Panel1, Panel2,
                    {dtpAttendDate1, cboMemberGroup, cboMemberTag, cboUserName1, txtMemberSearch1, btnMemberSearch1},
                    {btnAttendListRefresh, btnAttendListMemberPopup, btnAttendModify, btnAttendRemove, btnAttendRemoveAll, btnAttendListSms, btnAttendListCall, btnAttendListExcel, btnAttendListPrint},
                    {chMemberNoList, chMemberNameList, chCallNameList, chNickNameList, chMemberGroupList, ColumnHeader5, chAgeRangeList, chMobile1List,
                     ColumnHeader6, ColumnHeader12, ColumnHeader14, ColumnHeader15, ColumnHeader16, ColumnHeader18, ColumnHeader1, ColumnHeader2, ColumnHeader4, ColumnHeader7, chUserNameList},
                    strMember.Concat({"시간", "구분", "방법", "이용권", "사용", "체온", "문진", "질문1", "질문2", "질문3", "담당자"}).ToArray())

        sbLayoutTab(tabDailyAttend, "일별 출입", RiverPanel2, lvAttendDay, stAttendDay, Panel3, Panel4,
                    {dtpAttendDate2, cboMemberStatusDay, cboMemberGroupDay, cboMemberTagDay, cboUserNameDay, txtMemberSearchDay, btnMemberSearchDay, chkAttendViewTF},
                    {btnAttendDayRefresh, btnAttendDayMemberPopup, btnSelectAll, btnDeSelectAll, btnSelectReverse, btnAttendCheck, btnAttendDaySms, btnAttendDayCall, btnAttendDayExcel, btnAttendDayPrint},
                    {chMemberNoDay, chMemberNameDay, chCallNameDay, chNickNameDay, chMemberGroupDay, ColumnHeader27, chAgeRangeDay, chMobile1Day,
                     chAttendIn, chAttendOut, ColumnHeader8, chUserNameDay, ColumnHeader9, ColumnHeader10, chBirthDay, chEtc1, chEtc2, chMemberPointDay, chRegDateDay},
                    strMember.Concat({"입장", "퇴장", "이용(분)", "담당자", "주소", "이메일", "생일", "기타1", "기타2", "포인트", "등록일"}).ToArray())
        lvAttendDay.CheckBoxes = True

        Dim chDays As ColumnHeader() = {ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, ch11, ch12, ch13, ch14, ch15, ch16, ch17, ch18, ch19, ch20, ch21, ch22, ch23, ch24, ch25, ch26, ch27, ch28, ch29, ch30, ch31}
        sbLayoutTab(tabAttendBoard, "출석부", RiverPanel3, lvAttendBoard, stAttendBoard, Panel5, Panel6,
                    {dtpAttendDateBoard, cboMemberStatusBoard, cboMemberGroupBoard, cboMemberTagBoard, cboUserNameBoard, txtMemberSearchBoard, btnMemberSearchBoard, chkAttendViewBoardTF},
                    {btnAttendRefresh, btnAttendBoardMemberPopup, btnMemberAttendAdd, btnAttendBoardSms, btnAttendBoardCall, btnAttendBoardExcel, btnAttendBoardPrint},
                    {chMemberNoBoard, chMemberNameBoard, chCallNameBoard, chNickNameBoard, chMemberGroupBoard, ColumnHeader30, chAgeRangeBoard, chMobile1Board}.Concat(chDays).Concat({ColumnHeader56}).ToArray(),
                    strMember.Concat(Enumerable.Range(1, 31).Select(Function(i) i.ToString())).Concat({"합계"}).ToArray())
        For Each ch As ColumnHeader In chDays
            ch.Width = 27
        Next

        sbLayoutTab(tabAttendCoupon, "쿠폰 사용", RiverPanel5, lvAttendCoupon, stCoupon, Panel9, Panel10,
                    {dtpCouponDate, btnCouponSearchMember, txtCouponSearch, btnCouponSearch},
                    {btnCouponRefresh, btnCouponMemberPopup, btnCouponSms, btnCouponCall, btnCouponExcel},
                    {chMemberNoCoupon, chMemberNameCoupon, chCallNameCoupon, chNickNameCoupon, chMemberGroupCoupon, ColumnHeader35, chAgeRangeCoupon, chMobile1Coupon, ColumnHeader32, ColumnHeader33, ColumnHeader34},
                    strMember.Concat({"이용권", "사용", "일시"}).ToArray())

        sbLayoutTab(tabAttendTime, "시간 사용", RiverPanel6, lvAttendTime, stTime, Panel11, Panel12,
                    {dtpTimeDate, btnTimeSearchMember, txtTimeKeyword, btnTimeSearch},
                    {btnTimeRefresh, btnTimeMemberPopup, btnTimeSms, btnTimeCall, btnTimeExcel},
                    {chMemberNoTime, chMemberNameTime, chCallNameTime, chNickNameTime, chMemberGroupTime, ColumnHeader37, chAgeRangeTime, chMobile1Time, ColumnHeader44, ColumnHeader45, ColumnHeader46},
                    strMember.Concat({"이용권", "사용", "일시"}).ToArray())

        sbLayoutTab(tabNonMemberAttend, "비회원 출입", RiverPanel4, lvAttendNonMember, stAttendNonMember, Panel7, Panel8,
                    {dtpNonMemberDate, txtNonMemberKeyword, btnNonMemberKeyword},
                    {btnNonMemberRefresh, btnNonMemberModify, btnNonMemberRemove, btnNonMemberCall, btnNonMemberExcel, btnNonMemberPrint},
                    {ColumnHeader3, ColumnHeader11, ColumnHeader13, ColumnHeader17, ColumnHeader19, ColumnHeader20, ColumnHeader21, ColumnHeader22, ColumnHeader23, ColumnHeader24, ColumnHeader25, ColumnHeader26},
                    {"날짜", "시간", "구분", "이름", "휴대폰", "체온", "방문목적", "결과", "문진", "질문1", "질문2", "질문3"})

        For Each btn As RiverControl.RiverButton In {btnMemberSearch1, btnMemberSearchDay, btnMemberSearchBoard, btnCouponSearch, btnTimeSearch, btnNonMemberKeyword}
            btn.Text = "검색"
        Next
        ' The member buttons keep the chosen member key in Tag; 0 is no member.
        For Each btn As RiverControl.RiverButton In {btnCouponSearchMember, btnTimeSearchMember}
            btn.Text = "회원선택"
            btn.ForeColor = Color.Silver
            btn.Tag = 0
        Next
        chkAttendViewTF.Text = "출입 회원만"
        chkAttendViewBoardTF.Text = "출석 회원만"
        Dim texts As New Dictionary(Of String, String) From {
            {"Refresh", "새로고침"}, {"MemberPopup", "회원정보"}, {"Sms", "문자"}, {"Call", "전화"}, {"Excel", "엑셀"}, {"Print", "인쇄"},
            {"btnAttendModify", "수정"}, {"btnNonMemberModify", "수정"}, {"btnAttendRemove", "삭제"}, {"btnNonMemberRemove", "삭제"},
            {"btnAttendRemoveAll", "전체 삭제"}, {"btnSelectAll", "전체 선택"}, {"btnDeSelectAll", "선택 해제"}, {"btnSelectReverse", "선택 반전"},
            {"btnAttendCheck", "출입 등록"}, {"btnMemberAttendAdd", "출입 등록"}}
        For Each tab As TabPage In TabControl1.TabPages
            For Each btn As RiverControl.RiverButtonTop In tab.Controls.OfType(Of Panel)().SelectMany(Function(p) p.Controls.OfType(Of RiverControl.RiverButtonTop)())
                Dim kv = texts.FirstOrDefault(Function(t) btn.Name = t.Key OrElse btn.Name.EndsWith(t.Key))
                If kv.Value IsNot Nothing Then btn.Text = kv.Value
            Next
        Next

        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucAttendList"
        Me.Size = New Size(1200, 700)
    End Sub

    ''' <summary>One tab: the search row on top, the button row under it, the list and its status line.</summary>
    Private Sub sbLayoutTab(tab As TabPage, strText As String, pnlList As Panel, lv As ListView, st As Label, pnlSearch As Panel, pnlButtons As Panel,
                            searchRow As Control(), buttonRow As Control(), columns As ColumnHeader(), strColumns As String())
        tab.Text = strText
        tab.Padding = New Padding(3)
        pnlSearch.Dock = DockStyle.Top
        pnlSearch.Height = 34
        pnlButtons.Dock = DockStyle.Top
        pnlButtons.Height = 34
        sbPlaceRow(pnlSearch, searchRow)
        sbPlaceRow(pnlButtons, buttonRow)

        lv.View = View.Details
        lv.FullRowSelect = True
        lv.GridLines = True
        lv.HideSelection = False
        lv.MultiSelect = False
        lv.Dock = DockStyle.Fill
        For i As Integer = 0 To columns.Length - 1
            columns(i).Text = strColumns(i)
            columns(i).Width = 80
        Next
        lv.Columns.AddRange(columns)
        st.Dock = DockStyle.Bottom
        st.Height = 22
        pnlList.Dock = DockStyle.Fill
        pnlList.Controls.Add(lv)
        pnlList.Controls.Add(st)

        tab.Controls.Add(pnlList)
        tab.Controls.Add(pnlButtons)
        tab.Controls.Add(pnlSearch)
        TabControl1.TabPages.Add(tab)
    End Sub

    ''' <summary>Places the controls left to right in the row, each at its own width.</summary>
    Private Sub sbPlaceRow(pnl As Panel, ctls As Control())
        Dim x As Integer = 4
        For Each ctl As Control In ctls
            Select Case True
                Case TypeOf ctl Is RiverControl.rcDateTermSearch : ctl.Width = 240
                Case TypeOf ctl Is ComboBox : ctl.Width = 120
                Case TypeOf ctl Is TextBox : ctl.Width = 140
                Case TypeOf ctl Is CheckBox : ctl.Width = 110
                Case Else : ctl.Width = If(TypeOf ctl Is RiverControl.RiverButtonTop, 84, 72)
            End Select
            ctl.Height = 26
            ctl.Location = New Point(x, 4)
            x += ctl.Width + 4
            pnl.Controls.Add(ctl)
        Next
    End Sub
End Class

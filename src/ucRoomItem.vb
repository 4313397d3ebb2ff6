''' <summary>
''' Holds and displays one room's usage session: the member, product, start/pause/end times, paused
''' minutes and a list of sold items. The parent drives it by calling sbInit to reset, sbStart,
''' sbStop and sbEnd to change state, and sbValidate to redraw. fnGetUseMinute turns the stored
''' times into minutes used, and updates the time labels and the warning colour as it goes.
''' sbDbInsert sends that figure with the rest of the session to the CS_INSTALLSALE_INSERT
''' procedure. Clicks on the tile raise Selected, and a click on the member name also raises
''' MemberAdd once the session has started.
''' </summary>
Public Class ucRoomItem

    Delegate Sub ProductAddEventHandler(ByVal sender As ucRoomItem)
    Public Event ProductAdd As ProductAddEventHandler

    Delegate Sub SelectedEventHandler(ByVal sender As ucRoomItem)
    Public Event Selected As SelectedEventHandler

    Delegate Sub MemberAddEventHandler(ByVal sender As ucRoomItem)
    Public Event MemberAdd As MemberAddEventHandler

    ''' <summary>
    ''' Column indexes into each RcCode item in arrProduct. sbValidate reads the name, count, price
    ''' and option-count columns.
    ''' </summary>
    Const COLUMN_RCCODE As Integer = 0
    Const COLUMN_NAME As Integer = 1
    Const COLUMN_OPTION As Integer = 2
    Const COLUMN_COUNT As Integer = 3
    Const COLUMN_PRICE As Integer = 4
    Const COLUMN_SALE As Integer = 5
    Const COLUMN_UNCOLLECT As Integer = 6
    Const COLUMN_POINT As Integer = 7
    Const COLUMN_OPTION_COUNT As Integer = 8


    ''' <summary>
    ''' Selection flag set by fnSetSelectTF, which also swaps the panel images to match.
    ''' </summary>
    Dim blnSelectTF As Boolean = False
    Dim _intRoomKey As Integer = 0
    Dim _strRoomName As String = ""
    ''' <summary>
    ''' -1 marks no member. sbValidate treats any key that is not above 0 as a non-member.
    ''' </summary>
    Dim _intMemberKey As Integer = -1
    Dim _strMemberName As String = ""

    Dim _intPaymentKey As Integer = 0
    Dim _strProductName As String = ""

    ''' <summary>
    ''' Usage limit, in minutes when _blnLimitMinuteTF is set and in hours otherwise. 0 means no
    ''' limit, so no limit text or warning colour is shown.
    ''' </summary>
    Dim _intRemainTime As Integer = 0
    Dim _blnLimitMinuteTF As Boolean = False
    Dim _dtpLimitDate As DateTime = Now

    ''' <summary>
    ''' Session state flags with their timestamps. sbStart, sbStop and sbEnd store these times with
    ''' the seconds cut to zero, so minute differences line up.
    ''' </summary>
    Dim _isStart As Boolean = False
    Dim _dtpStartDate As DateTime = Now
    Dim _isEnd As Boolean = False
    Dim _dtpEndDate As DateTime = Now
    Dim _isStop As Boolean = False
    Dim _dtpStopDate As DateTime = Now
    ''' <summary>
    ''' Total minutes spent paused in completed pauses. A pause still open is counted separately
    ''' from _dtpStopDate.
    ''' </summary>
    Dim _intStopMinute As Integer = 0
    Dim _strEtcMemo As String = ""

    Dim _intTranResultKey As Integer = 0
    Dim _intAttendResultKey As Integer = 0

    ''' <summary>
    ''' Created in Load, so sbInit, sbAdd and sbValidate's product loop need the control to have
    ''' loaded first.
    ''' </summary>
    Dim arrProduct As ArrayList 'Arraylist로 상품 저장

    Public Property intRoomKey() As Integer
        Get
            Return _intRoomKey
        End Get
        Set(ByVal value As Integer)
            _intRoomKey = value
        End Set
    End Property
    Public Property strRoomName() As String
        Get
            Return _strRoomName
        End Get
        Set(ByVal value As String)
            _strRoomName = value
        End Set
    End Property
    Public Property intMemberKey() As Integer
        Get
            Return _intMemberKey
        End Get
        Set(ByVal value As Integer)
            _intMemberKey = value
        End Set
    End Property
    Public Property strMemberName() As String
        Get
            Return _strMemberName
        End Get
        Set(ByVal value As String)
            _strMemberName = value
        End Set
    End Property
    Public Property intPaymentKey() As Integer
        Get
            Return _intPaymentKey
        End Get
        Set(ByVal value As Integer)
            _intPaymentKey = value
        End Set
    End Property
    Public Property strProductName() As String
        Get
            Return _strProductName
        End Get
        Set(ByVal value As String)
            _strProductName = value
        End Set
    End Property
    Public Property intRemainTime() As Integer
        Get
            Return _intRemainTime
        End Get
        Set(ByVal value As Integer)
            _intRemainTime = value
        End Set
    End Property
    Public Property blnLimitMinuteTF() As Boolean
        Get
            Return _blnLimitMinuteTF
        End Get
        Set(ByVal value As Boolean)
            _blnLimitMinuteTF = value
        End Set
    End Property
    Public Property dtpLimitDate() As DateTime
        Get
            Return _dtpLimitDate
        End Get
        Set(ByVal value As DateTime)
            _dtpLimitDate = value
        End Set
    End Property
    Public Property isStart() As Boolean
        Get
            Return _isStart
        End Get
        Set(ByVal value As Boolean)
            _isStart = value
        End Set
    End Property
    Public Property dtpStartDate() As DateTime
        Get
            Return _dtpStartDate
        End Get
        Set(ByVal value As DateTime)
            _dtpStartDate = value
        End Set
    End Property
    Public Property isEnd() As Boolean
        Get
            Return _isEnd
        End Get
        Set(ByVal value As Boolean)
            _isEnd = value
        End Set
    End Property
    Public Property dtpEndDate() As DateTime
        Get
            Return _dtpEndDate
        End Get
        Set(ByVal value As DateTime)
            _dtpEndDate = value
        End Set
    End Property
    Public Property isStop() As Boolean
        Get
            Return _isStop
        End Get
        Set(ByVal value As Boolean)
            _isStop = value
        End Set
    End Property
    Public Property dtpStopDate() As DateTime
        Get
            Return _dtpStopDate
        End Get
        Set(ByVal value As DateTime)
            _dtpStopDate = value
        End Set
    End Property
    Public Property intStopMinute() As Integer
        Get
            Return _intStopMinute
        End Get
        Set(ByVal value As Integer)
            _intStopMinute = value
        End Set
    End Property
    Public Property strEtcMemo() As String
        Get
            Return _strEtcMemo
        End Get
        Set(ByVal value As String)
            _strEtcMemo = value
        End Set
    End Property
    Public Property intTranResultKey() As Integer
        Get
            Return _intTranResultKey
        End Get
        Set(ByVal value As Integer)
            _intTranResultKey = value
        End Set
    End Property
    Public Property intAttendResultKey() As Integer
        Get
            Return _intAttendResultKey
        End Get
        Set(ByVal value As Integer)
            _intAttendResultKey = value
        End Set
    End Property

    Private Sub ucRoomItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Double buffering keeps the frequent label and colour updates from flickering.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        arrProduct = New ArrayList

    End Sub

    ''' <summary>
    ''' Clears the session but keeps the room key and name. Start, end and stop dates are left as
    ''' they are because sbStart, sbStop and sbEnd overwrite them before use. Ends by redrawing the
    ''' tile in its idle look.
    ''' </summary>
    Public Sub sbInit()
        intMemberKey = -1

        strMemberName = ""
        intPaymentKey = 0
        strProductName = ""

        intRemainTime = 0
        blnLimitMinuteTF = False
        dtpLimitDate = Now

        isStart = False
        isEnd = False
        isStop = False

        intStopMinute = 0
        strEtcMemo = ""

        intTranResultKey = 0
        intAttendResultKey = 0

        arrProduct.Clear()
        Call sbValidate()
    End Sub

    ''' <summary>
    ''' Returns the scalar from the procedure, or 0 if an exception occurs, because of the initial
    ''' assignment. The work log entry is written only for a positive result.
    ''' </summary>
    Public Function sbDbInsert() As Integer
        sbDbInsert = 0
        Try
            Me.Cursor = Cursors.WaitCursor

            ' @UseMinute comes from fnGetUseMinute, which also refreshes the time labels as a side
            ' effect. @InstallSaleKey 0 is sent for every insert made here.
            sbDbInsert = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_INSTALLSALE_INSERT", _
                                                    New System.Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                    New System.Data.SqlClient.SqlParameter("@InstallSaleKey", 0), _
                                                    New System.Data.SqlClient.SqlParameter("@MemberKey", intMemberKey), _
                                                    New System.Data.SqlClient.SqlParameter("@RoomKey", intRoomKey), _
                                                    New System.Data.SqlClient.SqlParameter("@StartDate", dtpStartDate), _
                                                    New System.Data.SqlClient.SqlParameter("@EndDate", dtpEndDate), _
                                                    New System.Data.SqlClient.SqlParameter("@UseMinute", fnGetUseMinute()), _
                                                    New System.Data.SqlClient.SqlParameter("@StopMinute", intStopMinute), _
                                                    New System.Data.SqlClient.SqlParameter("@EtcMemo", strEtcMemo), _
                                                    New System.Data.SqlClient.SqlParameter("@TransactionKey", intTranResultKey), _
                                                    New System.Data.SqlClient.SqlParameter("@AttendKey", intAttendResultKey)))
            If sbDbInsert > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "후불 판매 완료", intMemberKey, 0, 0, 0, False)
            End If
        Catch ex As Exception
            ' The error is reported instead of rethrown, so the caller only sees the 0 result.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' When paused, this resumes the session: the whole minutes since the pause began are added to
    ''' intStopMinute and the start time is kept. Otherwise it begins the session and stamps the
    ''' start time. For example, a pause stamped at 10:05:00 and resumed at 10:17:40 adds 12
    ''' minutes, because DateDiff counts minute boundaries crossed.
    ''' </summary>
    Public Sub sbStart()
        If isStop Then
            isStop = False

            intStopMinute += DateDiff(DateInterval.Minute, dtpStopDate, Now)
        Else
            isStart = True
            ' The formatted string is converted back to DateTime on assignment. It drops the
            ' seconds so later minute differences count from a whole minute.
            dtpStartDate = Now.ToString("yyyy-MM-dd HH:mm:00")
        End If
    End Sub

    ''' <summary>
    ''' Only stamps when the pause began. Its length is added to intStopMinute later, by sbStart or
    ''' sbEnd.
    ''' </summary>
    Public Sub sbStop()
        isStop = True
        dtpStopDate = Now.ToString("yyyy-MM-dd HH:mm:00")
    End Sub

    ''' <summary>
    ''' An open pause is folded into intStopMinute before the end is stamped. fnGetUseMinute's ended
    ''' branch only subtracts intStopMinute, so the pause must be counted here.
    ''' </summary>
    Public Sub sbEnd()
        If isStop Then
            isStop = False

            intStopMinute += DateDiff(DateInterval.Minute, dtpStopDate, Now)
        End If

        isEnd = True
        dtpEndDate = Now.ToString("yyyy-MM-dd HH:mm:00")
    End Sub

    Public Sub sbAdd(ByVal item As RiverControl.RcCode)
        arrProduct.Add(item)
    End Sub

    ''' <summary>
    ''' Stores the caller's ArrayList reference itself, so later sbAdd calls and sbInit's Clear act
    ''' on the caller's list too.
    ''' </summary>
    Public Sub fnSetProduct(ByVal product As ArrayList)
        arrProduct = product
    End Sub

    ''' <summary>
    ''' Returns the live list, not a copy.
    ''' </summary>
    Public Function fnGetProduct() As ArrayList
        fnGetProduct = arrProduct
    End Function

    ''' <summary>
    ''' Computes minutes used as elapsed time minus paused time. It also writes txtStartDate,
    ''' txtPeriodTime and the colour of txtPeriodTime, so calling it refreshes the display.
    ''' </summary>
    Public Function fnGetUseMinute() As Integer
        fnGetUseMinute = 0
        Dim strUseTimeLabel As String = ""

        If isEnd Then
            txtStartDate.Text = dtpStartDate.ToString("HH:mm") & "~" & dtpEndDate.ToString("HH:mm")

            ' Example: start 13:00, end 14:30 and 15 paused minutes give 90 - 15 = 75.
            fnGetUseMinute = DateDiff(DateInterval.Minute, dtpStartDate, dtpEndDate) - intStopMinute
            If fnGetUseMinute > 60 Then
                ' For 75 minutes, Floor(75 / 60) = 1 and 75 Mod 60 = 15 give 1시간 15분. Exactly 60
                ' takes the else branch and shows 60분.
                strUseTimeLabel &= Math.Floor(fnGetUseMinute / 60) & "시간 " & fnGetUseMinute Mod 60 & "분"
            Else
                strUseTimeLabel &= fnGetUseMinute & "분"
            End If
        Else
            txtStartDate.Text = dtpStartDate.ToString("HH:mm")

            ' Now is cut to the whole minute to match the stored times. Example: start 10:00, now
            ' 10:50 and intStopMinute 5 give 45.
            fnGetUseMinute = DateDiff(DateInterval.Minute, dtpStartDate, CDate(Now.ToString("yyyy-MM-dd HH:mm:00"))) - intStopMinute

            If isStop Then
                ' A pause still open is not yet in intStopMinute, so it is subtracted here.
                ' Continuing the example, a pause from 10:40 removes 10 more, leaving 35.
                fnGetUseMinute -= DateDiff(DateInterval.Minute, dtpStopDate, CDate(Now.ToString("yyyy-MM-dd HH:mm:00")))
            End If

            If fnGetUseMinute > 60 Then
                strUseTimeLabel &= Math.Floor(fnGetUseMinute / 60) & "시간 " & fnGetUseMinute Mod 60 & "분"
            Else
                strUseTimeLabel &= fnGetUseMinute & "분"
            End If
        End If

        ' Adds the limit after the used time, in the unit chosen by blnLimitMinuteTF.
        If intRemainTime > 0 Then '사람에 종속적인 사용시간인 경우
            If blnLimitMinuteTF Then '분단위로 사용
                strUseTimeLabel &= " / " & intRemainTime & "분"
            Else '시간단위로 사용
                strUseTimeLabel &= " / " & intRemainTime & "시간"
            End If
        End If
        ' Shows the total of completed pauses. A pause still open appears in the room title
        ' instead.
        If intStopMinute > 0 Then
            strUseTimeLabel &= " (정지 " & intStopMinute & "분)"
        End If
        txtPeriodTime.Text = strUseTimeLabel

        ' The limit is in minutes when blnLimitMinuteTF is set and in hours otherwise. Example: 2
        ' hours gives 120, and at 110 used, 110 + 10 is not below 120, so the label turns
        ' OrangeRed. With intRemainTime 0 there is no limit, so the label stays Black.
        If blnLimitMinuteTF Then
            If intRemainTime = 0 OrElse fnGetUseMinute + 10 < intRemainTime Then '사용시간이 10분 이상 남았을 때 
                txtPeriodTime.ForeColor = Color.Black
            Else '10분 이내로 남았을때 빨갛게 변하면서 경고
                txtPeriodTime.ForeColor = Color.OrangeRed
            End If
        Else
            If intRemainTime = 0 OrElse fnGetUseMinute + 10 < (intRemainTime * 60) Then '사용시간이 10분 이상 남았을 때 
                txtPeriodTime.ForeColor = Color.Black
            Else '10분 이내로 남았을때 빨갛게 변하면서 경고
                txtPeriodTime.ForeColor = Color.OrangeRed
            End If
        End If
    End Function

    ''' <summary>
    ''' Redraws the tile from the current state. Pause is tested before end, so a stopped session
    ''' shows as paused. Any exception is swallowed, leaving the display partly updated.
    ''' </summary>
    Public Sub sbValidate()
        Try
            If isStart Then
                If isStop Then
                    ' Shows how many whole minutes the current pause has lasted, measured from the
                    ' pause stamp to now cut to the minute.
                    txtRoomName.Text = strRoomName & " (정지 " & DateDiff(DateInterval.Minute, dtpStopDate, CDate(Format(Now, "yyyy-MM-dd HH:mm:00"))) & "분)"
                    pnlBackground.fnSetGradientColor = Color.DarkSeaGreen
                ElseIf isEnd Then
                    txtRoomName.Text = strRoomName & " (종료)"
                    pnlBackground.fnSetGradientColor = Color.LightPink
                Else
                    txtRoomName.Text = strRoomName & " (이용)"
                    pnlBackground.fnSetGradientColor = Color.PaleGreen
                End If

                ' Member names come from FUNC_MEMBER.fnGetName. A key of 0 or below shows the
                ' custom non-member name in grey.
                If intMemberKey > 0 Then
                    txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, strMemberName)
                    txtMemberName.ForeColor = Color.Black
                Else
                    txtMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER
                    txtMemberName.ForeColor = Color.Gray
                End If
                txtProductName.Text = strProductName
                ' Called for its label and colour updates. The returned minutes are discarded
                ' here.
                fnGetUseMinute()

                Dim strProduct As String = ""
                Dim intProductAmount As Integer = 0
                ' Builds a comma-separated list of item names, adding the option count in brackets
                ' when it is above 1. The total adds price times count, so an item at 3000 with
                ' count 2 adds 6000. The option count does not change the total.
                For Each item As RiverControl.RcCode In arrProduct
                    strProduct &= item.fnCode(COLUMN_NAME)
                    If item.fnCode(COLUMN_OPTION_COUNT) > 1 Then
                        strProduct &= "(" & item.fnCode(COLUMN_OPTION_COUNT) & ")"
                    End If

                    strProduct &= ", "

                    intProductAmount += item.fnCode(COLUMN_PRICE) * item.fnCode(COLUMN_COUNT)
                Next
                ' Trim removes the trailing space and TrimEnd the last comma. For example, "A,
                ' B(2), " becomes "A, B(2)".
                strProduct = strProduct.Trim.TrimEnd(",")

                If strProduct.Length > 0 Then
                    txtProductList.Text = strProduct
                Else
                    txtProductList.Text = "아직 등록된 상품이 없습니다."
                End If
                txtPriceSum.Text = RiverControl.RcUserLib.fnFormatComma(intProductAmount) & "원"

                txtEtcMemo.Text = strEtcMemo
                ' The memo panel is shown only when there is memo text.
                If strEtcMemo.Length > 0 Then
                    pnlMemo.Visible = True
                Else
                    pnlMemo.Visible = False
                End If
            Else
                ' Idle look when no session is running: grey background, waiting label, cleared
                ' product and time fields.
                pnlBackground.fnSetGradientColor = Color.Silver

                txtRoomName.Text = strRoomName
                txtProductList.Text = ""
                txtPriceSum.Text = "0원"

                txtMemberName.Text = "대기중"
                txtProductName.Text = ""
                txtStartDate.Text = "00:00"
                txtPeriodTime.Text = ""

                pnlMemo.Visible = False
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Swaps the top and bottom panel images between the normal and highlighted resources.
    ''' </summary>
    Public Sub fnSetSelectTF(ByVal SelTF As Boolean)
        blnSelectTF = SelTF
        If blnSelectTF Then
            pnlRoomStatus.BackgroundImage = My.Resources.counsel_gallery_top_over
            pnlMemberInfo.BackgroundImage = My.Resources.counsel_gallery_bottom_over
        Else
            pnlRoomStatus.BackgroundImage = My.Resources.counsel_gallery_top
            pnlMemberInfo.BackgroundImage = My.Resources.counsel_gallery_bottom
        End If
    End Sub

    ''' <summary>
    ''' A click on any of these parts of the tile only raises Selected. The handler that receives
    ''' the event decides what selection means.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlMemberInfo.Click, _
                                                                                             txtStartDate.Click, _
                                                                                             pnlRoomStatus.Click, _
                                                                                             txtPeriodTime.Click, _
                                                                                             txtEtcMemo.Click, _
                                                                                             txtNickName.Click, _
                                                                                             txtRoomName.Click
        RaiseEvent Selected(Me)
    End Sub

    Private Sub txtProductList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtProductList.Click
        RaiseEvent Selected(Me)
    End Sub

    ''' <summary>
    ''' Selects the tile first. MemberAdd is raised only while a session has started, so idle rooms
    ''' cannot have a member attached from here.
    ''' </summary>
    Private Sub txtMemberName_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtMemberName.Click
        RaiseEvent Selected(Me)
        If isStart Then
            RaiseEvent MemberAdd(Me)
        End If
    End Sub
End Class

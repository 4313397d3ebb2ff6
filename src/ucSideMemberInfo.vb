' A side-panel user control that shows one member's details and, depending on a view type, a
' payment, reservation or counselling summary for that member. A host calls sbSetMemberInfo first.
' It loads the member row through update_member, then one of the summary loaders, and caches the
' values in private fields that the fnGet functions return. sbSetSmsSend and sbSetSmsSendChecked
' read intMemberKey, so they only behave as intended after sbSetMemberInfo has run. A key of zero
' or less means non-member, and a key reset to -2 means the lookup returned no row.
Imports RiverControl

Public Class ucSideMemberInfo
    ''' <summary>
    ''' Holds the last detail result; each loaded member overwrites it.
    ''' </summary>
    Dim dtMember As DataTable = New DataTable
    ''' <summary>
    ''' Shared by all three summary loaders, so it holds whichever summary was queried last.
    ''' </summary>
    Dim dt As DataTable = New DataTable
    ''' <summary>
    ''' Upper-cased copy of the view type; "A", "B" and "C" select payment, reservation and
    ''' counselling.
    ''' </summary>
    Dim strViewType As String = ""

    ''' <summary>
    ''' Greater than zero for a real member, zero or less for a non-member, and -2 after
    ''' update_member finds no row.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim strMemberNo As String = ""
    Dim strMemberName As String = ""
    Dim strCallName As String = ""
    Dim strNickName As String = ""
    Dim strMemberMobile As String = ""
    Dim strMemberFax As String = ""
    Dim strMemberEmail As String = ""
    Dim strMemberAddr As String = ""
    Dim intMemberPoint As Integer = 0
    Dim strCompanyTitle As String = ""
    Dim strCompanyNum As String = ""

    ''' <summary>
    ''' Filled only by update_member_counsel and never reset, so they keep earlier values until
    ''' another counselling summary loads.
    ''' </summary>
    Property intCounselApply As Integer = 0
    Property intCounselDoing As Integer = 0

    Private Sub ucSideMemberInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering with all painting in WM_PAINT reduces flicker when many text boxes
        ' change at once.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()

        sbInitCustomName()
    End Sub

    ''' <summary>
    ''' Replaces the default label captions with configured names, but only when the custom-name
    ''' flag is on; otherwise the designer captions stay.
    ''' </summary>
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblCallName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME
            lblNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            lblMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            lblUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            lblMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
        End If
    End Sub

    ''' <summary>
    ''' After a non-member or deleted-member load, the fnGet functions return the key as stored,
    ''' empty strings and zero points.
    ''' </summary>
    Function fnGetMemberKey() As Integer
        Return intMemberKey
    End Function

    Function fnGetMemberNo() As String
        Return strMemberNo
    End Function

    Function fnGetMemberName() As String
        Return strMemberName
    End Function

    Function fnGetCallName() As String
        Return strCallName
    End Function

    Function fnGetNickName() As String
        Return strNickName
    End Function

    Function fnGetMemberMobile() As String
        Return strMemberMobile
    End Function

    Function fnGetMemberFax() As String
        Return strMemberFax
    End Function

    Function fnGetMemberEmail() As String
        Return strMemberEmail
    End Function

    Function fnGetMemberAddr() As String
        Return strMemberAddr
    End Function

    Function fnGetMemberPoint() As Integer
        Return intMemberPoint
    End Function

    Function fnGetCompanyTitle() As String
        Return strCompanyTitle
    End Function

    Function fnGetCompanyNum() As String
        Return strCompanyNum
    End Function

    ''' <summary>
    ''' Reads the checkbox live, so it reflects any later user change or sbSetSmsSendChecked call.
    ''' </summary>
    Function fnGetSmsSendTF() As Boolean
        Return chkSmsSendTF.Checked
    End Function

    Public Sub sbSetMemberInfo(ViewType As String, MemberKey As Integer)
        strViewType = ViewType.ToUpper()
        intMemberKey = MemberKey
        ' All panels are hidden first so that only the one matched at the end becomes visible; an
        ' unknown view type leaves all three hidden.
        pnlPaymentInfo.Visible = False
        pnlReserveInfo.Visible = False
        pnlCounselInfo.Visible = False

        If intMemberKey > 0 Then
            btnMemberInfo.Visible = True

            update_member()

            ' This check sits inside the positive-key branch because update_member may have just
            ' changed the key to -2 when no row came back; in that case the summary queries are
            ' skipped and SMS is locked off.
            If intMemberKey = -2 Then
                chkSmsSendTF.Checked = False
                chkSmsSendTF.Enabled = False
            Else
                Select Case strViewType
                    Case "A" : update_member_payment() '결제 내역
                    Case "B" : update_member_reserve() '예약 내역
                    Case "C" : update_member_counsel() '상담 내역
                End Select
            End If
        Else
            btnMemberInfo.Visible = False

            ' Non-member path: the cached fields are cleared so the getters do not return the
            ' previous member's data.
            strMemberNo = ""
            strMemberName = ""
            strCallName = ""
            strNickName = ""
            strMemberMobile = ""
            strMemberFax = ""
            strMemberEmail = ""
            strMemberAddr = ""
            intMemberPoint = 0
            strCompanyTitle = ""
            strCompanyNum = ""

            txtMemberNo.Text = ""
            txtMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER
            txtMemberName.ForeColor = Color.Black
            txtCallName.Text = ""
            txtNickName.Text = ""
            txtMemberGroup.Text = ""
            txtUserName.Text = ""
            txtMemberPoint.Text = ""
            txtMemberMobile.Text = ""
            txtMemberMemo.Text = ""
            txtMemberMemo.Enabled = False
            chkSmsSendTF.Checked = False
            chkSmsSendTF.Enabled = False
        End If

        Select Case strViewType
            Case "A" : pnlPaymentInfo.Visible = True '결제 내역
            Case "B" : pnlReserveInfo.Visible = True '예약 내역
            Case "C" : pnlCounselInfo.Visible = True '상담 내역
        End Select
    End Sub

    Public Sub sbSetSmsSend(strSmsName As String, Optional blnDefaultTF As Boolean = True)
        ' Sets the checkbox caption through the control's own fnGetText property.
        chkSmsSendTF.fnGetText = strSmsName

        ' For a real member, blnDefaultTF both checks and enables the box, so passing False leaves
        ' it unchecked and locked. For key zero, negative or -2, only Enabled is cleared and the
        ' checked state from sbSetMemberInfo stays.
        If intMemberKey > 0 Then
            chkSmsSendTF.Checked = blnDefaultTF
            chkSmsSendTF.Enabled = blnDefaultTF
        Else
            chkSmsSendTF.Enabled = False
        End If
    End Sub

    Public Sub sbSetSmsSendChecked(blnValueTF As Boolean)
        ' Ignored unless a real member is loaded.
        If intMemberKey > 0 Then
            chkSmsSendTF.Checked = blnValueTF
        End If
    End Sub

    '회원 정보 업데이트
    Private Sub update_member()
        Try
            ' The wait cursor is restored in Finally, so it resets even when the query or a column
            ' conversion throws; errors are reported under the control's Text.
            Me.Cursor = Cursors.WaitCursor

            dtMember = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                              , New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            If dtMember.Rows.Count > 0 Then
                ' Each row overwrites the fields, so if several rows come back the last one wins.
                For Each drMember As DataRow In dtMember.Rows
                    strMemberNo = drMember("MemberNo").ToString
                    strMemberName = FUNC_MEMBER.fnGetName(CInt(drMember("MemberKey")), CStr(drMember("MemberName")))
                    strCallName = drMember("CallName").ToString
                    strNickName = drMember("NickName").ToString
                    strMemberMobile = drMember("Mobile1").ToString
                    strMemberFax = drMember("FaxNum").ToString

                    txtMemberNo.Text = strMemberNo

                    ' An empty resolved name is shown as "(모름)" in light gray instead of a blank
                    ' box.
                    If strMemberName.Length > 0 Then
                        txtMemberName.Text = strMemberName
                        txtMemberName.ForeColor = Color.Black
                    ElseIf strMemberName.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If

                    txtCallName.Text = strCallName
                    txtNickName.Text = strNickName
                    txtMemberGroup.Text = drMember("GroupName").ToString

                    ' An empty UserName column is shown as "미지정".
                    If drMember("UserName").ToString.Length = 0 Then
                        txtUserName.Text = "미지정"
                    Else
                        txtUserName.Text = drMember("UserName").ToString
                    End If

                    intMemberPoint = CInt(drMember("MemberPoint"))
                    txtMemberPoint.Text = RcUserLib.fnFormatComma(intMemberPoint.ToString)

                    txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)

                    ' Normalises line endings: CR is removed, then each LF becomes CRLF, so
                    ' "a\r\nb" and "a\nb" both display as "a\r\nb" in the text box.
                    txtMemberMemo.Text = drMember("EtcMemo").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    txtMemberMemo.Enabled = True

                    strMemberEmail = drMember("Email").ToString
                    strMemberAddr = drMember("MemberAddr").ToString
                    strCompanyTitle = drMember("CompanyTitle").ToString
                    strCompanyNum = drMember("CompanyNum").ToString
                Next
            Else '최초 등록 => 삭제된 회원 => 별도 처리로 카운트 1건만 처리 => 삭제된 거라 변동 없다는 가정
                ' No row for a positive key is treated as a deleted member. Setting -2 makes
                ' sbSetMemberInfo skip the summaries and lock SMS, and the positive-key guards
                ' make the popup button and SMS setters ignore it.
                intMemberKey = -2
                strMemberNo = ""
                strMemberName = ""
                strCallName = ""
                strNickName = ""
                strMemberMobile = ""
                strMemberFax = ""
                strMemberEmail = ""
                strMemberAddr = ""
                strCompanyTitle = ""
                strCompanyNum = ""

                txtMemberNo.Text = ""
                txtMemberName.Text = "삭제된 회원"
                txtMemberName.ForeColor = Color.OrangeRed
                txtCallName.Text = ""
                txtNickName.Text = ""
                txtMemberGroup.Text = ""
                txtUserName.Text = ""
                intMemberPoint = 0
                txtMemberPoint.Text = ""
                txtMemberMobile.Text = ""
                txtMemberMemo.Text = ""
                txtMemberMemo.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_member_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SUM", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                             , New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            ' With no rows the payment boxes keep whatever text they had before.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Count gets a "건" suffix and the sum a "원" suffix after comma formatting.
                    txtPayCnt.Text = RcUserLib.fnFormatComma(dr("PayCnt").ToString) & "건"
                    txtPaySum.Text = RcUserLib.fnFormatComma(dr("PayPrice").ToString) & "원"
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_member_reserve()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the reservation columns ReserveCnt, ReserveNoShow and ReserveCancel from the
            ' same summary procedure the payment view uses.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SUM", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                             , New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            Dim tempRate As Single = 0.0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtReserveCount.Text = dr("ReserveCnt").ToString & "건"

                    ' Zero no-shows gives a green "no no-shows" message; otherwise the count and
                    ' its share of all reservations are shown in orange-red.
                    If CInt(dr("ReserveNoShow")) = 0 Then
                        txtReserveNoShow.Text = "예약 부도 없음"
                        txtReserveNoShow.ForeColor = Color.MediumSeaGreen
                    Else
                        ' Percentage to one decimal: for 3 no-shows in 8 reservations, 3/8 =
                        ' 0.375, times 1000 = 375, CInt gives 375, /10 = 37.5, shown as "3건
                        ' (37.5%)". CInt rounds halves to even, so 62.5 becomes 62 and gives 6.2.
                        tempRate = CInt((dr("ReserveNoShow") / dr("ReserveCnt")) * 1000) / 10 '예약 대비 노쇼율

                        txtReserveNoShow.Text = dr("ReserveNoShow").ToString & "건" & " (" & tempRate.ToString & "%)"
                        txtReserveNoShow.ForeColor = Color.OrangeRed
                    End If

                    If CInt(dr("ReserveCancel")) = 0 Then
                        txtReserveCancel.Text = "예약 취소 없음"
                        txtReserveCancel.ForeColor = Color.MediumSeaGreen
                    Else
                        ' Same one-decimal rate, for cancellations against total reservations.
                        tempRate = CInt((dr("ReserveCancel") / dr("ReserveCnt")) * 1000) / 10 '예약 대비 취소율

                        txtReserveCancel.Text = dr("ReserveCancel").ToString & "건" & " (" & tempRate.ToString & "%)"
                        txtReserveCancel.ForeColor = Color.OrangeRed
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_member_counsel()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the counselling columns from the same summary procedure as the other views.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SUM", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                             , New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtCounselCnt.Text = dr("CounselCnt").ToString & "건"

                    ' Also stored in the public properties so the host can read the applied and
                    ' in-progress counts after this view loads.
                    intCounselApply = CInt(dr("CounselApply"))
                    txtCounselApply.Text = intCounselApply.ToString & "건"

                    intCounselDoing = CInt(dr("CounselDoing"))
                    txtCounselDoing.Text = intCounselDoing.ToString & "건"

                    ' Zero cancellations shows a green message; any other count is shown in
                    ' orange-red without a rate.
                    If CInt(dr("CounselCancel")) = 0 Then
                        txtCounselCancel.Text = "상담 취소 없음"
                        txtCounselCancel.ForeColor = Color.MediumSeaGreen
                    Else
                        txtCounselCancel.Text = dr("CounselCancel").ToString & "건"
                        txtCounselCancel.ForeColor = Color.OrangeRed
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        ' The button can stay visible for a deleted member (-2), so this guard is what keeps the
        ' popup closed for that case.
        If intMemberKey > 0 Then
            Try
                ' The popup's owner is the parent form's parent form, so the control must sit two
                ' forms deep. Any exception here is caught and ignored, so a click never raises.
                FUNC_MEMBER.fnMemberPopup(Me.ParentForm.ParentForm, intMemberKey)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class

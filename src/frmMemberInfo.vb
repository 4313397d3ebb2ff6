' Shows one member's details and offers buttons, each with a Ctrl shortcut, for actions on that
' member. The constructor stores the member key. Load then restores the window's position and
' size, enables buttons from the menu and permission flags, and hands the key to the detail
' control. Each action that reports success makes the form pass the key to the detail control
' again. Window geometry is saved to an XML file when the form closes and read back on the next
' load. In that file, FormSize rows are keyed by form name and MaxForm holds a single maximized
' flag.
Imports RiverControl
Public Class frmMemberInfo

    ''' <summary>
    ''' Member whose details the form shows. It stays 0 only if the constructor is bypassed; every
    ''' action handler below passes it on.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Public Sub New(ByVal MemberKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub

    ''' <summary>
    ''' Reused by both initWindowForm and the Closing handler. Each of them clears it and re-reads
    ''' the file before use.
    ''' </summary>
    Dim dsFormSize As New DataSet("csid")
    ''' <summary>
    ''' Settings file under the program path. Because FormSize rows are matched by form name, one
    ''' file can hold geometry for several forms.
    ''' </summary>
    Dim strXmlFileName As String = VARS.VARS_PATH & "\Xml\FormSize.xml"

    Private Sub frmMemberInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Geometry is applied during Load, before the form is first shown, so it opens at the
        ' saved place instead of moving afterwards.
        initWindowForm()

        sbInitCustomName()
        sbInitPermit()
        ' Loads the member into the detail control. The action handlers call this again after a
        ' successful change to refresh what is shown.
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)

    End Sub

    Private Sub frmMemberInfo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' A Keys value prints its flag names separated by commas, so Ctrl+E arrives as "E,
        ' Control". Pressing Alt alone reveals the button panel, which pnlHidden_Click hides
        ' again.
        Select Case e.KeyData.ToString
            Case "E, Control" : btnMemberModify.PerformClick()
            Case "W, Control" : btnPaymentAddService.PerformClick()
            Case "D, Control" : btnPaymentAdd.PerformClick()
            Case "B, Control" : btnReserveAdd.PerformClick()
            Case "F, Control" : btnCounselAdd.PerformClick()
            Case "A, Control" : btnMemberAttend.PerformClick()
            Case "P, Control" : btnMemberPoint.PerformClick()
            Case "M, Control" : btnSmsSend.PerformClick()
            Case "Menu", "Menu, Alt", "Alt" : pnlButtons.Visible = True
        End Select
    End Sub
    '권한 설정
    Private Sub sbInitPermit()
        ' Each add button needs its feature-use flag And its menu flag, and also the info-add
        ' permission. The combined flags are turned into text and parsed back with CBool.
        If Not Me.DesignMode Then
            '결제 추가
            btnPaymentAdd.Enabled = CBool((VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            '결제종류가 있는경우만 추가
            If VARS.VARS_PAYMENT_SERVICE_COUNT > 0 Then
                ' The service-sale button is enabled only when at least one payment service
                ' exists. With a count of 0 it stays disabled whatever the permissions are.
                btnPaymentAddService.Enabled = CBool((VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            Else
                btnPaymentAddService.Enabled = False
            End If
            btnReserveAdd.Enabled = CBool((VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnCounselAdd.Enabled = CBool((VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnMemberAttend.Enabled = CBool((VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnMemberPoint.Enabled = CBool((VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF).ToString) And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            ' The SMS, member-auth and coupon buttons depend only on the message flags and ignore
            ' the info-add permission.
            btnSmsSend.Enabled = CBool((VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF).ToString)
            btnMemberAuth.Enabled = CBool((VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF).ToString)
            btnCouponSmsSend.Enabled = CBool((VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF).ToString)
        End If
    End Sub
    '사용자 명칭 변경 등... 
    Private Sub sbInitCustomName()

    End Sub


    Private Sub UcMemberInfoDetail1_MemberPhoneCall(intMemberKey As Integer, strPhoneNumber As String) Handles UcMemberInfoDetail1.MemberPhoneCall
        Try
            ' The call is forwarded only when the owner's name is "frmMainMdi5". If there is no
            ' owner, reading Owner.Name throws, and the empty Catch swallows it, so the event is
            ' silently dropped.
            If Me.Owner.Name.ToString.Equals("frmMainMdi5") Then CType(Me.Owner, frmMainMdi5).sbMemberPhoneCall(intMemberKey, strPhoneNumber)
        Catch ex As Exception
        End Try
    End Sub

#Region "윈도우그리드 저장/불러오기"

    Private Sub initWindowForm()
        If Me.DesignMode Then Exit Sub
        Try
            ' A missing file is not an error here. The else branch writes a skeleton file and the
            ' form keeps its designer geometry.
            If IO.File.Exists(strXmlFileName) Then
                Dim LocationX As Integer = 0
                Dim LocationY As Integer = 0
                Dim SizeWidth As Integer = 0
                Dim SizeHeight As Integer = 0
                Dim screenMinX As Integer = 0
                Dim screenMinY As Integer = 0
                Dim screenMaxX As Integer = 0
                Dim screenMaxY As Integer = 0


                dsFormSize.Clear()
                dsFormSize.ReadXml(strXmlFileName)

                ' Bounds start at 0, so screenMinX and screenMinY are never above 0. Max takes
                ' the furthest right and bottom edge of any screen's working area.
                For Each scrTemp As Screen In Screen.AllScreens
                    screenMinX = Math.Min(screenMinX, scrTemp.WorkingArea.X)
                    screenMinY = Math.Min(screenMinY, scrTemp.WorkingArea.Y)
                    screenMaxX = Math.Max(screenMaxX, scrTemp.WorkingArea.Right)
                    screenMaxY = Math.Max(screenMaxY, scrTemp.WorkingArea.Bottom)
                Next

                ' Every stored row whose name matches is applied in turn, so the last one wins.
                ' With no match, the form keeps its current place and size. The values come back
                ' as text, because the file is written without a schema, hence the CInt
                ' conversions.
                For Each dataRowTemp As DataRow In dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")
                    LocationX = CInt(dataRowTemp("LocationX"))
                    LocationY = CInt(dataRowTemp("LocationY"))
                    SizeWidth = CInt(dataRowTemp("SizeWidth"))
                    SizeHeight = CInt(dataRowTemp("SizeHeight"))
                    '값이 없을 경우 기본 값
                    If SizeWidth = 0 Or SizeHeight = 0 Then
                        SizeWidth = Me.Size.Width
                        SizeHeight = Me.Size.Height
                    End If
                    '화면영역이 가장 왼쪽 상단 밖인 경우 기본값으로 변경
                    If screenMinX > LocationX Then
                        LocationX = screenMinX
                    End If
                    If screenMinY > LocationY Then
                        LocationY = screenMinY
                    End If
                    '화면영역이 가장 우측 하단 밖인 경우 기본값으로 변경
                    If screenMaxX - SizeWidth < LocationX Then
                        LocationX = screenMaxX - SizeWidth
                    End If
                    If screenMaxY - SizeHeight < LocationY Then
                        LocationY = screenMaxY - SizeHeight
                    End If

                    Me.Location = New Point(LocationX, LocationY)
                    Me.Size = New Size(SizeWidth, SizeHeight)
                Next
                '창크기 최대화 관련
                If dsFormSize.Tables("MaxForm").Rows(0)("Value") = 1 Then Me.WindowState = FormWindowState.Maximized
            Else
                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            ' On any failure the form falls back to 10,10 at 1024x800 and the error is reported.
            Me.Location = New Point(10, 10)
            Me.Size = New Size(1024, 800)
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmMemberInfo_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim intRowCount As Integer = 0
        Try
            If IO.File.Exists(strXmlFileName) Then
                Dim LocationX As Integer = 0
                Dim LocationY As Integer = 0
                Dim SizeWidth As Integer = 0
                Dim SizeHeight As Integer = 0
                Dim dataRowTemp As DataRow

                ' A minimized form's Bounds do not reflect its normal window, so RestoreBounds is
                ' saved instead.
                Dim rectTemp As Rectangle = If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds, Me.Bounds)
                LocationX = rectTemp.X
                LocationY = rectTemp.Y
                SizeWidth = rectTemp.Width
                SizeHeight = rectTemp.Height

                ' The file is re-read so that rows written by other forms since Load are kept when
                ' it is rewritten.
                dsFormSize.Clear()
                dsFormSize.ReadXml(strXmlFileName)

                ' A maximized form keeps its current location but stores a size of 1024x800. The
                ' maximized state itself is saved in MaxForm.
                If Me.WindowState = FormWindowState.Maximized Then
                    SizeWidth = 1024
                    SizeHeight = 800
                End If

                ' All MaxForm rows are removed and exactly one is added below, so the flag
                ' reflects whichever form closed last.
                For intRowCount = dsFormSize.Tables("MaxForm").Rows.Count - 1 To 0 Step -1
                    dsFormSize.Tables("MaxForm").Rows(intRowCount).Delete()
                Next

                ' Deleted rows drop out of a fresh Select, so each pass re-queries and walks
                ' backwards to keep the index valid. This also removes the blank placeholder row
                ' written by sbNewListViewColumnSize.
                For intRowCount = dsFormSize.Tables("FormSize").Select("FormName=''").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName=''")(intRowCount).Delete()
                Next

                ' Any earlier rows for this form are removed, leaving exactly one per form name.
                For intRowCount = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")(intRowCount).Delete()
                Next

                '창크기 최대화 관련
                dataRowTemp = dsFormSize.Tables("MaxForm").NewRow()
                If Me.WindowState = FormWindowState.Maximized Then
                    dataRowTemp("Value") = 1
                Else
                    dataRowTemp("Value") = 0
                End If
                dsFormSize.Tables("MaxForm").Rows.Add(dataRowTemp)

                dataRowTemp = dsFormSize.Tables("FormSize").NewRow()
                dataRowTemp("FormName") = Me.Name
                dataRowTemp("LocationX") = LocationX
                dataRowTemp("LocationY") = LocationY
                dataRowTemp("SizeWidth") = SizeWidth
                dataRowTemp("SizeHeight") = SizeHeight
                dsFormSize.Tables("FormSize").Rows.Add(dataRowTemp)

                ' Written without a schema, so on the next ReadXml the columns are inferred as
                ' text.
                dsFormSize.WriteXml(strXmlFileName)
            Else
                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            ' After reporting, the file is deleted and a fresh skeleton is attempted. Failures
            ' here are ignored, and closing is never cancelled.
            fnErrorReport(Me.Text, ex)
            Try
                IO.File.Delete(strXmlFileName)

                sbNewListViewColumnSize()
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Builds both tables with one row each and writes them out. The rows make the tables and their
    ''' columns appear in the file, so ReadXml can infer them next time. MaxForm starts at "0", and
    ''' the blank FormName row matches no form.
    ''' </summary>
    Private Sub sbNewListViewColumnSize()
        Try
            Dim dataTableTemp As DataTable
            Dim dataRowTemp As DataRow

            dataTableTemp = New DataTable("MaxForm", "MaxForm")
            dataTableTemp.Columns.Add("Value")
            dataRowTemp = dataTableTemp.NewRow
            dataRowTemp("Value") = "0"

            dataTableTemp.Rows.Add(dataRowTemp)
            dsFormSize.Tables.Add(dataTableTemp)

            dataTableTemp = New DataTable("FormSize", "FormSize")
            dataTableTemp.Columns.Add("FormName")
            dataTableTemp.Columns.Add("LocationX")
            dataTableTemp.Columns.Add("LocationY")
            dataTableTemp.Columns.Add("SizeWidth")
            dataTableTemp.Columns.Add("SizeHeight")
            dataRowTemp = dataTableTemp.NewRow
            dataRowTemp("FormName") = ""
            dataRowTemp("LocationX") = ""
            dataRowTemp("LocationY") = ""
            dataRowTemp("SizeWidth") = ""
            dataRowTemp("SizeHeight") = ""
            dataTableTemp.Rows.Add(dataRowTemp)

            dsFormSize.Tables.Add(dataTableTemp)
            dsFormSize.WriteXml(strXmlFileName)
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Each action handler below passes this form and the member key to a helper. The detail
    ''' control is reloaded only when the helper returns True.
    ''' </summary>
    Private Sub btnMemberModify_Click(sender As Object, e As EventArgs) Handles btnMemberModify.Click
        '회원 정보 수정
        If Not fnMemberModify(Me, intMemberKey) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnPaymentAddService_Click(sender As Object, e As EventArgs) Handles btnPaymentAddService.Click
        '회원권 판매
        If Not fnMemberPaymentServiceAdd(Me, intMemberKey) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnPaymentAdd_Click(sender As Object, e As EventArgs) Handles btnPaymentAdd.Click
        '결제 추가
        If Not fnMemberPaymentAdd(Me, intMemberKey, 0, 0, -1) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnMemberAttend_Click(sender As Object, e As EventArgs) Handles btnMemberAttend.Click
        '출입 추가
        If Not fnMemberAttendAdd(Me, intMemberKey, 0) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnMemberPoint_Click(sender As Object, e As EventArgs) Handles btnMemberPoint.Click
        '포인트 추가
        If Not fnMemberPointAdd(Me, intMemberKey, 0) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnReserveAdd.Click
        '예약 추가
        If Not fnMemberReserveAdd(Me, intMemberKey, 0) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounselAdd.Click
        '상담 추가
        If Not fnMemberCounselAdd(Me, intMemberKey, 0) Then Exit Sub
        UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub btnSmsSend_Click(sender As Object, e As EventArgs) Handles btnSmsSend.Click
        ' The result is ignored, so sending a message does not reload the details.
        fnMemberSmsSend(Me, intMemberKey, "", False)
    End Sub

    Private Sub btnMemberAuth_Click(sender As Object, e As EventArgs) Handles btnMemberAuth.Click
        '회원인증
        fnMemberAuth(Me, intMemberKey)
    End Sub

    Private Sub btnCouponSmsSend_Click(sender As Object, e As EventArgs) Handles btnCouponSmsSend.Click
        '할인쿠폰
        If fnCouponPub(False, intMemberKey, UcMemberInfoDetail1.fnGetMemberName(), UcMemberInfoDetail1.fnGetMemberMobile1(), UcMemberInfoDetail1.fnGetMemberMobile2()) > 0 Then
            UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub pnlHidden_Click(sender As Object, e As EventArgs) Handles pnlHidden.Click
        ' Hides the button panel that Alt reveals in frmMemberInfo_KeyDown.
        pnlButtons.Visible = False
    End Sub

End Class

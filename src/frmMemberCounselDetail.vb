' Shows one member's header details and counsel history, plus the selected counsel's full record
' and optional attached photo, with buttons that add, edit, reply to, re-status or remove counsel
' entries through FUNC_COUNSEL. Load restores saved window bounds from an XML file, applies
' permissions and custom labels, then loads the member and the counsel list; the closing handler
' writes the bounds back to that file. Selecting a list row copies its counsel key into
' intCounselKey, and the edit, status and remove actions read that field and refuse to act while
' it is 0. When an action reports success, the member header or the counsel list is queried again.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Imports RiverControl

Public Class frmMemberCounselDetail
    ''' <summary>
    ''' Member whose data the form shows; set once by the constructor and passed to every query and
    ''' FUNC_COUNSEL call.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Counsel key of the selected list row, or 0 when nothing is selected; the action buttons test
    ''' this value rather than the list selection.
    ''' </summary>
    Private intCounselKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    ''' <summary>
    ''' Point size shared by the contents and solution boxes; the enlarge and shrink buttons keep it
    ''' between 7 and 19.
    ''' </summary>
    Private intFontSize As Integer = 11
    ''' <summary>
    ''' Holds the "FormSize" and "MaxForm" tables read from and written to strXmlFileName.
    ''' </summary>
    Dim dsFormSize As New DataSet("csid")
    Dim strXmlFileName As String = VARS.VARS_PATH & "\Xml\FormSize.xml"
    ''' <summary>
    ''' Stays False until load finishes, so update_counsel and rsModal_CheckedChanged do nothing
    ''' before then.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' 회원 상담 리스트
    ''' </summary>
    ''' <param name="MemberKey"></param>
    Public Sub New(ByVal MemberKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
    End Sub

    ''' <summary>
    ''' The flag must be set before update_counsel, which returns at once while the flag is False.
    ''' </summary>
    Private Sub frmMemberCounselDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        initWindowForm()
        sbInitCombo()
        sbInitPermit()
        sbInitCustomName()
        FORM_LOAD_COMPLETE_TF = True
        update_member()
        update_counsel()
    End Sub

    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' When shown modelessly, rsModal is hidden, so its CheckedChanged handler cannot set
        ' DialogResult.
        If Me.Modal = False Then
            Me.rsModal.Visible = False
            Me.txtModalMsg.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Restores this form's saved location and size, clamped to the combined working area of all
    ''' screens; a missing file gets a fresh skeleton, and any error falls back to 10,10 at
    ''' 1024x800.
    ''' </summary>
    Private Sub initWindowForm()
        If Me.DesignMode = False Then
            Try
                If File.Exists(strXmlFileName) Then
                    Dim intX As Integer = 0
                    Dim intY As Integer = 0
                    Dim intWidth As Integer = 0
                    Dim intHeight As Integer = 0
                    Dim intMaxX As Integer = 0
                    ' The minimums start at 0, so they only move for screens left of or above the
                    ' primary screen.
                    Dim intMinX As Integer = 0
                    Dim intMaxY As Integer = 0
                    Dim intMinY As Integer = 0
                    Dim intAllWidth As Integer = 0
                    Dim intAllHeight As Integer = 0

                    dsFormSize.Clear()
                    dsFormSize.ReadXml(strXmlFileName)

                    For Each scr As Screen In Screen.AllScreens
                        intMinX = Math.Min(intMinX, scr.WorkingArea.X)
                        intMinY = Math.Min(intMinY, scr.WorkingArea.Y)
                        intMaxX = Math.Max(intMaxX, scr.WorkingArea.Right)
                        intMaxY = Math.Max(intMaxY, scr.WorkingArea.Bottom)
                    Next

                    ' The right and bottom extents serve as total width and height, measured from
                    ' 0.
                    intAllWidth = intMaxX
                    intAllHeight = intMaxY

                    ' Only rows saved under this form's Name apply; if several match, the last one
                    ' wins.
                    For Each dr As DataRow In dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")
                        intX = dr("LocationX")
                        intY = dr("LocationY")
                        intWidth = dr("SizeWidth")
                        intHeight = dr("SizeHeight")

                        ' A zero width or height, as in a first save, keeps the designer size.
                        If intWidth = 0 Or intHeight = 0 Then
                            intWidth = Me.Size.Width
                            intHeight = Me.Size.Height
                        End If

                        If intMinX > intX Then
                            intX = intMinX
                        End If
                        If intMinY > intY Then
                            intY = intMinY
                        End If
                        ' Shifts the form back so its far edge stays on screen. Example: right
                        ' extent 1920, width 1024, saved X 1500 gives 1920 - 1024 = 896.
                        If intAllWidth - intWidth < intX Then
                            intX = intAllWidth - intWidth
                        End If
                        If intAllHeight - intHeight < intY Then
                            intY = intAllHeight - intHeight
                        End If

                        Me.Location = New Point(intX, intY)
                        Me.Size = New Size(intWidth, intHeight)
                    Next
                    ' The first MaxForm row holds 1 for maximized; the closing handler writes
                    ' exactly one such row.
                    If dsFormSize.Tables("MaxForm").Rows(0)("Value") = 1 Then
                        Me.WindowState = FormWindowState.Maximized
                    End If
                Else
                    sbNewListViewColumnSize()
                End If
            Catch ex As Exception
                Me.Location = New Point(10, 10)
                Me.Size = New Size(1024, 800)
                Call fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Re-reads the file so other forms' rows are kept, replaces this form's row and the single
    ''' MaxForm row, then writes the file back.
    ''' </summary>
    Private Sub frmMemberInfo_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            If File.Exists(strXmlFileName) Then
                Dim i As Integer = 0
                Dim dr As DataRow

                Dim X As Integer = Me.Location.X
                Dim Y As Integer = Me.Location.Y
                Dim Width As Integer = Me.Size.Width
                Dim Height As Integer = Me.Size.Height

                dsFormSize.Clear()
                dsFormSize.ReadXml(strXmlFileName)

                ' A maximized form stores 1024x800 instead of its screen-filling size, so a later
                ' normal-state restore starts at that size.
                If Me.WindowState = FormWindowState.Maximized Then
                    Width = 1024
                    Height = 800
                End If

                For i = dsFormSize.Tables("MaxForm").Rows.Count - 1 To 0 Step -1
                    dsFormSize.Tables("MaxForm").Rows(i).Delete()
                Next i

                ' Select is run again on each pass and excludes deleted rows, so the array shrinks
                ' as i counts down and index i stays in range. This also removes the empty
                ' placeholder row written by sbNewListViewColumnSize.
                For i = dsFormSize.Tables("FormSize").Select("FormName=''").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName=''")(i).Delete()
                Next i
                For i = dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'").Length - 1 To 0 Step -1
                    dsFormSize.Tables("FormSize").Select("FormName='" & Me.Name & "'")(i).Delete()
                Next i

                dr = dsFormSize.Tables("MaxForm").NewRow()
                If Me.WindowState = FormWindowState.Maximized Then
                    dr("Value") = 1
                Else
                    dr("Value") = 0
                End If
                dsFormSize.Tables("MaxForm").Rows.Add(dr)

                dr = dsFormSize.Tables("FormSize").NewRow()
                dr("FormName") = Me.Name
                dr("LocationX") = X
                dr("LocationY") = Y
                dr("SizeWidth") = Width
                dr("SizeHeight") = Height
                dsFormSize.Tables("FormSize").Rows.Add(dr)
                dsFormSize.WriteXml(strXmlFileName)
            Else
                ' A missing file is only created here; this close saves no bounds.
                sbNewListViewColumnSize()
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
            Try
                ' If reading or writing failed, the file is deleted and rebuilt as a skeleton so
                ' the next load can read it; errors here are ignored.
                File.Delete(strXmlFileName)
                sbNewListViewColumnSize()
            Catch ex2 As Exception

            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Writes a skeleton XML with one MaxForm row of "0" and one FormSize row of empty strings,
    ''' giving both tables the column layout that load and close expect. Errors are ignored.
    ''' </summary>
    Private Sub sbNewListViewColumnSize()
        Try
            Dim dt As New DataTable("MaxForm", "MaxForm")

            dt.Columns.Add("Value")
            Dim dr As DataRow = dt.NewRow()
            dr("Value") = "0"
            dt.Rows.Add(dr)
            dsFormSize.Tables.Add(dt)

            dt = New DataTable("FormSize", "FormSize")
            dt.Columns.Add("FormName")
            dt.Columns.Add("LocationX")
            dt.Columns.Add("LocationY")
            dt.Columns.Add("SizeWidth")
            dt.Columns.Add("SizeHeight")
            dr = dt.NewRow()
            dr("FormName") = ""
            dr("LocationX") = ""
            dr("LocationY") = ""
            dr("SizeWidth") = ""
            dr("SizeHeight") = ""
            dt.Rows.Add(dr)
            dsFormSize.Tables.Add(dt)
            dsFormSize.WriteXml(strXmlFileName)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub sbInitPermit()
        If Me.DesignMode = False Then
            ' The permit flags are turned into strings, and VB converts "True" or "False" back to
            ' Boolean for Enabled.
            btnMemberCounselAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString
            btnMemberCounselRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF.ToString
        End If
    End Sub

    Private Sub sbInitCombo()
    End Sub

    Private Sub sbInitCustomName()
        ' Labels are replaced only when custom names are switched on; otherwise the designer text
        ' stays.
        If CUSTOM_NAME_SET_TF Then
            lblMemberNo.Text = CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME
            lblNickName.Text = CUSTOM_NAME_NICKNAME
            lblUserName.Text = CUSTOM_NAME_USERNAME
        End If
    End Sub


    ''' <summary>
    ''' Loads the member header from CS_MEMBER_SELECT_DETAIL; with no rows the fields keep their old
    ''' text, and with several rows the last row wins.
    ''' </summary>
    Private Sub update_member()
        'cs_Member_select_detail 
        '@UserKey int,
        '@MemberKey int

        Try
            Me.Cursor = Cursors.WaitCursor
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                     {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@MemberKey", intMemberKey)})

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtMemberNo.Text = dr("MemberNo").ToString
                    ' The raw name and mobile are kept in fields; the mobile is formatted below
                    ' with the mask flag.
                    strMemberName = dr("MemberName").ToString
                    strMemberMobile = dr("Mobile1").ToString
                    If dr("MemberName").ToString.Length > 0 Then
                        txtMemberName.Text = fnGetName(dr("MemberKey"), dr("MemberName"))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If

                    txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MOBILE_MASK_INFO_TF)
                    txtMemberGroup.Text = dr("GroupName").ToString
                    txtNickName.Text = dr("NickName").ToString
                    txtCallName.Text = dr("CallName").ToString
                    ' CounselTF decides whether a reservation exists; without it the date is not
                    ' read and an orange-red placeholder is shown.
                    If dr("CounselTF") Then
                        txtCounselReserve.Text = RcUserLib.fnFormatDateTime(dr("CounselReserve"), "yyyy-MM-dd HH:mm")
                        txtCounselReserve.ForeColor = Color.Black
                    Else
                        txtCounselReserve.Text = "미정"
                        txtCounselReserve.ForeColor = Color.OrangeRed
                    End If
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the counsel list for the member, newest RegDate first, then selects the first row
    ''' so the detail panel fills again.
    ''' </summary>
    Private Sub update_counsel()
        If FORM_LOAD_COMPLETE_TF Then
            Try
                Me.Cursor = Cursors.WaitCursor
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                                         {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                          New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                          New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                          New SqlParameter("@MemberKey", intMemberKey)})
                lvMemberInfoCounsel.BeginUpdate()
                lvMemberInfoCounsel.Items.Clear()
                If dt.Rows.Count > 0 Then
                    ' The sort is done here on the client with DataTable.Select, not taken from
                    ' the query result order.
                    Dim dr() As DataRow = dt.Select("", "RegDate DESC")
                    Dim lvItem As ListViewItem
                    For Each arr As DataRow In dr
                        lvItem = lvMemberInfoCounsel.Items.Add("", 0)
                        ' Needed so the per-cell ForeColor set below applies instead of the row's
                        ' style.
                        lvItem.UseItemStyleForSubItems = False
                        ' The whole DataRow is kept in Tag; the selection and remove handlers read
                        ' the counsel fields from it.
                        lvItem.Tag = New RcCode("", arr)
                        lvItem.Text = RcUserLib.fnFormatDate(arr("RegDate"))
                        Select Case arr("CounselStatus").ToString
                            Case "요청"
                                lvItem.SubItems.Add("요청").ForeColor = Color.DodgerBlue
                            ' Both received statuses show the same short label and color.
                            Case "접수", "접수완료"
                                lvItem.SubItems.Add("접수").ForeColor = Color.OrangeRed
                            Case "처리중"
                                lvItem.SubItems.Add("처리중").ForeColor = Color.MediumSeaGreen
                            Case "처리완료"
                                lvItem.SubItems.Add("완료").ForeColor = Color.Gray
                            Case "취소"
                                lvItem.SubItems.Add("취소").ForeColor = Color.Gray
                        End Select
                        lvItem.SubItems.Add(arr("CounselDivName").ToString)
                        lvItem.SubItems.Add(arr("CounselContents").ToString)
                        If arr("AttachImage").ToString.Length > 0 Then
                            ' "@" marks a row with a non-empty AttachImage value; the same test
                            ' decides whether the detail photo is fetched.
                            lvItem.SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                        Else
                            lvItem.SubItems.Add("")
                        End If
                        If arr("ImportantTF") Then
                            lvItem.SubItems.Add("중요").ForeColor = Color.OrangeRed
                        Else
                            lvItem.SubItems.Add("")
                        End If
                        lvItem = Nothing
                    Next
                End If

            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            Finally
                ' Runs even after an error. Selecting the first item fires SelectedIndexChanged,
                ' which reloads the detail panel and intCounselKey.
                lvMemberInfoCounsel.EndUpdate()
                If lvMemberInfoCounsel.Items.Count > 0 Then
                    lvMemberInfoCounsel.Items(0).Selected = True
                End If
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row's counsel fields into the detail boxes and sets intCounselKey, or
    ''' resets the key to 0 when the selection is empty.
    ''' </summary>
    Private Sub lvMemberInfoCounsel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberInfoCounsel.SelectedIndexChanged
        If lvMemberInfoCounsel.SelectedItems.Count = 0 Then
            intCounselKey = 0
            Exit Sub
        End If

        Try
            Dim rcData As RcCode = RcCode.fnCtype(Me.lvMemberInfoCounsel.SelectedItems(0).Tag)
            intCounselKey = rcData.fnCodeRow("CounselKey")

            ' "접수완료" is shown as "접수", so the color switch below sees the short form.
            If rcData.fnCodeRow("CounselStatus").ToString = "접수완료" Then
                txtCounselStatus.Text = "접수"
            Else
                txtCounselStatus.Text = rcData.fnCodeRow("CounselStatus").ToString
            End If

            Select Case txtCounselStatus.Text
                Case "요청"
                    txtCounselStatus.ForeColor = Color.DodgerBlue
                Case "접수", "접수완료"
                    txtCounselStatus.ForeColor = Color.OrangeRed
                Case "처리중"
                    txtCounselStatus.ForeColor = Color.MediumSeaGreen
                Case "처리완료"
                    txtCounselStatus.ForeColor = Color.Gray
                Case "취소"
                    txtCounselStatus.ForeColor = Color.Gray
                Case Else
                    txtCounselStatus.ForeColor = Color.Black
            End Select

            txtCounselDiv.Text = rcData.fnCodeRow("CounselDivName").ToString
            txtCounselMethod.Text = rcData.fnCodeRow("CounselMethod").ToString
            txtCounselUserName.Text = rcData.fnCodeRow("CounselUserName").ToString
            txtRegDate.Text = rcData.fnCodeRow("RegDate")
            ' Stored line breaks may be LF or CrLf. A multiline TextBox needs CrLf to break lines.
            txtCounselContents.Text = rcData.fnCodeRow("CounselContents").ToString.Replace(ControlChars.CrLf, ControlChars.Lf).Replace(ControlChars.Lf, ControlChars.CrLf)
            ' The solution gets the same normalization as the contents. CrLf is collapsed to Lf
            ' first so existing pairs do not become Cr Cr Lf after the second Replace.
            txtCounselSolution.Text = rcData.fnCodeRow("CounselSolution").ToString.Replace(ControlChars.CrLf, ControlChars.Lf).Replace(ControlChars.Lf, ControlChars.CrLf)

            ' The photo is fetched only when the row has an AttachImage value; otherwise the old
            ' image is cleared so it does not stay from the previous row.
            If rcData.fnCodeRow("AttachImage").ToString.Length > 0 Then
                sbPhotoSelected(intCounselKey)
            Else
                picMemberPhoto.Image = Nothing
            End If

            rcData = Nothing
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refits the shown photo to the new panel size by fetching it again for the current counsel
    ''' key.
    ''' </summary>
    Private Sub pnlMemberPhotoContainer_SizeChanged(sender As Object, e As EventArgs) Handles pnlMemberPhotoContainer.SizeChanged
        If picMemberPhoto.Image Is Nothing = False Then
            sbPhotoSelected(intCounselKey)
        End If
    End Sub

    ''' <summary>
    ''' Downloads the counsel image from a path built from the login user key (its last digit as a
    ''' folder, then the full key) and "c_&lt;counselKey&gt;.jpg", then scales it to fit the panel
    ''' and centers it.
    ''' </summary>
    Private Sub sbPhotoSelected(intCounselKey As Integer)
        Try
            Dim img As Image
            img = RcUserLib.fnGetUrlImage(Trim(fnFilesUrl("http://files.example") & FtpWorkDir & "counsel/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS_LOGIN_USER_KEY) & "/c_" & CStr(intCounselKey) & ".jpg"))
            If img Is Nothing Then
                picMemberPhoto.Image = Nothing
                Exit Sub
            End If
            Dim photoX As Integer = img.Size.Width
            Dim photoY As Integer = img.Size.Height
            ' Two pixels are taken from the panel size as a margin.
            Dim boxX As Integer = pnlMemberPhotoContainer.Size.Width - 2
            Dim boxY As Integer = pnlMemberPhotoContainer.Size.Height - 2

            ' Compares aspect ratios to pick the edge that limits the fit. Example: box 300x200
            ' (1.5) and photo 800x400 (2.0) take the else branch: height 400/800*300 = 150, width
            ' 300, location (0, 25).
            If boxX / boxY > photoX / photoY Then
                photoX = photoX / photoY * boxY
                photoY = boxY
            Else
                photoY = photoY / photoX * boxX
                photoX = boxX
            End If

            picMemberPhoto.Size = New Size(photoX, photoY)
            picMemberPhoto.Location = New Point((boxX - photoX) / 2, (boxY - photoY) / 2)
            picMemberPhoto.Image = img
        Catch ex As Exception
            picMemberPhoto.Image = Nothing
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCounselReply_Click(sender As Object, e As EventArgs) Handles btnCounselReply.Click
        Call sbCounselReply()
    End Sub

    Private Sub sbCounselReply()
        ' Reloads the list only when the reply dialog reports success.
        If FUNC_COUNSEL.fnMemberCounselReply(Me.ParentForm, intMemberKey, intCounselKey) = True Then
            Call update_counsel()
        End If
    End Sub

    Private Sub btnCounselModifyProcess_Click(sender As Object, e As EventArgs) Handles btnCounselModifyProcess.Click
        If intCounselKey = 0 Then
            Call ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Each status button sends a fixed status to fnMemberCounselComplete, then logs the change
        ' with the member and counsel keys and reloads the list.
        If FUNC_COUNSEL.fnMemberCounselComplete(intCounselKey, "처리중") Then
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 상태 변경(처리중)", intMemberKey, 0, 0, intCounselKey, False)
            Call update_counsel()
        End If
    End Sub

    Private Sub btnCounselModifyComplete_Click(sender As Object, e As EventArgs) Handles btnCounselModifyComplete.Click
        If intCounselKey = 0 Then
            Call ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If FUNC_COUNSEL.fnMemberCounselComplete(intCounselKey, "처리완료") Then
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 상태 변경(처리완료)", intMemberKey, 0, 0, intCounselKey, False)
            Call update_counsel()
        End If
    End Sub
    Private Sub btnCounselModifyCancel_Click(sender As Object, e As EventArgs) Handles btnCounselModifyCancel.Click
        If intCounselKey = 0 Then
            Call ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If FUNC_COUNSEL.fnMemberCounselComplete(intCounselKey, "취소") Then
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 상태 변경(취소)", intMemberKey, 0, 0, intCounselKey, False)
            Call update_counsel()
        End If
    End Sub

    Private Sub btnMemberCounselReserve_Click(sender As Object, e As EventArgs) Handles btnMemberCounselReserve.Click
        ' The reservation is shown in the member header, so the header is reloaded here, not the
        ' counsel list.
        If FUNC_COUNSEL.fnMemberCounselReserveModify(intMemberKey) = True Then
            Call update_member()
        End If
    End Sub

    Private Sub btnMemberCounselAdd_Click(sender As Object, e As EventArgs) Handles btnMemberCounselAdd.Click
        ' A counsel key of 0 asks fnMemberCounselAdd for a new entry; sbMemberCounselModify passes
        ' the selected key to edit an existing one.
        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, 0) = True Then
            Call update_counsel()
        End If
    End Sub

    Private Sub btnMemberCounselModify_Click(sender As Object, e As EventArgs) Handles btnMemberCounselModify.Click
        sbMemberCounselModify()
    End Sub

    Private Sub lvMemberInfoCounsel_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberInfoCounsel.DoubleClick
        sbMemberCounselModify()
    End Sub

    Private Sub sbMemberCounselModify()
        If intCounselKey = 0 Then
            Call ShowMsg("수정할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Editing is gated by the add permission, since the form has no separate modify
        ' permission.
        If VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF = False Then
            Call ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, intCounselKey) = True Then
            Call update_counsel()
        End If
    End Sub

    Private Sub btnMemberCounselRemove_Click(sender As Object, e As EventArgs) Handles btnMemberCounselRemove.Click
        If intCounselKey = 0 Then
            Call ShowMsg("삭제할 상담을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        ' A nonzero intCounselKey comes from the selection handler, so a selected item is expected
        ' here; its AttachImage value is passed so the removal can also deal with the image.
        Dim rcData As RcCode = RcCode.fnCtype(Me.lvMemberInfoCounsel.SelectedItems(0).Tag)

        Dim strAttachImage As String = rcData.fnCode("AttachImage").ToString

        If FUNC_COUNSEL.fnMemberCounselRemove(intCounselKey, strAttachImage) Then
            ' The key is cleared before reloading; the work log entry records counsel key 0.
            intCounselKey = 0
            fnAddWorking(WORK_DELETE, "회원 상담 내역 삭제", intMemberKey, 0, 0, 0, False)
            update_counsel()
        End If
    End Sub

    Private Sub btnNoticeLarge_Click(sender As Object, e As EventArgs) Handles btnNoticeLarge.Click
        ' The check runs before the increment, so the size can reach 19; the shrink button
        ' likewise stops at 7.
        If intFontSize <= 18 Then
            intFontSize += 1
        End If
        txtCounselContents.Font = New Font(txtCounselContents.Font.Name, intFontSize)
        ' The solution box takes its font face from the contents box, so both share one face and
        ' size.
        txtCounselSolution.Font = New Font(txtCounselContents.Font.Name, intFontSize)
    End Sub

    Private Sub btnNoticeSmall_Click(sender As Object, e As EventArgs) Handles btnNoticeSmall.Click
        If intFontSize >= 8 Then
            intFontSize -= 1
        End If
        txtCounselContents.Font = New Font(txtCounselContents.Font.Name, intFontSize)
        txtCounselSolution.Font = New Font(txtCounselContents.Font.Name, intFontSize)

    End Sub

    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If rsModal.Checked = False Then
                ' Unchecking rsModal sets DialogResult, which closes the form when it was shown
                ' with ShowDialog.
                Me.DialogResult = DialogResult.No
            End If
        End If
    End Sub
End Class

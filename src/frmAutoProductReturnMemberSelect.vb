''' <summary>
''' Lists the rows of the DataTable passed to the constructor as members, with a gender icon, name,
''' nickname, phone, start and limit dates and days remaining. Selecting a row caches its MemberKey
''' and PaymentKey, read from the DataRow kept in the item's Tag. OK or double-click closes the
''' dialog with OK only when a member key has been cached. After that, the caller reads the keys or
''' the whole row through the public functions.
''' </summary>
Public Class frmAutoProductReturnMemberSelect
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' Zero means nothing is selected; sbMemberSelect will not close the dialog while it is zero.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intMemberPaymentKey As Integer = 0

    Public Sub New(dtResult As DataTable)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        dt = dtResult

    End Sub

    Public Function fnGetMemberKey() As Integer

        Return intMemberKey

    End Function

    Public Function fnGetMemberPaymentKey() As Integer

        Return intMemberPaymentKey

    End Function

    ''' <summary>
    ''' Reads the first selected item, so a selection must exist; with none, SelectedItems(0)
    ''' throws.
    ''' </summary>
    Public Function fnGetData() As RiverControl.RcCode

        Return RiverControl.RcCode.fnCtype(lvMember.SelectedItems(0).Tag)

    End Function

    Private Sub frmAutoProductReturnMemberSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sbInitCustomName()

        update_list()

    End Sub

    Private Sub sbInitCustomName()

        chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
        chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
        chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

    End Sub

    Private Sub update_list()

        Try
            lvMember.BeginUpdate()
            lvMember.Items.Clear()

            Dim iDiffDays As Integer = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Picks the image index from Gender: 1 gives 10, 0 gives 9, and any other
                    ' value gives 0.
                    Dim objItem = lvMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                    objItem.UseItemStyleForSubItems = False

                    objItem.Tag = New RiverControl.RcCode("", dr)
                    objItem.Text = dr("MemberNo").ToString ''회원번호
                    ' A MemberKey of -1 shows the name in light gray; every other key shows it in
                    ' black.
                    objItem.SubItems.Add(dr("MemberName").ToString).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black) ''이름

                    objItem.SubItems.Add(dr("NickName").ToString)
                    ' Falls back to Mobile2 when Mobile1 is empty.
                    If dr("Mobile1").ToString.Length > 0 Then
                        objItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    Else
                        objItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    End If
                    objItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("StartDate")))
                    objItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("LimitDate")))

                    ' Both dates are cut to day text and parsed again, so the time of day is
                    ' ignored: a limit three days after today gives 3, and a limit of today gives
                    ' 0.
                    iDiffDays = DateDiff(DateInterval.Day, CDate(Now.ToString("yyyy-MM-dd")), CDate(CDate(dr("LimitDate")).ToString("yyyy-MM-dd")))

                    ' Zero counts as expired, so today's limit shows orange-red, not blue.
                    If iDiffDays > 0 Then
                        objItem.SubItems.Add(iDiffDays.ToString).ForeColor = Color.DodgerBlue
                    Else
                        objItem.SubItems.Add(iDiffDays.ToString).ForeColor = Color.OrangeRed
                    End If


                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs even after an error, so the list view never stays in update mode.
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbMemberSelect()
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMember.DoubleClick

        sbMemberSelect()

    End Sub

    Private Sub sbMemberSelect()

        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Setting DialogResult closes the modal dialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged

        ' Clearing the selection resets both keys, so a stale key cannot pass the check in
        ' sbMemberSelect.
        If lvMember.SelectedItems.Count = 0 Then
            intMemberKey = 0
            intMemberPaymentKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = RiverControl.RcCode.fnCtype(lvMember.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            intMemberPaymentKey = RiverControl.RcCode.fnCtype(lvMember.SelectedItems(0).Tag).fnCodeRow("PaymentKey")   ''결제정보

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

End Class

' Lets the user pick one of a member's payments (memberships) and returns that payment's key to
' whoever opened the form. The member key comes in through the constructor; on load the member's
' payments are queried and listed. Changing the list selection stores a payment key, and OK or a
' double-click closes the form with OK only once a key is set; fnGetPaymentKey then reads it.
Imports RiverControl

Public Class frmKioskProductSelect
    ' 회원 번호
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Stays 0 until a row is selected, and sbMemberSelect refuses to confirm while it is 0.
    ''' </summary>
    Dim intPaymentKey As Integer = 0
    ' 초기화
    Public Sub New(ByVal MemberKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey

    End Sub
    ' 결제 키 리턴
    Function fnGetPaymentKey() As Integer

        fnGetPaymentKey = intPaymentKey

    End Function
    ' 로드
    Private Sub frmKioskProductSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' 맴버 목록을 업데이트 한다.
        update_list()
    End Sub
    ' 초기화
    Private Sub sbInitCustomName()

    End Sub
    ' 맴버 목록 업데이트
    Private Sub update_list()
        Try

            Me.Cursor = Cursors.WaitCursor

            ' Queries the main server for this member's payments under the logged-in user, passing
            ' AllServiceViewTF as True.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SERVICE", {
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                New SqlClient.SqlParameter("@AllServiceViewTF", True)})

            ' Repainting is suspended while the list is rebuilt; Finally always calls EndUpdate,
            ' even when the query throws.
            lvMember.BeginUpdate()
            lvMember.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each ff As DataRow In dt.Rows

                    Dim li As ListViewItem
                    li = lvMember.Items.Add("", 0)
                    li.UseItemStyleForSubItems = False
                    li.Tag = New RcCode("", ff)
                    ' 상품명
                    li.Text = ff("ProductName").ToString()
                    ' 잔여 회수(시간)
                    If CInt(ff("ProductType")) = 2 Then
                        li.SubItems.Add(ff("RemainCount").ToString() & "회")
                    ElseIf CInt(ff("ProductType")) = 3 Then
                        ' Check Minute
                        If CBool(ff("LimitMinuteTF")) Then
                            li.SubItems.Add(ff("RemainTime").ToString() & "분")
                        Else
                            li.SubItems.Add(ff("RemainTime").ToString() & "시간")
                        End If
                    Else
                        li.SubItems.Add("")
                    End If

                    li.SubItems.Add(RcUserLib.fnFormatDate(CDate(ff("LimitDate"))))

                    li = Nothing
                Next
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbMemberSelect()
    End Sub
    ' 맴버 선택
    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMember.DoubleClick
        Call sbMemberSelect()
    End Sub   ' Item 이 다블클릭 되었을 경우.
    Private Sub sbMemberSelect()

        If intPaymentKey = 0 Then
            Call ShowMsg("회원권을 선택하여 주세요.", vbExclamation)
            Exit Sub
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged

        ' Each selection change overwrites the stored key with what fnSelectKey returns for the
        ' PaymentKey column.
        intPaymentKey = lvMember.fnSelectKey("PaymentKey")

    End Sub


End Class

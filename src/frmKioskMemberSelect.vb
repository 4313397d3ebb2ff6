' A dialog that lists the members matching a phone number and lets the user pick one. The number
' is passed to the constructor, and on load the list is filled from the
' CS_MEMBER_ATTEND_SELECT_CARD_DUPLI procedure. Each list item carries its data row in its Tag,
' and changing the selection copies that row's MemberKey into intMemberKey. OK or a double-click
' closes the dialog only when a member is selected, and the caller then reads the key through
' fnGetMemberKey.
Imports RiverControl

Public Class frmKioskMemberSelect
#Region " DECLARATION "
    Private strSeedMobile As String = ""
    ''' <summary>
    ''' Zero means no member is selected. sbMemberSelect refuses to close while the value is zero.
    ''' </summary>
    Private intMemberKey As Integer = 0
#End Region
#Region "Constructor"
    Public Sub New(ByVal SeedMobile As String)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        strSeedMobile = SeedMobile
    End Sub
#End Region
#Region "MemberKey"
    Public Function fnGetMemberKey() As Integer
        Return intMemberKey
    End Function
#End Region
#Region "Control Event"
    Private Sub frmKioskMemberSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()

        Call update_list()
    End Sub

    Private Sub sbInitCustomName()
        chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
        chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
    End Sub
#End Region
#Region "update_list"
    Private Sub update_list()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_CARD_DUPLI",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@PhoneNumber", strSeedMobile))

            lvMember.BeginUpdate()

            lvMember.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The icon index depends on Gender: 1 gives image 10, 0 gives image 9, and any
                    ' other value gives image 0.
                    With lvMember.Items.Add("", IIf(r("Gender") = 1, 10, IIf(r("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' The Tag holds an RcCode built from the data row, so the selection
                        ' handler can read MemberKey later without another query.
                        .Tag = New RcCode("", r)

                        .Text = r("MemberNo").ToString
                        .SubItems.Add(r("MemberName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(r("RegDate")))
                    End With
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in Finally, so the list starts redrawing again even when the query or
            ' fill fails.
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Call sbMemberSelect()
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMember.DoubleClick
        Call sbMemberSelect()
    End Sub

    Private Sub sbMemberSelect()
        If intMemberKey = 0 Then
            Call ShowMsg("회원님을 선택하여 주세요.", MsgBoxStyle.Exclamation)

            Exit Sub
        End If

        ' Setting DialogResult closes the modal dialog and returns OK to the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged
        If lvMember.SelectedItems.Count = 0 Then
            intMemberKey = 0
        Else
            Try
                ' The key comes from the first selected item's stored row. If reading it fails,
                ' the error is reported and intMemberKey keeps its previous value.
                intMemberKey = RcCode.fnCtype(lvMember.SelectedItems(0).Tag).fnCodeRow.Item("MemberKey")
            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
End Class

' Shows a dialog that lists the print forms available to the logged-in user, loads the member's
' number and name, and prints or faxes the form the user picks. The constructor stores the member,
' payment, counsel and reservation keys, and Load fills the list and then the member fields. Each
' form's FormType decides whether the form is usable: type 0 always is, and types 1, 2 and 3 need
' a positive payment, counsel or reservation key. The caller reads the chosen action through
' fnGetResult and the selected form's name through fnGetPrintTitle after the dialog closes.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmMemberFormPrint
#Region " DECLARE VARIABLES "
    ''' <summary>
    ''' Action chosen before closing: 0 for print, 1 for fax, 2 for SMS.
    ''' </summary>
    Private intCloseAction As Integer = 0

    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' A key of 0 or less means that context is absent, which makes forms of the matching FormType
    ''' unusable.
    ''' </summary>
    Private intPaymentKey As Integer = 0
    Private intCounselKey As Integer = 0
    Private intReserveKey As Integer = 0
    Private strFormName As String = ""
    Private blnFormLandscape As Boolean = False

    Private strMemberName As String = ""
    Private strMemberMobile As String = ""

    Private strBuyerFax As String = ""
    Private strBuyerFaxFileName As String = ""
#End Region

    Public Function fnGetPrintTitle() As String
        Return strFormName
    End Function

    Public Function fnGetResult() As Integer
        Return intCloseAction
    End Function

    ''' <summary>
    ''' Any key left at its default of 0 disables the forms that need it.
    ''' </summary>
    Public Sub New(Optional MemberKey As Integer = 0, Optional PaymentKey As Integer = 0, Optional CounselKey As Integer = 0, Optional ReserveKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        Call InitializeComponent()

        ' InitializeComponent() 호출 뒤 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
        intCounselKey = CounselKey
        intReserveKey = ReserveKey

    End Sub

#Region " METHOD "
    Private Sub frmMemberFormPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()
        ' The form list is loaded before the member details, and both calls assign their query
        ' result to dt, so the member query replaces the form rows in dt.
        Call UpdateList_Form()
        Call update_member()
    End Sub

    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        End If
    End Sub

    Private Sub UpdateList_Form()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim paramArr() As SqlParameter = {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_FORM_SELECT_PRINT", paramArr)

            lvForm.BeginUpdate()
            lvForm.Items.Clear()

            ' Each row becomes an item whose Tag keeps the whole row as an RcCode, which
            ' sbSelectForm later reads back for FormKey, FormType and FormLandscape.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim lvItem As ListViewItem = lvForm.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", dr)
                    lvItem.Text = dr("FormName").ToString

                    ' The first subitem shows whether the form is available ("가능", green) or not
                    ' ("불가능", red), and the second gives the reason. For example, with PaymentKey
                    ' 5 and CounselKey 0, a type 1 form shows as available and a type 2 form shows
                    ' as unavailable. Any FormType other than 0 to 3 gets no subitems.
                    Select Case CInt(dr("FormType"))
                        Case 0
                            lvItem.SubItems.Add("가능").ForeColor = Color.MediumSeaGreen
                            lvItem.SubItems.Add("")
                        Case 1
                            If intPaymentKey > 0 Then
                                lvItem.SubItems.Add("가능").ForeColor = Color.MediumSeaGreen
                                lvItem.SubItems.Add("")
                            Else
                                lvItem.SubItems.Add("불가능").ForeColor = Color.OrangeRed
                                lvItem.SubItems.Add("판매용 출력물입니다.")
                            End If
                        Case 2
                            If intCounselKey > 0 Then
                                lvItem.SubItems.Add("가능").ForeColor = Color.MediumSeaGreen
                                lvItem.SubItems.Add("")
                            Else
                                lvItem.SubItems.Add("불가능").ForeColor = Color.OrangeRed
                                lvItem.SubItems.Add("상담용 출력물입니다.")
                            End If
                        Case 3
                            If intReserveKey > 0 Then
                                lvItem.SubItems.Add("가능").ForeColor = Color.MediumSeaGreen
                                lvItem.SubItems.Add("")
                            Else
                                lvItem.SubItems.Add("불가능").ForeColor = Color.OrangeRed
                                lvItem.SubItems.Add("예약용 출력물입니다.")
                            End If
                    End Select

                    lvItem = Nothing
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset run in Finally, so the list redraws even if the query
            ' or a CInt conversion throws.
            lvForm.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim paramArr() As SqlParameter = {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@MemberKey", intMemberKey)}
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", paramArr)

            ' If several rows come back, the fields end up holding the values from the last row.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strMemberName = dr("MemberName").ToString

                    strMemberMobile = dr("Mobile1").ToString

                    txtMemberNo.Text = dr("MemberNo").ToString

                    ' An empty name is shown as the placeholder "(모름)" in light gray, while the
                    ' stored strMemberName stays empty.
                    If strMemberName.Length > 0 Then
                        txtMemberName.Text = strMemberName
                        txtMemberName.ForeColor = Color.Black
                    ElseIf strMemberName.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSmsSend_Click(sender As Object, e As EventArgs) Handles btnSmsSend.Click
        ' The SMS button uses the same fax output path as the fax button and differs only in the
        ' action code it records.
        If sbSelectForm(1) = True Then
            intCloseAction = 2

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnFaxSend_Click(sender As Object, e As EventArgs) Handles btnFaxSend.Click
        If sbSelectForm(1) = True Then

            intCloseAction = 1

            ' Setting DialogResult closes the dialog only when sbSelectForm reports that the form
            ' was sent.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub lvForm_DoubleClick(sender As Object, e As EventArgs) Handles lvForm.DoubleClick
        If sbSelectForm(0) = True Then
            intCloseAction = 0
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If sbSelectForm(0) = True Then
            intCloseAction = 0
        End If
    End Sub

    ''' <summary>
    ''' printType 0 opens a printer dialog, and any other value writes the fax output to
    ''' BuyerFaxFileName. The function returns True once output has been attempted, even if the user
    ''' cancels the printer dialog. An exception is reported, and the function then returns the
    ''' default value, False.
    ''' </summary>
    Private Function sbSelectForm(printType As Integer) As Boolean
        If lvForm.SelectedItems.Count = 0 Then
            Call ShowMsg("출력할 폼을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Try
                Dim blnCheck As Boolean = False

                Dim rc As RcCode = RcCode.fnCtype(lvForm.SelectedItems(0).Tag)
                ' The title is stored before the availability check, so fnGetPrintTitle returns
                ' the selected name even when the form is rejected.
                strFormName = rc.fnCode("FormName").ToString
                ' This check repeats the FormType rules used to build the list, so the two must be
                ' changed together.
                Select Case CInt(rc.fnCode("FormType"))
                    Case 0
                        blnCheck = True
                    Case 1
                        If intPaymentKey > 0 Then
                            blnCheck = True
                        End If
                    Case 2
                        If intCounselKey > 0 Then
                            blnCheck = True
                        End If
                    Case 3
                        If intReserveKey > 0 Then
                            blnCheck = True
                        End If
                End Select

                If blnCheck = True Then
                    ' The two trailing zeros are passed to PrintForm as they stand.
                    Dim prt As New PrintForm(CInt(rc.fnCode("FormKey")), intMemberKey, intPaymentKey, intCounselKey, intReserveKey, 0, 0)

                    If printType = 0 Then
                        Dim prtDialog As PrintDialog = New PrintDialog
                        ' The orientation is taken from the form's FormLandscape column before the
                        ' dialog is shown, and the user can still change it there.
                        prtDialog.PrinterSettings.DefaultPageSettings.Landscape = CBool(rc.fnCode("FormLandscape"))
                        If prtDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                            prt.sbPrintDocument(prtDialog.PrinterSettings)
                        End If
                    Else
                        ' This depends on BuyerFaxFileName having been set before the button is
                        ' clicked.
                        prt.sbPrintPageFax(strBuyerFaxFileName)
                    End If

                    Return True
                Else
                    Call ShowMsg("출력할 수 없는 폼을 선택하였습니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If
            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Function

    Public Property BuyerFax() As String
        Get
            Return strBuyerFax
        End Get
        Set(ByVal Value As String)
            strBuyerFax = Value

            ' The fax button is enabled only while a non-empty fax number is set.
            btnFaxSend.Enabled = (strBuyerFax.Length > 0)
        End Set
    End Property
    Public Property BuyerFaxFileName() As String
        Get
            Return strBuyerFaxFileName
        End Get
        Set(ByVal Value As String)
            strBuyerFaxFileName = Value
        End Set
    End Property
#End Region
End Class

' Adds a new product or edits an existing one in a modal dialog, saving it through stored
' procedures. The key given to the constructor picks the mode: 0 means a new product, and a
' positive key makes the load step fill the controls from the database. The five product-type
' radio buttons control which limit and attendance inputs are enabled, and saving reads those
' inputs. The seven weekday flags are shared state: update_info or the weekday sub-dialog set
' them, and btnOk_Click writes them after the product row is saved, using the key the save
' returns.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcLog
Imports RiverControl.RcUtility
Imports RiverControl.RcUserLib

Public Class frmProductAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Key of the product being edited, or 0 for a new one. It is sent unchanged to the insert
    ''' procedure so one procedure covers both add and update, and it selects the success and log
    ''' messages after saving.
    ''' </summary>
    Private intProductKey As Integer = 0

    ''' <summary>
    ''' Allowed-entry weekday flags, one per day. They start as True (every day allowed) and keep
    ''' that value unless update_info finds a weekday row or the weekday dialog returns OK.
    ''' </summary>
    Dim blnSunTF As Boolean = True
    Dim blnMonTF As Boolean = True
    Dim blnTueTF As Boolean = True
    Dim blnWedTF As Boolean = True
    Dim blnThuTF As Boolean = True
    Dim blnFriTF As Boolean = True
    Dim blnSatTF As Boolean = True

    ''' <summary>
    ''' The default of 0 opens the dialog in add mode.
    ''' </summary>
    Public Sub New(Optional ProductKey As Integer = 0)
        InitializeComponent()

        intProductKey = ProductKey
    End Sub

    Private Sub frmConfigSubjectAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the product-group combo first, so update_info can later select the stored group in
        ' it.
        FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹 선택")

        ' Checking the first type raises the shared CheckedChanged handler, which sets the
        ' simple-sale enabled state before any product is loaded.
        rdoProductType1.Checked = True

        ' When the stock menu option is off, the stock checkbox is cleared and locked. update_info
        ' runs after this and still writes the stored value into the disabled box.
        If VARS_MENUUSE.VARS_USE_STOCK_TF = False Then
            chkStockTF.Checked = False
            chkStockTF.Enabled = False
        End If

        ' Data is loaded only after the defaults above are set, so the stored values replace them.
        If intProductKey > 0 Then
            Call update_info()
        End If
    End Sub

    ''' <summary>
    ''' 상세 정보
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the product row for the logged-in user and this key. If several rows come
            ' back, the loop leaves the last row's values in the controls.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@ProductKey", intProductKey)
                                   )

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Selects the combo item whose value matches the stored GroupKey.
                    Call RcCode.fnSetComboValue(cboProductGroup, dr("GroupKey"), "")

                    txtProductName.Text = dr("ProductName").ToString

                    txtProductDesc.Text = dr("ProductDesc").ToString
                    txtProductDescUrl.Text = dr("ProductDescUrl").ToString
                    txtProductPriceIn.SetMoneyValue = dr("ProductPriceIn").ToString
                    txtProductPrice.SetMoneyValue = dr("ProductPrice").ToString
                    chkTaxFreeTF.Checked = dr("TaxFreeTF")

                    ' Stored type codes 0 to 4 map to radios 1 to 5, the same mapping btnOk_Click
                    ' uses to save. Any other code leaves radio 1 checked from the load step.
                    Select Case CInt(dr("ProductType"))
                        Case 0
                            rdoProductType1.Checked = True

                        Case 1
                            rdoProductType2.Checked = True

                        Case 2
                            rdoProductType3.Checked = True

                        Case 3
                            rdoProductType4.Checked = True

                        Case 4
                            rdoProductType5.Checked = True

                    End Select
                    ' The type and the minute flag are locked after loading, so an existing
                    ' product keeps its type and time unit. The radio selection has already run
                    ' the CheckedChanged handler, which enabled the matching limit fields.
                    rdoProductType1.Enabled = False
                    rdoProductType2.Enabled = False
                    rdoProductType3.Enabled = False
                    rdoProductType4.Enabled = False
                    rdoProductType5.Enabled = False

                    nudLimitMonth.Value = CInt(dr("LimitMonth"))
                    nudLimitDay.Value = CInt(dr("LimitDay"))
                    nudLimitCount.Value = CInt(dr("LimitCount"))
                    nudLimitTime.Value = CInt(dr("LimitTime"))
                    chkLimitMinuteTF.Checked = dr("LimitMinuteTF")
                    chkLimitMinuteTF.Enabled = False

                    ' An AttendPerWeek of 0 means no weekly limit and is shown by checking
                    ' chkAttendPerWeek. For example, a stored 3 unchecks the box and puts 3 in the
                    ' counter.
                    If CInt(dr("AttendPerWeek")) = 0 Then
                        chkAttendPerWeek.Checked = True
                        nudAttendPerWeek.Value = 0
                    Else
                        chkAttendPerWeek.Checked = False
                        nudAttendPerWeek.Value = CInt(dr("AttendPerWeek"))
                    End If
                    ' The checkbox is the inverse of the stored flag: a stored False shows as
                    ' checked. btnOk_Click inverts it again when saving.
                    chkAttendWeekDayTF.Checked = Not dr("AttendWeekDayTF")

                    ' A MemberPoint of -1 marks the alternative point mode shown by rsPointDiv.
                    ' The point box is then set to 0, and any other value is shown as-is.
                    If CInt(dr("MemberPoint")) = -1 Then
                        rsPointDiv.Checked = True
                        txtMemberPoint.SetMoneyValue = 0
                    Else
                        rsPointDiv.Checked = False
                        txtMemberPoint.SetMoneyValue = CInt(dr("MemberPoint"))
                    End If

                    txtBarCode.Text = dr("BarCode").ToString
                    chkFavorTF.Checked = dr("FavorTF")
                    chkUseTF.Checked = dr("UseTF")
                    chkManageTF.Checked = dr("ManageTF")
                    chkStockTF.Checked = dr("StockTF")
                    chkOutReserveTF.Checked = dr("OutReserveTF")

                Next
            End If

            ' Weekday flags are read in a separate query. With no row, the flags keep their
            ' current values (True by default).
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_WEEKDAY_SELECT",
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@ProductKey", intProductKey)
                                   )

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    blnSunTF = dr("SunTF")
                    blnMonTF = dr("MonTF")
                    blnTueTF = dr("TueTF")
                    blnWedTF = dr("WedTF")
                    blnThuTF = dr("ThuTF")
                    blnFriTF = dr("FriTF")
                    blnSatTF = dr("SatTF")
                Next
            End If

        Catch ex As Exception
            ' Errors are reported and the form stays open with whatever was loaded before the
            ' failure.
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 폼 완성도 체크
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' Input is locked while checking. Every False return leaves it locked, and btnOk_Click
        ' unlocks it again.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtProductName.Text.Length = 0 Then
            ShowMsg("상품명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' The panel is re-enabled here before Focus, since a control inside a disabled panel
            ' cannot take focus.
            pnlMain.Enabled = True
            txtProductName.Focus()
            Return False
        ElseIf CInt(txtProductPrice.GetMoneyValue) = 0 Then
            If ShowMsg("판매가격이 0원입니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                txtProductPrice.Focus()
                Return False
            End If
        End If


        ' Each type requires its own base limit. Periods (type 2) and rentals (type 5) need months
        ' or days: 0 months and 10 days passes, 0 and 0 fails. Coupons need a count and time
        ' products need a time.
        If rdoProductType2.Checked Then
            If nudLimitMonth.Value = 0 And nudLimitDay.Value = 0 Then
                ShowMsg("기간 상품의 이용 기간을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                nudLimitMonth.Focus()
                Return False
            End If

        ElseIf rdoProductType3.Checked Then
            If nudLimitCount.Value = 0 Then
                ShowMsg("쿠폰 차감형 상품의 기본 설정 쿠폰을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                nudLimitCount.Focus()
                Return False
            End If
        ElseIf rdoProductType4.Checked Then
            If nudLimitTime.Value = 0 Then
                ShowMsg("시간 차감형 상품의 기본 설정 시간을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                nudLimitTime.Focus()
                Return False
            End If
        ElseIf rdoProductType5.Checked Then
            If nudLimitMonth.Value = 0 And nudLimitDay.Value = 0 Then
                ShowMsg("대여 상품의 기본 대여 기간을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                nudLimitMonth.Focus()
                Return False
            End If
        End If


        ' For period, coupon and time products, the weekly entry count must be above 0 unless the
        ' no-limit box is checked.
        If (rdoProductType2.Checked Or rdoProductType3.Checked Or rdoProductType4.Checked) AndAlso chkAttendPerWeek.Checked = False AndAlso nudAttendPerWeek.Value = 0 Then
            ShowMsg("주당 출입 가능한 횟수를 0회 이상 입력하여 주세요.", MsgBoxStyle.Exclamation)
            nudAttendPerWeek.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' On failure the controls locked by the check are unlocked here, and no save is attempted.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Maps the checked radio back to the stored type code 0 to 4, the inverse of the
            ' Select Case in update_info.
            Dim iProductType As Integer = 0
            If rdoProductType1.Checked Then
                iProductType = 0
            ElseIf rdoProductType2.Checked Then
                iProductType = 1
            ElseIf rdoProductType3.Checked Then
                iProductType = 2
            ElseIf rdoProductType4.Checked Then
                iProductType = 3
            ElseIf rdoProductType5.Checked Then
                iProductType = 4
            End If

            ' Saves the product and returns its key. AttendPerWeek is 0 when its box is checked or
            ' disabled (simple and rental types); otherwise the counter is used. For example, a
            ' period product with the box unchecked and 3 in the counter saves 3, and a simple
            ' product always saves 0. MemberPoint saves -1 when rsPointDiv is checked, and
            ' AttendWeekDayTF is saved inverted.
            Dim iProductKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_INSERT",
                                                                  New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                  New SqlParameter("@ProductKey", intProductKey),
                                                                  New SqlParameter("@GroupKey", RcCode.fnGetComboValue(cboProductGroup)),
                                                                  New SqlParameter("@GroupName", cboProductGroup.fnGetSelectedText),
                                                                  New SqlParameter("@ProductName", txtProductName.Text),
                                                                  New SqlParameter("@ProductDesc", txtProductDesc.Text),
                                                                  New SqlParameter("@ProductDescUrl", txtProductDescUrl.Text),
                                                                  New SqlParameter("@ProductPriceIn", txtProductPriceIn.GetMoneyValue),
                                                                  New SqlParameter("@ProductPrice", txtProductPrice.GetMoneyValue),
                                                                  New SqlParameter("@TaxFreeTF", chkTaxFreeTF.Checked),
                                                                  New SqlParameter("@ProductType", iProductType),
                                                                  New SqlParameter("@LimitMonth", nudLimitMonth.Value),
                                                                  New SqlParameter("@LimitDay", nudLimitDay.Value),
                                                                  New SqlParameter("@LimitCount", nudLimitCount.Value),
                                                                  New SqlParameter("@LimitTime", nudLimitTime.Value),
                                                                  New SqlParameter("@LimitMinuteTF", chkLimitMinuteTF.Checked),
                                                                  New SqlParameter("@AttendPerWeek", IIf(chkAttendPerWeek.Enabled = False Or chkAttendPerWeek.Checked, 0, nudAttendPerWeek.Value)),
                                                                  New SqlParameter("@AttendWeekDayTF", Not chkAttendWeekDayTF.Checked),
                                                                  New SqlParameter("@MemberPoint", IIf(rsPointDiv.Checked, -1, txtMemberPoint.GetMoneyValue)),
                                                                  New SqlParameter("@BarCode", txtBarCode.Text),
                                                                  New SqlParameter("@UseTF", chkUseTF.Checked),
                                                                  New SqlParameter("@FavorTF", chkFavorTF.Checked),
                                                                  New SqlParameter("@ManageTF", chkManageTF.Checked),
                                                                  New SqlParameter("@StockTF", chkStockTF.Checked),
                                                                  New SqlParameter("@OutReserveTF", chkOutReserveTF.Checked)
                                                                )

            ' A positive return is the saved product's key, -1 means the name already exists, and
            ' any other value is treated as a failure.
            If iProductKey > 0 Then
                ' Uses the returned key rather than intProductKey, so a newly created product gets
                ' its weekday row too.
                Dim iWeekKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_WEEKDAY_INSERT",
                                                                         New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                         New SqlParameter("@ProductKey", iProductKey),
                                                                         New SqlParameter("@SunTF", blnSunTF),
                                                                         New SqlParameter("@MonTF", blnMonTF),
                                                                         New SqlParameter("@TueTF", blnTueTF),
                                                                         New SqlParameter("@WedTF", blnWedTF),
                                                                         New SqlParameter("@ThuTF", blnThuTF),
                                                                         New SqlParameter("@FriTF", blnFriTF),
                                                                         New SqlParameter("@SatTF", blnSatTF)
                                                                )

                ' Weekday save failure does not undo the product save. The user is warned, and the
                ' log entry and OK result below still happen.
                If iWeekKey > 0 Then
                    If intProductKey = 0 Then
                        ShowMsg("새 상품이 등록되었습니다.", MsgBoxStyle.Information)
                    Else
                        ShowMsg("상품 정보가 변경되었습니다.", MsgBoxStyle.Information)
                    End If
                Else
                    ShowMsg("상품 정보는 수정되었으나 출입 요일 설정 오류가 발생하였습니다..", MsgBoxStyle.Exclamation)
                End If

                ' Records the change in the work log as an insert or an update, depending on
                ' whether a key was given at construction.
                If intProductKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 상품 등록(" + txtProductName.Text + ")", 0, 0, 0, 0, False)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 상품 수정(" + txtProductName.Text + ")", 0, 0, 0, 0, False)
                End If
                ' Refreshes the login user's product count once the save has succeeded.
                sbLoginUserConfigProductCount()

                ' Setting DialogResult closes the modal dialog and reports OK to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            ElseIf iProductKey = -1 Then
                ShowMsg("이미 등록된 상품명입니다.", MsgBoxStyle.Exclamation)
                ' Clears the duplicate name so the user must type a different one.
                txtProductName.Text = ""
                txtProductName.Focus()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including errors and duplicate names, so the form is always
            ' usable again.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub btnAttendWeekDay_Click(sender As Object, e As EventArgs) Handles btnAttendWeekDay.Click
        Try
            ' The weekday dialog gets only the product key, not the flags held here, so for a new
            ' product it receives 0.
            Dim f As New frmProductWeekDayAdd
            f.intProductKey = intProductKey

            ' Flags are copied only on OK. They are written to the database only when btnOk_Click
            ' saves, so cancelling this form discards them.
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                blnSunTF = f.fnGetSunTF
                blnMonTF = f.fnGetMonTF
                blnTueTF = f.fnGetTueTF
                blnWedTF = f.fnGetWedTF
                blnThuTF = f.fnGetThuTF
                blnFriTF = f.fnGetFriTF
                blnSatTF = f.fnGetSatTF
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductDescUrl_Click(sender As Object, e As EventArgs) Handles btnProductDescUrl.Click
        ' Guards against opening an empty link.
        If txtProductDescUrl.Text.Length = 0 Then
            ShowMsg("상품 링크 URL을 입력하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Call fnShowWebPage(txtProductDescUrl.Text)
        End If
    End Sub

    ''' <summary>
    ''' Handles all five radios. It fires for the radio being unchecked as well as the one being
    ''' checked, and always applies the state of whichever radio is now checked.
    ''' </summary>
    Private Sub rdoProductType1_CheckedChanged(sender As Object, e As EventArgs) Handles rdoProductType1.CheckedChanged, rdoProductType2.CheckedChanged, rdoProductType3.CheckedChanged, rdoProductType4.CheckedChanged, rdoProductType5.CheckedChanged
        ' Simple sale: every limit and attendance control is disabled, so their values are ignored
        ' (AttendPerWeek saves as 0).
        If rdoProductType1.Checked Then
            txtProdctTypeDesc.Text = "음식, 의류등 단순 판매 내역만 기록하는 용도입니다."
            lblProductPrice.Text = "판매가"

            nudLimitMonth.Enabled = False
            nudLimitDay.Enabled = False
            nudLimitCount.Enabled = False
            nudLimitTime.Enabled = False
            chkLimitMinuteTF.Enabled = False

            chkAttendPerWeek.Enabled = False
            nudAttendPerWeek.Enabled = False
            chkAttendWeekDayTF.Enabled = False
            btnAttendWeekDay.Enabled = False

        ElseIf rdoProductType2.Checked Then
            txtProdctTypeDesc.Text = "헬스, 요가등 회원권을 관리할 수 있으며 만기 날짜가 표시됩니다."
            lblProductPrice.Text = "판매가"

            nudLimitMonth.Enabled = True
            nudLimitDay.Enabled = True
            nudLimitCount.Enabled = False
            nudLimitTime.Enabled = False
            chkLimitMinuteTF.Enabled = False

            chkAttendPerWeek.Enabled = True
            ' The counter and weekday button follow their checkboxes inversely, the same rules as
            ' the two small handlers below, so switching type keeps them consistent.
            nudAttendPerWeek.Enabled = Not chkAttendPerWeek.Checked
            chkAttendWeekDayTF.Enabled = True
            btnAttendWeekDay.Enabled = Not chkAttendWeekDayTF.Checked


        ElseIf rdoProductType3.Checked Then
            ' Coupon type adds the count limit to the period fields.
            txtProdctTypeDesc.Text = "기간형에 이용 가능한 쿠폰을 부여합니다. 출입 체크로 차감합니다."
            lblProductPrice.Text = "판매가"

            nudLimitMonth.Enabled = True
            nudLimitDay.Enabled = True
            nudLimitCount.Enabled = True
            nudLimitTime.Enabled = False
            chkLimitMinuteTF.Enabled = False

            chkAttendPerWeek.Enabled = True
            nudAttendPerWeek.Enabled = Not chkAttendPerWeek.Checked
            chkAttendWeekDayTF.Enabled = True
            btnAttendWeekDay.Enabled = Not chkAttendWeekDayTF.Checked

        ElseIf rdoProductType4.Checked Then
            ' Time type adds the time limit and the minute flag to the period fields.
            txtProdctTypeDesc.Text = "기간형에 이용 가능한 시간을 부여합니다. 퇴장 체크로 차감합니다."
            lblProductPrice.Text = "판매가"

            nudLimitMonth.Enabled = True
            nudLimitDay.Enabled = True
            nudLimitCount.Enabled = False
            nudLimitTime.Enabled = True
            chkLimitMinuteTF.Enabled = True

            chkAttendPerWeek.Enabled = True
            nudAttendPerWeek.Enabled = Not chkAttendPerWeek.Checked
            chkAttendWeekDayTF.Enabled = True
            btnAttendWeekDay.Enabled = Not chkAttendWeekDayTF.Checked

        ElseIf rdoProductType5.Checked Then
            txtProdctTypeDesc.Text = "도서 등 대여/반납 관리가 가능합니다."
            ' Rental renames the price label. Month and day give the rental period, and attendance
            ' controls are disabled, so AttendPerWeek saves as 0.
            lblProductPrice.Text = "대여비"

            nudLimitMonth.Enabled = True
            nudLimitDay.Enabled = True
            nudLimitCount.Enabled = False
            nudLimitTime.Enabled = False
            chkLimitMinuteTF.Enabled = False

            chkAttendPerWeek.Enabled = False
            nudAttendPerWeek.Enabled = False
            chkAttendWeekDayTF.Enabled = False
            btnAttendWeekDay.Enabled = False

        End If
    End Sub

    Private Sub chkAttendPerWeek_CheckedChanged() Handles chkAttendPerWeek.CheckedChanged
        ' Checked means no weekly limit, so the counter is locked.
        nudAttendPerWeek.Enabled = Not chkAttendPerWeek.Checked
    End Sub

    Private Sub chkAttendWeekDay_CheckedChanged() Handles chkAttendWeekDayTF.CheckedChanged
        ' Checked hides the weekday choice by disabling the button that opens the weekday dialog.
        btnAttendWeekDay.Enabled = Not chkAttendWeekDayTF.Checked
    End Sub

    Private Sub rsPointDiv_CheckedChanged() Handles rsPointDiv.CheckedChanged
        ' In the rsPointDiv mode the saved point is -1, so the amount box is locked.
        If rsPointDiv.Checked Then
            txtMemberPoint.Enabled = False
        Else
            txtMemberPoint.Enabled = True
        End If
    End Sub

    Private Sub txtBarCode_GotFocus(sender As Object, e As EventArgs) Handles txtBarCode.GotFocus
        ' Removing the accept button stops Enter typed in the barcode box from pressing btnOk and
        ' saving early.
        Me.AcceptButton = Nothing
    End Sub

    Private Sub txtBarCode_Leave(sender As Object, e As EventArgs) Handles txtBarCode.Leave
        ' Restores Enter as the OK key once focus leaves the barcode box.
        Me.AcceptButton = btnOk
    End Sub

End Class

' A dialog for adding or editing one staff member, with their login account and a large set of
' menu, permission and masking flags. Load fills the combo lists first, and only then, when a
' login key above zero was passed in, copies one detail row from the CS_LOGINUSER_SELECT_DETAIL
' procedure into the controls; the keys set in update_info need those lists to already hold their
' items. fnFormValidCheck checks the name, checks the login ID only when web or mobile login is
' ticked, and checks the password for new records or when an edit types one.
Imports RenriLia.DBCONN
Imports RenriLia.VARS
Imports RiverControl
Partial Public Class frmStaffAdd
    Inherits frm00ShowDialog

    Friend WithEvents Label18 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents chkEndTF As RiverControl.rcCheckBox
    Friend WithEvents dtpEndDate As DateTimePicker
    Friend WithEvents txtLoginEmail As RiverControl.RiverTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents txtEtcInfo2 As RiverControl.RiverTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtEtcInfo1 As RiverControl.RiverTextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents txtStaffTel As RiverControl.RiverTextBox
    Friend WithEvents cboLoginGradeKey As RiverControl.RiverCombo
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txtMajorTask As RiverControl.RiverTextBox
    Friend WithEvents chkMasterTF As RiverControl.rcCheckBox
    Friend WithEvents chkMenuStaffTF As RiverControl.rcCheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents txtHolidayCount As RiverControl.RiverTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents btnBankConfirm As RiverControl.RiverButton
    Friend WithEvents chkAllGroupShowTF As RiverControl.rcCheckBox
    Friend WithEvents chkMaskingAllTF As RiverControl.rcSwitch
    Friend WithEvents chkMaskingListTF As RiverControl.rcCheckBox
    Friend WithEvents chkPermitMemberUserTF As RiverControl.rcCheckBox
    Friend WithEvents chkNameMaskingTypeTF As RiverControl.rcSwitch
    Friend WithEvents chkNameMaskingTF As RiverControl.rcCheckBox
    Friend WithEvents Label25 As Label

    '부모폼에서 할당
    Private intLoginKey As Integer = 0
    ''' <summary>
    ''' Set to True in update_info when the loaded record already has a non-empty login ID;
    ''' otherwise it stays False.
    ''' </summary>
    Private blnLoginUserTF As Boolean = False
    ''' <summary>
    ''' Becomes True only at the end of Load, after the combos and any record are in place, so it is
    ''' still False for the whole of update_info.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Leaves intLoginKey at 0, so Load skips update_info and validation treats the record as new
    ''' and requires a password.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A positive key makes Load fill the form from the database. A negative key loads nothing, but
    ''' validation still takes the edit path because it only tests for exactly 0.
    ''' </summary>
    Public Sub New(ByVal inLoginKey As Integer)
        InitializeComponent()
        intLoginKey = inLoginKey
    End Sub
    Private Sub frmStaffAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitPermit()
        sbInitCombo()

        If intLoginKey > 0 Then
            update_info()
        End If
        FORM_LOAD_COMPLETE_TF = True
    End Sub
    Private Sub sbInitPermit()
        If Me.DesignMode Then Return
    End Sub
    Private Sub sbInitCombo()
        fnSetAutoComboLoginGroup(cboLoginGroupKey, "부서 선택")
        fnSetAutoComboLoginPosition(cboLoginPositionKey, "직책 선택")
        fnSetAutoComboLoginGrade(cboLoginGradeKey, "직위 선택")
        fnSetAutoComboWorkType(cboWorkTypeKey, "고용형태 선택")
        RcCombo.fnSetComboYear(cboBirthYear, "년")
        RcCombo.fnSetComboMonth(cboBirthMonth, "월")
        RcCombo.fnSetComboDay(cboBirthDay, "일")

        ' The birth combos start on their first entry for a new record. In edit mode, update_info
        ' later moves them with fnSetKey.
        cboBirthYear.SelectedIndex = 0
        cboBirthMonth.SelectedIndex = 0
        cboBirthDay.SelectedIndex = 0
        RcCombo.fnSetComboBank(cboBankName, "은행 선택")
    End Sub
    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            ' The current user's key and the target login key both go to the procedure. If no rows
            ' come back, the controls keep the state sbInitCombo gave them.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL", New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New Data.SqlClient.SqlParameter("@LoginKey", intLoginKey))


            If dt.Rows.Count > 0 Then
                ' Every returned row is written into the same controls, so if several rows came
                ' back, the last one's values are what remain.
                For Each DR As DataRow In dt.Rows
                    txtStaffCode.Text = DR("StaffCode").ToString
                    cboLoginGroupKey.fnSetKey("") = DR("LoginGroupKey")
                    cboLoginPositionKey.fnSetKey("") = DR("LoginPositionKey")
                    cboLoginGradeKey.fnSetKey("") = DR("LoginGradeKey")
                    txtMajorTask.Text = DR("MajorTask").ToString
                    cboWorkTypeKey.fnSetKey("") = DR("WorkTypeKey")
                    ' Columns assigned without ToString, such as this date or the Boolean flags,
                    ' throw on a DBNull value. The Catch then reports the error, and the fields
                    ' after it stay unfilled.
                    dtpStartDate.Value = DR("StartDate")
                    ' A stored HolidayCount of -1 means the count is derived from StartDate
                    ' instead of being read as a value.
                    Dim intHolidayCount As Integer = DR("HolidayCount")

                    If intHolidayCount = -1 Then
                        ' DateDiff with DateInterval.Year counts calendar-year boundaries crossed,
                        ' not full years worked. A start date late in one year therefore reaches 1
                        ' early in the next year.
                        If DateDiff(DateInterval.Year, DR("StartDate"), Now) >= 1 Then
                            ' Worked values: a diff of 1 gives 0/2+15 = 15, and 3 gives 16. A diff
                            ' of 4 gives 16.5, which CInt rounds to even as 16, while 6 gives 17.5
                            ' and rounds to 18. The cap of 25 is first reached at a diff of 21,
                            ' from 20/2+15.
                            intHolidayCount = Math.Min(CInt((DateDiff(DateInterval.Year, DR("StartDate"), Now) - 1) / 2 + 15), 25)
                        Else
                            ' Before the first year boundary no days are granted.
                            intHolidayCount = 0
                        End If
                    End If
                    txtHolidayCount.SetMoneyValue = intHolidayCount


                    dtpEndDate.Value = DR("EndDate")
                    chkEndTF.Checked = DR("EndTF")
                    txtStaffTel.Text = DR("StaffTel").ToString
                    cboBirthYear.fnSetKey("") = DR("BirthYear")
                    cboBirthMonth.fnSetKey("") = DR("BirthMonth")
                    cboBirthDay.fnSetKey("") = DR("BirthDay")
                    chkLunarTF.Checked = DR("LunarTF")
                    txtStaffZip.Text = DR("StaffZip").ToString
                    txtStaffAddr.Text = DR("StaffAddr").ToString
                    fnSetComboValue(cboBankName, DR("BankName").ToString)
                    txtAccountNumber.Text = DR("AccountNumber").ToString
                    txtEtcInfo1.Text = DR("EtcInfo1").ToString
                    txtEtcInfo2.Text = DR("EtcInfo2").ToString
                    chkMasterTF.Checked = DR("MasterTF")
                    ' An existing ID is locked, and the duplicate button is disabled with it. The
                    ' disabled text box is what lets the duplicate-check step in fnFormValidCheck
                    ' pass for edits.
                    txtLoginId.Text = DR("LoginId")
                    txtLoginId.Enabled = False
                    btnDupliCheck.Enabled = False
                    txtLoginName.Text = DR("LoginName")
                    txtLoginMobile.Text = DR("LoginMobile").ToString
                    txtLoginEmail.Text = DR("LoginEmail").ToString
                    txtLoginEtcMemo.Text = DR("LoginEtcMemo").ToString
                    chkUseTF.Checked = DR("UseTF")
                    chkMobileTF.Checked = DR("MobileTF")
                    chkAdminPermitTF.Checked = DR("AdminPermitTF")
                    chkAllMemberShowTF.Checked = DR("AllMemberShowTF")
                    chkAllGroupShowTF.Checked = DR("AllGroupShowTF")
                    chkOutReserveTF.Checked = DR("OutReserveTF")
                    chkMenuMemberPaymentTF.Checked = DR("MenuMemberPaymentTF")
                    chkMenuReserveTF.Checked = DR("MenuReserveTF")
                    chkMenuCounselTF.Checked = DR("MenuCounselTF")
                    chkMenuAttendTF.Checked = DR("MenuAttendTF")
                    chkMenuPointTF.Checked = DR("MenuPointTF")
                    chkMenuFileTF.Checked = DR("MenuFileTF")
                    chkMenuLogisTF.Checked = DR("MenuLogisTF")
                    chkMenuPaymentTF.Checked = DR("MenuPaymentTF")
                    chkMenuStatusTF.Checked = DR("MenuStatusTF")
                    chkMenuProductTF.Checked = DR("MenuProductTF")
                    chkMenuStockTF.Checked = DR("MenuStockTF")
                    chkMenuAgentTF.Checked = DR("MenuAgentTF")
                    chkMenuAccountTF.Checked = DR("MenuAccountTF")
                    chkMenuStaffTF.Checked = DR("MenuStaffTF")

                    chkPermitMemberAddTF.Checked = DR("PermitMemberAddTF")
                    chkPermitMemberRemoveTF.Checked = DR("PermitMemberRemoveTF")
                    chkPermitInfoAddTF.Checked = DR("PermitInfoAddTF")
                    chkPermitInfoRemoveTF.Checked = DR("PermitInfoRemoveTF")
                    chkPermitMemberUserTF.Checked = DR("PermitMemberUserTF")
                    chkSmsTF.Checked = DR("SmsTF")
                    chkExcelTF.Checked = DR("ExcelTF")
                    chkPrintTF.Checked = DR("PrintTF")
                    chkPrintFormTF.Checked = DR("PrintFormTF")
                    ' NameMaskingTF holds three states: 0 is off, 1 is on with the type switch on,
                    ' and 2 is on with the switch off. Any other value leaves both controls as
                    ' they were.
                    Select Case CInt(DR("NameMaskingTF"))
                        Case 0
                            chkNameMaskingTF.Checked = False
                        Case 1
                            chkNameMaskingTF.Checked = True
                            chkNameMaskingTypeTF.Checked = True
                        Case 2
                            chkNameMaskingTF.Checked = True
                            chkNameMaskingTypeTF.Checked = False
                    End Select
                    chkMaskingListTF.Checked = DR("MaskingListTF")
                    ' The switch shows the inverse of the stored MaskingAllTF value.
                    chkMaskingAllTF.Checked = Not DR("MaskingAllTF")
                    ' A record without a login ID gets its web and mobile login boxes forced off
                    ' and disabled. This keeps the ID and password checks in fnFormValidCheck from
                    ' running for it.
                    If txtLoginId.Text.Length > 0 Then
                        blnLoginUserTF = True
                    Else
                        chkUseTF.Checked = False
                        chkMobileTF.Checked = False
                        chkUseTF.Enabled = False
                        chkMobileTF.Enabled = False
                    End If
                Next
            End If

        Catch ex As Exception
            ' Errors are reported under the form's caption, and Finally restores the cursor
            ' whether or not loading failed.
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when every applicable check passes, showing a message and focusing the
    ''' offending field on the first failure. The panel and both buttons are disabled before
    ''' checking, and none of the Return paths here turns them back on.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        If txtLoginName.Text.Length = 0 Then
            ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtLoginName.Focus()
            Return False
        End If

        ' Or evaluates both sides. The ID rules apply when either web or mobile login is ticked.
        If chkUseTF.Checked Or chkMobileTF.Checked Then
            ' The allowed length is 6 to 14 inclusive: a 5-character ID is rejected and a
            ' 14-character ID passes.
            If txtLoginId.Text.Length < 6 Or txtLoginId.Text.Length > 14 Then
                ShowMsg("아이디는 6~14자로 입력하여 주세요.", MsgBoxStyle.Exclamation)
                txtLoginId.Focus()
                Return False
            End If
            If Not fnValidSpCharTF(txtLoginId.Text) Then
                ShowMsg("아이디에 특수 문자는 사용할 수 없습니다.", MsgBoxStyle.Exclamation)
                txtLoginId.Focus()
                Return False
            End If
            ' An ID box that is still enabled is taken to mean the duplicate check has not passed
            ' yet. update_info disables the box for IDs that already exist.
            If txtLoginId.Enabled Then
                ShowMsg("아이디 중복 여부를 확인하여 주세요.", MsgBoxStyle.Exclamation)
                txtLoginId.Focus()
                Return False
            End If
            ' A new record must always pass fnPwdInputCheck. An edit with both password boxes left
            ' blank skips the check.
            If intLoginKey = 0 Then
                If Not fnPwdInputCheck() Then Return False
            Else
                If txtLoginPwd.Text.Length > 0 Or txtLoginPwd2.Text.Length > 0 Then
                    If Not fnPwdInputCheck() Then Return False
                End If
            End If
        End If
        Return True
    End Function

End Class

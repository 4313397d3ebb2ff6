' Runs the Save button of the system settings dialog and the handlers for its home-page link and
' gallery sections. On Save, the form is checked first, then options are written to My.Settings,
' then the auto-start value in the Run registry key, and then five stored procedures that save the
' configuration for the logged-in user. The home-page address must pass a duplicate check before
' it can be saved, and the Enabled state of the check button records whether that check is still
' pending. A class field, intKey, holds the selected gallery photo. Edit, delete and reorder read
' it and treat 0 as no selection, and each change reloads the list through update_gallery.
Imports System.Data.SqlClient
Imports Microsoft.Win32

Partial Public Class frmConfigSystem
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Checks run in a fixed order, and each failing check stops the save before anything is
    ''' written. ViewPnlConfig is given the letter of the section that needs attention. After the
    ''' checks, three separate Try blocks cover local settings, registry and database, so a failure
    ''' in the first two is reported but does not stop the later blocks.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If chkUsePaymentTF.Checked = False Then
            ' Answering No leaves member sales off and the save goes on. Yes turns the checkbox
            ' back on, so the value saved below and the unmember check that follows both see it as
            ' checked.
            If FUNC_MSGBOX.ShowMsg("회원 판매 기능 비활성시 상품 설정 등의 전반적인 기능을 사용할 수 없게 됩니다." & vbCrLf & "회원 판매 기능을 활성화 하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.Yes Then
                chkUsePaymentTF.Checked = True
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------
        If chkUseUnMemberTF.Checked = True Then
            ' Unmember mode needs at least one of sales, reservation or counsel. For example, with
            ' all three unchecked the save is refused, but with only reservation checked it goes
            ' on.
            If chkUsePaymentTF.Checked = False And chkUseReserveTF.Checked = False And chkUseCounselTF.Checked = False Then
                Call FUNC_MSGBOX.ShowMsg("비회원 메뉴를 사용할 경우 판매, 예약, 상담 메뉴 중 하나는 반드시 사용하셔야 합니다.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("Q")
                Exit Sub
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------
        If chkVitaHomeTF.Checked = True Then
            ' When the home page is on, an empty address is refused first. A typed address is then
            ' refused while the duplicate-check button is still enabled, meaning no successful
            ' check has happened since the text last changed.
            If txtOutReserveUrl.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("비타홈 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("A")
                Exit Sub
            ElseIf btnOutReserveUrlDupliCheck.Enabled = True Then
                Call FUNC_MSGBOX.ShowMsg("비타홈 주소의 중복 여부를 확인하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("A")
                Exit Sub
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------
        If cboKioskBackType.fnGetSelectedKey = 0 Then
            ' Background type key 0 is the only type that needs a user file.
            ' cboKioskBackType_SelectedIndexChanged clears the file path for every other type, so
            ' the path saved with other types is empty.
            If txtKioskBackUserFile.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("키오스크 배경 이미지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                ViewPnlConfig("D")
                Exit Sub
            End If
        End If
        '--------------------------------------------------------------------------------------------------------------
        Try
            '프로그램 설정 부분
            My.Settings.CONFIG_KIOSK_AUTO_START_PAYMENT = chkKioskAutoStart.Checked
            ' These assignments change settings in memory only, and they reach disk at
            ' My.Settings.Save. If any line in this block throws, Save is skipped, the error is
            ' reported, and the method goes on to the registry and database steps.
            My.Settings.CONFIG_KIOSK_TASKBAR_VIEW_PAYMENT = chkKioskTaskBar.Checked
            My.Settings.CONFIG_KIOSK_TOPMOST_PAYMENT = chkKioskTopMost.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2016.01.07 물품 매출 일괄 입력 버그 때문에 추가
            My.Settings.CONFIG_INSTALLSALE_POPUP_TF = rsInstallSalePopupTF.Checked
            ' These three checkboxes are saved locally on this machine, unlike the options sent to
            ' the database further down.
            My.Settings.CONFIG_INSTALLSALE_AUTOMEMBER_TF = chkInstallSaleAutoMemberTF.Checked
            My.Settings.CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF = chkInstallSaleAutoMembershipTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2015.10.19 회원 목록에서 바로 조회 하는 기능 추가
            My.Settings.CONFIG_MAIN_MEMBER_LIST_TF = chkMainMemberListTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2015.09.25 회원정보 표시 방식 선택
            My.Settings.CONFIG_MEMBERINFO_VIEW_MODE = cboMemberInfoViewMode.fnGetSelectedCode
            '--------------------------------------------------------------------------------------------------------------
            '2017.01.05 회원 매출 분석 결과 출력 옵션 추가
            My.Settings.CONFIG_HEAVY_RESULT_OPTION = cboHeavyResultOption.fnGetSelectedKey
            ' Both values come from fnGetSelectedKey, so the stored value is the combo's key and
            ' not its display text.
            My.Settings.CONFIG_EXCEL_CODEPAGE = cboExcelCodePage.fnGetSelectedKey
            '--------------------------------------------------------------------------------------------------------------
            '2018.02.09 중복 실행 처리 방식
            My.Settings.CONFIG_DUPLICATE_RUN_TYPE = cboConfigDuplicateRunType.fnGetSelectedKey
            ' This local setting is saved here, while the registry step below is what actually
            ' makes the program start with Windows.
            My.Settings.CONFIG_AUTO_START = chkAutoStartTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2017.09.25 종료 확인 사용 유무
            My.Settings.CONFIG_PROGRAM_EXIT_CONFIRM_TF = chkProgramExitConfirmTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2019.01.14 팝업창 비프음 사용 유무
            My.Settings.CONFIT_MSGBOX_SOUND_TF = chkMsgBoxSoundTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '2023.10.03 베타 개발 사용자 전용 설정
            My.Settings.CONFIG_BETA_USER_TF = chkBetaUserTF.Checked
            '--------------------------------------------------------------------------------------------------------------
            '회원 관리 탭 아이콘 버튼 빠른 등록 설정

            My.Settings.CONFIG_MAIN_FAST_ADD = cboFastAdd.fnGetSelectedKey

            '--------------------------------------------------------------------------------------------------------------
            My.Settings.Save()
        Catch ex As Exception
            ' Reporting here does not leave the method, so the registry and database steps still
            ' run after a local settings failure.
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
        '자동 실행 처리
        Try
            ' CreateSubKey opens each level, or creates it if absent, down to the machine-wide Run
            ' key. Writing under LocalMachine needs administrator rights. Any failure in this
            ' block is reported when auto start is on, while CONFIG_AUTO_START has already been saved above.
            Using rkApp As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\run")
            ' The Run value points to the executable in Application.StartupPath, so it follows
            ' wherever the program is installed.
            If chkAutoStartTF.Checked = True Then
                rkApp.SetValue("RenriLia", Application.StartupPath & "\RenriLia.exe")
            Else
                ' Writing an empty value first makes sure the name exists, because
                ' RegistryKey.DeleteValue with a name alone throws when the value is missing.
                rkApp.SetValue("RenriLia", "")
                rkApp.DeleteValue("RenriLia")
            End If
            End Using
        Catch ex As Exception
            ' Registry errors are reported only when auto start is being turned on. A failure
            ' while turning it off is dropped without a message.
            If chkAutoStartTF.Checked Then Call FUNC_COMMON.fnErrorReport(Text, ex)

        End Try
        ' The five procedures run in order, and each is keyed by VARS_LOGIN_USER_KEY. If one
        ' throws, the calls already made are not undone here. The global variables and
        ' DialogResult below are then not set, so the dialog stays open with the error reported.
        Try
            Me.Cursor = Cursors.WaitCursor

            '환경 설정 기본 업데이트
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_CONFIG", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@ProgramName", txtProgramName.Text), _
                                            New SqlParameter("@DefaultSort", cboDefaultSort.fnGetSelectedCode), _
                                            New SqlParameter("@PayUIType", cboPayUIType.fnGetSelectedKey), _
                                            New SqlParameter("@PayItemSize", cboPayItemSize.fnGetSelectedKey), _
                                            New SqlParameter("@UseAutoMemberOverTF", cboUseAutoMemberOverTF.fnGetSelectedKey), _
                                            New SqlParameter("@DoubleClickPopupTF", cboDoubleClickPopupTF.fnGetSelectedKey), _
                                            New SqlParameter("@DoubleClickCounselTF", cboDoubleClickCounselTF.fnGetSelectedKey), _
                                            New SqlParameter("@AdminUserUseComboTF", rsAdminUserUseComboTF.Checked), _
                                            New SqlParameter("@Etc1Name", txtEtc1Name.Text), _
                                            New SqlParameter("@Etc2Name", txtEtc2Name.Text))


            '홈페이지 설정 업데이트
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOME_UPDATE", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@VitaHomeTF", chkVitaHomeTF.Checked), _
                                            New SqlParameter("@OutReserveUrl", txtOutReserveUrl.Text), _
                                            New SqlParameter("@NoticeMent", txtNoticeMent.Text), _
                                            New SqlParameter("@CompanyInfoTF", chkCompanyInfoTF.Checked), _
                                            New SqlParameter("@InnoPayTF", chkInnoPayTF.Checked), _
                                            New SqlParameter("@OutReserveTF", chkOutReserveTF.Checked) _
                                            )

            '설정 메뉴 사용 업데이트

            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MENUUSE_UPDATE", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@UseCompanyTF", chkUseCompanyTF.Checked), _
                                            New SqlParameter("@UsePhotoTF", chkUsePhotoTF.Checked), _
                                            New SqlParameter("@UseUnMemberTF", chkUseUnMemberTF.Checked), _
                                            New SqlParameter("@UseNorlaLioTF", chkUseNorlaLioTF.Checked), _
                                            New SqlParameter("@UseMsgTF", chkUseMsgTF.Checked), _
                                            New SqlParameter("@UseLockerTF", chkUseLockerTF.Checked), _
                                            New SqlParameter("@UseTagTF", chkUseTagTF.Checked), _
                                            New SqlParameter("@UseFriendTF", chkUseFriendTF.Checked), _
                                            New SqlParameter("@UsePaymentTF", chkUsePaymentTF.Checked), _
                                            New SqlParameter("@UseMemoTF", chkUseMemoTF.Checked), _
                                            New SqlParameter("@UseLogisTF", chkUseLogisTF.Checked), _
                                            New SqlParameter("@UseReserveTF", chkUseReserveTF.Checked), _
                                            New SqlParameter("@UseCounselTF", chkUseCounselTF.Checked), _
                                            New SqlParameter("@UseAgreeTF", chkUseAgreeTF.Checked), _
                                            New SqlParameter("@UseAttendTF", chkUseAttendTF.Checked), _
                                            New SqlParameter("@UseFileTF", chkUseFileTF.Checked), _
                                            New SqlParameter("@UseCidTF", chkUseCidTF.Checked), _
                                            New SqlParameter("@UsePointTF", chkUsePointTF.Checked), _
                                            New SqlParameter("@UseStockTF", chkUseStockTF.Checked), _
                                            New SqlParameter("@UseAgentTF", chkUseAgentTF.Checked), _
                                            New SqlParameter("@UseStaffTF", chkUseStaffTF.Checked), _
                                            New SqlParameter("@UseBizTF", chkUseBizTF.Checked), _
                                            New SqlParameter("@UsePlanTF", chkUsePlanTF.Checked) _
                                            )


            '직접입력 설정 업데이트
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_CUSTOMNAME_UPDATE", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                           New SqlParameter("@MemberNo", txtMemberNo.Text), _
                                           New SqlParameter("@MemberName", txtMemberName.Text), _
                                           New SqlParameter("@CallName", txtCallName.Text), _
                                           New SqlParameter("@NickName", txtNickName.Text), _
                                           New SqlParameter("@MemberGroup", txtMemberGroup.Text), _
                                           New SqlParameter("@AgeRange", txtAgeRange.Text), _
                                           New SqlParameter("@UserName", txtUserNameCustom.Text), _
                                           New SqlParameter("@Mobile1", txtMobile1.Text), _
                                           New SqlParameter("@Mobile2", txtMobile2.Text), _
                                           New SqlParameter("@TelNum", txtTel.Text), _
                                           New SqlParameter("@FaxNum", txtFax.Text), _
                                           New SqlParameter("@TelMemo", txtTelMemo.Text), _
                                           New SqlParameter("@RegReason", txtRegReason.Text), _
                                           New SqlParameter("@AdverChannel", txtAdverChannel.Text), _
                                           New SqlParameter("@CarName", txtCarName.Text), _
                                           New SqlParameter("@CarNumber", txtCarNumber.Text), _
                                           New SqlParameter("@Birth", txtBirth.Text), _
                                           New SqlParameter("@Wedding", txtWedding.Text), _
                                           New SqlParameter("@MemberPoint", txtMemberPoint.Text) _
                                           )

            '키오스크 설정 업데이트
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KIOSK_PAYMENT_UPDATE", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@KioskTitle", txtKioskTitle.Text), _
                                            New SqlParameter("@OneLineNotice", txtOneLineNotice.Text), _
                                            New SqlParameter("@FooterTitle", txtFooterTitle.Text), _
                                            New SqlParameter("@PaymentTableSize", cboPaymentTableSize.fnGetSelectedKey), _
                                            New SqlParameter("@PaymentTableAlign", cboPaymentTableAlign.fnGetSelectedKey), _
                                            New SqlParameter("@KeypadHiddenTF", chkKeypadHiddenTF.Checked), _
                                            New SqlParameter("@KioskBackType", cboKioskBackType.fnGetSelectedKey), _
                                            New SqlParameter("@KioskBackUserFile", txtKioskBackUserFile.Text), _
                                            New SqlParameter("@ShowMemberNameTF", chkShowMemberNameTF.Checked), _
                                            New SqlParameter("@ShowPointTF", chkShowPointTF.Checked))


            '설정 변경시 바로 반영하는 전역변수 수정

            VARS.VARS_DEFAULT_SORT = cboDefaultSort.fnGetSelectedCode
            ' The globals are updated only after all five database calls return without error, so
            ' parts of the program that read them pick up the new values straight away, without
            ' loading them again from the server.
            VARS.VARS_DOUBLE_POPUP = cboDoubleClickPopupTF.fnGetSelectedKey
            VARS.VARS_DOUBLE_COUNSEL = cboDoubleClickCounselTF.fnGetSelectedKey
            VARS.VARS_PAY_ITEM_SIZE = cboPayItemSize.fnGetSelectedKey
            VARS_CUSTOMNAME.CUSTOM_NAME_ETC1 = txtEtc1Name.Text
            VARS_CUSTOMNAME.CUSTOM_NAME_ETC2 = txtEtc2Name.Text

            '-----------------------------------------------------------------------------------------------------------
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "[설정] 시스템 설정 변경", 0, 0, 0, 0, False)
            ' The success message and the work log entry come only after every database write and
            ' global update in this block has finished.
            FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
            ' Setting DialogResult closes the form when it was shown with ShowDialog and tells the
            ' caller that settings changed. Every early exit above leaves it unset.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            ' Any database failure lands here. The cursor is still restored in Finally, and the
            ' form stays open so the user can retry.
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any edit to the address, even typing back the address that was already checked, turns the
    ''' duplicate-check button on again. btnOk_Click then refuses to save until a new check passes.
    ''' </summary>
    Private Sub txtOutReserveUrl_TextChanged(sender As Object, e As EventArgs) Handles txtOutReserveUrl.TextChanged
        btnOutReserveUrlDupliCheck.Enabled = True
    End Sub

    ''' <summary>
    ''' The address is checked locally before it goes to the server. It must be non-empty, 5 to 16
    ''' characters long, pass fnValidSpCharTF, and contain no dot or slash. For example, "abc" fails
    ''' on length and "my.shop" fails on the dot, and both get the same message.
    ''' </summary>
    Private Sub btnOutReserveUrlDupliCheck_Click(sender As Object, e As EventArgs) Handles btnOutReserveUrlDupliCheck.Click
        If txtOutReserveUrl.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("비타홈 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf txtOutReserveUrl.Text.Length < 5 Or txtOutReserveUrl.Text.Length > 16 Then
            Call FUNC_MSGBOX.ShowMsg("비타홈 주소는 5자 이상, 16자 이하 영문, 숫자만 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf RiverControl.RcUserLib.fnValidSpCharTF(txtOutReserveUrl.Text) = False Then
            Call FUNC_MSGBOX.ShowMsg("비타홈 주소는 5자 이상, 16자 이하 영문, 숫자만 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf txtOutReserveUrl.Text.Contains(".") Or txtOutReserveUrl.Text.Contains("/") Then
            Call FUNC_MSGBOX.ShowMsg("비타홈 주소는 5자 이상, 16자 이하 영문, 숫자만 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The procedure returns a scalar, which is converted with CInt and then CShort. Zero
            ' means no other user holds the address. Any other value, or a conversion error
            ' reported in Catch, leaves the button enabled, so saving stays blocked.
            If CShort(CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_SELECT_URL_DUPLICHECK", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@OutReserveUrl", txtOutReserveUrl.Text)))) = 0 Then
                Call FUNC_MSGBOX.ShowMsg("멋진 URL입니다. 사용하셔도 좋습니다.", MsgBoxStyle.Information)
                ' Disabling the button marks the current text as checked, and this is the state
                ' that btnOk_Click requires before it will save.
                btnOutReserveUrlDupliCheck.Enabled = False
            Else
                Call FUNC_MSGBOX.ShowMsg("아쉽지만 누군가 사용중이거나 사용할 수 없는 URL입니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOutReserveUrlShow_Click(sender As Object, e As EventArgs) Handles btnOutReserveUrlShow.Click
        If txtOutReserveUrl.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("링크 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Opens the typed address appended to the fixed site prefix. It works even when the
        ' address has not passed the duplicate check.
        Call RiverControl.RcUserLib.fnShowWebPage("http://homepage.example/" & txtOutReserveUrl.Text)
    End Sub

    Private Sub btnOutReserveUrlCopy_Click(sender As Object, e As EventArgs) Handles btnOutReserveUrlCopy.Click
        If txtOutReserveUrl.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("링크 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Copies the same full link that btnOutReserveUrlShow_Click opens. The clipboard receives
        ' plain text, and a confirmation message follows.
        System.Windows.Forms.Clipboard.SetData(DataFormats.Text, "http://homepage.example/" & txtOutReserveUrl.Text)
        Call FUNC_MSGBOX.ShowMsg("복사하기가 완료되었습니다. 필요한 곳에 붙여넣기를 하세요.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Although named for chkOutReserveTF, this handler is attached to chkVitaHomeTF. Unchecking
    ''' the home page disables both the link panel and the gallery panel, so their buttons cannot be
    ''' used.
    ''' </summary>
    Private Sub chkOutReserveTF_CheckedChanged() Handles chkVitaHomeTF.CheckedChanged
        pnlOutReserve.Enabled = chkVitaHomeTF.Checked
        pnlVitaHomeGallery.Enabled = chkVitaHomeTF.Checked
    End Sub

    Private Sub btnShopInfo_Click(sender As Object, e As EventArgs) Handles btnShopInfo.Click
        Try
            ' Using disposes the shop info dialog once ShowDialog returns. intShopKey is assigned
            ' before the dialog is shown, and any error from creating or showing it is reported
            ' instead of thrown.
            Using frmConfigShopInfo As New RenriLia.frmConfigShopInfo(0)
            With frmConfigShopInfo
                .intShopKey = 1
                .ShowDialog()
            End With
            End Using
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the company info dialog modally and disposes it on return. Nothing here depends on how
    ''' that dialog closes.
    ''' </summary>
    Private Sub btnCompanyInfo_Click(sender As Object, e As EventArgs) Handles btnCompanyInfo.Click
        Try
            Using frmConfigCompanyInfo As New RenriLia.frmConfigCompanyInfo(0)
            With frmConfigCompanyInfo
                .ShowDialog()
            End With
            End Using
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)

        End Try
    End Sub

    '갤러리 사진 등록 및 정보 변경
    Private Sub lvGallery_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvGallery.SelectedIndexChanged
        ' Stores the GalleryKey of the selected row in the class field intKey. Edit, delete and
        ' the move buttons read this field, and they treat 0 as nothing selected.
        intKey = CType(lvGallery.fnSelectKey("GalleryKey"), Integer)
    End Sub

    ''' <summary>
    ''' The limit is checked against the rows currently in the list. With 20 photos listed, the add
    ''' dialog is not opened at all.
    ''' </summary>
    Private Sub btnGalleryAdd_Click(sender As Object, e As EventArgs) Handles btnGalleryAdd.Click
        Dim intCount As Integer = lvGallery.Items.Count
        If intCount = 20 Then
            Call FUNC_MSGBOX.ShowMsg("갤러리 사진을 최대 20개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmConfig As New frmVitaHomeGalleryAdd()
            With frmConfig
                ' The list is reloaded only when the add dialog returns OK, so a cancelled dialog
                ' leaves the list as it was.
                If .ShowDialog() = DialogResult.OK Then
                    Call update_gallery()
                End If
            End With
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnGalleryModify_Click(sender As Object, e As EventArgs) Handles btnGalleryModify.Click
        Call sbGalleryModify()
    End Sub

    Private Sub lvGallery_DoubleClick(sender As Object, e As EventArgs) Handles lvGallery.DoubleClick
        Call sbGalleryModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and a double-click on the list. It opens the same dialog that
    ''' adding uses, but here it passes the selected key as intGalleryKey, which the add path never
    ''' sets.
    ''' </summary>
    Private Sub sbGalleryModify()
        If intKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수정할 사진을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frmConfig As New frmVitaHomeGalleryAdd()
            With frmConfig
                ' The key is set before ShowDialog, so it is in place while the dialog is open. An
                ' OK result reloads the list.
                .intGalleryKey = intKey
                If .ShowDialog() = DialogResult.OK Then
                    Call update_gallery()
                End If
            End With
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting takes two steps: first the database row through CS_CFG_HOME_GALLERY_DELETE, and
    ''' then the image file on the FTP server. The file is removed only when the procedure returns a
    ''' positive number.
    ''' </summary>
    Private Sub btnGalleryRemove_Click(sender As Object, e As EventArgs) Handles btnGalleryRemove.Click
        If intKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("삭제할 사진을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' This is the last confirmation before deleting. Answering No exits before the cursor
        ' changes or any server call is made.
        If FUNC_MSGBOX.ShowMsg("선택한 사진을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            ' A return value of 0 or less is treated as a failed delete and produces a generic
            ' error message. In that case intKey and the list are left unchanged.
            Dim intRvScd As Integer = CType(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_DELETE", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@GalleryKey", intKey)), Integer)
            If intRvScd > 0 Then
                '사진 ftp에서 삭제
                Try
                    ' FTP errors are caught and dropped without a message, so a missing or locked
                    ' file does not undo the database delete or stop the success message.
                    Using ftps As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        ftps.Connect()
                        ' The file path is WorkDir + "gallery/" + (user key Mod 10) +
                        ' "/gallery_{user}_{gallery}.jpg". For example, user key 1234 and gallery
                        ' 7 give the path gallery/4/gallery_1234_7.jpg under the work directory.
                        Call ftps.DeleteFile(String.Format("{0}gallery/{1}/gallery_{2}_{3}.jpg", VARS_FTP.FtpWorkDir, VARS.VARS_LOGIN_USER_KEY Mod 10, VARS.VARS_LOGIN_USER_KEY, intKey))
                    End Using
                Catch ex As Exception

                End Try
                ' The selection is cleared because the deleted row is gone. Without this, edit or
                ' delete could still act on the removed key.
                intKey = 0
                '-----------------------------------------------------------------------------------------------------------
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 갤러리 사진 삭제", 0, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("선택한 사진이 삭제되었습니다.", MsgBoxStyle.Information)
                ' The list is reloaded so it no longer shows the deleted photo.
                Call update_gallery()
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Both intKey and a selected list item are required, because the neighbour is found by the
    ''' item's position in the list while the swap uses intKey.
    ''' </summary>
    Private Sub btnGalleryUp_Click(sender As Object, e As EventArgs) Handles btnGalleryUp.Click
        If intKey = 0 Or lvGallery.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("순서를 변경할 사진을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intChangeKey As Integer = 0
            ' At index 0 nothing happens and there is no message. The first photo cannot move up.
            If lvGallery.SelectedItems(0).Index > 0 Then
                ' The GalleryKey of the row above is read from that item's Tag. The procedure then
                ' swaps the two keys' positions on the server, and update_gallery shows the new
                ' order.
                intChangeKey = RiverControl.RcCode.fnCtype(lvGallery.Items.Item(lvGallery.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("GalleryKey")
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_UPDATE_SWAP", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@Key1", intKey), _
                                                New SqlParameter("@Key2", intChangeKey))
                Call update_gallery()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnGalleryUp_Click, swapping with the row below instead.
    ''' </summary>
    Private Sub btnGalleryDown_Click(sender As Object, e As EventArgs) Handles btnGalleryDown.Click
        If intKey = 0 Or lvGallery.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("순서를 변경할 사진을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intChangeKey As Integer = 0
            ' The last row (Index = Count - 1) is skipped, so for example with 5 photos the one at
            ' index 4 cannot move down.
            If lvGallery.SelectedItems(0).Index < lvGallery.Items.Count - 1 Then
                intChangeKey = RiverControl.RcCode.fnCtype(lvGallery.Items.Item(lvGallery.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("GalleryKey")
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_UPDATE_SWAP", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@Key1", intKey), _
                                                New SqlParameter("@Key2", intChangeKey))
                Call update_gallery()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Only a file chosen with OK replaces the path. Cancel keeps the earlier path.
    ''' </summary>
    Private Sub btnOpenBackFile_Click(sender As Object, e As EventArgs) Handles btnOpenBackFile.Click
        Try
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                txtKioskBackUserFile.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Key 0 is the background type that uses a user file, so only that type enables the file
    ''' picker. Any other type clears the path so that an old file is not saved with it.
    ''' </summary>
    Private Sub cboKioskBackType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKioskBackType.SelectedIndexChanged
        If cboKioskBackType.fnGetSelectedKey = 0 Then
            btnOpenBackFile.Enabled = True
        Else
            btnOpenBackFile.Enabled = False
            ' Clearing the path here means the check in btnOk_Click can only fail when type 0 is
            ' chosen with no file picked.
            txtKioskBackUserFile.Text = ""
        End If
    End Sub

End Class

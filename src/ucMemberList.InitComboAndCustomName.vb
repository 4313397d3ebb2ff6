' Fills this control's combo boxes and date pickers, optionally relabels its ch-prefixed controls,
' and exposes a way to run update_list from outside. sbInitCombo fills one master combo per
' category through FUNC_COMBO, then passes that master with each same-category combo (suffixes
' such as Term, Rent, Addr, Tag) to RcCode.fnSetComboCopy. It also builds small fixed code lists
' by hand as RcCode items and sets date ranges relative to Now. sbInitCustomName writes the shared
' CUSTOM_NAME_* values into the Text of the ch-prefixed controls, but only when CUSTOM_NAME_SET_TF
' is True. Both methods read the same CUSTOM_NAME_* globals, so a changed name appears in combo
' prompts and in labels alike.
Partial Public Class ucMemberList
    Inherits uc00UserControl

    ''' <summary>
    ''' Every master combo is filled before any fnSetComboCopy call that takes it as the first
    ''' argument, so each group keeps a fill-then-copy order. The CUSTOM_NAME_* prompts here are
    ''' used whether or not CUSTOM_NAME_SET_TF is set, unlike sbInitCustomName.
    ''' </summary>
    Private Sub sbInitCombo()
        ' The Windows Forms designer creates the control to draw it, and DesignMode is True there.
        ' The guard keeps every data-filling call below from running inside the designer.
        If Not Me.DesignMode Then

            ' frmSearchDetail.fnSetCombo runs first, before any of this control's own combos are
            ' filled.
            Call frmSearchDetail.fnSetCombo()
            ' The two Boolean arguments go straight to the helper; cboMemberStatusAll then serves
            ' as the source for the status combos below.
            Call FUNC_COMBO.fnSetAutoComboMemberStatus(cboMemberStatusAll, True, False)

            '회원상태 콤보 복사
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusModify)
            ' Each call passes the filled cboMemberStatusAll as the first argument and a
            ' same-category combo as the second. Adding a combo to this category means adding a
            ' line here after the master fill.
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusAlbum)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusPrivacy)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusCompany)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusBank)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberStatusAll, cboMemberStatusEvent)

            '회원그룹 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroupAll, CUSTOM_NAME_MEMBERGROUP & " 선택")
            ' The group master is filled just above, with a prompt built from
            ' CUSTOM_NAME_MEMBERGROUP followed by " 선택". Its copy list also takes in Term, Rent,
            ' Memo, File and Locker combos, which the status list above does not.
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupTerm)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupModify)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupAlbum)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupPrivacy)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupCompany)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupMemo)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupFile)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupBank)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupLocker)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberGroupAll, cboMemberGroupEvent)

            '태그 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboTag(cboMemberTagAll, "태그 선택")
            ' The tag master uses a fixed "태그 선택" prompt rather than a CUSTOM_NAME value. Its copy
            ' targets differ from the group list: Memo and File are absent here.
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagTerm)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagModify)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagAlbum)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagPrivacy)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagCompany)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagBank)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagLocker)
            Call RiverControl.RcCode.fnSetComboCopy(cboMemberTagAll, cboMemberTagEvent)

            '입력담당자 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserNameAll, CUSTOM_NAME_USERNAME & " 선택", False)
            ' The user-name fill passes False as its last argument, and the combo filled above is
            ' the master for the copies below. Locker is not among the copy targets here, though
            ' it is in the group and tag lists.
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameTerm)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameModify)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameAlbum)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNamePrivacy)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameCompany)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameMemo)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameFile)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameBank)
            Call RiverControl.RcCode.fnSetComboCopy(cboUserNameAll, cboUserNameEvent)

            '년령대 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRangeTerm, CUSTOM_NAME_AGERANGE & " 선택")
            ' No "All" combo exists for age range, so cboAgeRangeTerm is both the first filled and
            ' the source. The gender, registration-reason and advertising-channel groups below
            ' repeat this shape with the same four targets.
            Call RiverControl.RcCode.fnSetComboCopy(cboAgeRangeTerm, cboAgeRangeRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboAgeRangeTerm, cboAgeRangeAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboAgeRangeTerm, cboAgeRangeTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboAgeRangeTerm, cboAgeRangeAlbum)

            '성별 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboGender(cboGenderTerm, "성별 선택")
            Call RiverControl.RcCode.fnSetComboCopy(cboGenderTerm, cboGenderTerm)
            Call RiverControl.RcCode.fnSetComboCopy(cboGenderTerm, cboGenderRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboGenderTerm, cboGenderAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboGenderTerm, cboGenderTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboGenderTerm, cboGenderAlbum)

            '가입경로 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboRegReason(cboRegReasonTerm, CUSTOM_NAME_REGREASON & " 선택")
            ' The prompt comes from CUSTOM_NAME_REGREASON, so a renamed category also renames this
            ' combo's first entry.
            Call RiverControl.RcCode.fnSetComboCopy(cboRegReasonTerm, cboRegReasonRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboRegReasonTerm, cboRegReasonAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboRegReasonTerm, cboRegReasonTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboRegReasonTerm, cboRegReasonAlbum)

            '광고채널 콤보 복사
            Call FUNC_COMBO.fnSetAutoComboAdverChannel(cboAdverChannelTerm, CUSTOM_NAME_ADVERCHANNEL & " 선택")
            ' The advertising-channel master, like the other Term-sourced masters, feeds only
            ' Rent, Addr, Tag and Album.
            Call RiverControl.RcCode.fnSetComboCopy(cboAdverChannelTerm, cboAdverChannelRent)
            Call RiverControl.RcCode.fnSetComboCopy(cboAdverChannelTerm, cboAdverChannelAddr)
            Call RiverControl.RcCode.fnSetComboCopy(cboAdverChannelTerm, cboAdverChannelTag)
            Call RiverControl.RcCode.fnSetComboCopy(cboAdverChannelTerm, cboAdverChannelAlbum)

            '지역 콤보
            Call RiverControl.RcCombo.fnSetComboWeatherArea(cboMemberAreaAll, "지역 선택")

            '상품그룹 콤보
            cboProductGroupTerm.Items.Add(New RiverControl.RcCode("상품 그룹 선택", {"-1"}))
            ' The placeholder with code "-1" goes in by hand before the fill call, which gets an
            ' empty prompt argument. Its own fill then follows the placeholder rather than sitting
            ' ahead of it.
            Call FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroupTerm, "")
            ' Selecting index 0 shows the first item in the list as the starting choice.
            cboProductGroupTerm.SelectedIndex = 0

            '은행명 콤보
            Call RiverControl.RcCombo.fnSetComboBank(cboBankName, "은행 선택")

            '동의상태 콤보
            cboAgreeStatus.Items.Add(New RiverControl.RcCode("동의상태", {-2}))
            ' The placeholder carries -2 so it stays apart from -1 (미정), 1 (동의) and 0 (철회). These
            ' codes are Integer literals, while the other hand-built combos below store strings
            ' such as "-1".
            cboAgreeStatus.Items.Add(New RiverControl.RcCode("미정", {-1}))
            cboAgreeStatus.Items.Add(New RiverControl.RcCode("동의", {1}))
            cboAgreeStatus.Items.Add(New RiverControl.RcCode("철회", {0}))
            ' Index 0 is the -2 placeholder, so the combo starts with no agreement state chosen.
            cboAgreeStatus.SelectedIndex = 0

            '사용구분 콤보
            cboUseTF.Items.Add(New RiverControl.RcCode("사용 구분", {"-1"}))
            ' Codes here are strings: "-1" for the placeholder, "1" for 사용중 and "0" for 미사용. So
            ' "0" is a real choice here, not an empty one.
            cboUseTF.Items.Add(New RiverControl.RcCode("사용중", {"1"}))
            cboUseTF.Items.Add(New RiverControl.RcCode("미사용", {"0"}))
            cboUseTF.SelectedIndex = 0

            '성별구분 콤보
            cboGenderDiv.Items.Add(New RiverControl.RcCode("성별 구분", {"-1"}))
            ' The placeholder is "-1", and "0" means 공용, which is a real option, so code reading
            ' this value cannot treat "0" as unset. "1" is 남 and "2" is 여.
            cboGenderDiv.Items.Add(New RiverControl.RcCode("공용", {"0"}))
            cboGenderDiv.Items.Add(New RiverControl.RcCode("남", {"1"}))
            cboGenderDiv.Items.Add(New RiverControl.RcCode("여", {"2"}))
            cboGenderDiv.SelectedIndex = 0

            '기념일 콤보
            RiverControl.RcCombo.fnSetComboMonth(cboEventMonth, "", "")
            ' The month combo gets empty prompt and value arguments. The day combo gets the prompt
            ' "일" with value "0", and then index 0 is selected.
            RiverControl.RcCombo.fnSetComboDay(cboEventDay, "일", CStr(0))
            cboEventDay.SelectedIndex = 0
            ' Here the placeholder takes code "0", not the "-1" used above, and the 1 and 2
            ' entries carry the CUSTOM_NAME_BIRTH and CUSTOM_NAME_WEDDING labels. Any code that
            ' tests for "no selection" on this combo has to check "0".
            cboEventDiv.Items.Add(New RiverControl.RcCode("기념일 구분", {"0"}))
            cboEventDiv.Items.Add(New RiverControl.RcCode(CUSTOM_NAME_BIRTH, {"1"}))
            cboEventDiv.Items.Add(New RiverControl.RcCode(CUSTOM_NAME_WEDDING, {"2"}))
            cboEventDiv.SelectedIndex = 0

            'Memo 대표 여부
            chkMemoOnlyTF.Checked = My.Settings.CONFIG_MEMBER_MEMO_ONLY_TF

            '가입기간 날짜
            dtpMemberListTermReg.fnSetStartDate = Now.AddMonths(-3)
            ' The registration range runs from three months before Now to one month after, a
            ' four-month window. AddMonths clamps to the last valid day, so on day 31, stepping
            ' into a 30-day month gives day 30. Now also carries the current time of day.
            dtpMemberListTermReg.fnSetEndDate = Now.AddMonths(1)

            '상담기간 날짜
            dtpMemberListTerm.fnSetStartDate = Now.AddMonths(-1)
            ' The consultation range covers one month back to one month ahead of Now, a two-month
            ' window around today.
            dtpMemberListTerm.fnSetEndDate = Now.AddMonths(1)

            '대여기간 날짜
            dtpMemberListRent.fnSetStartDate = Now.AddMonths(-1)
            ' The rental range uses the same two-month window. In the pickers after it, only the
            ' photo picker's start is set; the memo, file and delay pickers instead use
            ' fnSetDateThisMonth.
            dtpMemberListRent.fnSetEndDate = Now.AddMonths(1)

            '사진날짜 초기
            dtpPhotoRegDate.fnSetStartDate = Now.AddMonths(-1)

            '메모날짜 초기
            dtpMemoDate.fnSetDateThisMonth()

            '파일날짜 초기
            dtpFileDate.fnSetDateThisMonth()

            '연기등록날짜 초기
            dtpDelayDate.fnSetDateThisMonth()

        End If

    End Sub

    ''' <summary>
    ''' Relabels the ch-prefixed controls with the configurable names. When CUSTOM_NAME_SET_TF is
    ''' not True, no Text changes and the texts from the designer stay. The same constants also feed
    ''' the combo prompts in sbInitCombo, where no flag is checked.
    ''' </summary>
    Private Sub sbInitCustomName()
        ' With the flag False the method returns without touching any control. A run with the flag
        ' True changes labels until some other code sets them again.
        If CUSTOM_NAME_SET_TF = True Then
            ' Age-range labels are set across a broad set of suffixes, including Delay and Locker,
            ' which have no age-range combo in sbInitCombo.
            chAgeRangeAll.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeTerm.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeRent.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeModify.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeAddr.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeTag.Text = CUSTOM_NAME_AGERANGE
            chAgeRangePrivacy.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeCompany.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeMemo.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeFile.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeDelay.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeBank.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeLocker.Text = CUSTOM_NAME_AGERANGE
            chAgeRangeEvent.Text = CUSTOM_NAME_AGERANGE
            ' The user-name label is set only for the All, Term, Rent, Modify, Tag and Memo
            ' variants. Other suffixes keep their designer text even with the flag on.
            chUserNameAll.Text = CUSTOM_NAME_USERNAME
            chUserNameTerm.Text = CUSTOM_NAME_USERNAME
            chUserNameRent.Text = CUSTOM_NAME_USERNAME
            chUserNameModify.Text = CUSTOM_NAME_USERNAME
            chUserNameTag.Text = CUSTOM_NAME_USERNAME
            chUserNameMemo.Text = CUSTOM_NAME_USERNAME

            '회원번호
            chMemberNoAll.Text = CUSTOM_NAME_MEMBERNO

            '회원명
            chMemberNameAll.Text = CUSTOM_NAME_MEMBERNAME

            '호칭
            chCallNameAll.Text = CUSTOM_NAME_CALLNAME

            '닉네임
            chNickNameAll.Text = CUSTOM_NAME_NICKNAME

            '회원그룹
            chMemberGroupAll.Text = CUSTOM_NAME_MEMBERGROUP

            '가입경로
            chRegReasonAll.Text = CUSTOM_NAME_REGREASON

            '광고채널
            chAdverChannelAll.Text = CUSTOM_NAME_ADVERCHANNEL

            '첫번째 휴대전화번호
            chMobile1All.Text = CUSTOM_NAME_MOBILE1

            '두번째 휴대전화번호
            chMobile2All.Text = CUSTOM_NAME_MOBILE2

            '자동차명
            chCarNameAll.Text = CUSTOM_NAME_CARNAME

            '차번호
            chCarNumberAll.Text = CUSTOM_NAME_CARNUMBER

            '생년월일
            chBirthAll.Text = CUSTOM_NAME_BIRTH

            '포인트
            chMemberPointAll.Text = CUSTOM_NAME_MEMBERPOINT

            '개인정보
            chEtc1Modify.Text = CUSTOM_NAME_ETC1
            chEtc2Modify.Text = CUSTOM_NAME_ETC2

            '기간별 - 회원번호
            chMemberNoTerm.Text = CUSTOM_NAME_MEMBERNO

            '기간별 - 회원명
            chMemberNameTerm.Text = CUSTOM_NAME_MEMBERNAME

            '기간별 - 호칭
            chCallNameTerm.Text = CUSTOM_NAME_CALLNAME

            '기간별 - 닉네임
            chNickNameTerm.Text = CUSTOM_NAME_NICKNAME

            '기간별 - 회원그룹
            chMemberGroupTerm.Text = CUSTOM_NAME_MEMBERGROUP

            '기간별 - 첫번째 휴대전화번호
            chMobile1Term.Text = CUSTOM_NAME_MOBILE1

            '대여 - 회원번호
            chMemberNoRent.Text = CUSTOM_NAME_MEMBERNO

            '대여 - 회원명
            chMemberNameRent.Text = CUSTOM_NAME_MEMBERNAME

            '대여 - 호칭
            chCallNameRent.Text = CUSTOM_NAME_CALLNAME

            '대여 - 닉네임
            chNickNameRent.Text = CUSTOM_NAME_NICKNAME

            '대여 - 회원그룹
            chMemberGroupRent.Text = CUSTOM_NAME_MEMBERGROUP

            '대여 - 첫번째 휴대전화번호
            chMobile1Rent.Text = CUSTOM_NAME_MOBILE1

            '수정 - 회원번호
            chMemberNoModify.Text = CUSTOM_NAME_MEMBERNO

            '수정 - 회원명
            chMemberNameModify.Text = CUSTOM_NAME_MEMBERNAME

            '수정 - 호칭
            chCallNameModify.Text = CUSTOM_NAME_CALLNAME

            '수정 - 닉네임
            chNickNameModify.Text = CUSTOM_NAME_NICKNAME

            '수정 - 회원그룹
            chMemberGroupModify.Text = CUSTOM_NAME_MEMBERGROUP

            '수정 - 가입경로
            chRegReasonModify.Text = CUSTOM_NAME_REGREASON

            '수정 - 광고채널
            chAdverChannelModify.Text = CUSTOM_NAME_ADVERCHANNEL

            '수정 - 첫번째 휴대전화번호
            chMobile1Modify.Text = CUSTOM_NAME_MOBILE1

            '수정 - 두번째 휴대전화번호
            chMobile2Modify.Text = CUSTOM_NAME_MOBILE2

            '수정 - 집전화번호
            chTelModify.Text = CUSTOM_NAME_TELNUM

            '수정 - 팩스번호
            chFaxModify.Text = CUSTOM_NAME_FAXNUM

            '수정 - 일정메모
            chTelMemoModify.Text = CUSTOM_NAME_TELMEMO

            '수정 - 자동차명
            chCarNameModify.Text = CUSTOM_NAME_CARNAME

            '수정 - 차번호
            chCarNumberModify.Text = CUSTOM_NAME_CARNUMBER

            '수정 - 생년월일
            chBirthModify.Text = CUSTOM_NAME_BIRTH

            '수정 - 포인트
            chMemberPointModify.Text = CUSTOM_NAME_MEMBERPOINT

            '개인정보
            chEtc1Modify.Text = CUSTOM_NAME_ETC1
            chEtc2Modify.Text = CUSTOM_NAME_ETC2

            '기준주소 - 회원번호
            chMemberNoAddr.Text = CUSTOM_NAME_MEMBERNO

            '기준주소 - 회원명
            chMemberNameAddr.Text = CUSTOM_NAME_MEMBERNAME

            '기준주소 - 호칭
            chCallNameAddr.Text = CUSTOM_NAME_CALLNAME

            '기준주소 - 닉네임
            chNickNameAddr.Text = CUSTOM_NAME_NICKNAME

            '기준주소 - 회원그룹
            chMemberGroupAddr.Text = CUSTOM_NAME_MEMBERGROUP

            '기준주소 - 첫번째 휴대전화번호
            chMobile1Addr.Text = CUSTOM_NAME_MOBILE1

            '문자태그 - 회원번호
            chMemberNoTag.Text = CUSTOM_NAME_MEMBERNO

            '문자태그 - 회원명
            chMemberNameTag.Text = CUSTOM_NAME_MEMBERNAME

            '문자태그 - 호칭
            chCallNameTag.Text = CUSTOM_NAME_CALLNAME

            '문자태그 - 닉네임
            chNickNameTag.Text = CUSTOM_NAME_NICKNAME

            '문자태그 - 회원그룹
            chMemberGroupTag.Text = CUSTOM_NAME_MEMBERGROUP

            '문자태그 - 첫번째 휴대전화번호
            chMobile1Tag.Text = CUSTOM_NAME_MOBILE1

            '개인정보동의 - 회원번호
            chMemberNoPrivacy.Text = CUSTOM_NAME_MEMBERNO

            '개인정보동의 - 회원명
            chMemberNamePrivacy.Text = CUSTOM_NAME_MEMBERNAME

            '개인정보동의 - 호칭
            chCallNamePrivacy.Text = CUSTOM_NAME_CALLNAME

            '개인정보동의 - 닉네임
            chNickNamePrivacy.Text = CUSTOM_NAME_NICKNAME

            '개인정보동의 - 회원그룹
            chMemberGroupPrivacy.Text = CUSTOM_NAME_MEMBERGROUP

            '개인정보동의 - 첫번째 휴대전화번호
            chMobile1Privacy.Text = CUSTOM_NAME_MOBILE1

            '기업등록증 - 회원번호
            chMemberNoCompany.Text = CUSTOM_NAME_MEMBERNO

            '기업등록증 - 회원명
            chMemberNameCompany.Text = CUSTOM_NAME_MEMBERNAME

            '기업등록증 - 호칭
            chCallNameCompany.Text = CUSTOM_NAME_CALLNAME

            '기업등록증 - 닉네임
            chNickNameCompany.Text = CUSTOM_NAME_NICKNAME

            '기업등록증 - 첫번째 휴대전화번호
            chMobile1Company.Text = CUSTOM_NAME_MOBILE1

            '메모 - 회원번호
            chMemberNoMemo.Text = CUSTOM_NAME_MEMBERNO

            '메모 - 회원명
            chMemberNameMemo.Text = CUSTOM_NAME_MEMBERNAME

            '메모 - 호칭
            chCallNameMemo.Text = CUSTOM_NAME_CALLNAME

            '메모 - 닉네임
            chNickNameMemo.Text = CUSTOM_NAME_NICKNAME

            '메모 - 회원그룹
            chMemberGroupMemo.Text = CUSTOM_NAME_MEMBERGROUP

            '메모 - 첫번째 휴대전화번호
            chMobile1Memo.Text = CUSTOM_NAME_MOBILE1

            '파일 - 회원번호
            chMemberNoFile.Text = CUSTOM_NAME_MEMBERNO

            '파일 - 회원명
            chMemberNameFile.Text = CUSTOM_NAME_MEMBERNAME

            '파일 - 호칭
            chCallNameFile.Text = CUSTOM_NAME_CALLNAME

            '파일 - 닉네임
            chNickNameFile.Text = CUSTOM_NAME_NICKNAME

            '파일 - 회원그룹
            chMemberGroupFile.Text = CUSTOM_NAME_MEMBERGROUP

            '파일 - 첫번째 휴대전화번호
            chMobile1File.Text = CUSTOM_NAME_MOBILE1

            '연기 - 회원번호
            chMemberNoDelay.Text = CUSTOM_NAME_MEMBERNO

            '연기 - 회원명
            chMemberNameDelay.Text = CUSTOM_NAME_MEMBERNAME

            '연기 - 호칭
            chCallNameDelay.Text = CUSTOM_NAME_CALLNAME

            '연기 - 닉네임
            chNickNameDelay.Text = CUSTOM_NAME_NICKNAME

            '연기 - 회원그룹
            chMemberGroupDelay.Text = CUSTOM_NAME_MEMBERGROUP

            '연기 - 첫번째 휴대전화번호
            chMobile1Delay.Text = CUSTOM_NAME_MOBILE1

            '계좌 - 회원번호
            chMemberNoBank.Text = CUSTOM_NAME_MEMBERNO

            '계좌 - 회원명
            chMemberNameBank.Text = CUSTOM_NAME_MEMBERNAME

            '계좌 - 호칭
            chCallNameBank.Text = CUSTOM_NAME_CALLNAME

            '계좌 - 닉네임
            chNickNameBank.Text = CUSTOM_NAME_NICKNAME

            '계좌 - 회원그룹
            chMemberGroupBank.Text = CUSTOM_NAME_MEMBERGROUP

            '계좌 - 첫번째 휴대전화번호
            chMobile1Bank.Text = CUSTOM_NAME_MOBILE1

            '사물함 - 회원번호
            chMemberNoLocker.Text = CUSTOM_NAME_MEMBERNO

            '사물함 - 회원명
            chMemberNameLocker.Text = CUSTOM_NAME_MEMBERNAME

            '사물함 - 호칭
            chCallNameLocker.Text = CUSTOM_NAME_CALLNAME

            '사물함 - 닉네임
            chNickNameLocker.Text = CUSTOM_NAME_NICKNAME

            '사물함 - 회원그룹
            chMemberGroupLocker.Text = CUSTOM_NAME_MEMBERGROUP

            '사물함 - 첫번째 휴대전화번호
            chMobile1Locker.Text = CUSTOM_NAME_MOBILE1

            '기념일 - 회원번호
            chMemberNoEvent.Text = CUSTOM_NAME_MEMBERNO

            '기념일 - 회원명
            chMemberNameEvent.Text = CUSTOM_NAME_MEMBERNAME

            '기념일 - 호칭
            chCallNameEvent.Text = CUSTOM_NAME_CALLNAME

            '기념일 - 닉네임
            chNickNameEvent.Text = CUSTOM_NAME_NICKNAME

            '기념일 - 회원그룹
            chMemberGroupEvent.Text = CUSTOM_NAME_MEMBERGROUP

            '기념일 - 첫번째 휴대전화번호
            chMobile1Event.Text = CUSTOM_NAME_MOBILE1

        End If
    End Sub

    ''' <summary>
    ''' A public entry point, so code outside this control can run update_list without reaching its
    ''' internals.
    ''' </summary>
    Public Sub fnCallRefresh()

        ' All the work is in update_list. This method adds no checks or state of its own around
        ' the call.
        Call update_list()

    End Sub

End Class

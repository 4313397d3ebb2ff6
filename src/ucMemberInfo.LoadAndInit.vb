' Hosts the member list screen. Its constructors and properties take an optional member key and
' search keyword, and the Load handler then runs a fixed order of steps. First it applies custom
' column captions, then fills the filter combos, then applies menu and permission flags, which
' hide buttons and remove list columns. After that it sets up the list columns, marks loading as
' complete, refreshes the list and, if a member key was given, passes it to the detail control.
' The reserve and attend column flags start True and are cleared during the permission step when
' those features are off.
Imports System.Data.SqlClient
Partial Public Class ucMemberInfo
    Inherits System.Windows.Forms.UserControl

    Public WithEvents btnCouponSmsSend As RiverControl.RiverButtonTop
    Public WithEvents btnMemberPoint As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentAddService As RiverControl.RiverButtonTop

    Public WithEvents btnExcel As RiverControl.RiverButtonTop
    Public WithEvents btnMemberAuth As RiverControl.RiverButtonTop
    Public WithEvents btnFormPrint As RiverControl.RiverButtonTop
    Public WithEvents imgArrow As ImageList

    ' 이벤트 
    Public Event MemberPhoneCall As MemberPhoneCallEventHandler

    ' 변수 
    ' #####################################################################################
    Dim dt As New DataTable
    Dim dv As New DataView

    ' 2019-08-12 입국별 조정 TRUE
    Dim blnColumnReserveTF As Boolean = True
    ''' <summary>
    ''' Both flags default to True and are cleared only in sbInitPermit, when the matching feature's
    ''' column is removed from the list.
    ''' </summary>
    Dim blnColumnAttendTF As Boolean = True
    ' ###########################

    ' 외부에서 호출할때 셋팅되는 변수 
    Dim intMemberKey As Integer = 0
    '  외부에서 검색어 유입
    Dim frmSearchDetail As New frmMemberSearchOptions
    Dim strSeedKeyword As String = ""

    ' 내부 변수 
    Dim intCurIndex As Integer = 0, strSortText As String = VARS_DEFAULT_SORT, strSort As String = "", strAscDsc As String = ""

    ''' <summary>
    ''' Stays False until Load has finished initialising; it is set just before the first
    ''' update_list call.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub
    ''' <summary>
    ''' Only stores the key and keyword. The detail control receives the key later, in Load, after
    ''' the list has been filled.
    ''' </summary>
    Public Sub New(ByVal InMemberKey As Integer, Optional SearchKeyword As String = "")

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = InMemberKey
        strSeedKeyword = SearchKeyword
    End Sub
    Public Sub New(ByVal SearchKeyword As String)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        strSeedKeyword = SearchKeyword
    End Sub

    ' 외부 속성:  외부에서 사용할 속성 지정
    Public Property fnSetMemberKey() As Integer
        Get
            Return intMemberKey
        End Get
        Set(ByVal value As Integer)
            ' Unlike the Load path, setting the key here passes it straight to the detail control,
            ' even when the value is zero or negative.
            intMemberKey = value
            UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
        End Set
    End Property
    Public Property fnSetSearchKeyword() As String
        Get
            Return strSeedKeyword
        End Get
        Set(ByVal value As String)
            strSeedKeyword = value
        End Set
    End Property




    ' 외부 메소드 : 외부에서 사용할 메소드 지정
    Private Sub ucMemberInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DoubleBuffered = True
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles()


        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        fnSetListViewColumnItem()

        lvMember.ContextMenuStrip = Nothing
        ' Only the width comes from the saved setting; the panel keeps its designer height.
        pnlListSize.Size = New System.Drawing.Size(My.Settings.CONFIG_MEMBERINFO_LIST_SIZE, pnlListSize.Size.Height)

        ' Set before update_list so the flag already reads True during the first list refresh.
        FORM_LOAD_COMPLETE_TF = True

        update_list()
        ' A key of zero, the default, leaves the detail control untouched.
        If intMemberKey > 0 Then
            UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
        End If


    End Sub
    Private Sub sbInitPermit()
        ' Skips the runtime menu and permission globals when the control is open in the designer.
        If Me.DesignMode Then
            Exit Sub
        End If

        '결제
        Dim _USE_PAYMENT = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        ' Each IIf turns the combined flag into a Boolean by comparing its string form with
        ' "True". Any other rendering, such as "False", gives False.
        cboProduct.Enabled = IIf(_USE_PAYMENT.ToString = "True", True, False)

        btnPaymentAdd.Visible = IIf(_USE_PAYMENT.ToString = "True", True, False)
        ' The service button follows the payment flag only when at least one payment service
        ' exists. With a count of 0 it is hidden even if payment is enabled.
        If VARS_PAYMENT_SERVICE_COUNT > 0 Then
            btnPaymentAddService.Visible = IIf(_USE_PAYMENT.ToString = "True", True, False)
        Else
            btnPaymentAddService.Visible = False
        End If

        If Not (VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF) Then
            ' Disposing these column headers removes the payment columns from the list, so they
            ' cannot be shown again until the control is recreated.
            chProductName.Dispose()
            chPayDate.Dispose()
        End If

        Dim _USE_RESERVE = VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF
        btnReserveAdd.Visible = IIf(_USE_RESERVE.ToString = "True", True, False)
        If Not (VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF) Then
            ' Recording the removal in the flag keeps code that reads blnColumnReserveTF in step
            ' with the missing column.
            chReserveInfo.Dispose()

            ' 2019-08-12 입국별 조정 : 예약 사용 안할 경우 체크
            blnColumnReserveTF = False
            ' ###########################################
        End If

        Dim _USE_COUNSEL = VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF
        btnCounselAdd.Visible = IIf(_USE_COUNSEL.ToString = "True", True, False)

        Dim _USE_ATTEND = VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF
        btnMemberAttend.Visible = IIf(_USE_ATTEND.ToString = "True", True, False)
        If Not (VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF) Then
            chAttend.Dispose()

            ' 2019-08-12 입국별 조정 : 출석체크 사용 안할 경우 체크
            blnColumnAttendTF = False
            ' ###########################################
        End If

        Dim _USE_POINT = VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF
        btnMemberPoint.Visible = IIf(_USE_POINT.ToString = "True", True, False)
        If Not (VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF) Then
            chPoint.Dispose()
        End If

        btnMemberAdd.Visible = IIf(VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF.ToString = "True", True, False)
        btnMemberRemove.Visible = IIf(VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF.ToString = "True", True, False)

        ' Enabled state depends only on the info-add permission, separately from the visibility
        ' set above. A button can therefore be visible but disabled.
        btnPaymentAddService.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)
        btnPaymentAdd.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)
        btnReserveAdd.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)
        btnCounselAdd.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)
        btnMemberAttend.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)
        btnMemberPoint.Enabled = IIf(VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF.ToString = "True", True, False)


        ' One combined message flag controls the SMS, email, auth and coupon SMS buttons together.
        Dim _USE_MSG = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnSmsSend.Visible = IIf(_USE_MSG.ToString = "True", True, False)

        btnEmailSend.Visible = IIf(_USE_MSG.ToString = "True", True, False)


        btnMemberAuth.Visible = IIf(_USE_MSG.ToString = "True", True, False)

        btnCouponSmsSend.Visible = IIf(_USE_MSG.ToString = "True", True, False)

        Dim _USE_EXCEL = VARS_MENUUSE.VARS_EXCEL_TF
        btnExcel.Visible = IIf(_USE_EXCEL.ToString = "True", True, False)

        btnFormPrint.Visible = IIf(VARS_MENUUSE.VARS_PRINT_FORM_TF.ToString = "True", True, False)

        ' Each separator line shows only if at least one button in its group is visible.
        ' btnMemberModify is not set in this method, so its existing visibility also counts. For
        ' example, if add and remove are hidden but modify is visible, lblLine1 stays visible.
        If btnMemberAdd.Visible Or btnMemberModify.Visible Or btnMemberRemove.Visible Then
            lblLine1.Visible = True
        Else
            lblLine1.Visible = False
        End If
        If btnPaymentAddService.Visible Or btnPaymentAdd.Visible Or btnReserveAdd.Visible Or btnCounselAdd.Visible Or btnMemberAttend.Visible Or btnMemberPoint.Visible Then
            lblLine2.Visible = True
        Else
            lblLine2.Visible = False
        End If
        If btnSmsSend.Visible Or btnMemberAuth.Visible Or btnExcel.Visible Or btnCouponSmsSend.Visible Or btnEmailSend.Visible Or btnFormPrint.Visible Then
            lblLine3.Visible = True
        Else
            lblLine3.Visible = False
        End If

    End Sub
    Private Sub sbInitCombo()
        If Me.DesignMode Then
            Exit Sub
        End If

        ' The detail search form's combos are filled here, during Load, even though this method
        ' does not show the form.
        Call frmSearchDetail.fnSetCombo()

        FUNC_COMBO.fnSetAutoComboMemberStatus(cboMemberStatus, True, False)

        Call fnSetAutoComboProduct(Me.cboProduct, "상품 선택")

        ' The caption text uses the custom member group name, so the placeholder matches any
        ' renamed caption.
        Call fnSetAutoComboGroup(Me.cboMemberGroup, CUSTOM_NAME_MEMBERGROUP & " 선택")

        Call fnSetAutoComboTag(Me.cboMemberTag, "태그 선택")

        Call fnSetAutoComboLoginUserName(Me.cboUserName, CUSTOM_NAME_USERNAME & " 선택", False)

        Call RiverControl.RcCombo.fnSetComboWeatherArea(Me.cboMemberArea, "지역 선택")

    End Sub
    Private Sub sbInitCustomName()
        ' When no custom names are set, every column header keeps its designer text.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = False Then
        Else
            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chCallName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME           '접객명 추가
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chTelNum.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM
            chTelMemo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO
            chCarNumber.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME
            chPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
            chEtcInfo1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            chEtcInfo2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2


            '초기화 시 사용자 정의 회원 필드 - 가입사유 , 유입경로 추가
            chRegReason.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            chAdverChannel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL

        End If
    End Sub

    ''' <summary>
    ''' Exposes the list refresh so that outside callers can reload it after changes.
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub

    Public Sub fnCallMemberInfoPopup()
        ' The popup opens only for a positive key, with the hosting form passed as its parent.
        If intMemberKey > 0 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

End Class

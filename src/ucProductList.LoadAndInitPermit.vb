' Sets up the product list control on load: it fills the combo boxes, applies the current user's
' menu and permission settings, sets FORM_LOAD_COMPLETE_TF and then refreshes the list.
' sbInitPermit reads only global state from VARS, VARS_MENUUSE and VARS_CID; nothing is passed in.
' It changes the control in two ways: it enables or disables the Excel and print buttons, and it
' disposes whole tab pages whose menu is switched off. Because tabs are removed before update_list
' runs, the first refresh only sees the tabs this user is allowed.
Imports System.Data.SqlClient

Imports RiverControl
Imports RiverSchedule

Imports System
Imports System.Drawing.Drawing2D
Imports System.Net.Mail

Partial Public Class ucProductList
    Inherits uc00UserControl

    ''' <summary>
    ''' Declared WithEvents so Handles clauses in the class can bind to their events; sbInitPermit
    ''' never changes these controls.
    ''' </summary>
    Public WithEvents Panel10 As Panel
    Public WithEvents Panel11 As Panel
    Public WithEvents btnModifyAllProductModify As RiverControl.RiverButtonTop
    Public WithEvents btnModifyAllRemove As RiverControl.RiverButtonTop
    Public WithEvents btnModifyAllModify As RiverControl.RiverButtonTop
    Public WithEvents Label9 As Label
    Public WithEvents Label10 As Label
    Public WithEvents btnModifyAllProductDetail As RiverControl.RiverButtonTop
    Public WithEvents btnModifyAllRefresh As RiverControl.RiverButtonTop
    Public WithEvents btnAgentDetail As RiverControl.RiverButtonTop
    Public WithEvents btnTranPrint As RiverControl.RiverButtonTop
    Public WithEvents btnStockAgentDetail As RiverControl.RiverButtonTop
    Public WithEvents btnStockProductDetail As RiverControl.RiverButtonTop
    Public WithEvents btnStockRemoveAll As RiverControl.RiverButtonTop


    ''' <summary>
    ''' The order matters: permissions are applied after the combos are filled, and
    ''' FORM_LOAD_COMPLETE_TF is True before update_list, so any code reading it during that first
    ''' refresh sees True.
    ''' </summary>
    Private Sub ucProductList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCombo()
        sbInitPermit()
        FORM_LOAD_COMPLETE_TF = True

        update_list()
    End Sub
    Private Sub sbInitPermit()
        ' The settings come from global state, so in the designer the method returns at once and
        ' leaves every button and tab as laid out.
        If Me.DesignMode = True Then Exit Sub

        Dim VARS_ADMIN_TF As Boolean = VARS.VARS_ADMIN_TF
        ' True only for a logged-in user without admin permission, e.g. key 5 with
        ' VARS_ADMIN_PERMIT_TF False gives True, while key 0 gives False whatever the permit flag
        ' is.
        Dim VARS_USER_TF As Boolean = VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And Not VARS_MENUUSE.VARS_ADMIN_PERMIT_TF

        Dim VARS_USE_COMPANY_TF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim VARS_MENU_COMPANY_TF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF

        Dim VARS_USE_LOCKER_TF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim VARS_MENU_LOCKER_TF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim VARS_USE_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim VARS_MENU_MEMBER_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        ' Both the member-payment menu flag and the payment use flag must be True for this to be
        ' True.
        Dim VARS_USE_PAYMENT_MEMBER_TF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim VARS_USE_PAYMENT_COUNT As Integer = VARS.VARS_PAYMENT_RENT_COUNT
        Dim VARS_USE_PAYMENT_LOCKER_COUNT As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT


        Dim VARS_USE_MEMO_TF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VARS_MENU_MEMO_TF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VARS_USE_RESERVE_TF As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim VARS_MENU_RESERVE_TF As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF
        Dim VARS_USE_COUNSEL_TF As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim VARS_MENU_COUNSEL_TF As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF


        ' The apply, approval and cloth locals are read from the attend, point and file settings
        ' respectively, not from settings of their own names.
        Dim VARS_USE_APPLY_TF As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim VARS_MENU_APPLY_TF As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF

        Dim VARS_USE_APPROVAL_TF As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim VARS_MENU_APPROVAL_TF As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF

        Dim VARS_USE_CLOTH_TF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim VARS_MENU_CLOTH_TF As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim VARS_USE_FILE_TF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF


        Dim VARS_USE_LOGIS_TF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim VARS_MENU_LOGIS_TF As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim VARS_USE_LOGIS_MEMBER_TF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF


        Dim VARS_PERMIT_MEMBER_ADD_TF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim VARS_PERMIT_MEMBER_REMOVE_TF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        Dim VARS_PERMIT_INFO_ADD_TF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim VARS_PERMIT_INFO_REMOVE_TF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

        Dim VARS_SMS_TF As Boolean = VARS_MENUUSE.VARS_SMS_TF


        Dim VARS_EXCEL_TF As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
        ' One Excel setting drives all three Excel buttons together.
        btnProductStockExcel.Enabled = VARS_EXCEL_TF
        btnAgentExcel.Enabled = VARS_EXCEL_TF
        btnStockExcel.Enabled = VARS_EXCEL_TF

        Dim VARS_PRINT_TF As Boolean = VARS_MENUUSE.VARS_PRINT_TF
        ' One print setting drives all three print buttons together.
        btnProductStockPrint.Enabled = VARS_PRINT_TF
        btnAgentPrint.Enabled = VARS_PRINT_TF
        btnStockPrint.Enabled = VARS_PRINT_TF

        Dim VARS_PRINT_FORM_TF As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF


        '상태변경권한
        Dim VARS_MENU_PAYMENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim VARS_MENU_STATUS_TF As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF


        '제품목록
        Dim VARS_MENU_PRODUCT_TF As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        ' Disposing a tab page also removes it from its parent, so the tab vanishes rather than
        ' just being hidden; the IsDisposed checks keep a page from being disposed twice if this
        ' runs again.
        If VARS_MENU_PRODUCT_TF = False Then
            If tabProduct.IsDisposed = False Then tabProduct.Dispose()
            If tabProductModifyAll.IsDisposed = False Then tabProductModifyAll.Dispose()
        End If

        Dim VARS_USE_STOCK_TF As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim VARS_MENU_STOCK_TF As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF
        ' Both flags must be True to keep the stock tab, e.g. use True with menu False gives
        ' False, and tabProductStock is disposed.
        If (VARS_USE_STOCK_TF And VARS_MENU_STOCK_TF) = False Then
            If tabProductStock.IsDisposed = False Then tabProductStock.Dispose()
        End If


        Dim VARS_USE_AGENT_TF As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim VARS_MENU_AGENT_TF As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF
        ' Same rule for the agent tab: either flag False removes tabAgent.
        If (VARS_USE_AGENT_TF And VARS_MENU_AGENT_TF) = False Then
            If tabAgent.IsDisposed = False Then tabAgent.Dispose()
        End If


        Dim VARS_MENU_ACCOUNT_TF As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
        ' tabStock is tied to the account menu flag, not to the stock flags above.
        If VARS_MENU_ACCOUNT_TF = False Then
            If tabStock.IsDisposed = False Then tabStock.Dispose()

        End If

        Dim VARS_USE_NONMEMBER_TF As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF


        Dim VAR_CID_OPEN As Boolean = VARS_CID.VAR_CID_OPEN
        ' The count is the Length of VARS_KAKAO_SENDER_KEY as it stands at load time.
        Dim VARS_KAKAO_SENDER_KEY_COUNT As Integer = VARS.VARS_KAKAO_SENDER_KEY.Length


        '----------------------------------------------------------------------------
        '테스트 모드일 경우
        '----------------------------------------------------------------------------
        Dim VARS_LOGIN_TEST_MODE_TF As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF

    End Sub

End Class

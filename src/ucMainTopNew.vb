' Builds the main window's top bar and forwards its label clicks to the host as events. It also
' opens settings windows from the config menu and switches between the head company's shops.
' initMainTop must run before the shop list or its label can be used. Picking a shop rewrites the
' global login user key and company title, then raises HeadUserChange for the host to react.
Imports System.Data.SqlClient

''' <summary>
''' The top bar of frmMainMdi5: the shop's name and the buttons whose events the main window
''' handles, and the 설정 menu that opens the settings windows. The shop switch lists the head company's shops and makes the chosen one current.
''' </summary>
Public Class ucMainTopNew
    ''' <summary>
    ''' Raised for the host to handle; apart from HeadUserChange and MyPage, the control does no
    ''' work of its own before raising them.
    ''' </summary>
    Public Event MyPage()
    Public Event Add()
    Public Event Search()
    Public Event InstallSale()
    Public Event CustomerBoard()
    Public Event Tutorial()
    Public Event MenuVisibleChange()
    Public Event HeadUserChange()
    Public Event Logout()

    ''' <summary>The 설정 menu: each settings window by its title.</summary>
    Private ReadOnly configWindows As New Dictionary(Of String, Func(Of Form)) From {
        {"매장 정보 변경", Function() New frmConfigShopInfo(0) With {.intShopKey = 1}},
        {"사업자 정보", Function() New frmConfigCompanyInfo(0)},
        {"기초 자료 설정", Function() New frmConfigBasic},
        {"시스템 설정", Function() New frmConfigSystem("")},
        {"메시지 설정", Function() New frmConfigMessage("")},
        {"서비스 연동", Function() New frmConfigService("")},
        {"예약 설정", Function() New frmConfigReserve("")},
        {"출입 설정", Function() New frmConfigAttend("")},
        {"상담 설정", Function() New frmConfigCounsel},
        {"출력물 설정", Function() New frmConfigReceipt("")},
        {"직원 기초 자료", Function() New frmConfigStaff},
        {"이용약관 설정", Function() New frmConfigAgreement("")},
        {"입력 양식 설정", Function() New frmConfigBizTemplate}}

    Public Sub initMainTop()
        lblCompanyTitle.Text = VARS_LOGIN_COMPANY_TITLE
        Try
            ' Cleared first, so calling initMainTop again after a switch rebuilds the list with
            ' the new current shop disabled.
            cmsHeadUser.Items.Clear()
            ' The shops are requested with RemoveTF 0 and StatusUse 1, and each menu item keeps
            ' its DataRow in Tag for cmsHeadUser_ItemClicked.
            Dim dtHeadUser As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT_HEADCOMPANY_LIST", {
                                    New SqlParameter("@HeadUserKey", VARS_LOGIN_HEADUSER_KEY),
                                    New SqlParameter("@RemoveTF", 0),
                                    New SqlParameter("@StatusUse", 1),
                                    New SqlParameter("@SearchKeyword", "")})
            For Each dr As DataRow In dtHeadUser.Rows
                Dim tsItem As ToolStripItem = cmsHeadUser.Items.Add(dr("HeadCompanyName").ToString)
                tsItem.Tag = dr
                ' The current shop is listed but disabled, so it can't be picked again.
                tsItem.Enabled = CInt(dr("UserKey")) <> VARS_LOGIN_USER_KEY
            Next
            ' With one shop or none there is nothing to switch to, so the label stays hidden and
            ' CallHeadList does nothing.
            lblHeadUser.Visible = cmsHeadUser.Items.Count > 1
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Name, ex)
        End Try
    End Sub

    Public Sub CallMenuVisible()
        RaiseEvent MenuVisibleChange()
    End Sub

    Public Sub CallMemberSearch()
        RaiseEvent Search()
    End Sub

    Public Sub CallHeadList()
        If lblHeadUser.Visible Then cmsHeadUser.Show(lblHeadUser, 0, lblHeadUser.Height)
    End Sub

    Private Sub cmsHeadUser_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmsHeadUser.ItemClicked
        Dim dr As DataRow = e.ClickedItem.Tag
        ' Only the globals change here; the title label and the disabled item are refreshed by
        ' initMainTop, not by this handler.
        VARS_LOGIN_USER_KEY = CInt(dr("UserKey"))
        VARS_LOGIN_COMPANY_TITLE = dr("HeadCompanyName").ToString
        RaiseEvent HeadUserChange()
    End Sub

    Private Sub lblMyPage_Click(sender As Object, e As EventArgs) Handles lblMyPage.Click
        Dim aform As New frmConfigMyPage("")
        aform.ShowDialog()
        ' Raised after the My Page dialog closes, whatever its result.
        RaiseEvent MyPage()
    End Sub

    Private Sub lblMenu_Click(sender As Object, e As EventArgs) Handles lblMenu.Click
        RaiseEvent MenuVisibleChange()
    End Sub
    Private Sub lblAdd_Click(sender As Object, e As EventArgs) Handles lblAdd.Click
        RaiseEvent Add()
    End Sub
    Private Sub lblSearch_Click(sender As Object, e As EventArgs) Handles lblSearch.Click
        RaiseEvent Search()
    End Sub
    Private Sub lblInstallSale_Click(sender As Object, e As EventArgs) Handles lblInstallSale.Click
        RaiseEvent InstallSale()
    End Sub
    Private Sub lblCustomerBoard_Click(sender As Object, e As EventArgs) Handles lblCustomerBoard.Click
        RaiseEvent CustomerBoard()
    End Sub
    Private Sub lblTutorial_Click(sender As Object, e As EventArgs) Handles lblTutorial.Click
        RaiseEvent Tutorial()
    End Sub
    Private Sub lblHeadUser_Click(sender As Object, e As EventArgs) Handles lblHeadUser.Click
        CallHeadList()
    End Sub
    Private Sub lblConfig_Click(sender As Object, e As EventArgs) Handles lblConfig.Click
        cmsConfig.Show(lblConfig, 0, lblConfig.Height)
    End Sub
    Private Sub cmsConfig_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmsConfig.ItemClicked
        cmsConfig.Close()
        ' Each item's Tag must hold a Func(Of Form), as the entries of configWindows do. Invoking
        ' it builds a new window on each click, which is then shown modally.
        Dim aform As Form = CType(e.ClickedItem.Tag, Func(Of Form))()
        aform.ShowDialog()
    End Sub
    Private Sub lblLogout_Click(sender As Object, e As EventArgs) Handles lblLogout.Click
        RaiseEvent Logout()
    End Sub
End Class

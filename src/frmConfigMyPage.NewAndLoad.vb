' Fills the settings menu list on load, with each item's Tag holding a section letter and some
' items shown only when login keys match or an admin flag is set. It then runs update_combo,
' update_info and update_company, and disables panels in demo mode or for users failing the
' login-key/admin check. Last, it selects the item at intDisplayIndex and opens the seeded
' section, if any, through ViewPnlConfig.
Partial Public Class frmConfigMyPage
    Inherits RenriLia.frm00ShowDialog

    Private strCurrentMenuIndex As String = ""
    Private intDisplayIndex As Integer = 0

    Private strSeedMenu As String = ""
    ''' <summary>
    ''' An empty SeedMenu skips the ViewPnlConfig call at the end of Load.
    ''' </summary>
    Public Sub New(Optional ByVal SeedMenu As String = "")
        Me.InitializeComponent()

        Me.strSeedMenu = SeedMenu
    End Sub

    Private intKey As Integer = 0
    Private intPayKey As Integer = 0
    Private blnCompanyTF As Boolean = False
    Private intSmsIdx As Integer = 0
    Private dtpRegDate As Date = Now

    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            lvConfig.Items.Add("내 정보", 0).Tag = "A"
            ' Item positions depend on these checks: when both key checks fail, "매장 정보" is index 1
            ' instead of 2.
            If VARS.VARS_LOGIN_HEADUSER_KEY = VARS.VARS_LOGIN_USER_KEY Then
                lvConfig.Items.Add("이용 정보", 0).Tag = "P"
            End If
            lvConfig.Items.Add("매장 정보", 0).Tag = "J"
            lvConfig.Items.Add("사업자 정보", 0).Tag = "B"
            If VARS.VARS_LOGIN_HEADUSER_KEY = VARS.VARS_LOGIN_USER_KEY Then
                lvConfig.Items.Add("멀티 스토어", 0).Tag = "D"
            End If
            lvConfig.Items.Add("알림 설정", 0).Tag = "F"
            ' Or does not short-circuit, so both operands are always evaluated.
            If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = True Then
                lvConfig.Items.Add("결제 내역", 0).Tag = "C"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' These calls run even when building the list threw, since the Catch only reports the
        ' error.
        update_combo()
        update_info()
        update_company()

        If VARS.VARS_LOGIN_TEST_MODE_TF = True Then
            txtUserEmailId.Text = "데모 모드"

            pnlUserInfo.Enabled = False
            pnlUserPlan.Enabled = False
            pnlShopInfo.Enabled = False
            pnlCompanyInfo.Enabled = False

            pnlConfigAutoPush.Enabled = False
            pnlSecurity.Enabled = False
            pnlUserPayment.Enabled = False
        End If

        ' Only the Else branch acts; plan, push, security and payment panels keep whatever state
        ' the demo check left.
        If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = True Then

        Else
            pnlUserInfo.Enabled = False
            pnlShopInfo.Enabled = False
            pnlCompanyInfo.Enabled = False
        End If

        ' With intDisplayIndex at 0 this selects "내 정보", which is added unconditionally.
        lvConfig.Items(intDisplayIndex).Selected = True
        If strSeedMenu.Length > 0 Then
            ViewPnlConfig(strSeedMenu)
        End If
    End Sub


End Class

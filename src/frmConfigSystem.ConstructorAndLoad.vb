' Builds the system-settings form: on load it fills the lvConfig list with settings sections, each
' tagged with a short code, and shows only the sections the logged-in user may use. It then runs
' update_combo and update_info, locks the editing panels in test mode, and selects a starting
' item. If the constructor was given a seed menu, that menu's panel opens last, after the default
' selection.
Partial Public Class frmConfigSystem
    Inherits frm00ShowDialog

    Private strCurrentMenuIndex As String = ""
    Private intDisplayIndex As Integer = 0
    ''' <summary>
    ''' Set only by the constructor; when non-empty, the load handler passes it to ViewPnlConfig
    ''' after the default selection.
    ''' </summary>
    Private strSeedMenu As String = ""

    Private intKey As Integer = 0
    Private intGroupKey As Integer = 0

    Private blnKtTestLoginTF As Boolean = True

    Public Sub New(Optional ByVal SeedMenu As String = "")
        Me.InitializeComponent()
        Me.strSeedMenu = SeedMenu
    End Sub

    Private Sub frmServiceInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor

            '설정의 전체내용을 관리함. 

            If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then
                ' These three sections are added only when the login user key is 0 or admin
                ' permission is set.
                Me.lvConfig.Items.Add("비타홈 설정", 0).Tag = "A"

                Me.lvConfig.Items.Add("비타홈 갤러리", 0).Tag = "A2"

                Me.lvConfig.Items.Add("담당자 관리", 0).Tag = "M"

            End If

            Me.lvConfig.Items.Add("판매 키오스크", 0).Tag = "D"
            Me.lvConfig.Items.Add("후불판매 설정", 0).Tag = "E"


            If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then
                Me.lvConfig.Items.Add("메뉴 사용 설정", 0).Tag = "Q"
                Me.lvConfig.Items.Add("항목 명칭 변경", 0).Tag = "C"
            End If


            ' The logo section appears only when the head user key equals the user key.
            If VARS.VARS_LOGIN_HEADUSER_KEY = VARS.VARS_LOGIN_USER_KEY Then
                Me.lvConfig.Items.Add("로고 설정", 0).Tag = "B"
            End If

            Me.lvConfig.Items.Add("작동 설정", 0).Tag = "I"
            Me.lvConfig.Items.Add("기타 설정", 0).Tag = "H"


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default

        End Try

        ' These run after the Try block, so they still run even if building the list raised an
        ' exception.
        Call update_combo()
        Call update_info()

        '테스트모드일 경우 임시 편집 Disable

        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            Me.pnlVitaHome.Enabled = False
            Me.pnlLoginUser.Enabled = False
            Me.pnlKiosk.Enabled = False
            Me.pnlInstallSale.Enabled = False
            Me.pnlMenuUse.Enabled = False
            Me.pnlCustomeName.Enabled = False
            Me.pnlLoginLogo.Enabled = False
            Me.pnlUiUx.Enabled = False
            Me.pnlStartUp.Enabled = False
        End If


        ' intDisplayIndex is still 0 here, so the first item added to the list is the one
        ' selected.
        Me.lvConfig.Items.Item(intDisplayIndex).Selected = True

        If Me.strSeedMenu.Length > 0 Then Call ViewPnlConfig(strSeedMenu)

    End Sub

End Class

' Lets the logged-in user edit the terms-of-use, privacy and custom-consent settings and save them
' through stored procedures on the main server. On load, a list view gets three items tagged "A",
' "B" and "C", the saved values are read into the controls, and one item is selected, which shows
' the matching panel. OK saves the agreement and privacy settings first, then the custom consent,
' and sets the dialog result only when both procedures return 1. The checkbox handlers switch the
' linked fields between editable and locked as the user or the loaded data changes them.
Imports System.Data.SqlClient

Public Class frmConfigAgreement

    ''' <summary>
    ''' Tag of the selected list item ("A", "B" or "C"); it decides which panel is visible.
    ''' </summary>
    Dim strCurrentMenuIndex As String = ""
    ''' <summary>
    ''' Index of the item selected on load; it stays 0, so the first item is selected unless a seed
    ''' tag chooses another.
    ''' </summary>
    Dim intDisplayIndex As Integer = 0
    ''' <summary>
    ''' Tag to preselect after loading; an empty string leaves the default selection.
    ''' </summary>
    Dim strSeedMenu As String = ""

    Dim intKey As Integer = 0
    Sub New(Optional ByVal SeedMenu As String = "")

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        strSeedMenu = SeedMenu
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub
    ''' <summary>
    ''' Order matters: the items must exist before the data load and the selection, and the seed
    ''' selection comes last so it replaces the default one.
    ''' </summary>
    Private Sub frmConfigAppPoint_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The tags are the keys that lvConfig_SelectedIndexChanged and ViewPnlConfig match on;
            ' every item uses image index 0.
            Me.lvConfig.Items.Add("이용약관", 0).Tag = "A"
            Me.lvConfig.Items.Add("개인정보처리방침", 0).Tag = "B"
            Me.lvConfig.Items.Add("사용자정의동의문", 0).Tag = "C"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default

        End Try

        ' These calls sit after the Finally block, so they run even if adding the list items
        ' threw.
        update_combo()
        update_info()

        ' Selecting an item raises SelectedIndexChanged, which shows that item's panel.
        Me.lvConfig.Items(intDisplayIndex).Selected = True

        If strSeedMenu.Length > 0 Then
            ViewPnlConfig(strSeedMenu)
        End If

    End Sub
    Private Sub update_combo()

    End Sub
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged

        ' The event also fires when the selection is cleared (count 0), and that case is skipped.
        If Me.lvConfig.SelectedItems.Count <> 0 Then
            Try

                strCurrentMenuIndex = Me.lvConfig.SelectedItems(0).Tag.ToString()
                intKey = 0

                ' All three panels are hidden first, so only the one matching the tag stays
                ' visible; an unknown tag leaves none visible.
                Me.pnlAgreement.Visible = False
                Me.pnlPolicy.Visible = False
                Me.pnlExtraAgree.Visible = False

                Select Case strCurrentMenuIndex
                    Case "A"
                        Me.pnlAgreement.Visible = True
                    Case "B"
                        Me.pnlPolicy.Visible = True
                    Case "C"
                        Me.pnlExtraAgree.Visible = True
                End Select

            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Selects the first item whose tag equals ItemIndex, e.g. "B" selects the privacy item; a tag
    ''' with no match selects nothing.
    ''' </summary>
    Private Sub ViewPnlConfig(ByVal ItemIndex As String)
        For Each item As ListViewItem In Me.lvConfig.Items
            If item.Tag.ToString = ItemIndex Then
                item.Selected = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub update_info()

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Both queries reuse the form's dt field, so it holds the custom-consent result once
            ' this method returns.
            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_POINT_AGREEMENT_SELECT", New SqlParameter() _
                                                      {
                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                                                      })

            If Me.dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so if several rows come back, the last
                ' row's values remain.
                For Each dr As DataRow In Me.dt.Rows
                    ' Setting Checked here raises the CheckedChanged handlers below, so the fields
                    ' become locked or editable to match the loaded settings.
                    Me.chkUseDefaultTF.Checked = dr("DefaultTF")
                    Me.txtAgreement.Text = dr("MemberAgreement")
                    Me.txtPolicy.Text = dr("MemberPolicy")
                    Me.chkPrivacyDefaultTF.Checked = dr("PrivacyDefaultTF")
                    Me.txtPrivacyItem.Text = dr("PrivacyItem")
                    Me.txtPrivacyPurpose.Text = dr("PrivacyPurpose")
                    Me.txtPrivacyPeriod.Text = dr("PrivacyPeriod")
                    Me.dtpUpdateDate.Value = dr("UpdateDate")
                Next
            End If

            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_POINT_EXTRAAGREE_SELECT", New SqlParameter() _
                                                       {
                                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                                                       })

            If Me.dt.Rows.Count > 0 Then
                For Each dr As DataRow In Me.dt.Rows
                    Me.chkUseExtraTF.Checked = dr("UseExtraTF")
                    Me.txtExtraAgreeTitle.Text = dr("ExtraAgreeTitle")
                    Me.txtExtraAgreeContents.Text = dr("ExtraAgreeContents")
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The scalar result is converted with CInt; only a value of 1 counts as success.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_POINT_AGREEMENT_INSERT", New SqlParameter() _
                                                      {
                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                           New SqlParameter("@UseDefaultTF", Me.chkUseDefaultTF.Checked),
                                                           New SqlParameter("@MemberAgreement", Me.txtAgreement.Text),
                                                           New SqlParameter("@MemberPolicy", ""),
                                                           New SqlParameter("@UsePrivacyDefaultTF", Me.chkPrivacyDefaultTF.Checked),
                                                           New SqlParameter("@PrivacyItem", Me.txtPrivacyItem.Text),
                                                           New SqlParameter("@PrivacyPurpose", Me.txtPrivacyPurpose.Text),
                                                           New SqlParameter("@PrivacyPeriod", Me.txtPrivacyPeriod.Text),
                                                           New SqlParameter("@UpdateDate", Me.dtpUpdateDate.Value)
                                                      })) = 1 Then
                ' The custom-consent save runs only after the first save succeeds; if it then
                ' fails, the first save has already been written.
                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_POINT_EXTRAAGREE_INSERT", New SqlParameter() _
                                                      {
                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                           New SqlParameter("@UseExtraTF", Me.chkUseExtraTF.Checked),
                                                           New SqlParameter("@ExtraAgreeTitle", Me.txtExtraAgreeTitle.Text),
                                                           New SqlParameter("@ExtraAgreeContents", Me.txtExtraAgreeContents.Text)
                                                      })) = 1 Then
                    FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
                    ' For a form shown with ShowDialog, setting DialogResult closes it and tells
                    ' the caller the settings changed.
                    Me.DialogResult = DialogResult.OK
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Checking the default agreement makes the text read-only instead of disabled, so it can still
    ''' be scrolled and read.
    ''' </summary>
    Private Sub chkDefaultTF_CheckedChanged() Handles chkUseDefaultTF.CheckedChanged
        Me.txtAgreement.ReadOnly = Me.chkUseDefaultTF.Checked
    End Sub

    ''' <summary>
    ''' When the default privacy setting is used, all four privacy inputs, including the date, are
    ''' disabled.
    ''' </summary>
    Private Sub chkPrivacyDefaultTF_CheckedChanged() Handles chkPrivacyDefaultTF.CheckedChanged
        Me.txtPrivacyItem.Enabled = Not chkPrivacyDefaultTF.Checked
        Me.txtPrivacyPurpose.Enabled = Not chkPrivacyDefaultTF.Checked
        Me.txtPrivacyPeriod.Enabled = Not chkPrivacyDefaultTF.Checked
        Me.dtpUpdateDate.Enabled = Not chkPrivacyDefaultTF.Checked
    End Sub

    ''' <summary>
    ''' The custom consent title and contents can be edited only while custom consent is turned on.
    ''' </summary>
    Private Sub chkUseExtraTF_CheckedChanged() Handles chkUseExtraTF.CheckedChanged
        Me.txtExtraAgreeTitle.Enabled = Me.chkUseExtraTF.Checked
        Me.txtExtraAgreeContents.Enabled = Me.chkUseExtraTF.Checked
    End Sub

End Class

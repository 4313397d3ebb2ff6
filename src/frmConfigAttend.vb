' Builds an attendance settings dialog. A ListView lists six sections, each tagged with a letter
' from A to F, and choosing a section hides every settings panel and shows only the matching one.
' On load the form adds the section items, fills each combo box with labelled numeric codes and
' calls update_info. It then selects the first section and, if one was given, jumps to the section
' whose tag equals the letter passed to the constructor. Panel switching happens only in the
' SelectedIndexChanged handler, so both the default selection and the seed jump go through it.
Imports RiverControl

Partial Public Class frmConfigAttend
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' Holds the Tag letter of the section last selected, and stays "" until the first selection.
    ''' </summary>
    Private strCurrentMenuIndex As String = ""
    ''' <summary>
    ''' Index of the section selected on load; 0 is the basic-settings item, tag "A".
    ''' </summary>
    Private intDisplayIndex As Integer = 0
    ''' <summary>
    ''' Tag letter to open on load; an empty value keeps the default section.
    ''' </summary>
    Private strSeedMenu As String = ""

    ''' <summary>
    ''' Reset to 0 on every section change.
    ''' </summary>
    Private intKey As Integer = 0

    Private blnNewAttachTF As Boolean = False

    ''' <summary>
    ''' SeedMenu takes effect only when it matches one of the tags "A" to "F"; any other value
    ''' leaves the default section showing.
    ''' </summary>
    Public Sub New(Optional SeedMenu As String = "")
        InitializeComponent()
        strSeedMenu = SeedMenu
    End Sub

    Private Sub frmConfigAttend_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Cursor = Cursors.WaitCursor

            ' These tag letters link the items to the panels chosen in
            ' lvConfig_SelectedIndexChanged and to the seed matched in ViewPnlConfig, so changing
            ' a letter here without changing those places breaks the switch.
            lvConfig.Items.Add("기본 설정", 0).Tag = "A"
            lvConfig.Items.Add("어텐드앱 설정", 0).Tag = "B"
            lvConfig.Items.Add("키오스크 설정", 0).Tag = "C"
            lvConfig.Items.Add("카드출석 설정", 0).Tag = "D"
            lvConfig.Items.Add("음성출력 설정", 0).Tag = "E"
            lvConfig.Items.Add("방문목적 설정", 0).Tag = "F"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Restored in Finally so an error while adding items never leaves the wait cursor on.
            Cursor = Cursors.Default
        End Try

        '서브업데이트 
        update_combo()
        ' Runs after update_combo, so the combo lists already hold their items, and before any
        ' section is selected.
        update_info()

        ' Setting Selected raises SelectedIndexChanged, which makes the matching panel visible;
        ' without this line no panel is shown after load.
        lvConfig.Items(intDisplayIndex).Selected = True

        ' Runs after the default selection, so a seed letter overrides it; for example, SeedMenu
        ' "E" ends with pnlVoice shown.
        If strSeedMenu.Length > 0 Then
            ViewPnlConfig(strSeedMenu)
        End If
    End Sub

    Private Sub update_combo()

        '---------------------------------------------------------------------------------------------
        ' 시리얼포트 콤보
        '---------------------------------------------------------------------------------------------
        RcCombo.fnSetComboSerialPort(cboSerialPort1, True)
        RcCombo.fnSetComboSerialPort(cboSerialPort2, True)

        ' Each entry pairs a displayed label with a numeric code; SelectedIndex 0 picks the first
        ' entry added, which here has code 1.
        cboKeypadAuthType.Items.Add(New RcCode("휴대폰 8자리", 1))
        cboKeypadAuthType.Items.Add(New RcCode("휴대폰 4자리", 2))
        cboKeypadAuthType.Items.Add(New RcCode("카드번호 8자리", 3))
        cboKeypadAuthType.Items.Add(New RcCode("카드번호 4자리", 4))
        cboKeypadAuthType.SelectedIndex = 0

        ' Items are not in code order: index 0 is centre alignment with code 2, so the default
        ' alignment code is 2, not 1.
        cboKeypadAlign.Items.Add(New RcCode("가운데 정렬", 2))
        cboKeypadAlign.Items.Add(New RcCode("오른쪽 정렬", 3))
        cboKeypadAlign.Items.Add(New RcCode("왼쪽 정렬", 1))
        cboKeypadAlign.SelectedIndex = 0

        cboKeypadColor.Items.Add(New RcCode("어둡게", 1))
        cboKeypadColor.Items.Add(New RcCode("밝게", 2))
        cboKeypadColor.SelectedIndex = 0

        ' In this list "기본" is -1 and "직접 입력" is 0. The voice lists below reverse this, with "미사용"
        ' as 0 and "직접 입력" as -1, so code that reads these values must treat each list's special
        ' codes separately.
        cboKioskBackType.Items.Add(New RcCode("기본", -1))
        cboKioskBackType.Items.Add(New RcCode("색상_어두운 회색", 8))
        cboKioskBackType.Items.Add(New RcCode("색상_밝은 회색", 9))

        cboKioskBackType.Items.Add(New RcCode("기본_헤어", 6))
        cboKioskBackType.Items.Add(New RcCode("기본_애견", 7))

        cboKioskBackType.Items.Add(New RcCode("기본_달리기", 1))
        cboKioskBackType.Items.Add(New RcCode("기본_푸쉬업", 2))
        cboKioskBackType.Items.Add(New RcCode("기본_수영", 3))
        cboKioskBackType.Items.Add(New RcCode("기본_요가", 4))
        cboKioskBackType.Items.Add(New RcCode("기본_골프", 5))

        cboKioskBackType.Items.Add(New RcCode("직접 입력", 0))
        cboKioskBackType.SelectedIndex = 0

        cboVoiceIn.Items.Add(New RcCode("미사용", 0))
        cboVoiceIn.Items.Add(New RcCode("안녕하세요", 1))
        cboVoiceIn.Items.Add(New RcCode("어서오세요", 2))
        cboVoiceIn.Items.Add(New RcCode("반갑습니다", 3))
        cboVoiceIn.Items.Add(New RcCode("환영합니다", 4))
        cboVoiceIn.Items.Add(New RcCode("출석 확인되었습니다", 5))
        cboVoiceIn.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceIn.SelectedIndex = 0

        cboVoiceOut.Items.Add(New RcCode("미사용", 0))
        cboVoiceOut.Items.Add(New RcCode("안녕히가세요", 1))
        cboVoiceOut.Items.Add(New RcCode("방문해 주셔서 감사합니다", 2))
        cboVoiceOut.Items.Add(New RcCode("다음에 또오세요", 3))
        cboVoiceOut.Items.Add(New RcCode("좋은 하루되세요", 4))
        cboVoiceOut.Items.Add(New RcCode("감사합니다", 5))
        cboVoiceOut.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceOut.SelectedIndex = 0

        cboVoiceNoInput.Items.Add(New RcCode("미사용", 0))
        cboVoiceNoInput.Items.Add(New RcCode("휴대폰번호를 입력하여 주세요", 1))
        cboVoiceNoInput.Items.Add(New RcCode("인증번호를 입력하여 주세요", 2))
        cboVoiceNoInput.Items.Add(New RcCode("비밀번호를 입력하여 주세요", 3))
        cboVoiceNoInput.Items.Add(New RcCode("출입카드를 입력하여 주세요", 4))
        cboVoiceNoInput.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceNoInput.SelectedIndex = 0

        cboVoiceNoResult.Items.Add(New RcCode("미사용", 0))
        cboVoiceNoResult.Items.Add(New RcCode("일치하는 정보가 없습니다", 1))
        cboVoiceNoResult.Items.Add(New RcCode("입력하신 번호를 확인하여 주세요", 2))
        cboVoiceNoResult.Items.Add(New RcCode("휴대폰번호를 확인하여 주세요", 3))
        cboVoiceNoResult.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceNoResult.SelectedIndex = 0

        cboVoiceOver.Items.Add(New RcCode("미사용", 0))
        cboVoiceOver.Items.Add(New RcCode("이용기간이 종료되었습니다", 1))
        cboVoiceOver.Items.Add(New RcCode("잔액이 부족합니다", 2))
        cboVoiceOver.Items.Add(New RcCode("서비스가 만료되었습니다", 3))
        cboVoiceOver.Items.Add(New RcCode("재등록 후 출입이 가능합니다", 4))
        cboVoiceOver.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceOver.SelectedIndex = 0

        cboVoiceDelay.Items.Add(New RcCode("미사용", 0))
        cboVoiceDelay.Items.Add(New RcCode("출입이 불가합니다", 1))
        cboVoiceDelay.Items.Add(New RcCode("데스크로 문의하여 주세요", 2))
        cboVoiceDelay.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceDelay.SelectedIndex = 0

        cboVoiceReIn.Items.Add(New RcCode("미사용", 0))
        cboVoiceReIn.Items.Add(New RcCode("안녕하세요", 1))
        cboVoiceReIn.Items.Add(New RcCode("어서오세요", 2))
        cboVoiceReIn.Items.Add(New RcCode("반갑습니다", 3))
        cboVoiceReIn.Items.Add(New RcCode("환영합니다", 4))
        cboVoiceReIn.Items.Add(New RcCode("출석 확인되었습니다", 5))
        cboVoiceReIn.Items.Add(New RcCode("이미 등록된 번호입니다", 6))
        cboVoiceReIn.Items.Add(New RcCode("이미 출입등록을 하였습니다", 7))
        cboVoiceReIn.Items.Add(New RcCode("재입장 회원입니다", 8))
        cboVoiceReIn.Items.Add(New RcCode("출입이 불가합니다", 9))
        cboVoiceReIn.Items.Add(New RcCode("데스크로 문의하여 주세요", 10))
        cboVoiceReIn.Items.Add(New RcCode("직접 입력", -1))
        cboVoiceReIn.SelectedIndex = 0
    End Sub

    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' Count is converted to Boolean, so any nonzero count passes; when the selection is
        ' cleared (count 0), the panels are left as they are.
        If lvConfig.SelectedItems.Count Then
            Try
                strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
                intKey = 0
                ' All six panels are hidden first, so exactly one is visible after the Select
                ' Case; an unknown tag leaves all of them hidden.
                pnlMain.Visible = False
                pnlApp.Visible = False
                pnlKiosk.Visible = False
                pnlCard.Visible = False
                pnlVoice.Visible = False
                pnlVisitPurpose.Visible = False

                Select Case strCurrentMenuIndex
                    Case "A"
                        pnlMain.Visible = True
                    Case "B"
                        pnlApp.Visible = True
                    Case "C"
                        pnlKiosk.Visible = True
                    Case "D"
                        pnlCard.Visible = True
                    Case "E"
                        pnlVoice.Visible = True
                    Case "F"
                        pnlVisitPurpose.Visible = True
                        ' Only the visit-purpose section is refreshed on each selection; the other
                        ' panels get no refresh here.
                        update_visit()
                End Select
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Selects the first item whose Tag equals ItemIndex, which triggers the panel switch through
    ''' the SelectedIndexChanged handler; with no match, nothing changes.
    ''' </summary>
    Private Sub ViewPnlConfig(ByVal ItemIndex As String)
        Dim xItem As ListViewItem
        For Each xItem In Me.lvConfig.Items
            If xItem.Tag.ToString = ItemIndex Then
                xItem.Selected = True
                Exit For
            End If
        Next
    End Sub
End Class

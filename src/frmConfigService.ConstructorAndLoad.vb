Imports RiverControl

Partial Public Class frmConfigService
    Inherits frm00ShowDialog

    ''' <summary>
    ''' SeedMenu is a page tag: callers open "S" for online payment and "G" for caller ID; with none
    ''' the first page is shown.
    ''' </summary>
    Public Sub New(Optional SeedMenu As String = "")
        InitializeComponent()
        strSeedMenu = SeedMenu
    End Sub

    Private Sub frmConfigService_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            ' Each Tag must match a Case in lvConfig_SelectedIndexChanged; btnOk_Click sends "G"
            ' and "P" back to the page that failed its check.
            lvConfig.Items.Add("온라인 결제", 0).Tag = "S"
            lvConfig.Items.Add("카드 단말기", 0).Tag = "P"
            lvConfig.Items.Add("단말기 프로그램", 0).Tag = "I"
            lvConfig.Items.Add("발신번호 표시", 0).Tag = "G"
            lvConfig.Items.Add("전자세금계산서", 0).Tag = "T"
            lvConfig.Items.Add("이메일", 0).Tag = "E"
            lvConfig.Items.Add("통화 녹취", 0).Tag = "R"
            lvConfig.Items.Add("금융 연동", 0).Tag = "B"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' The combos are filled before update_info, which selects their items by the stored keys.
        update_combo()
        update_info()

        lvConfig.Items(intDisplayIndex).Selected = True

        If strSeedMenu IsNot Nothing AndAlso strSeedMenu.Length > 0 Then
            ViewPnlConfig(strSeedMenu)
        End If
    End Sub

    Private Sub update_combo()
        ' The carriers the main window logs in to: "Z" none, "A" KT, "B" LG U+.
        cboCidDiv.Items.Add(New RcCode("사용 안함", "Z"))
        cboCidDiv.Items.Add(New RcCode("KT", "A"))
        cboCidDiv.Items.Add(New RcCode("LG U+", "B"))
        cboCidDiv.SelectedIndex = 0

        ' Seconds before the caller pop-up closes itself; 0 keeps it open.
        cboCidAlertTime.Items.Add(New RcCode("자동 닫기 안함", 0))
        For Each intSecond As Integer In {3, 5, 10, 15, 20, 30}
            cboCidAlertTime.Items.Add(New RcCode(intSecond & "초 후 닫기", intSecond))
        Next
        cboCidAlertTime.SelectedIndex = 0

        ' Header key "0" is the "no sender" and "no terminal" that btnOk_Click refuses.
        fnSetAutoComboSmsSender(cboUnRegSmsNumber, "발신번호 선택")
        fnSetAutoComboKsCatId(cboKsCatId, "단말기 선택")

        ' Values: SMTP server ("" none, "-" typed by hand), port, help page, SSL, whole address as
        ' the ID.
        cboEmailServer.Items.Add(New RcCode("선택", New Object() {"", 0, "", False, False}))
        cboEmailServer.Items.Add(New RcCode("네이버", New Object() {"smtp.naver.com", 465, "", True, False}))
        cboEmailServer.Items.Add(New RcCode("다음", New Object() {"smtp.daum.net", 465, "", True, False}))
        cboEmailServer.Items.Add(New RcCode("구글", New Object() {"smtp.gmail.com", 587, "", True, True}))
        cboEmailServer.Items.Add(New RcCode("직접 입력", New Object() {"-", 0, "", False, False}))
        cboEmailServer.SelectedIndex = 0
    End Sub

    Private Sub ViewPnlConfig(ByVal ItemIndex As String)
        For Each xItem As ListViewItem In lvConfig.Items
            If xItem.Tag.ToString = ItemIndex Then
                xItem.Selected = True
                Exit For
            End If
        Next
    End Sub

End Class

' Configures a settings dialog by filling its option combo boxes with label/value pairs and
' switching which settings panel is shown. Each combo item is an `RcCode` holding a display label
' and a value, and each combo's default is chosen by position rather than by value. The list view
' `lvConfig` drives the panels: each item's `Tag` is a one- or two-letter key, and the selection
' handler stores it in `strCurrentMenuIndex`, hides every panel and then shows the matching one.
' `ViewPnlConfig` chooses a panel from code by selecting the item with a given tag, which raises
' that same handler.
Partial Public Class frmConfigSystem
    Inherits frm00ShowDialog


#Region "보이기"

    ''' <summary>
    ''' Items are appended without clearing first, so calling this more than once would duplicate
    ''' every entry; it must run before any code reads `SelectedItem` values from these combos.
    ''' </summary>
    Private Sub update_combo()

        cboPaymentTableSize.Items.Add(New RiverControl.RcCode("아주 좁게", 50))
        cboPaymentTableSize.Items.Add(New RiverControl.RcCode("좁게", 60))
        cboPaymentTableSize.Items.Add(New RiverControl.RcCode("보통", 70))
        cboPaymentTableSize.Items.Add(New RiverControl.RcCode("넓게", 80))
        cboPaymentTableSize.Items.Add(New RiverControl.RcCode("최대화", 100))
        ' Index 2 is the third item added, so the default width value is 70, not the largest.
        cboPaymentTableSize.SelectedIndex = 2

        ' The list order differs from the value order: index 0 holds value 2, so the default
        ' alignment value is 2, while value 1 sits at index 2.
        cboPaymentTableAlign.Items.Add(New RiverControl.RcCode("가운데 정렬", 2))
        cboPaymentTableAlign.Items.Add(New RiverControl.RcCode("오른쪽 정렬", 3))
        cboPaymentTableAlign.Items.Add(New RiverControl.RcCode("왼쪽 정렬", 1))
        cboPaymentTableAlign.SelectedIndex = 0

        ' The first entry, carrying -1, is the default; the manual-entry option carries 0 and is
        ' added last.
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본", -1))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("색상_흰색", 10))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_헤어", 6))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_애견", 7))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_달리기", 1))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_푸쉬업", 2))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_수영", 3))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_요가", 4))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("기본_골프", 5))
        cboKioskBackType.Items.Add(New RiverControl.RcCode("직접 입력", 0))
        cboKioskBackType.SelectedIndex = 0

        cboDoubleClickPopupTF.Items.Add(New RiverControl.RcCode("회원 정보 수정", 1))
        cboDoubleClickPopupTF.Items.Add(New RiverControl.RcCode("회원 정보 새창보기", 2))
        cboDoubleClickPopupTF.SelectedIndex = 0

        cboDoubleClickCounselTF.Items.Add(New RiverControl.RcCode("상담 수정", 0))
        cboDoubleClickCounselTF.Items.Add(New RiverControl.RcCode("상담 답변하기", 1))
        cboDoubleClickCounselTF.Items.Add(New RiverControl.RcCode("상담 차트보기", 2))
        cboDoubleClickCounselTF.SelectedIndex = 0

        ' From here some combos carry string values while others carry integers, so code reading a
        ' value must expect the type used for that particular combo.
        cboMemberInfoViewMode.Items.Add(New RiverControl.RcCode("세로 배치", "A"))
        cboMemberInfoViewMode.Items.Add(New RiverControl.RcCode("가로 배치", "B"))
        cboMemberInfoViewMode.SelectedIndex = 0

        cboDefaultSort.Items.Add(New RiverControl.RcCode("이름 정렬", "MemberName"))
        cboDefaultSort.Items.Add(New RiverControl.RcCode("회원번호 정렬", "MemberNo"))
        cboDefaultSort.SelectedIndex = 0

        cboHeavyResultOption.Items.Add(New RiverControl.RcCode("항상 묻기", "0"))
        cboHeavyResultOption.Items.Add(New RiverControl.RcCode("묻지 않고 1,000건만 표시", "1"))
        cboHeavyResultOption.Items.Add(New RiverControl.RcCode("묻지 않고 모든 결과 표시", "2"))
        cboHeavyResultOption.SelectedIndex = 0

        ' The default at index 0 carries "1", because the "1" entry is added before the "0" entry.
        cboPayUIType.Items.Add(New RiverControl.RcCode("신규 모드", "1"))
        cboPayUIType.Items.Add(New RiverControl.RcCode("기존 모드", "0"))
        cboPayUIType.SelectedIndex = 0

        cboPayItemSize.Items.Add(New RiverControl.RcCode("보통", "152"))
        cboPayItemSize.Items.Add(New RiverControl.RcCode("크게 표시", "192"))
        cboPayItemSize.SelectedIndex = 0

        cboUseAutoMemberOverTF.Items.Add(New RiverControl.RcCode("회원권 만기시 회원정보 연동", "1"))
        cboUseAutoMemberOverTF.Items.Add(New RiverControl.RcCode("회원권, 회원정보 만기일 개별", "0"))
        cboUseAutoMemberOverTF.SelectedIndex = 0

        cboFastAdd.Items.Add(New RiverControl.RcCode("사용 안 함", 0))
        cboFastAdd.Items.Add(New RiverControl.RcCode("신규 회원 예약", 1))
        cboFastAdd.Items.Add(New RiverControl.RcCode("기존 회원 예약", 2))
        cboFastAdd.Items.Add(New RiverControl.RcCode("신규 회원 상담", 3))
        cboFastAdd.Items.Add(New RiverControl.RcCode("기존 회원 상담", 4))
        cboFastAdd.Items.Add(New RiverControl.RcCode("품목 거래", 10))
        cboFastAdd.Items.Add(New RiverControl.RcCode("일정 등록", 11))
        cboFastAdd.Items.Add(New RiverControl.RcCode("회계 등록", 12))
        cboFastAdd.SelectedIndex = 0

        ' 65001 and 949 are the Windows code page numbers for UTF-8 and EUC-KR, matching their
        ' labels; UTF-8 is the default.
        cboExcelCodePage.Items.Add(New RiverControl.RcCode("UTF-8", 65001))
        cboExcelCodePage.Items.Add(New RiverControl.RcCode("EUC-KR", 949))
        cboExcelCodePage.SelectedIndex = 0

        cboConfigDuplicateRunType.Items.Add(New RiverControl.RcCode("중복 실행시 알림 표시", 0))
        cboConfigDuplicateRunType.Items.Add(New RiverControl.RcCode("중복 실행 가능", 1))
        cboConfigDuplicateRunType.Items.Add(New RiverControl.RcCode("중복 실행 불가", 2))
        cboConfigDuplicateRunType.SelectedIndex = 0

    End Sub
#End Region

    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' A ListView can raise this event with nothing selected while the selection moves between
        ' items; returning here keeps the current panel instead of hiding everything.
        If lvConfig.SelectedItems.Count = 0 Then Return

        Try

            ' A `Nothing` tag would throw on `ToString`; the `Catch` below reports it and leaves
            ' the panels as they were.
            strCurrentMenuIndex = lvConfig.SelectedItems.Item(0).Tag.ToString
            intKey = 0
            ' Every panel is hidden first so that exactly one is visible afterwards; a tag that
            ' matches no `Case` leaves all of them hidden.
            pnlVitaHome.Visible = False
            pnlVitaHomeGallery.Visible = False
            pnlLoginUser.Visible = False
            pnlKiosk.Visible = False
            pnlInstallSale.Visible = False
            pnlMenuUse.Visible = False
            pnlCustomeName.Visible = False
            pnlLoginLogo.Visible = False
            pnlUiUx.Visible = False
            pnlStartUp.Visible = False

            Select Case strCurrentMenuIndex
                Case "A"
                    pnlVitaHome.Visible = True
                Case "A2"
                    pnlVitaHomeGallery.Visible = True
                    ' Only the gallery and login-user panels reload their contents each time they
                    ' are shown; the other panels are just made visible.
                    update_gallery()
                Case "M"
                    pnlLoginUser.Visible = True
                    update_loginuser()
                Case "D"
                    pnlKiosk.Visible = True
                Case "E"
                    pnlInstallSale.Visible = True
                Case "Q"
                    pnlMenuUse.Visible = True
                Case "C"
                    pnlCustomeName.Visible = True
                Case "B"
                    pnlLoginLogo.Visible = True
                Case "I"
                    pnlUiUx.Visible = True
                Case "H"
                    pnlStartUp.Visible = True
            End Select

        Catch ex As Exception
            ' The form's caption is passed along with the exception so the report identifies this
            ' dialog.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects only the first item whose `Tag` equals `ItemIndex`; the selection change then runs
    ''' the handler above, which shows the panel. If no tag matches, nothing changes. This loop has
    ''' no `Try`, so an item with a `Nothing` tag throws to the caller.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)
        For Each item As ListViewItem In lvConfig.Items
            If item.Tag.ToString = ItemIndex Then
                item.Selected = True
                Exit For
            End If
        Next
    End Sub

End Class

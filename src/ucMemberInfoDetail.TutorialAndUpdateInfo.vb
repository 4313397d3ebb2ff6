' Clears, reloads and explains the member detail panel. update_info() is the entry point: a member
' key of 0 resets every field through init_info(), while a key that differs from intDisplayKey
' starts BackgroundWorker2 and BackgroundWorker3 together and refreshes the tag and friend panels
' when they are visible. When BackgroundWorker2 finishes, its handler compares intDisplayKey with
' intMemberKey again and either calls update_info() once more or raises MemberLoadComplete, so a
' selection made during a load is still picked up. fnCallTutorialMode() is separate and walks the
' user through the panel with modal hint dialogs.
Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' One dialog instance is reused for every hint; ShowDialog blocks, so each hint waits until
    ''' the previous one is closed before its text and position are changed. Panel coordinates are
    ''' converted with PointToScreen so the hint sits 24 pixels inside the panel's top-left corner.
    ''' </summary>
    Sub fnCallTutorialMode()
        Dim aFrmTutorialMessage As New frmTutorialMessage
        aFrmTutorialMessage.fnSetMessage("왼쪽 목록에서 회원을 선택하면 여기에 선택한 회원의 상세 정보가 표시됩니다.")
        aFrmTutorialMessage.Location = New Point(Me.PointToScreen(New Point(pnlMemberInfo.Location.X + 24, pnlMemberInfo.Location.Y + 24)))
        aFrmTutorialMessage.ShowDialog()

        aFrmTutorialMessage.fnSetMessage("회원 정보 하단에는 탭을 변경하여 회원에게 등록된 각종 정보를 확인할 수 있습니다.")
        aFrmTutorialMessage.Location = New Point(Me.PointToScreen(New Point(pnlDetail.Location.X + 24, pnlDetail.Location.Y + 24)))
        aFrmTutorialMessage.ShowDialog()

        ' The gift hint is shown only when the gift button is visible, and it is placed 20 pixels
        ' below the button's top edge.
        If btnGiftSend.Visible Then
            aFrmTutorialMessage.fnSetMessage("선물하기로 회원에게 바로 모바일쿠폰을 전송할 수 있습니다.")
            aFrmTutorialMessage.Location = New Point(Me.PointToScreen(New Point(btnGiftSend.Location.X, btnGiftSend.Location.Y + 20)))
            aFrmTutorialMessage.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Clears every displayed value and disables the buttons that need a member. Any exception is
    ''' caught and ignored, so the remaining resets are skipped without notice.
    ''' </summary>
    Private Sub init_info()
        Try
            ' Zeroing intDisplayKey makes update_info treat the next nonzero member key as new and
            ' load it.
            intDisplayKey = 0
            intDisplayDataKey = 0
            intMemberDataKey = 0

            UcMemberPhoto1.fnInitMemberPhoto()

            ' Hiding the plan panel moves the memo panels up into its space. With
            ' VARS_USE_PHOTO_TF their top is 184, otherwise 184 - 56 = 128. Their heights fill the
            ' remaining space minus an 8-pixel margin, so a 600-pixel-high control with photos
            ' gives the modify panel 600 - 184 - 8 = 408.
            If pnlMemberPlan.Visible = True Then
                pnlMemberPlan.Visible = False

                pnlMemberMemoModify.Location = New Point(8, 184 - IIf(VARS_USE_PHOTO_TF, 0, 56))
                pnlMemberMemoModify.Size = New Size(456, Me.Size.Height - pnlMemberMemoModify.Location.Y - 8)
                pnlMemberMemo.Location = New Point(8, 184 - IIf(VARS_USE_PHOTO_TF, 0, 56)) ' 152 + 32 (사진 추가위해 밑으로 내림)
                pnlMemberMemo.Size = New Size(192, pnlBase.Height - pnlMemberMemo.Location.Y - 8)
            End If

            Me.txtMemberStatus.SendToBack()
            txtMemberKey.Text = ""
            txtMemberMemo.Text = ""
            txtMemberNo.Text = ""
            txtMemberName.Text = ""
            txtMemberName.BackColor = Color.Silver
            txtCallName.Text = ""
            txtMemberStatus2.Text = ""
            txtMemberStatus2.BackColor = Color.Silver
            txtAgeRangeName.Text = ""
            txtAge.Text = ""
            txtMemberGroup.Text = ""
            btnMemberGroupModify.Enabled = False
            txtNickName.Text = ""
            txtUserName.Text = ""
            txtRegReason.Text = ""
            txtAdverChannel.Text = ""
            txtBankNickname.Text = ""
            txtBankName.Text = ""
            txtBankOwner.Text = ""
            txtAccountNumber.Text = ""
            btnCopyAccount.Enabled = False
            txtMobile1.Text = ""
            btnCallMobile1.Enabled = False
            txtMobile2.Text = ""
            btnCallMobile2.Enabled = False
            txtTelNum.Text = ""
            btnCallTel.Enabled = False
            txtFaxNum.Text = ""
            btnFaxSend.Enabled = False
            txtTelMemo.Text = ""
            txtEtcInfo1.Text = ""
            txtEtcInfo2.Text = ""
            txtCarInfo.Text = ""
            txtMemberPoint.Text = ""
            btnMemberPointAdd.Enabled = False
            txtCardNumber.Text = ""
            btnCardModify.Enabled = False
            txtKioskPwd.Text = ""
            txtLockerInfo.Text = ""
            btnLockerModify.Enabled = False
            txtEmail.Text = ""
            txtHomepage.Text = ""
            btnHomepageView.Enabled = False
            txtRegDate.Text = ""
            txtEndDate.Text = ""
            txtCounselReserve.Text = ""
            btnCounselReserveModify.Enabled = False
            txtMemberAddr.Text = ""
            btnMapView.Enabled = False
            txtLastSmsMessage.Text = ""
            txtBirthday.Text = ""
            txtWeddingDay.Text = ""

            ' Company fields are reset only when the company feature is on.
            If VARS_USE_COMPANY_TF Then
                txtJobName.Text = ""
                txtCompanyTitle.Text = ""
                txtCompanyNum.Text = ""
                txtCompanyOwner.Text = ""
                txtMajorTask.Text = ""
                txtJobPart.Text = ""
                txtJobPosition.Text = ""
                txtCompanyTel.Text = ""
                btnCallCompanyTel.Enabled = False
                txtCompanyFax.Text = ""
                btnFaxSendCompany.Enabled = False
                txtCompanyAddr.Text = ""
                btnMapViewCompany.Enabled = False
            End If

            txtMsgRcvInfo.Text = ""
            btnMsgRcvInfoModify.Enabled = False

            txtMemberPayCnt.Text = ""
            txtMemberPaySum.Text = ""
            txtMemberReserveCnt.Text = ""
            txtMemberReserveNoShow.Text = ""
            txtMemberCounselCnt.Text = ""
            txtMemberCounselDoing.Text = ""
            txtMemberMemoKeyword.Text = ""

            ' Tags and the friend list are reset only while their panels are shown. The friend
            ' list is given key 0 as "no member".
            If pnlMemberTagMain.Visible Then
                pnlMemberTags.Controls.Clear()
            End If
            If pnlMemberFriendMain.Visible Then
                UcFriendsList1.fnSetMemberKey(0)
            End If

            ' Only the selected tab's list view and its paired st* object are cleared. Lists on
            ' the other tabs are left unchanged.
            Select Case TabControl1.SelectedTab.Name
                Case tabMemberPayNewService.Name
                    lvPayNewService.Items.Clear()
                    stMemberPayNewService.fnClear()
                Case tabMemberPayNew.Name
                    lvPayNewProduct.Items.Clear()
                    stPayNewProduct.fnClear()
                Case tabMemberPayRent.Name
                    lvPayNewRent.Items.Clear()
                    stPayNewRent.fnClear()
                Case tabMemberPayTransaction.Name
                    lvPayNew.Items.Clear()
                    stPayNew.fnClear()
                Case tabMemberPayment.Name
                    lvMemberInfoPayment.Items.Clear()
                    stMemberInfoPayment.fnClear()
                Case tabMemberMemo.Name
                    lvMemberInfoMemo.Items.Clear()
                    stMemberInfoMemo.fnClear()
                Case tabMemberPlan.Name
                    lvMemberInfoPlan.Items.Clear()
                    stMemberInfoPlan.fnClear()
                Case tabMemberReserve.Name
                    lvMemberInfoReserve.Items.Clear()
                    stMemberInfoReserve.fnClear()
                Case tabMemberCounsel.Name
                    lvMemberInfoCounsel.Items.Clear()
                    stMemberInfoCounsel.fnClear()
                Case tabMemberAttend.Name
                    lvMemberInfoAttend.Items.Clear()
                    stMemberInfoAttend.fnClear()
                Case tabMemberPoint.Name
                    lvMemberInfoPoint.Items.Clear()
                    stMemberInfoPoint.fnClear()
                Case tabMemberLogis.Name
                    lvMemberInfoLogis.Items.Clear()
                    stMemberInfoLogis.fnClear()
                Case tabMemberMessage.Name
                    lvMemberInfoTalk.Items.Clear()
                    stMemberInfoTalk.fnClear()
                Case tabMemberCall.Name
                    lvMemberInfoCall.Items.Clear()
                    stMemberInfoCall.fnClear()
                Case tabMemberFile.Name
                    lvMemberInfoFile.Items.Clear()
                    stMemberInfoFile.fnClear()
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does nothing until FORM_LOAD_COMPLETE_TF is set.
    ''' </summary>
    Private Sub update_info()
        If FORM_LOAD_COMPLETE_TF Then
            If intMemberKey = 0 Then
                init_info()
            Else
                ' Reloads only when the displayed member differs from the selected one, so
                ' repeated calls for the same member do no work.
                If intDisplayKey <> intMemberKey Then
                    ' RunWorkerAsync cannot be started on a busy worker, so both workers must be
                    ' idle. A request made while they run is dropped here. For example, if
                    ' intDisplayKey is 5 and intMemberKey has become 7, the completion handler
                    ' sees the mismatch and calls update_info again.
                    If Not (BackgroundWorker2.IsBusy Or BackgroundWorker3.IsBusy) Then
                        BackgroundWorker2.RunWorkerAsync()
                        BackgroundWorker3.RunWorkerAsync()

                        If pnlMemberTagMain.Visible Then
                            update_info_tag()
                        End If

                        If pnlMemberFriendMain.Visible Then
                            ' Recording the key here lets the completion handler see the keys as
                            ' matching and raise MemberLoadComplete instead of reloading.
                            intDisplayKey = intMemberKey
                            UcFriendsList1.fnSetMemberKey(intMemberKey)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when BackgroundWorker2 finishes. A selection that changed during the load starts
    ''' another update_info pass. Otherwise listeners receive the key now displayed.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        If intDisplayKey <> intMemberKey Then
            update_info()
        Else
            RaiseEvent MemberLoadComplete(intDisplayKey)
        End If
    End Sub

End Class

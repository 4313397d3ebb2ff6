''' <summary>
''' Opens the gift shop form for one member or for a whole member list. It logs the window opening
''' and, when the form reports "OK", the gift that was sent. Both overloads pass project key 15 and
''' the logged-in user's key, company title and phone.
''' </summary>
Module FUNC_GIFT

    Public VARS_GIFTSHOP_USE_TF As Boolean = False

    Public Function sbSendGift(intMemberKey As Integer, strMemberName As String, strMemberMobile As String, Optional intMemberPoint As Integer = -1) As RiverControl.RcCode
        ' Default result returned on an exception: an empty code with an empty goods name and a
        ' price of 0.
        Dim rcGiftResult As New RiverControl.RcCode("", New Object() {"", 0})

        Try
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_WINDOW, "기프트샵", intMemberKey, 0, 0, 0, False)

            Using frmGift As New RiverControl.frmGiftShop
            frmGift.intProjectKey = 15
            frmGift.intUserKey = VARS.VARS_LOGIN_USER_KEY
            frmGift.strUserName = VARS.VARS_LOGIN_COMPANY_TITLE
            frmGift.strUserMobile = VARS.VARS_LOGIN_USER_TEL
            frmGift.intMemberKey = intMemberKey
            frmGift.strMemberName = strMemberName
            frmGift.strMemberMobile = strMemberMobile
            ' -1 is passed through when the caller gives no point balance.
            frmGift.intMemberPoint = intMemberPoint

            frmGift.ShowDialog()

            ' The code is the form's send result and the values are the goods name and price, so
            ' callers can recognise a sent gift by the code "OK".
            rcGiftResult = New RiverControl.RcCode(frmGift.strSendResult, New Object() {frmGift.strSendGoodsName, frmGift.intSendGoodsPrice})

            If frmGift.strSendResult.Equals("OK") Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("선물발송({0})", frmGift.strSendGoodsName), intMemberKey, 0, 0, 0, False)
            End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_GIFT:sbSendGift", ex)
        End Try

        Return rcGiftResult

    End Function

    Public Sub sbSendGift(lvMemberList As ListView)
        Try
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_WINDOW, "기프트샵 (일괄)", 0, 0, 0, 0, False)

            Using frmGift As New RiverControl.frmGiftShop
            frmGift.intProjectKey = 15
            frmGift.intUserKey = VARS.VARS_LOGIN_USER_KEY
            frmGift.strUserName = VARS.VARS_LOGIN_COMPANY_TITLE
            frmGift.strUserMobile = VARS.VARS_LOGIN_USER_TEL
            ' In bulk mode the form takes its recipients from the ListView itself, and the log
            ' records the sent count.
            frmGift.lvSourceList = lvMemberList

            frmGift.ShowDialog()

            If frmGift.strSendResult.Equals("OK") Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("선물발송({0} {1}건)", frmGift.strSendGoodsName, frmGift.intSendCount), 0, 0, 0, 0, False)
            End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_GIFT:sbSendGift", ex)
        End Try

    End Sub

End Module

''' <summary>
''' Loads the logged-in account's settings from the database into the shared VARS_* modules when a
''' user logs in. sbLoginUserConfig is the entry point. It first calls sbInitUserConfig to restore
''' defaults, then runs other initializers, then calls a chain of stored procedures keyed by
''' VARS_LOGIN_USER_KEY (one uses VARS_LOGIN_HEADUSER_KEY) and copies each result row's columns into
''' global fields, filling blank labels with built-in defaults. Every query reuses the module-level
''' dt. One outer Try swallows any exception, so a failure part-way through leaves every later
''' setting at its reset default or its earlier value.
''' </summary>
Module FUNC_LOGIN

    ''' <summary>
    ''' Scratch table shared by both methods. Each query replaces it with a fresh result, so it only
    ''' ever holds the most recent result set and nothing should rely on its contents between calls.
    ''' </summary>
    Private dt As New DataTable

    ''' <summary>
    ''' Restores defaults so a query that returns no row does not leave values from an earlier login
    ''' in place. It covers only the fields listed here. Others, such as the CID miss-call and
    ''' multi-server port values, reserve, counsel, app-point and auto-push settings, and the
    ''' program name, keep whatever they held before.
    ''' </summary>
    Public Sub sbInitUserConfig()
        ' Minus one marks a count as not loaded, which is different from a real count of zero. The
        ' counts stay at minus one if the product query returns nothing or throws.
        VARS.VARS_PAYMENT_SELL_COUNT = -1
        VARS.VARS_PAYMENT_SERVICE_COUNT = -1
        VARS.VARS_PAYMENT_RENT_COUNT = -1

        ' The limit date starts at the current moment and keeps that value until later code
        ' replaces it.
        VARS_USEPLAN.VARS_PRICE_LIMITDATE = Now
     
        VARS.VARS_EMAIL_SERVER = ""
        VARS.VARS_EMAIL_PORT = 0
        ' With no email row, the settings end up as SSL on, port 0, and empty server, ID, password
        ' and sender.
        VARS.VARS_EMAIL_SSL = True
        VARS.VARS_EMAIL_ID = ""
        VARS.VARS_EMAIL_PWD = ""
        VARS.VARS_EMAIL_SENDER = ""

        VARS.VARS_KAKAO_SENDER_KEY = ""

        VARS_CID.VAR_CID_UNREG_SMS_SEND_TF = False
        VARS_CID.VAR_CID_UNREG_SMS_NUMBER = ""
        VARS_CID.VAR_CID_UNREG_SMS_MESSAGE = ""

        VARS_CID.VAR_CID_MULTI_TF = False
        VARS_CID.VAR_CID_MULTI_ON_TF = False
        VARS_CID.VAR_CID_MULTI_SERVER_IP = ""

        VARS_BAROERP.VAR_BAROERP_ID = ""
        VARS_BAROERP.VAR_BAROERP_PWD = ""

        VARS_CID.VAR_RECORD_STATUS = ""
        VARS_CID.VAR_RECORD_PROCESS = False
        VARS_CID.VAR_RECORD_PATH = ""

        VARS_KSNET.VAR_KSNET_VALID_TF = False
        VARS_KSNET.VAR_KSNET_STATUS = ""

        VARS_CUSTOMNAME.CUSTOM_NAME_ETC1 = ""
        VARS_CUSTOMNAME.CUSTOM_NAME_ETC2 = ""

        ' Both point rates start at 10. The per-user CID query later overwrites them from
        ' CashPerPoint and CreditPerPoint.
        VARS.VAR_POINT_CASH_PER = 10
        VARS.VAR_POINT_CREDIT_PER = 10

        ' These literals are the same fallbacks that sbLoginUserConfig applies when AttendInName
        ' or AttendOutName is blank, so change both places together.
        VARS_ATTEND.VARS_ATTEND_IN_NAME = "입장"
        VARS_ATTEND.VARS_ATTEND_OUT_NAME = "퇴장"

        ' Every menu listed here defaults to enabled, so an account with no menu-use row sees all
        ' of them.
        VARS_MENUUSE.VARS_USE_COMPANY_TF = True
        VARS_MENUUSE.VARS_USE_PHOTO_TF = True
        VARS_MENUUSE.VARS_USE_LOCKER_TF = True
        VARS_MENUUSE.VARS_USE_PAYMENT_TF = True
        VARS_MENUUSE.VARS_USE_MEMO_TF = True
        VARS_MENUUSE.VARS_USE_RESERVE_TF = True
        VARS_MENUUSE.VARS_USE_COUNSEL_TF = True
        VARS_MENUUSE.VARS_USE_ATTEND_TF = True
        VARS_MENUUSE.VARS_USE_POINT_TF = True
        VARS_MENUUSE.VARS_USE_FILE_TF = True
        VARS_MENUUSE.VARS_USE_LOGIS_TF = True
        VARS_MENUUSE.VARS_USE_NONMEMBER_TF = True
        VARS_MENUUSE.VARS_USE_STOCK_TF = True
        VARS_MENUUSE.VARS_USE_AGENT_TF = True

        ' Member-app features default to off and are turned on only by a row from CS_APP_SELECT.
        VARS_MEMBERAPP.VARS_MEMBERAPP_USE_TF = False
        VARS_MEMBERAPP.VARS_MEMBERAPP_USE_ATTEND_TF = False
        VARS_MEMBERAPP.VARS_MEMBERAPP_USE_COUNSEL_TF = False

    End Sub

    ''' <summary>
    ''' Reads the sell, service and rent counts for the logged-in user. If the procedure returns
    ''' several rows, the last row wins. Any exception is swallowed and leaves the counts at minus
    ''' one or at whatever was assigned before the failure.
    ''' </summary>
    Public Sub sbLoginUserConfigProductCount()
        Try
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SELECT_TYPE",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            ' An empty result leaves all three counts at the minus-one marker that
            ' sbInitUserConfig set.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS.VARS_PAYMENT_SELL_COUNT = r("TypeSell")
                    VARS.VARS_PAYMENT_SERVICE_COUNT = r("TypeService")
                    VARS.VARS_PAYMENT_RENT_COUNT = r("TypeRent")
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Needs VARS_LOGIN_USER_KEY and VARS_LOGIN_HEADUSER_KEY set before it is called. Most blocks
    ''' below overwrite a setting only when their query returns rows, which is why the defaults are
    ''' reset first.
    ''' </summary>
    Public Sub sbLoginUserConfig()
        Try
            ' Must run first. If it ran after any query, it would wipe that query's results back
            ' to defaults.
            sbInitUserConfig()
            DBCONN.initServerInfo()
            ' The product counts are loaded inside the same sequence. Their own Try means a
            ' failure there does not stop the rest of this method.
            sbLoginUserConfigProductCount()
            VARS_FTP.initFtpInfo()
            VARS.initFcmInfo()
            VARS_COMBO.fnInitDataSet()

            ' The returned table is discarded. The select helper is used only to execute this
            ' procedure for the user.
            DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_UPDATE_AUTO_WHITE",
                                       {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                       )

            FUNC_SMS.fnRefreshLimitDate()

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_EMAIL_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            ' In this block and the ones that follow, each row overwrites the same globals, so
            ' when more than one row comes back the last one determines the settings.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS.VARS_EMAIL_SERVER = r("EmailServerUrl")
                    VARS.VARS_EMAIL_PORT = r("EmailPort")
                    VARS.VARS_EMAIL_SSL = r("EmailSslTF")
                    VARS.VARS_EMAIL_ID = r("EmailId")
                    VARS.VARS_EMAIL_SENDER = r("EmailSender")
                    ' The stored password is decrypted only when non-empty. A blank value keeps
                    ' the empty password set by sbInitUserConfig, so the decrypt call is never
                    ' given an empty string.
                    If r("EmailPwd").ToString.Length > 0 Then
                        VARS.VARS_EMAIL_PWD = RiverControl.RcUserLib.fnGetDecryptAES(r("EmailPwd"), "<EMAIL_AES_KEY>")
                    End If

                    ' A blank sender falls back to the login ID. For example, EmailId "shop" with
                    ' an empty EmailSender gives VARS_EMAIL_SENDER = "shop".
                    If r("EmailSender").ToString.Length = 0 Then
                        VARS.VARS_EMAIL_SENDER = VARS.VARS_EMAIL_ID
                    End If
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KAKAO_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS.VARS_KAKAO_SENDER_KEY = r("SenderKey").ToString
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KSCAT_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' VAR_KSNET_VALID_TF becomes the local CONFIG_KSCAT_USE_TF setting only when
                    ' the status is "K". With any other status it stays False from init, unless
                    ' the merchant query below enables it.
                    VARS_KSNET.VAR_KSNET_STATUS = r("KsCatStatus")
                    If VARS_KSNET.VAR_KSNET_STATUS = "K" Then
                        VARS_KSNET.VAR_KSNET_VALID_TF = My.Settings.CONFIG_KSCAT_USE_TF
                    End If
                Next
            End If

            ' A second source for the same validity flag. It uses server index 2, a
            ' database-qualified procedure name, and a project key of 15 together with the user
            ' key. Only rows whose MerchantStatus is "COM" store the mid and copy
            ' CONFIG_KSCAT_USE_TF, so the flag follows the local setting if either this query or
            ' the status check qualifies. VAR_INNOPAY_MID is not reset in init and keeps its
            ' earlier value when no row qualifies.
            dt = DBCONN.fnGetExecProcSelect(2, "CO_PG..CS_MERCHANT_SELECT", {New SqlClient.SqlParameter("@ProjectKey", 15), New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    If r("MerchantStatus").ToString.Equals("COM") Then
                        VARS_KSNET.VAR_INNOPAY_MID = r("mid").ToString
                        VARS_KSNET.VAR_KSNET_VALID_TF = My.Settings.CONFIG_KSCAT_USE_TF
                    End If
                Next
            End If

            ' Uses the head-user key, so the login logo, main logo and program name follow the
            ' head account rather than the logged-in user.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CID_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    If r("LoginLogoImage").ToString.Length > 0 Then
                        ' Files are grouped into folders by the last digit of the head key. For
                        ' head key 1234 the path appended to the fnFilesUrl result is
                        ' "logo/4/1234.jpg". Saving the setting persists it across restarts, and a
                        ' blank LoginLogoImage clears the saved value.
                        My.Settings.CONFIG_LOGIN_LOGO_IMAGE = fnFilesUrl("http://crm-files.example/Service/RenriLia/") & "logo/" & (VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS_LOGIN_HEADUSER_KEY & ".jpg"
                        My.Settings.Save()
                    Else
                        My.Settings.CONFIG_LOGIN_LOGO_IMAGE = ""
                        My.Settings.Save()
                    End If

                    If r("MainLogoImage").ToString.Length > 0 Then
                        ' Same folder rule as the login logo, with a "_main.png" suffix. For head
                        ' key 1234 this gives "logo/4/1234_main.png".
                        VARS.VARS_PROGRAM_MAIN_LOGO = fnFilesUrl("http://crm-files.example/Service/RenriLia/") & "logo/" & (VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS_LOGIN_HEADUSER_KEY & "_main.png"
                    Else
                        VARS.VARS_PROGRAM_MAIN_LOGO = ""
                    End If

                    ' A blank ProgramName falls back to the built-in program title.
                    VARS.VARS_PROGRAM_NAME = r("ProgramName").ToString
                    If VARS.VARS_PROGRAM_NAME.Length = 0 Then
                        VARS.VARS_PROGRAM_NAME = "비타민CRM"
                    End If
                Next
            End If

            ' The same procedure is called again, this time with the user's own key, so the
            ' per-user display, CID, point and attendance settings come from the logged-in account
            ' rather than the head account.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CID_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS.VARS_DEFAULT_SORT = r("DefaultSort").ToString
                    ' An empty DefaultSort falls back to sorting by the MemberName column.
                    If VARS.VARS_DEFAULT_SORT.Length = 0 Then
                        VARS.VARS_DEFAULT_SORT = "MemberName"
                    End If
                    ' These columns are assigned directly and converted implicitly. A NULL value
                    ' throws, and the outer Catch then skips every remaining step of this method.
                    VARS.VARS_PAY_UI_TYPE = r("PayUIType")
                    VARS.VARS_PAY_ITEM_SIZE = r("PayItemSize")
                    VARS.VARS_DOUBLE_POPUP = r("DoubleClickPopupTF")
                    VARS.VARS_DOUBLE_COUNSEL = r("DoubleClickCounselTF")

                    ' With no row from this query, the unregistered-caller SMS values and
                    ' multi-CID values keep the defaults from sbInitUserConfig.
                    VARS_CID.VAR_CID_UNREG_SMS_SEND_TF = r("UnRegSmsSendTF")
                    VARS_CID.VAR_CID_UNREG_SMS_NUMBER = r("UnRegSmsNumber").ToString
                    VARS_CID.VAR_CID_UNREG_SMS_MESSAGE = r("UnRegSmsMessage").ToString

                    VARS_CID.VAR_CID_MISS_CALL_PUSH_TF = r("MissCallPushTF")

                    VARS_CID.VAR_CID_MULTI_TF = r("MultiCidTF")
                    VARS_CID.VAR_CID_MULTI_ON_TF = r("MultiCidOnTF")
                    VARS_CID.VAR_CID_MULTI_SERVER_IP = r("MultiCidServerIp")
                    VARS_CID.VAR_CID_MULTI_SERVER_PORT = r("MultiCidServerPort")

                    VARS_CUSTOMNAME.CUSTOM_NAME_ETC1 = r("Etc1Name").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_ETC2 = r("Etc2Name").ToString

                    ' Overwrites the default rate of 10 for cash and credit points with the stored
                    ' values.
                    VARS.VAR_POINT_CASH_PER = r("CashPerPoint")
                    VARS.VAR_POINT_CREDIT_PER = r("CreditPerPoint")

                    VARS_ATTEND.VARS_ATTEND_IN_NAME = r("AttendInName").ToString
                    VARS_ATTEND.VARS_ATTEND_OUT_NAME = r("AttendOutName").ToString

                    ' Blank attendance labels fall back to the same literals that sbInitUserConfig
                    ' uses.
                    If VARS_ATTEND.VARS_ATTEND_IN_NAME.Length = 0 Then
                        VARS_ATTEND.VARS_ATTEND_IN_NAME = "입장"
                    End If
                    If VARS_ATTEND.VARS_ATTEND_OUT_NAME.Length = 0 Then
                        VARS_ATTEND.VARS_ATTEND_OUT_NAME = "퇴장"
                    End If
                Next
            End If

            ' Both credentials are stored encrypted and are decrypted only when non-empty. With no
            ' row, they are cleared explicitly here as well.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_BAROERP_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    If r("BaroErpId").ToString.Length > 0 Then
                        VARS_BAROERP.VAR_BAROERP_ID = RiverControl.RcUserLib.fnGetDecryptAES(r("BaroErpId"), "<BAROERP_AES_KEY>")
                    End If
                    If r("BaroErpPwd").ToString.Length > 0 Then
                        VARS_BAROERP.VAR_BAROERP_PWD = RiverControl.RcUserLib.fnGetDecryptAES(r("BaroErpPwd"), "<BAROERP_AES_KEY>")
                    End If
                Next
            Else
                VARS_BAROERP.VAR_BAROERP_ID = ""
                VARS_BAROERP.VAR_BAROERP_PWD = ""
            End If

            ' Recording status "A" additionally checks whether a process named RecordOn is
            ' running. Any other status leaves VAR_RECORD_PROCESS False.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RECORDON_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_CID.VAR_RECORD_STATUS = r("RecordOnStatus")
					VARS_CID.VAR_RECORD_PATH = r("RecordOnPath")
					VARS_CID.VAR_RECORD_PROCESS = False
					If VARS_CID.VAR_RECORD_STATUS = "A" Then
						' This inner Try keeps a failure in the process lookup from aborting the
						' rest of the login configuration.
						Try
							Dim processName As String = "RecordOn"
							' GetProcessesByName returns an empty array when nothing matches.
							' UBound of an empty array is -1, so the loop is skipped and
							' VAR_RECORD_PROCESS stays False.
							Dim procs As Process() = Process.GetProcessesByName(processName)
							Try
								If UBound(procs) >= 0 Then
									For Each itm As Process In procs
										If itm.HasExited = False Then
											' A process counts only if it has not exited and has a
											' main window. A running instance whose handle is zero
											' is ignored.
											If Not itm.MainWindowHandle = IntPtr.Zero Then
												VARS_CID.VAR_RECORD_PROCESS = True
												Exit For
											End If
										End If
									Next
								End If
							Finally
								' The Finally block disposes every returned Process object,
								' including those left unchecked after Exit For.
								For Each p As Process In procs
									p.Dispose()
								Next
							End Try
						Catch ex As Exception

						End Try
					End If
                Next
            Else
                ' With no recording row, status, path and process flag are all cleared.
                VARS_CID.VAR_RECORD_STATUS = ""
				VARS_CID.VAR_RECORD_PATH = ""
				VARS_CID.VAR_RECORD_PROCESS = False
            End If

            ' sbInitUserConfig does not reset the app-point values, so with no row they keep their
            ' previous values.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_POINT_CFG_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_APP_POINT.VARS_APP_USE_TF = r("AppUseTF")
                    VARS_APP_POINT.VARS_APP_CONN_TYPE = r("AppCfgConnType")
                    VARS_APP_POINT.VARS_APP_SERVER_IP = r("ServerIp").ToString
                    VARS_APP_POINT.VARS_APP_SERVER_PORT = r("ServerPort")
                Next
            End If

            ' The push flags are not reset by init either, so they keep earlier values when this
            ' returns no row.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOPUSH_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_AUTOSMS.PUSH_LOGIN_TF = r("PushLoginTF")
                    VARS_AUTOSMS.PUSH_NEWMEM_TF = r("PushNewMemTF")
                    VARS_AUTOSMS.PUSH_NEWPAY_TF = r("PushNewPayTF")
                    VARS_AUTOSMS.PUSH_NEWRESERVE_TF = r("PushNewReserveTF")
                    VARS_AUTOSMS.PUSH_NEWCOUNSEL_TF = r("PushNewCounselTF")
                    VARS_AUTOSMS.PUSH_NEWATTEND_TF = r("PushNewAttendTF")
                    VARS_AUTOSMS.PUSH_NEWDELAY_TF = r("PushNewDelayTF")
                Next
            End If

            ' The menus covered by init default to visible when there is no row. Tag, friend,
            ' NorlaLio, message, staff, biz and plan flags are not reset there.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MENUUSE_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_MENUUSE.VARS_USE_COMPANY_TF = r("UseCompanyTF")
                    VARS_MENUUSE.VARS_USE_PHOTO_TF = r("UsePhotoTF")
                    VARS_MENUUSE.VARS_USE_LOCKER_TF = r("UseLockerTF")
                    VARS_MENUUSE.VARS_USE_TAG_TF = r("UseTagTF")
                    VARS_MENUUSE.VARS_USE_FRIEND_TF = r("UseFriendTF")
                    VARS_MENUUSE.VARS_USE_PAYMENT_TF = r("UsePaymentTF")
                    VARS_MENUUSE.VARS_USE_MEMO_TF = r("UseMemoTF")
                    VARS_MENUUSE.VARS_USE_RESERVE_TF = r("UseReserveTF")
                    VARS_MENUUSE.VARS_USE_COUNSEL_TF = r("UseCounselTF")
                    VARS_MENUUSE.VARS_USE_ATTEND_TF = r("UseAttendTF")
                    VARS_MENUUSE.VARS_USE_POINT_TF = r("UsePointTF")
                    VARS_MENUUSE.VARS_USE_FILE_TF = r("UseFileTF")
                    VARS_MENUUSE.VARS_USE_LOGIS_TF = r("UseLogisTF")
                    ' The non-member menu flag is read from the UseUnMemberTF column.
                    VARS_MENUUSE.VARS_USE_NONMEMBER_TF = r("UseUnMemberTF")
                    VARS_MENUUSE.VARS_USE_NORLALIO_TF = r("UseNorlaLioTF")
                    VARS_MENUUSE.VARS_USE_MSG_TF = r("UseMsgTF")
                    VARS_MENUUSE.VARS_USE_STOCK_TF = r("UseStockTF")
                    VARS_MENUUSE.VARS_USE_AGENT_TF = r("UseAgentTF")
                    VARS_MENUUSE.VARS_USE_STAFF_TF = r("UseStaffTF")
                    VARS_MENUUSE.VARS_USE_BIZ_TF = r("UseBizTF")
                    VARS_MENUUSE.VARS_USE_PLAN_TF = r("UsePlanTF")
                Next
            End If

            ' Custom column labels. With no row, every label is cleared so that the defaults below
            ' apply.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CUSTOMNAME_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO = r("MemberNo").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME = r("MemberName").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME = r("CallName").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME = r("NickName").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP = r("MemberGroup").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE = r("AgeRange").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME = r("UserName").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 = r("Mobile1").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2 = r("Mobile2").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM = r("TelNum").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM = r("FaxNum").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO = r("TelMemo").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON = r("RegReason").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL = r("AdverChannel").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME = r("CarName").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_CARNUMBER = r("CarNumber").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH = r("Birth").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING = r("Wedding").ToString
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT = r("MemberPoint").ToString
                Next
            Else
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2 = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_CARNUMBER = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING = ""
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT = ""
            End If

            ' The flag stays True when at least one of the nineteen fetched labels is non-empty.
            ' It has to be computed before the defaults fill the blanks, because afterwards no
            ' label would be empty. ETC1, ETC2 and the non-member name are not part of the test.
            ' For example, if only CarName is set, the flag stays True.
            VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True
            If VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_CARNUMBER.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING.Length = 0 And
                    VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = False
            End If

            ' Each blank label is given a built-in default, so display code always receives a
            ' non-empty caption.
            If VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO = "회원 번호"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME = "이름"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME = "호칭"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME = "별명"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP = "그룹"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE = "연령"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME = "담당자"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 = "휴대폰"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2 = "휴대폰2"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM = "전화"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM = "팩스"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO = "전화메모"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON = "등록 목적"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL = "유입 경로"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME = "자동차"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_CARNUMBER.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_CARNUMBER = "차량 번호"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH = "생일"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING = "결혼"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT = "포인트"
            End If

            ' ETC1 and ETC2 come from the per-user CID query's Etc1Name and Etc2Name, not from the
            ' custom-name query. They receive defaults here in the same way.
            If VARS_CUSTOMNAME.CUSTOM_NAME_ETC1.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_ETC1 = "기타1"
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_ETC2.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_ETC2 = "기타2"
            End If

            ' The label comes from the MemberName of the non-member record. If several rows are
            ' returned the last one wins, and an empty or missing name falls back to the default
            ' label.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_NONMEMBER",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = r("MemberName").ToString
                Next
            Else
                VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = ""
            End If
            If VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER.Length = 0 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = "비회원"
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_RESERVE.VARS_RESERVE_CALENDAR_VIEW = r("ReserveCalendarView")
                    VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = r("BizHourStart")

                    ' A stored value of -1 means the start hour is unset, and it becomes 0. The
                    ' end hour treats -1 the same way and becomes 23, so an unset pair covers the
                    ' whole day.
                    If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = -1 Then
                        VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = 0
                    End If

                    VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = r("BizHourEnd")
                    If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = -1 Then
                        VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = 23
                    End If

                    VARS_RESERVE.VARS_RESERVE_MINUTE_GAP = r("MinuteGap")
                    VARS_RESERVE.VARS_RESERVE_24HOUR_TF = r("Reserve24hourTF")
                    ' "HH:mm" is the 24-hour clock. "tt hh:mm" puts the culture's AM/PM designator
                    ' first, so 14:05 renders as 14:05 in the first format, or with the PM
                    ' designator and 02:05 in the second.
                    If VARS_RESERVE.VARS_RESERVE_24HOUR_TF = True Then
                        VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT = "HH:mm"
                    Else
                        VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT = "tt hh:mm"
                    End If
                    VARS_RESERVE.VARS_RESERVE_END_TIME_TF = r("EndTimeTF")
                    VARS_RESERVE.VARS_RESERVE_POPUP_TF = r("ReservePopupTF")
                    VARS_RESERVE.VARS_RESERVE_PREPUSH_TF = r("ReservePrePushTF")
                Next
            Else
                ' With no row, only the business hours are reset. The other reserve settings keep
                ' their previous values because init does not touch them.
                VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = 0
                VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = 23
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSEL_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The counsel settings are not reset by init, so with no row they keep their
                    ' previous values.
                    VARS_COUNSEL.VARS_COUNSEL_RESERVE_TF = r("CounselReserveTF")
                    VARS_COUNSEL.VARS_COUNSEL_RESERVE_DAY = r("CounselReserveDay")
                    VARS_COUNSEL.VARS_COUNSEL_RESERVE_POPUP_TF = r("CounselReservePopupTF")
                    VARS_COUNSEL.VARS_COUNSEL_RESERVE_MEMBER_DIV_TF = r("CounselReservePopupMemberDivTF")
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    VARS_MEMBERAPP.VARS_MEMBERAPP_USE_TF = r("AppUseTF")
                    ' A feature is enabled only when both its use flag and its menu flag are true.
                    ' For example, UseAttendTF True and MenuAttendTF False give False.
                    VARS_MEMBERAPP.VARS_MEMBERAPP_USE_ATTEND_TF = r("UseAttendTF") And r("MenuAttendTF")
                    VARS_MEMBERAPP.VARS_MEMBERAPP_USE_COUNSEL_TF = r("UseCounselTF") And r("MenuCounselTF")
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SERVERSET_SELECT",
                                           {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)}
                                           )
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The ARS number is assigned without ToString, and init does not reset it, so
                    ' with no row it keeps its earlier value.
                    VARS.VARS_ARS_080_NUMBER = r("Ars080Number")
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

End Module

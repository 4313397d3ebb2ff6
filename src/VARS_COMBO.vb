' Loads the lookup tables that the program's combo boxes use and keeps them in module fields any
' code can read. fnInitDataSet fills them from stored procedures. Most calls filter by
' VARS_LOGIN_USER_KEY, and some also pass VARS_LOGIN_LOGINUSER_KEY and the VARS_ALL_GROUP_TF or
' VARS_ALL_MEMBER_TF flags, so it must run after login sets those values. dtUserNameAll and
' dtUserName come from the same procedure and differ only in that dtUserName passes the member
' flag and login user key. fnGetShopName reads names from dtShop.
Imports System.Data.SqlClient

Module VARS_COMBO
    ' 콤보데이터 셋업
    Public dtShop As DataTable
    Public dtSenderNum As DataTable
    Public dtCallName As DataTable
    Public dtMemberGroup As DataTable
    Public dtMemberTag As DataTable
    Public dtUserNameAll As DataTable
    Public dtUserName As DataTable
    Public dtRegReason As DataTable
    Public dtAdverChannel As DataTable
    Public dtAgeRange As DataTable
    Public dtProductGroup As DataTable
    Public dtReserveType As DataTable
    Public dtReserveRoom As DataTable

    ''' <summary>
    ''' Reloads only the sender numbers for VARS_LOGIN_USER_KEY; on failure the error goes to
    ''' fnErrorReport and dtSenderNum keeps its previous value.
    ''' </summary>
    Public Sub fnInitDataSetSender()
        ' 발송번호 콤보
        Try
            dtSenderNum = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_SELECT_COMBO", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("VARS_COMBO:fnInitDataSetSender", ex)
        End Try
    End Sub
    Public Sub fnInitDataSet()

        ' One Try covers every load in order, so the first failure skips all the tables after it;
        ' the sender load catches its own errors and never stops the rest.
        Try
            ' 발송번호 콤보
            fnInitDataSetSender()

            ' 지점콤보
            dtShop = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SHOPINFO_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@RemoveTF", -1))

            ' 수신번호 콤보
            dtCallName = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_DEF_CALLNAME_SELECT")

            ' 회원그룹 콤보
            dtMemberGroup = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_GROUP_SELECT_COMBO",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY))

            dtMemberTag = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TAG_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' 담당자리스트 콤보
            dtUserNameAll = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT_COMBO",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' 담당자리스트 콤보
            dtUserName = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT_COMBO",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY))

            ' 유입경로 콤보
            dtRegReason = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_REGREASON_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' 홍보채널 콤보
            dtAdverChannel = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ADVERCHANNEL_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' 연령대 콤보
            dtAgeRange = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' 제품그룹 콤보
            dtProductGroup = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_GROUP_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' Reservation types and rooms load last, so they are the ones left stale whenever any
            ' earlier call fails.
            dtReserveType = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVETYPE_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            dtReserveRoom = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVEROOM_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport("VARS_COMBO:fnInitDataSet", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns ShopName from the first dtShop row matching the key, or an empty string if none
    ''' match; for key 3 the filter is ShopKey=3. dtShop must be loaded first.
    ''' </summary>
    Public Function fnGetShopName(intShopKey As Integer) As String
        Dim strName As String = ""
        If dtShop.Select(String.Format("ShopKey={0}", intShopKey)).Count > 0 Then
            strName = dtShop.Select(String.Format("ShopKey={0}", intShopKey))(0)("ShopName").ToString
        End If

        Return strName
    End Function
End Module

' Stand-in for BaroErp of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: the bank/ERP service that lists accounts and transactions and sends transfers.
' That service can't be had: the library is in place once it is given an ID and password, but every
' request ends in evTranError (the account list then closes with no accounts, as the service gave
' none), nothing signs in, no transfer is sent and the result table stays empty. Bank names are
' looked up for real.

Namespace RiverControl
    Public Class BaroErp

        Private Const NotAvailable As String = "금융 서비스에 연결할 수 없습니다."

        Public Event evTranCompleted(strTranCd As String, strResult As String)
        Public Event evTranError(strCode As String, strErrMsg As String)

        Private ReadOnly _strConnection As String
        Private ReadOnly _strDatabase As String
        Private ReadOnly _lstTran As New List(Of Object())
        Private ReadOnly _dtResult As New DataTable("Result")

        Public intUserKey As Integer
        Public BankCd As String = ""
        Public Acno As String = ""
        Public StartDate As Object
        Public EndDate As Object

        Public Sub New()
        End Sub

        Public Sub New(strConnection As String, strDatabase As String)
            _strConnection = strConnection
            _strDatabase = strDatabase
        End Sub

        ''' <summary>True once sbInit was given an ID and password, until close (the library's parts are in place; nothing is signed in).</summary>
        Public ReadOnly Property BaroErpReady As Boolean
            Get
                Return _blnReady
            End Get
        End Property
        Private _blnReady As Boolean

        Public ReadOnly Property getResultTable As DataTable
            Get
                Return _dtResult
            End Get
        End Property

        ''' <summary>Readies the library for the account; the sign-in itself goes with each request, which can't reach the service.</summary>
        Public Sub sbInit(strId As String, strPassword As String)
            _blnReady = Not String.IsNullOrEmpty(strId) AndAlso Not String.IsNullOrEmpty(strPassword)
        End Sub

        Public Sub close()
            _blnReady = False
            _lstTran.Clear()
        End Sub

        Private Sub fnFail()
            RaiseEvent evTranError("-1", NotAvailable)
        End Sub

        ''' <summary>The account list: the service isn't reached, so the request ends with no accounts (CA0001LSELS28, an empty table).</summary>
        Public Sub fnRunGetAccountList()
            fnFail()
            _dtResult.Clear()
            RaiseEvent evTranCompleted("CA0001LSELS28", "")
        End Sub

        Public Sub fnRunGetAccountTransactionList(strInOutDiv As String, strSortDiv As String)
            fnFail()
        End Sub

        Public Sub fnRunGetAccountTransactionListOther(intPage As Integer, strInOutDiv As String, strSortDiv As String)
            fnFail()
        End Sub

        Public Sub fnRunGetTranResult(strRegNo As String)
            fnFail()
        End Sub

        ''' <summary>Adds one transfer to the batch that fnRunSendTransaction would send.</summary>
        Public Sub fnAddTran(strBankCode As String, strAccountNumber As String, lngPrice As Long, strOwner As String,
                             strRemark As String, strMemo As String, strEtc As String)
            _lstTran.Add(New Object() {strBankCode, strAccountNumber, lngPrice, strOwner, strRemark, strMemo, strEtc})
        End Sub

        ''' <summary>Sends the batch: not sent; the batch is dropped.</summary>
        Public Sub fnRunSendTransaction(strTitle As String)
            _lstTran.Clear()
            fnFail()
        End Sub

        Public Sub fnRunSendTranStaffPay(strTitle As String)
            _lstTran.Clear()
            fnFail()
        End Sub

        ''' <summary>The bank's name for its code ("004" -> "KB국민은행"); the code itself when unknown.</summary>
        Public Shared Function fnGetBankName(objCode As Object) As String
            If objCode Is Nothing OrElse IsDBNull(objCode) Then Return ""
            Dim strCode As String = objCode.ToString.Trim
            If strCode.Length > 0 AndAlso strCode.Length < 3 AndAlso IsNumeric(strCode) Then strCode = strCode.PadLeft(3, "0"c)
            Dim strName As String = RcCombo.fnGetBankNameByCode(strCode)
            Return If(strName.Length > 0, strName, objCode.ToString)
        End Function

    End Class
End Namespace

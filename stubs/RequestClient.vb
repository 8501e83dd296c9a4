' Stand-in for the client of the bank's help-desk web service (MelleLio.WsHelpDesk), which cannot
' be had here. Every call answers from the XML data file that the appSetting HelpDeskData names
' (a path from the web root): a DataSet whose first table holds the rows of one table of that file
' that the call's arguments select, with the columns in the order the file gives them.
Namespace MelleLio.WsHelpDesk.Proxy

    Public Class RequestClient

        Private ReadOnly data As New DataSet()

        Public Sub New()
            data.ReadXml(IO.Path.Combine(HttpRuntime.AppDomainAppPath, Configuration.WebConfigurationManager.AppSettings("HelpDeskData")))
        End Sub

        Public Sub Close()
        End Sub

        ''' <summary>
        ''' The rows of the named table whose columns hold the given values, given as pairs of a
        ''' column name and a value; an empty table where none does.
        ''' </summary>
        Friend Function Rows(ByVal table As String, ByVal ParamArray match() As Object) As DataSet
            Dim source As DataTable = If(data.Tables(table), New DataTable(table))
            Dim answer As New DataSet()
            answer.Tables.Add(source.Clone())
            For Each row As DataRow In source.Rows
                Dim selected As Boolean = True
                For i As Integer = 0 To match.Length - 1 Step 2
                    selected = selected AndAlso row(CStr(match(i))).ToString() = CStr(match(i + 1))
                Next
                If selected Then answer.Tables(0).ImportRow(row)
            Next
            Return answer
        End Function

        Public Function GetAllRequestByLoginId(ByVal loginId As Integer) As DataSet
            Return Rows("Request", "UserId", loginId)
        End Function

        Public Function GetAllRequestType(ByVal requestId As String) As DataSet
            Return Rows("Request", "RequestId", requestId)
        End Function

        Public Function GetRequestDetailsByRequestId(ByVal requestId As String) As DataSet
            Return Rows("RequestDetail", "RequestId", requestId)
        End Function

        Public Function GetLoanDetailsRequest(ByVal requestId As Integer) As DataSet
            Return Rows("Loan", "RequestId", requestId)
        End Function

        ''' <summary>
        ''' The page passes 0 as the second argument, which selects nothing here; a non-zero
        ''' account id narrows the answer to that account.
        ''' </summary>
        Public Function GetAccountstatementDetails(ByVal requestId As Integer, ByVal reserved As Integer, ByVal accountId As Integer) As DataSet
            If accountId = 0 Then Return Rows("AccountStatement", "RequestId", requestId)
            Return Rows("AccountStatement", "RequestId", requestId, "AccountId", accountId)
        End Function

        ''' <summary>
        ''' The page passes 0 as the second argument, which selects nothing here; a non-zero
        ''' stop-payment id (the third column) narrows the answer to that stop payment.
        ''' </summary>
        Public Function GetStopPaymentDetails_IBL(ByVal requestId As Integer, ByVal reserved As Integer, ByVal stopPaymentId As Integer) As DataSet
            If stopPaymentId = 0 Then Return Rows("StopPayment", "RequestId", requestId)
            Return Rows("StopPayment", "RequestId", requestId, "StopPaymentId", stopPaymentId)
        End Function

        Public Function GetStopPaymentDetails_RangeOfCheck(ByVal requestId As Integer) As DataSet
            Return Rows("StopPaymentRange", "RequestId", requestId)
        End Function

        Public Function GetLCAmendmentRequestDetails(ByVal requestId As Integer) As DataSet
            Return Rows("LCAmendment", "RequestId", requestId)
        End Function

        Public Function getfundtransfer_IBL(ByVal requestId As Integer) As DataSet
            Return Rows("FundTransfer", "RequestId", requestId)
        End Function

        Public Function Get_WireTransferDetails(ByVal requestId As Integer) As DataSet
            Return Rows("WireTransfer", "RequestId", requestId)
        End Function

        Public Function GetDepositeApplicationRequest(ByVal requestId As Integer) As DataSet
            Return Rows("DepositApplication", "RequestId", requestId)
        End Function

        ''' <summary>
        ''' Mode 0: the fund-transfer request. Mode 1: the from and the to account, in that order.
        ''' </summary>
        Public Function GetFundTransferRequest(ByVal requestId As Integer, ByVal fromAccountId As Integer, ByVal toAccountId As Integer, ByVal mode As Integer) As DataSet
            If mode = 0 Then Return Rows("FundTransferRequest", "RequestId", requestId)
            Dim accounts As DataSet = Rows("Account", "AccountId", fromAccountId)
            accounts.Tables(0).Merge(Rows("Account", "AccountId", toAccountId).Tables(0))
            Return accounts
        End Function

    End Class

End Namespace

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Imports Proxy = MelleLio.WsHelpDesk.Proxy
Imports Pelravia.UserControls
Imports Pelravia.UserControls.MessageBox
Imports Pelravia.Bank
Imports Pelravia.Bank.SessionHelper
Imports System.Text
Imports System.Collections


Partial Public Class AllRequestStatus
    Inherits System.Web.UI.Page

    '---- Enum For RequestType , RequestStatus based on refrance table of sql server

    Private Enum eRequestType
        ''' <summary>
        ''' Each value is compared with the first column of the first row that GetAllRequestType
        ''' returns, so these numbers must equal the request type keys the service stores. Keys 4
        ''' and 5 have no member here, so a request of those types reaches no branch and the page
        ''' shows no view.
        ''' </summary>
        Loan_Application = 1
        ChequeBookIssue = 2
        StopPayment = 3
        Account_Statement = 6
        FundTransfer = 7
        LCAmendment = 8
        Wire_Transfer_Request = 9
        Deposite_Acc_Application = 10
    End Enum

    ''' <summary>
    ''' Each pending key is the type key times 100 plus 1. For example, StopPayment 3 gives
    ''' StopPaymentPending 301 and Wire_Transfer_Request 9 gives 901. Keys 401 and 501 match no
    ''' member of eRequestType.
    ''' </summary>
    Private Enum eRequestStatus 'Dont Changes assigned key values
        Loan_Application_Pending = 101
        ChequeBookIssuePending = 201
        StopPaymentPending = 301
        DDIssuePending = 401
        ITCertificateIssuePending = 501
        Account_Statement_Pending = 601
        LCAmendment_Pending = 801
        Wire_Transfer_Pending = 901
    End Enum

    ''' <summary>
    ''' GetFundTransfer_old compares the frequency column with these numbers and shows the member
    ''' name itself through ToString. For example, 68 shows "Days". A value outside 67 to 70 matches
    ''' no case, so the frequency label keeps its previous text.
    ''' </summary>
    Public Enum ePeriodUnit
        Weeks = 67
        Days = 68
        Months = 69
        Years = 70
    End Enum

    ''' <summary>
    '''   Page load event
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Only the first GET fills the dropdown. On postbacks the items and the selection come
        ' back from view state. Rebinding here would reset the selection before
        ' SelectedIndexChanged reads it.
        If Not IsPostBack Then
            Try
                PopulateRequestId()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    '''  Function For Populating RequestId dropdawnlist
    ''' </summary>
    Private Sub PopulateRequestId()
        ' The session customer id is read and converted first, so a missing or non-numeric value
        ' throws and is reported through MessageBox before any service call. The list itself is
        ' fetched by the logged-in user id, not by this customer id.
        Try
            Dim cstmr As String = Session("HelpDesk_CustomerId").ToString()
            Dim cstmrid As Integer = Convert.ToInt32(cstmr)
            Dim ds As DataSet
            Dim obj1 As New Proxy.RequestClient()
            ds = obj1.GetAllRequestByLoginId(SessionHelper.User.UserId)
            ' The proxy is closed right after the one call because the returned DataSet is used
            ' without the client.
            obj1.Close()
            uxdpRequestId.DataSource = ds
            ' Each item shows the request type text and carries RequestId as its value. Every
            ' detail method receives that value as its request id.
            uxdpRequestId.DataTextField = "RequestType"
            uxdpRequestId.DataValueField = "RequestId"
            uxdpRequestId.DataBind()
            ' The placeholder is inserted after DataBind, so real requests start at index 1.
            ' SelectedIndexChanged treats index 0 as "nothing chosen".
            uxdpRequestId.Items.Insert(0, "Select")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    '''  for populating Details of selected RequestId from dropdawnlist
    ''' </summary>
    Protected Sub uxdpRequestId_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles uxdpRequestId.SelectedIndexChanged
        ' The active view is cleared before any lookup. A failed call or an unmatched type key
        ' then shows nothing instead of the view left by the previous selection.
        DisplayNone()
        If uxdpRequestId.SelectedIndex > 0 Then
            Try
                ' For showing Details based on RequestTypeId
                Dim obj1 As New Proxy.RequestClient()
                ' The service answers with the type key of the chosen request. Only the first
                ' column of the first row is used below.
                Dim ds As DataSet = obj1.GetAllRequestType(uxdpRequestId.SelectedValue)
                obj1.Close()

                ' Tables(0) is read by index, so a DataSet with no tables throws here and ends in
                ' the Catch below. An empty first table skips the dispatch and leaves no view
                ' active.
                If Not ds.Tables(0) Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then

                    ' The key arrives as a string and is compared with the enum's numeric values.
                    ' For example, "7" matches FundTransfer and goes to GetFundTransfer_IBL. Any
                    ' key without a Case leaves the page with no active view.
                    Select Case ds.Tables(0).Rows(0)(0).ToString()

                        ' SelectedValue is a string and is converted to the Integer parameter on
                        ' each call below. Every branch passes the same request id.
                        Case eRequestType.Loan_Application

                            'Loan Application Request
                            GetLoanDetails(uxdpRequestId.SelectedValue)


                        Case eRequestType.ChequeBookIssue
                            'Cheque Book Request
                            GetChequerequest(uxdpRequestId.SelectedValue)


                        Case eRequestType.StopPayment
                            'Stop Payment Request
                            GetStopPaymentDetails(uxdpRequestId.SelectedValue)

                        Case eRequestType.Account_Statement
                            'Requet of Account statement
                            GetAccountstatementDetails(uxdpRequestId.SelectedValue)

                        Case eRequestType.LCAmendment

                            'LC Amendment Request
                            GetLCamendmentDetails(uxdpRequestId.SelectedValue)

                        Case eRequestType.FundTransfer
                            GetFundTransfer_IBL(uxdpRequestId.SelectedValue)
                        Case eRequestType.Wire_Transfer_Request
                            GetWireTransferDetails(uxdpRequestId.SelectedValue)

                        Case eRequestType.Deposite_Acc_Application
                            GetDepositeApplicationDetails(uxdpRequestId.SelectedValue)

                    End Select
                End If
            Catch ex As Exception
                ' Several detail methods rethrow their errors, so those errors end here. They are
                ' shown to the user instead of producing an error page.
                MessageBox.Show(ex.Message)
                ' Clearing this control removes the cheque-book HTML built for an earlier
                ' selection, so it does not stay beside the error message.
                uxRequestDetails.Text = String.Empty
            End Try

        Else
            ' Choosing "Select" again reloads the page with a fresh GET. Page_Load then rebuilds
            ' the list with no request chosen and no view active.
            Response.Redirect("AllRequestStatus.aspx")
            Return
        End If

    End Sub

    ''' <summary>
    ''' For get Details Of Cheque Request while user Choice Request from Cheque 
    ''' </summary>
    Public Sub GetChequerequest(ByVal request_Id As Integer)
        ' Cheque details come back as name/value rows in the columns "columname" and "colvalue",
        ' not as one fixed-shape row. The method finds the account id, looks up the number and
        ' holder name in the session account list, writes them into the matching rows, and renders
        ' the rows as an HTML table.
        uxRequestMV.SetActiveView(uxchequereuestView)

        Dim obj2 As New Proxy.RequestClient()
        Dim dschequedetails As DataSet = obj2.GetRequestDetailsByRequestId(request_Id)
        obj2.Close()

        Dim accid As Integer = 0
        Dim accnum As String = String.Empty
        Dim accname As String = String.Empty


        For Each row As DataRow In dschequedetails.Tables(0).Rows
            ' The first row named AccountId supplies the id. If there is none, accid stays 0, so
            ' no account matches and both account rows are set to empty text.
            If (row("columname").ToString() = "AccountId") Then
                accid = row("colvalue")
                Exit For
            End If
        Next
        ' The account list is read from session under "HelpDesk_AccountList" and must hold a table
        ' named "Account". If that key is missing, DirectCast yields Nothing and the loop below
        ' throws. The caller then reports the error.
        Dim ds1 As DataSet = DirectCast(Session("HelpDesk_AccountList"), DataSet)

        For Each row As DataRow In ds1.Tables("Account").Rows
            If accid = CInt(row("AccountId")) Then
                accnum = row("FullAccountNumber").ToString()
                accname = row("CustomerName").ToString()
                Exit For
            End If
        Next

        ' The values are replaced in the returned table itself before rendering. That way the
        ' rendering loop below needs no special case for these two rows.
        For Each row As DataRow In dschequedetails.Tables(0).Rows
            If (row("columname").ToString() = "A/c Number") Then

                row("colvalue") = accnum
            End If
            If (row("columname").ToString() = "A/c Holder Name") Then

                row("colvalue") = accname
            End If
        Next

        Dim DView As New StringBuilder()
        ' cnt counts only rows that are actually rendered, so the row colours still alternate when
        ' hidden rows are skipped. The first shown row has cnt 1, which is odd and gets bg2. The
        ' second has cnt 2 and gets bg1.
        Dim cnt As Integer = 1
        DView.Append("<fieldset><legend>Cheque Book Request Details</legend> <div class='main-table'><table style='width: 100%'>")
        For Each row As DataRow In dschequedetails.Tables(0).Rows
            If cnt Mod 2 = 0 Then
                ' Internal keys (AccountId, OrgElementId, RequestStatusId and A/c Head) are never
                ' shown. A skipped row does not advance cnt.
                If Not row("columname") = "AccountId" AndAlso Not row("columname") = "OrgElementId" AndAlso Not row("columname") = "RequestStatusId" AndAlso Not row("columname") = "A/c Head" Then
                    ' Both the name and the value are HTML-encoded because the result is assigned
                    ' as markup text. Characters such as < or & in the data therefore display
                    ' literally and are not read as tags.
                    DView.AppendFormat("<tr class='bg1'><td  class='bold' style='width: 150px' align='left'>{0}</td><td  align='left'>{1}</td></tr>", Server.HtmlEncode(row("columname").ToString()), Server.HtmlEncode(row("colvalue").ToString()))
                    cnt += 1
                End If
            Else
                If Not row("columname") = "AccountId" AndAlso Not row("columname") = "OrgElementId" AndAlso Not row("columname") = "RequestStatusId" AndAlso Not row("columname") = "A/c Head" Then
                    DView.AppendFormat("<tr class='bg2'><td class='bold' style='width: 150px' align='left'>{0}</td><td  align='left'>{1}</td></tr>", Server.HtmlEncode(row("columname").ToString()), Server.HtmlEncode(row("colvalue").ToString()))
                    cnt += 1
                End If
            End If
        Next
        DView.Append("</table></div></fieldset>")
        ' The finished fieldset replaces any earlier content of uxRequestDetails in one
        ' assignment.
        uxRequestDetails.Text = DView.ToString()
    End Sub

    ''' <summary>
    ''' For get Details Of FundTransfer Request while user Choice Request from FundTransfer
    ''' </summary>
    Public Sub GetFundTransfer_old(ByVal request_Id As Integer)
        ' Two service calls are made on one client. The first fetches the request by id. The
        ' second uses the two ids from columns 2 and 3 with flag 1 to fetch the account names.
        uxRequestMV.SetActiveView(uxfundTransferview)
        Dim obj1 As New Proxy.RequestClient()
        Dim ds1 As DataSet = obj1.GetFundTransferRequest(request_Id, 0, 0, 0)
        If Not ds1.Tables(0) Is Nothing AndAlso ds1.Tables(0).Rows.Count > 0 Then
            ' The second lookup takes its ids from the first row of the first result. The
            ' Rows.Count check above guards both reads of that row.
            Dim ds2 As DataSet = obj1.GetFundTransferRequest(0, CInt(ds1.Tables(0).Rows(0)(2).ToString()), CInt(ds1.Tables(0).Rows(0)(3).ToString()), 1)
            If Not ds2.Tables(0) Is Nothing AndAlso ds2.Tables(0).Rows.Count > 0 Then
                ' Row 0 of the second result is shown as the credit account and row 1 as the
                ' deposit account. The check above only guarantees one row, so a single-row result
                ' throws on Rows(1).
                uxlblcreditAccountName.Text = ds2.Tables(0).Rows(0)(1).ToString()
                uxlbldeposittAccountName.Text = ds2.Tables(0).Rows(1)(1).ToString()
            End If
            ' The "#0.00" format always gives two decimals and at least one integer digit. For
            ' example, 1500 gives "1500.00" and 0.5 gives "0.50".
            uxlblamount.Text = Decimal.Parse(ds1.Tables(0).Rows(0)(4)).ToString("#0.00")
            Dim paymentmode As String = ds1.Tables(0).Rows(0)(5).ToString()
            ' Payment mode codes 1, 2 and 3 map to fixed captions. Any other code leaves the label
            ' with its previous text.
            If paymentmode = "1" Then
                uxlblpaymentmode.Text = "Pay Now"
            ElseIf paymentmode = "2" Then
                uxlblpaymentmode.Text = "Schedule later"
            ElseIf paymentmode = "3" Then
                uxlblpaymentmode.Text = "Stading Instruction"
            End If
            ' CInt throws on a DBNull frequency, so this column must hold a number.
            Dim frequency As Integer = CInt(ds1.Tables(0).Rows(0)(6))

            Select Case frequency
                Case ePeriodUnit.Weeks
                    uxlblfrequency.Text = ePeriodUnit.Weeks.ToString()
                Case ePeriodUnit.Days
                    uxlblfrequency.Text = ePeriodUnit.Days.ToString()
                Case ePeriodUnit.Months
                    uxlblfrequency.Text = ePeriodUnit.Months.ToString()
                Case ePeriodUnit.Years
                    uxlblfrequency.Text = ePeriodUnit.Years.ToString()
            End Select

            uxlblpaymentschedule.Text = ds1.Tables(0).Rows(0)(7).ToString()
            uxlblNoofpayment.Text = ds1.Tables(0).Rows(0)(8).ToString()
            ' Date.Parse works on the column's string form and uses the current culture. The
            ' result is shown as a two-digit day, a short month name and a four-digit year.
            uxlblstartdate.Text = Date.Parse(ds1.Tables(0).Rows(0)(9)).ToString("dd-MMM-yyyy")
            uxlblfundrequeststatus.Text = ds1.Tables(0).Rows(0)(10).ToString()
        End If
        ' One client serves both calls, so it is closed only after the second lookup has finished.
        obj1.Close()
    End Sub

    ''' <summary>
    ''' For get Details Of LoanApplications Request while user Choice Request from LoanApplication
    ''' </summary>
    Public Sub GetLoanDetails(ByVal request_Id As Integer)

        ' The first five columns are read by position (type, amount, period, expiry, status) and
        ' the remark is read by name. The service must keep that column order.
        uxRequestMV.SetActiveView(uxLoanApplicationView)
        Dim obj1 As New Proxy.RequestClient()
        Dim ds1 As DataSet = obj1.GetLoanDetailsRequest(request_Id)
        obj1.Close()
        If Not ds1.Tables(0) Is Nothing AndAlso ds1.Tables(0).Rows.Count > 0 Then
            uxlblLoanType.Text = ds1.Tables(0).Rows(0)(0).ToString()
            ' The amount is formatted as "#0.00", so 2500 shows as "2500.00".
            uxloanAmount.Text = Decimal.Parse(ds1.Tables(0).Rows(0)(1)).ToString("#0.00")
            uxperiodinmonth.Text = ds1.Tables(0).Rows(0)(2).ToString()
            ' Date.Parse uses the current culture, so the service's date text must be in a form
            ' that culture accepts.
            uxexpiryDate.Text = Date.Parse(ds1.Tables(0).Rows(0)(3)).ToString("dd-MMM-yyyy")
            uxrequeststatus.Text = ds1.Tables(0).Rows(0)(4).ToString()
            uxlbllaRemarkByBankOfficer.Text = ds1.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()

        End If
    End Sub

    ''' <summary>
    ''' For get Details Of Account Statements Request while user Choice Request from Account Statement
    ''' </summary>
    Public Sub GetAccountstatementDetails(ByVal request_Id As Integer)
        ' The method fetches the statement with (id, 0, 0), then resolves the account number from
        ' the session list. It calls the service again with the id found in column 0 and uses that
        ' second result only to decide whether to show the number.
        uxRequestMV.SetActiveView(uxAccountStatementView)
        Dim obj1 As New Proxy.RequestClient()
        Dim ds1 As DataSet = obj1.GetAccountstatementDetails(request_Id, 0, 0)
        If Not ds1.Tables(0) Is Nothing AndAlso ds1.Tables(0).Rows.Count > 0 Then
            Dim accid As Integer = 0
            Dim accnum As String = String.Empty
            ' The loop ends at the first row, whose AccountId becomes accid. A DBNull there fails
            ' the conversion to Integer.
            For Each row As DataRow In ds1.Tables(0).Rows
                If Not (row("AccountId").ToString() Is Nothing) Then
                    accid = row("AccountId")
                    Exit For

                End If

            Next

            Dim ds2 As DataSet = DirectCast(Session("HelpDesk_AccountList"), DataSet)

            For Each row As DataRow In ds2.Tables("Account").Rows
                If accid = CInt(row("AccountId")) Then
                    accnum = row("FullAccountNumber").ToString()
                    Exit For
                End If
            Next

            ' The second lookup passes column 0 of the first row as its third argument. It runs on
            ' the same client, which is closed after it.
            Dim ds3 As DataSet = obj1.GetAccountstatementDetails(request_Id, 0, CInt(ds1.Tables(0).Rows(0)(0).ToString()))
            obj1.Close()
            ' When the second lookup returns no rows, the account number label keeps the text it
            ' had before.
            If Not ds3.Tables(0) Is Nothing AndAlso ds3.Tables(0).Rows.Count > 0 Then
                uxlblAccountstatementNumber.Text = accnum
            End If
            uxStatementfromdate.Text = Date.Parse(ds1.Tables(0).Rows(0)(2)).ToString("dd-MMM-yyyy")
            uxStatementtodate.Text = Date.Parse(ds1.Tables(0).Rows(0)(3)).ToString("dd-MMM-yyyy")
            ' The status is only overwritten when it is not empty. An empty status leaves the
            ' label's earlier text in place.
            If Not String.IsNullOrEmpty(ds1.Tables(0).Rows(0)(4).ToString()) Then
                uxlblAccountrequesttstatus.Text = ds1.Tables(0).Rows(0)(4).ToString()
            End If
            uxlblasRemarkByBankOfficer.Text = ds1.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()


        End If
    End Sub

    ''' <summary>
    ''' For get Details Of Stop Payment Request while user Choice Request from Stop Payment
    ''' </summary>
    Public Sub GetStopPaymentDetails(ByVal request_Id As Integer)

        ' The client is declared outside the Try so that the Finally block can close it on every
        ' path. Errors are shown here and not rethrown, so the caller's Catch never runs for this
        ' request type.
        Dim obj1 As Proxy.RequestClient = Nothing
        Try
            uxRequestMV.SetActiveView(uxStopPaymentView)

            Dim accid As Integer = 0
            Dim accnum As String = String.Empty
            obj1 = New Proxy.RequestClient()
            Dim ds1 As DataSet = obj1.GetStopPaymentDetails_IBL(request_Id, 0, 0)
            ' The account id is taken from the first row before the row-count check below. An
            ' empty table leaves accid at 0, and the account number then stays empty.
            For Each row As DataRow In ds1.Tables(0).Rows
                If Not (row("AccountId").ToString() Is Nothing) Then
                    accid = row("AccountId")
                    Exit For

                End If

            Next
            Dim ds111 As DataSet = DirectCast(Session("HelpDesk_AccountList"), DataSet)

            For Each row As DataRow In ds111.Tables("Account").Rows
                If accid = CInt(row("AccountId")) Then
                    accnum = row("FullAccountNumber").ToString()
                    Exit For
                End If
            Next

            If Not ds1.Tables(0) Is Nothing AndAlso ds1.Tables(0).Rows.Count > 0 Then

                ' Column 10 selects the layout: 2 means a range of cheques, and any other value
                ' means a single cheque. Val returns 0 for non-numeric text, so such values take
                ' the single-cheque path.
                Dim chequebookid As Integer = Val(ds1.Tables(0).Rows(0)(10).ToString())
                If chequebookid = 2 Then
                    ' The range result has one row per cheque. The date, payee, amount, status and
                    ' remark labels use columns 4 to 8 of its first row. An empty result throws on
                    ' Rows(0), and the Catch below reports it.
                    Dim ds2 As DataSet = obj1.GetStopPaymentDetails_RangeOfCheck(request_Id)
                    grdRangeCheckBook.Visible = True
                    grdRangeCheckBook.DataSource = ds2.Tables(0)
                    grdRangeCheckBook.DataBind()
                    ' Both labels are cleared first because the loops below append with +=.
                    ' Without this, a repeat call (for example, from grid paging) would add the
                    ' numbers again to the text kept in view state.
                    uxlblchequenumber.Text = String.Empty
                    uxchequebooknumber.Text = String.Empty
                    uxlblAccountNumber.Text = accnum
                    uxchequedate.Text = Date.Parse(ds2.Tables(0).Rows(0)(4)).ToString("dd-MMM-yyyy")
                    uxlblchequeissuedto.Text = ds2.Tables(0).Rows(0)(5).ToString()
                    uxchequeamount.Text = Decimal.Parse(ds2.Tables(0).Rows(0)(6)).ToString("#0.00")
                    uxlblPaymentRequestStatus.Text = ds2.Tables(0).Rows(0)(7).ToString()
                    uxlblspRemarkByBankOfficer.Text = ds2.Tables(0).Rows(0)(8).ToString()

                    If ds2.Tables(0).Rows.Count = 1 Then
                        uxlblchequenumber.Text = ds2.Tables(0).Rows(0)("ChequeNumber").ToString()
                    Else
                        ' Each cheque number is followed by a comma, and the last comma is cut off
                        ' afterwards. For example, 101, 102 and 103 give "101,102,103".
                        For m As Integer = 0 To ds2.Tables(0).Rows.Count - 1
                            uxlblchequenumber.Text += ds2.Tables(0).Rows(m)("ChequeNumber").ToString() & ","
                        Next
                        uxlblchequenumber.Text = uxlblchequenumber.Text.Substring(0, uxlblchequenumber.Text.Length - 1)
                    End If

                    If ds2.Tables(0).Rows.Count = 1 Then
                        uxchequebooknumber.Text = ds2.Tables(0).Rows(0)("ChequeBookNumber").ToString()
                    Else

                        ' Duplicates are removed from the same table that is the grid's
                        ' DataSource. The grid was already bound above, so it still lists every
                        ' cheque. For example, book numbers A, A, B produce "A,B".
                        Dim newView As DataTable = RemoveDuplicateRows(ds2.Tables(0), "ChequeBookNumber")
                        For m As Integer = 0 To newView.Rows.Count - 1
                            uxchequebooknumber.Text += newView.Rows(m)("ChequeBookNumber").ToString() & ","
                        Next
                        uxchequebooknumber.Text = uxchequebooknumber.Text.Substring(0, uxchequebooknumber.Text.Length - 1)
                    End If
                Else
                    grdRangeCheckBook.Visible = False
                    Dim ds3 As DataSet = obj1.GetStopPaymentDetails_IBL(request_Id, 0, CInt(ds1.Tables(0).Rows(0)(2).ToString()))
                    uxlblAccountNumber.Text = accnum
                    ' In the single-cheque layout the details come from columns 3 to 8 and the
                    ' named remark column of the first lookup's row.
                    uxlblchequenumber.Text = ds1.Tables(0).Rows(0)(3).ToString()
                    uxchequebooknumber.Text = ds1.Tables(0).Rows(0)(4).ToString()
                    uxchequedate.Text = Date.Parse(ds1.Tables(0).Rows(0)(5)).ToString("dd-MMM-yyyy")
                    uxlblchequeissuedto.Text = ds1.Tables(0).Rows(0)(6).ToString()
                    uxchequeamount.Text = Decimal.Parse(ds1.Tables(0).Rows(0)(7)).ToString("#0.00")
                    uxlblPaymentRequestStatus.Text = ds1.Tables(0).Rows(0)(8).ToString()
                    uxlblspRemarkByBankOfficer.Text = ds1.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()

                End If



            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If Not obj1 Is Nothing Then obj1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' For each distinct value of colName, only the first row is kept and later rows are deleted.
    ''' The table passed in is changed and returned as the same object. Values compare by their own
    ''' equality, so all DBNull entries count as one value.
    ''' </summary>
    Public Function RemoveDuplicateRows(ByVal dTable As System.Data.DataTable, ByVal colName As String) As System.Data.DataTable
        Dim hTable As New Hashtable()
        Dim duplicateList As New ArrayList()

        ' Duplicates are collected first and deleted after the loop. Removing rows while
        ' enumerating dTable.Rows would invalidate the enumeration.
        For Each drow As DataRow In dTable.Rows
            If hTable.Contains(drow(colName)) Then
                duplicateList.Add(drow)
            Else
                hTable.Add(drow(colName), String.Empty)
            End If
        Next

        For Each dRow As DataRow In duplicateList
            dTable.Rows.Remove(dRow)
        Next

        Return dTable
    End Function

    ''' <summary>
    ''' For get Details Of LC Amendments Request while user Choice Request from LC Amendments
    ''' </summary>
    Public Sub GetLCamendmentDetails(ByVal request_Id As Integer)
        ' The view is activated before the Try, so it stays active even if the lookup fails. The
        ' account number comes from the session list in the same way as in the other detail
        ' methods.
        uxRequestMV.SetActiveView(uxLCAmendmentview)
        Try
            Dim AccNo As String = String.Empty
            Dim accID As Integer
            Dim obj As New Proxy.RequestClient()
            Dim ds1 As DataSet = obj.GetLCAmendmentRequestDetails(request_Id)
            obj.Close()
            If Not ds1.Tables(0) Is Nothing AndAlso ds1.Tables(0).Rows.Count > 0 Then
                ' The loop ends at the first row, and that row's AccountId becomes accID.
                For Each row As DataRow In ds1.Tables(0).Rows
                    If Not (row("AccountId").ToString() Is Nothing) Then
                        accID = row("AccountId")
                        Exit For

                    End If

                Next

                Dim ds2 As DataSet = DirectCast(Session("HelpDesk_AccountList"), DataSet)

                For Each row As DataRow In ds2.Tables("Account").Rows
                    If accID = CInt(row("AccountId")) Then
                        AccNo = row("FullAccountNumber").ToString()
                        Exit For
                    End If
                Next

            End If

            ' These labels are set outside the row-count check. An empty first table therefore
            ' throws on Rows(0), and the error goes to the caller.
            uxlblAccNo.Text = AccNo
            uxlblAmendmentDate.Text = CDate(ds1.Tables(0).Rows(0)("AmendmentDate")).ToString("dd-MMM-yyyy")
            ' The LC number is assigned without ToString, so a DBNull value fails the conversion
            ' to String.
            uclblLCNo.Text = ds1.Tables(0).Rows(0)("lcapplicationno")
            uxlblLCRemark.Text = ds1.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()
            uxlblrequeststatus.Text = ds1.Tables(0).Rows(0)("statustext").ToString()

        Catch ex As Exception
            ' Errors are passed to uxdpRequestId_SelectedIndexChanged, which shows the message and
            ' clears uxRequestDetails.
            Throw ex

        End Try
    End Sub

    ''' <summary>
    ''' For get Details Of IBL Fund Transfer Request while user Choice Request from FundTransfer
    ''' </summary>
    Public Sub GetFundTransfer_IBL(ByVal Request_Id As Integer)
        ' FundTransferType chooses the view. A value of 0 shows the inter-bank view with bank,
        ' branch and optional IFSC. A value of 1 shows the intra-bank view with both currencies.
        ' Any other value activates no view, so the page stays blank.
        Try
            Dim obj As New Proxy.RequestClient()
            Dim iblds As DataSet = obj.getfundtransfer_IBL(Request_Id)
            obj.Close()
            If Not iblds.Tables(0) Is Nothing AndAlso iblds.Tables(0).Rows.Count > 0 Then

                If CInt(iblds.Tables(0).Rows(0)("FundTransferType")) = 0 Then
                    uxRequestMV.SetActiveView(uxInterBankFDView)

                    uxInteAccNo.Text = iblds.Tables(0).Rows(0)("FromAccountNumber").ToString()
                    uxInteBank.Text = iblds.Tables(0).Rows(0)("BankName").ToString()
                    uxInteBranch.Text = iblds.Tables(0).Rows(0)("BranchName").ToString()
                    uxInteBenefiNo.Text = iblds.Tables(0).Rows(0)("BeneficiaryAccountNumber").ToString()
                    ' The amount is shown as its raw string, without the "#0.00" formatting used
                    ' for the other request types.
                    uxInteAmount.Text = iblds.Tables(0).Rows(0)("Amount").ToString()
                    uxInteIsProcessed.Text = iblds.Tables(0).Rows(0)("IsProcessed").ToString()
                    uxInteRequestStatus.Text = iblds.Tables(0).Rows(0)("statustext").ToString()
                    uxInteRemarks.Text = iblds.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()
                    uxInteCurrency.Text = iblds.Tables(0).Rows(0)("FromCurrencyCode").ToString()

                    ' The IFSC row is shown only when the column holds a value. Otherwise the row
                    ' is hidden and emptied, so a code from an earlier request is not shown.
                    If Not IsDBNull(iblds.Tables(0).Rows(0)("IFSCCode")) Then
                        uxIFSCRow.Visible = True
                        uxIFSCCode.Text = iblds.Tables(0).Rows(0)("IFSCCode").ToString()
                    Else
                        uxIFSCRow.Visible = False
                        uxIFSCCode.Text = String.Empty
                    End If

                ElseIf CInt(iblds.Tables(0).Rows(0)("FundTransferType")) = 1 Then
                    uxRequestMV.SetActiveView(uxIntraBankView)

                    uxintraAccNo.Text = iblds.Tables(0).Rows(0)("FromAccountNumber").ToString()
                    uxintraBenifiNo.Text = iblds.Tables(0).Rows(0)("BeneficiaryAccountNumber").ToString()
                    uxintraAmount.Text = iblds.Tables(0).Rows(0)("Amount").ToString()
                    uxIntraIsprocessed.Text = iblds.Tables(0).Rows(0)("IsProcessed").ToString()
                    uxintrareqstatus.Text = iblds.Tables(0).Rows(0)("statustext").ToString()
                    uxintraremarks.Text = iblds.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()

                    uxIntraCurrency.Text = iblds.Tables(0).Rows(0)("FromCurrencyCode").ToString()
                    uxIntraBenefi.Text = iblds.Tables(0).Rows(0)("ToCurrencyCode").ToString()

                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The wire transfer fields are all read by column name from the first row. The account number
    ''' is resolved from the session account list by the first row's AccountId.
    ''' </summary>
    Public Sub GetWireTransferDetails(ByVal RequestId As Integer)
        Try
            Dim AccNo As String = String.Empty
            Dim accID As Integer
            uxRequestMV.SetActiveView(uxWireRequestView)
            Dim obj As New Proxy.RequestClient()
            Dim wireds As DataSet = obj.Get_WireTransferDetails(RequestId)
            obj.Close()
            If Not wireds.Tables(0) Is Nothing AndAlso wireds.Tables(0).Rows.Count > 0 Then
                For Each row As DataRow In wireds.Tables(0).Rows
                    If Not (row("AccountId").ToString() Is Nothing) Then
                        accID = row("AccountId")
                        Exit For

                    End If
                Next
                Dim ds1 As DataSet = DirectCast(Session("HelpDesk_AccountList"), DataSet)

                For Each row As DataRow In ds1.Tables("Account").Rows
                    If accID = CInt(row("AccountId")) Then
                        AccNo = row("FullAccountNumber").ToString()
                        Exit For
                    End If
                Next

                ' All labels are filled only when at least one row exists. An empty result leaves
                ' the view active with the labels' earlier text.
                uxwlblAccountNo.Text = AccNo
                uxwlblAmountofTransfer.Text = wireds.Tables(0).Rows(0)("AmountOfTransfer").ToString()
                uxwlblBeneficiarysBank.Text = wireds.Tables(0).Rows(0)("BeneficiaryBank").ToString()
                uxwlblBeneficiaryAccNo.Text = wireds.Tables(0).Rows(0)("BeneficiaryAcNo").ToString()
                uxwlblBeneficiaryName.Text = wireds.Tables(0).Rows(0)("BeneficiaryName").ToString()
                uxwlblBenifiaryatIntermediary.Text = wireds.Tables(0).Rows(0)("BeneficiaryBankAcNo").ToString()
                uxwlblChargesPaidBy.Text = wireds.Tables(0).Rows(0)("IsChargesBy").ToString()
                uxwlblCurrency.Text = wireds.Tables(0).Rows(0)("CurrencyCode").ToString()
                uxwlblDestinationCountry.Text = wireds.Tables(0).Rows(0)("DestinationCountry").ToString()
                uxwlblIBAN.Text = wireds.Tables(0).Rows(0)("BankIdentifier").ToString()
                uxwlblIntermediaryBank.Text = wireds.Tables(0).Rows(0)("IntermediaryBank").ToString()
                uxwlblPaymentDetails.Text = wireds.Tables(0).Rows(0)("PaymentDetails").ToString()
                uxwlblRemittersName.Text = wireds.Tables(0).Rows(0)("RemittersName").ToString()
                uxwlblswiftmadotory.Text = wireds.Tables(0).Rows(0)("Swift_Mandatory").ToString()
                uxwlblSwiftCode.Text = wireds.Tables(0).Rows(0)("SwiftBICCode").ToString()
                uxwlblTransferAmount.Text = wireds.Tables(0).Rows(0)("TransferAmount").ToString()
                uxwInteRemarks.Text = wireds.Tables(0).Rows(0)("RemarkByBankOfficer").ToString()
                uxwStatusText.Text = wireds.Tables(0).Rows(0)("statustext").ToString()

            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' For get Details Of Deposite Acc Application Request(for saving and current accounts) 
    ''' while user Choice Request from Deposite Acc Application Request
    ''' </summary>
    Private Sub GetDepositeApplicationDetails(ByVal RequestId As Integer)
        ' The deposit type text decides the layout. Any type containing "FIXED", in any letter
        ' case, shows the period, amount and linked-account rows. Any other type shows the
        ' statement frequency and cheque-book rows instead.
        Try
            uxRequestMV.SetActiveView(uxDepositeApplicationView)
            Dim obj As New Proxy.RequestClient()
            Dim depositeApplicationds As DataSet = obj.GetDepositeApplicationRequest(RequestId)
            obj.Close()
            If Not depositeApplicationds.Tables(0) Is Nothing AndAlso depositeApplicationds.Tables(0).Rows.Count > 0 Then

                ' These two columns are assigned without a DBNull check, so a null type or
                ' currency fails the conversion to String.
                uxDepAccType.Text = depositeApplicationds.Tables(0).Rows(0)("DepositeType")
                uxCurrType.Text = depositeApplicationds.Tables(0).Rows(0)("CurrencyUsed")

                ' ToUpper makes the test case-insensitive. For example, "Fixed Deposit" takes the
                ' fixed branch and "Savings" takes the other branch.
                If uxDepAccType.Text.ToUpper.Contains("FIXED") Then

                    uxAccfreqRow.Visible = False
                    uxChequeBookRow.Visible = False
                    uxlinkRow.Visible = True
                    uxPeriodRow.Visible = True
                    uxDepAmtRow.Visible = True


                    ' Each optional column is checked for DBNull and blanked when empty. This
                    ' keeps a value from an earlier request, held in view state, from staying on
                    ' screen.
                    If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("PeriodInMonths")) Then

                        uxPeriod.Text = depositeApplicationds.Tables(0).Rows(0)("PeriodInMonths")
                    Else
                        uxPeriod.Text = ""
                    End If


                    If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("DepositeAmount")) Then

                        ' The amount is formatted as "#0.00", so 10000 shows as "10000.00".
                        uxDepositeAmount.Text = Decimal.Parse(depositeApplicationds.Tables(0).Rows(0)("DepositeAmount")).ToString("#0.00")
                    Else
                        uxDepositeAmount.Text = ""
                    End If


                    If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("AccountNumberForDisplay")) Then
                        uxLinkAcc.Text = depositeApplicationds.Tables(0).Rows(0)("AccountNumberForDisplay")
                    Else
                        uxLinkAcc.Text = ""
                    End If

                Else
                    uxAccfreqRow.Visible = True
                    uxChequeBookRow.Visible = True
                    uxlinkRow.Visible = False
                    uxPeriodRow.Visible = False
                    uxDepAmtRow.Visible = False

                    If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("AccStafrequency")) Then

                        uxAccStaFrequency.Text = depositeApplicationds.Tables(0).Rows(0)("AccStafrequency")
                    Else
                        uxAccStaFrequency.Text = ""
                    End If

                    If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("IsChequeBookRequired")) Then
                        uxChqBookReq.Text = depositeApplicationds.Tables(0).Rows(0)("IsChequeBookRequired")
                    Else
                        uxChqBookReq.Text = ""
                    End If

                End If

                ' The status and both remark columns are read the same way for every deposit type,
                ' after the type-specific rows.
                If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("StatusText")) Then
                    uxStatus.Text = depositeApplicationds.Tables(0).Rows(0)("StatusText")
                Else
                    uxStatus.Text = ""
                End If

                If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("RemarkByBankOfficer")) Then
                    uxRemarksBankOfficer.Text = depositeApplicationds.Tables(0).Rows(0)("RemarkByBankOfficer")
                Else
                    uxRemarksBankOfficer.Text = ""
                End If

                If Not IsDBNull(depositeApplicationds.Tables(0).Rows(0)("Remarks")) Then
                    uxRemarksUser.Text = depositeApplicationds.Tables(0).Rows(0)("Remarks")
                Else
                    uxRemarksUser.Text = ""
                End If

            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Hides what the previous selection showed: no view of uxRequestMV is active
    ''' </summary>
    Private Sub DisplayNone()
        ' An index of -1 means no view is active, so every view of the MultiView is hidden.
        uxRequestMV.ActiveViewIndex = -1
    End Sub

    ''' <summary>
    ''' Shows another page of the range of cheques, with the same request's details
    ''' </summary>
    Protected Sub grdRangeCheckBook_PageIndexChanging(ByVal sender As Object, ByVal e As GridViewPageEventArgs) Handles grdRangeCheckBook.PageIndexChanging
        ' The new page index must be set before the reload, because GetStopPaymentDetails rebinds
        ' the grid and the rebind uses the current index. The grid's data is not kept between
        ' requests, so it is fetched again for the selected request.
        grdRangeCheckBook.PageIndex = e.NewPageIndex
        GetStopPaymentDetails(uxdpRequestId.SelectedValue)
    End Sub
End Class

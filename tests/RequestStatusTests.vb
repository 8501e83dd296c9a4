Imports Xunit

''' <summary>
''' The jobs of shared/JOBS.md, each run as a customer runs it: signed in, the page opened, a
''' request chosen in the drop-down, the answer read from the page.
''' </summary>
Public Class RequestStatusTests
    Implements IClassFixture(Of Site)

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets its own Browser
    ''' with an empty cookie container and a session of its own. The Site fixture is built once and
    ''' shared by every test in the class.
    ''' </summary>
    Private ReadOnly browser As New Browser()

    ''' <summary>
    ''' Signing in follows the redirect, so Html already holds the page with its hidden fields when
    ''' the drop-down is posted back.
    ''' </summary>
    Private Sub Choose(ByVal userId As Integer, ByVal requestId As String)
        browser.SignIn(userId)
        browser.Choose(requestId)
    End Sub

    <Fact>
    Public Sub OpeningThePageListsSelectAndOnlyTheUsersOwnRequests()
        ' User 42 is expected to see only the Select entry and request 401. This checks both the
        ' option text and the value the postback sends.
        browser.SignIn(42)
        Assert.Equal({"Select", "Loan 401"}, browser.Options())
        Assert.Contains("value=""401""", browser.Html)
    End Sub

    <Fact>
    Public Sub LoanApplication()
        ' User 41 owns the requests 301 to 314 that the following tests choose.
        Choose(41, "301")
        Assert.Contains("<legend>Loan Application Request Details</legend>", browser.Html)
        Assert.Equal("Test Loan", browser.Text("uxlblLoanType"))
        Assert.Equal("1234.50", browser.Text("uxloanAmount"))
        Assert.Equal("18", browser.Text("uxperiodinmonth"))
        ' Dates are expected as day, abbreviated month and four-digit year, as in 09-May-2027.
        Assert.Equal("09-May-2027", browser.Text("uxexpiryDate"))
        Assert.Equal("Loan status", browser.Text("uxrequeststatus"))
        Assert.Equal("Loan remark", browser.Text("uxlbllaRemarkByBankOfficer"))
    End Sub

    <Fact>
    Public Sub ChequeBookIssueFillsTheAccountAndLeavesOutTheInnerRows()
        Choose(41, "302")
        ' These asserts match the row markup exactly: the alternating bg2 and bg1 classes, the
        ' double space inside the value cells, and the column width. Any change to how the page
        ' writes these rows breaks them.
        Assert.Contains("<tr class='bg2'><td class='bold' style='width: 150px' align='left'>A/c Number</td><td  align='left'>ACC-0072</td></tr>", browser.Html)
        Assert.Contains("<tr class='bg1'><td  class='bold' style='width: 150px' align='left'>A/c Holder Name</td><td  align='left'>Test Holder</td></tr>", browser.Html)
        Assert.Contains("<tr class='bg2'><td class='bold' style='width: 150px' align='left'>Leaves</td><td  align='left'>25</td></tr>", browser.Html)
        ' These columns of the cheque-book data must never appear as a label cell.
        For Each hidden As String In {"AccountId", "OrgElementId", "RequestStatusId", "A/c Head"}
            Assert.DoesNotContain(">" & hidden & "</td>", browser.Html)
        Next
    End Sub

    <Fact>
    Public Sub StopPaymentOfOneCheque()
        Choose(41, "303")
        Assert.Equal("ACC-0071", browser.Text("uxlblAccountNumber"))
        Assert.Equal("445566", browser.Text("uxlblchequenumber"))
        Assert.Equal("6100", browser.Text("uxchequebooknumber"))
        Assert.Equal("20-Jan-2025", browser.Text("uxchequedate"))
        Assert.Equal("Payee One", browser.Text("uxlblchequeissuedto"))
        Assert.Equal("99.90", browser.Text("uxchequeamount"))
        Assert.Equal("Stop status", browser.Text("uxlblPaymentRequestStatus"))
        Assert.Equal("Stop remark", browser.Text("uxlblspRemarkByBankOfficer"))
        ' A single-cheque stop payment must not render the range grid at all.
        Assert.DoesNotContain("grdRangeCheckBook", browser.Html)
    End Sub

    <Fact>
    Public Sub StopPaymentOfARangeJoinsTheChequesAndPagesTheGrid()
        Choose(41, "304")
        ' The cheque numbers of every range row are joined with commas and no spaces, and so are
        ' the distinct cheque-book numbers.
        Assert.Equal("880001,880002,880003,880004,880005,880006,880007,990001,990002,990003,990004,990005", browser.Text("uxlblchequenumber"))
        Assert.Equal("7100,7200", browser.Text("uxchequebooknumber"))
        Assert.Equal("ACC-0072", browser.Text("uxlblAccountNumber"))
        Assert.Equal("03-Feb-2025", browser.Text("uxchequedate"))
        Assert.Equal("75.50", browser.Text("uxchequeamount"))
        Assert.Equal("Checking", browser.Text("uxlblspRemarkByBankOfficer"))
        ' Twelve cheques fall into pages of 5, 5 and 2, so the grid is expected to show five rows
        ' per page.
        Dim pages As String()() = {New String() {"880001", "880002", "880003", "880004", "880005"},
            New String() {"880006", "880007", "990001", "990002", "990003"}, New String() {"990004", "990005"}}
        For page As Integer = 1 To 3
            ' Page 1 is shown right after choosing the request. Later pages come from a pager
            ' postback, and the summary label is checked after each one to prove that paging keeps
            ' the labels filled.
            If page > 1 Then browser.GridPage(page)
            ' Each grid row carries an input whose value is "Leaf" and the cheque number.
            ' Capturing the digits gives the cheques on the page, in order.
            Dim leaves As String() = Text.RegularExpressions.Regex.Matches(browser.Html, "value=""Leaf (\d+)""").Select(Function(m) m.Groups(1).Value).ToArray()
            Assert.Equal(pages(page - 1), leaves)
            Assert.Equal("7100,7200", browser.Text("uxchequebooknumber"))
        Next
    End Sub

    <Fact>
    Public Sub AccountStatement()
        Choose(41, "305")
        Assert.Equal("ACC-0072", browser.Text("uxlblAccountstatementNumber"))
        Assert.Equal("01-Apr-2025", browser.Text("uxStatementfromdate"))
        Assert.Equal("30-Apr-2025", browser.Text("uxStatementtodate"))
        Assert.Equal("Statement status", browser.Text("uxlblAccountrequesttstatus"))
        Assert.Equal("Statement remark", browser.Text("uxlblasRemarkByBankOfficer"))
    End Sub

    <Fact>
    Public Sub InterBankTransferShowsTheIfscRowOnlyWithACode()
        Choose(41, "306")
        Assert.Contains("<legend>Inter Bank Fund Transfer Request Details</legend>", browser.Html)
        Assert.Equal("ACC-0071", browser.Text("uxInteAccNo"))
        Assert.Equal("GBP", browser.Text("uxInteCurrency"))
        Assert.Equal("TEST0001234", browser.Text("uxIFSCCode"))
        Assert.Equal("Test Bank", browser.Text("uxInteBank"))
        Assert.Equal("Test Branch", browser.Text("uxInteBranch"))
        Assert.Equal("BEN-1", browser.Text("uxInteBenefiNo"))
        Assert.Equal("500.25", browser.Text("uxInteAmount"))
        Assert.Equal("False", browser.Text("uxInteIsProcessed"))
        Assert.Equal("Inter status", browser.Text("uxInteRequestStatus"))
        Assert.Equal("Inter remark", browser.Text("uxInteRemarks"))
        ' Request 307 has no IFSC code, so its row must be left out of the markup rather than
        ' shown empty.
        browser.Choose("307")
        Assert.Equal("No Code Bank", browser.Text("uxInteBank"))
        Assert.DoesNotContain("uxIFSCRow", browser.Html)
    End Sub

    <Fact>
    Public Sub IntraBankTransfer()
        Choose(41, "308")
        Assert.Contains("<legend>Intra Bank Fund Transfer Request Details</legend>", browser.Html)
        Assert.Equal("ACC-0071", browser.Text("uxintraAccNo"))
        Assert.Equal("CHF", browser.Text("uxIntraCurrency"))
        Assert.Equal("ACC-0072", browser.Text("uxintraBenifiNo"))
        Assert.Equal("JPY", browser.Text("uxIntraBenefi"))
        Assert.Equal("42.00", browser.Text("uxintraAmount"))
        Assert.Equal("True", browser.Text("uxIntraIsprocessed"))
        Assert.Equal("Intra status", browser.Text("uxintrareqstatus"))
        Assert.Equal("Intra remark", browser.Text("uxintraremarks"))
    End Sub

    <Fact>
    Public Sub LcAmendment()
        Choose(41, "309")
        Assert.Equal("ACC-0071", browser.Text("uxlblAccNo"))
        Assert.Equal("08-Jul-2025", browser.Text("uxlblAmendmentDate"))
        Assert.Equal("LC-TEST-9", browser.Text("uclblLCNo"))
        Assert.Equal("LC remark", browser.Text("uxlblLCRemark"))
        Assert.Equal("LC status", browser.Text("uxlblrequeststatus"))
    End Sub

    <Fact>
    Public Sub WireTransfer()
        Choose(41, "310")
        Dim labels As String() = {"uxwlblAmountofTransfer", "uxwlblBeneficiarysBank", "uxwlblBeneficiaryAccNo", "uxwlblBeneficiaryName",
            "uxwlblBenifiaryatIntermediary", "uxwlblChargesPaidBy", "uxwlblCurrency", "uxwlblDestinationCountry", "uxwlblIBAN",
            "uxwlblIntermediaryBank", "uxwlblPaymentDetails", "uxwlblRemittersName", "uxwlblswiftmadotory", "uxwlblSwiftCode",
            "uxwlblTransferAmount", "uxwInteRemarks", "uxwStatusText"}
        ' The data holds W1 to W17 in the order of this array: uxwlblAmountofTransfer must read
        ' "W1" and uxwStatusText "W17". A label bound to the wrong column shows the wrong number.
        For i As Integer = 0 To labels.Length - 1
            Assert.Equal("W" & (i + 1), browser.Text(labels(i)))
        Next
        Assert.Equal("ACC-0072", browser.Text("uxwlblAccountNo"))
    End Sub

    <Fact>
    Public Sub DepositApplicationShowsTheRowsOfItsType()
        Choose(41, "311")
        Assert.Equal("Term FIXED", browser.Text("uxDepAccType"))
        Assert.Equal("AUD", browser.Text("uxCurrType"))
        Assert.Equal("6", browser.Text("uxPeriod"))
        Assert.Equal("700.00", browser.Text("uxDepositeAmount"))
        Assert.Equal("ACC-0071", browser.Text("uxLinkAcc"))
        ' Nothing means the control is not rendered at all. A fixed deposit hides the
        ' statement-frequency and cheque-book rows, and request 312 below hides the term rows
        ' instead.
        Assert.Null(browser.Text("uxAccStaFrequency"))
        Assert.Null(browser.Text("uxChqBookReq"))
        Assert.Equal("Fixed status", browser.Text("uxStatus"))
        Assert.Equal("Fixed officer", browser.Text("uxRemarksBankOfficer"))
        Assert.Equal("Fixed user", browser.Text("uxRemarksUser"))
        browser.Choose("312")
        Assert.Equal("Quarterly", browser.Text("uxAccStaFrequency"))
        Assert.Equal("Yes", browser.Text("uxChqBookReq"))
        Assert.Null(browser.Text("uxPeriod"))
        Assert.Null(browser.Text("uxDepositeAmount"))
        Assert.Null(browser.Text("uxLinkAcc"))
        Assert.Equal("Savings status", browser.Text("uxStatus"))
        ' An empty string, unlike Nothing, means the control is rendered with no text.
        Assert.Equal("", browser.Text("uxRemarksUser"))
    End Sub

    <Fact>
    Public Sub ChoosingSelectAgainOpensAFreshPage()
        Choose(41, "301")
        ' Choosing Select again must give the page as first opened. The URL has no query string,
        ' no request details are shown, and Select comes first in the list.
        browser.Choose("Select")
        Assert.Equal(Site.Address & "AllRequestStatus.aspx", browser.Url.ToString())
        Assert.Null(browser.Text("uxlblLoanType"))
        Assert.Equal("Select", browser.Options()(0))
    End Sub

    <Fact>
    Public Sub ARequestOfATypeWithNoViewHidesThePreviousOne()
        Choose(41, "301")
        ' Request 314 is of a type with no detail view, so the loan fieldset shown for 301 must
        ' not survive the postback.
        browser.Choose("314")
        Assert.Null(browser.Text("uxlblLoanType"))
        Assert.DoesNotContain("<legend>Loan Application Request Details</legend>", browser.Html)
    End Sub

    <Fact>
    Public Sub ErrorsReachTheCustomerAsAMessageBox()
        ' Opened without signing in, the session holds no user. The failure must reach the
        ' customer as an alert while the drop-down still renders.
        browser.Open("AllRequestStatus.aspx")
        Assert.Contains("alert(""Object reference not set to an instance of an object"");", browser.Html)
        Assert.Contains("id=""ctl00_CPH_HelpDesk_uxdpRequestId""", browser.Html)
        ' Request 313 is expected to fail on the server. Any non-empty alert passes, as long as
        ' the list of the user's requests is still shown.
        Choose(41, "313")
        Assert.Matches("alert\(""[^""]+""\);", browser.Html)
        Assert.Contains("Loan 301", browser.Options())
    End Sub

End Class

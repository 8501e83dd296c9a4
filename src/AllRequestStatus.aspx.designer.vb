Option Strict On
Option Explicit On


Partial Public Class AllRequestStatus

    '''<summary>
    '''uxRequestId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRequestId As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxdpRequestId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxdpRequestId As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''uxRequestDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRequestDetails As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxchequereuestView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxchequereuestView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxlblAccountNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblAccountNumber As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblchequenumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblchequenumber As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxchequebooknumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxchequebooknumber As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxchequedate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxchequedate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblchequeissuedto control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblchequeissuedto As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxchequeamount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxchequeamount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblPaymentRequestStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblPaymentRequestStatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblspRemarkByBankOfficer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblspRemarkByBankOfficer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''grdRangeCheckBook control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents grdRangeCheckBook As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''uxpnlstoppayment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxpnlstoppayment As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxStopPaymentView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStopPaymentView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxlblcreditAccountName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblcreditAccountName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlbldeposittAccountName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlbldeposittAccountName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblpaymentmode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblpaymentmode As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblamount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblamount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblfrequency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblfrequency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblpaymentschedule control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblpaymentschedule As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblNoofpayment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblNoofpayment As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblstartdate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblstartdate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblfundrequeststatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblfundrequeststatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Panel6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Panel6 As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxfundTransferview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxfundTransferview As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxlblLoanType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblLoanType As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxloanAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxloanAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxperiodinmonth control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxperiodinmonth As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxexpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxexpiryDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxrequeststatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxrequeststatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlbllaRemarkByBankOfficer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlbllaRemarkByBankOfficer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Panel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Panel1 As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxLoanApplicationView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLoanApplicationView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxlblAccountstatementNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblAccountstatementNumber As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxStatementfromdate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStatementfromdate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxStatementtodate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStatementtodate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblAccountrequesttstatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblAccountrequesttstatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblasRemarkByBankOfficer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblasRemarkByBankOfficer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Panel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Panel2 As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxAccountStatementView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccountStatementView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxlblAccNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblAccNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uclblLCNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uclblLCNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblAmendmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblAmendmentDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblrequeststatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblrequeststatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlblLCRemark control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlblLCRemark As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxpnlLCAmendmentview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxpnlLCAmendmentview As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxLCAmendmentview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLCAmendmentview As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxInteAccNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteAccNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteCurrency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteCurrency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIFSCCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIFSCCode As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIFSCRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIFSCRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxInteBank control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteBank As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteBranch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteBranch As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteBenefiNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteBenefiNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteIsProcessed control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteIsProcessed As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteRequestStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteRequestStatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInteRemarks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInteRemarks As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxInterBankFDView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInterBankFDView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxintraAccNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxintraAccNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIntraCurrency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIntraCurrency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxintraBenifiNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxintraBenifiNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIntraBenefi control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIntraBenefi As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxintraAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxintraAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIntraIsprocessed control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIntraIsprocessed As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxintrareqstatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxintrareqstatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxintraremarks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxintraremarks As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIntraBankView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIntraBankView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxwlblAccountNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblAccountNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblRemittersName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblRemittersName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblAmountofTransfer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblAmountofTransfer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblTransferAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblTransferAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblCurrency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblCurrency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblIntermediaryBank control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblIntermediaryBank As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblSwiftCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblSwiftCode As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblBenifiaryatIntermediary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblBenifiaryatIntermediary As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblBeneficiaryName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblBeneficiaryName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblBeneficiarysBank control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblBeneficiarysBank As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblBeneficiaryAccNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblBeneficiaryAccNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblswiftmadotory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblswiftmadotory As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblDestinationCountry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblDestinationCountry As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblIBAN control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblIBAN As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblPaymentDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblPaymentDetails As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwlblChargesPaidBy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwlblChargesPaidBy As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwStatusText control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwStatusText As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxwInteRemarks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxwInteRemarks As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxWireRequestView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxWireRequestView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxDepAccType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepAccType As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxCurrType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCurrType As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxAccStaFrequency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccStaFrequency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxAccfreqRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccfreqRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxChqBookReq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxChqBookReq As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxChequeBookRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxChequeBookRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxLinkAcc control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLinkAcc As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxlinkRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxlinkRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxPeriod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxPeriod As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxPeriodRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxPeriodRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxDepositeAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositeAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxDepAmtRow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepAmtRow As Global.System.Web.UI.HtmlControls.HtmlTableRow

    '''<summary>
    '''uxStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStatus As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxRemarksBankOfficer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRemarksBankOfficer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxRemarksUser control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRemarksUser As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Panel3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Panel3 As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxDepositeApplicationView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxDepositeApplicationView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxRequestMV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRequestMV As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''uxPanelLoanApplication control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxPanelLoanApplication As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxAccountNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccountNo As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxAccountNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxAccountNumber As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxCustomerName1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCustomerName1 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxCustomerAccountStatement control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCustomerAccountStatement As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxFromDateLiteral0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxFromDateLiteral0 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxFromDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxFromDate As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxToDateLiteral0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxToDateLiteral0 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxTodate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxTodate As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxStatus1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStatus1 As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxStatusAccountStatement control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxStatusAccountStatement As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxRemarkByBankOfficerliteral control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRemarkByBankOfficerliteral As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxRemarkByBankOfficer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxRemarkByBankOfficer As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''uxPanelAccountStatement control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxPanelAccountStatement As Global.System.Web.UI.WebControls.Panel
End Class

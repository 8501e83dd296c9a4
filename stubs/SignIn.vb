' Stand-in for the bank's sign-in, which cannot be had here. Mapped in web.config at SignIn.ashx:
' SignIn.ashx?userid=N looks the user up in the help-desk stand-in's data file, fills the session
' as the Request Status page reads it and sends the browser there. An unknown user is refused.
Public Class SignIn
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return False
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim client As New MelleLio.WsHelpDesk.Proxy.RequestClient()
        Dim users As DataTable = client.Rows("User", "UserId", context.Request("userid")).Tables(0)
        If users.Rows.Count = 0 Then
            context.Response.StatusCode = 403
            context.Response.Write("Unknown user")
            Return
        End If
        context.Session("HelpDesk_CustomerId") = CInt(users.Rows(0)("CustomerId"))
        Pelravia.Bank.SessionHelper.User = New Pelravia.Bank.SessionUser With {.UserId = users.Rows(0)("UserId")}
        context.Session("HelpDesk_AccountList") = client.Rows("Account", "CustomerId", users.Rows(0)("CustomerId"))
        context.Response.Redirect("AllRequestStatus.aspx")
    End Sub

End Class

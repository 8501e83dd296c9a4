Namespace Pelravia.UserControls

    ''' <summary>
    '''   Shows a message to the customer as a browser alert on the page being processed.
    ''' </summary>
    Public Class MessageBox

        Public Shared Sub Show(ByVal message As String)
            Dim page As System.Web.UI.Page = CType(HttpContext.Current.Handler, System.Web.UI.Page)
            page.ClientScript.RegisterStartupScript(GetType(MessageBox), message, "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");", True)
        End Sub

    End Class

End Namespace

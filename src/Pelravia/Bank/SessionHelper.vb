Namespace Pelravia.Bank

    ''' <summary>
    '''   What the session holds of the signed-in user.
    ''' </summary>
    Public Class SessionHelper

        Public Shared Property User As SessionUser
            Get
                Return HttpContext.Current.Session("HelpDesk_User")
            End Get
            Set(ByVal value As SessionUser)
                HttpContext.Current.Session("HelpDesk_User") = value
            End Set
        End Property

    End Class

    ''' <summary>
    '''   The signed-in user: UserId is the login id that the help-desk service knows the user by.
    ''' </summary>
    Public Class SessionUser
        Public Property UserId As Integer
    End Class

End Namespace

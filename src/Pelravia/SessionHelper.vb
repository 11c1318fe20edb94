Namespace Pelravia.Bank

    Public Class User
        Public Property UserId As Integer
    End Class

End Namespace

Namespace Pelravia.Bank.Utilities

    Public Class SessionHelper

        ' The signed-in user, kept in the session.
        Public Shared Property User As User
            Get
                ' A session with no "User" entry gives Nothing here.
                Return CType(HttpContext.Current.Session("User"), User)
            End Get
            Set(ByVal value As User)
                ' SignInStandIn stores a new User here for each new session.
                HttpContext.Current.Session("User") = value
            End Set
        End Property

    End Class

End Namespace

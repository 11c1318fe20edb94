' Stand-in for the bank's sign-in page, which is not part of this program: it signs each new session in
' as the user and parent login that web.config's SignInUserId and SignInParentLoginId name.
Public Class SignInStandIn
    Implements IHttpModule

    Public Sub Init(ByVal application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.PostAcquireRequestState, AddressOf SignIn
    End Sub

    Private Sub SignIn(ByVal sender As Object, ByVal e As EventArgs)
        Dim session As SessionState.HttpSessionState = CType(sender, HttpApplication).Context.Session
        If session IsNot Nothing AndAlso session.IsNewSession Then
            Pelravia.Bank.Utilities.SessionHelper.User = New Pelravia.Bank.User With {.UserId = CInt(ConfigurationManager.AppSettings("SignInUserId"))}
            session("ParentLoginId") = ConfigurationManager.AppSettings("SignInParentLoginId")
        End If
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub

End Class

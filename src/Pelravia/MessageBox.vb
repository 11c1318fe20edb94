Namespace Pelravia.UserControls

    Public Class MessageBox

        ' Shows the message as a browser alert when the current page comes back; an empty message shows nothing.
        Public Shared Sub Show(ByVal message As String)
            If message = String.Empty Then Exit Sub
            Dim page As Page = CType(HttpContext.Current.Handler, Page)
            page.ClientScript.RegisterStartupScript(GetType(MessageBox), message, "alert(" & HttpUtility.JavaScriptStringEncode(message, True) & ");", True)
        End Sub

    End Class

End Namespace

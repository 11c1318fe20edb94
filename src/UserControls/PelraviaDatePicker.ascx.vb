''' <summary>
''' Passes its single date box's Text through in both directions, so pages read and set the date
''' directly.
''' </summary>
Public Class UserControls_PelraviaDatePicker
    Inherits System.Web.UI.UserControl

    Protected WithEvents uxDate As Global.System.Web.UI.WebControls.TextBox

    Public Property Text() As String
        Get
            Return uxDate.Text
        End Get
        Set(ByVal value As String)
            uxDate.Text = value
        End Set
    End Property

End Class

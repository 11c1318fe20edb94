Namespace Pelravia.WebLibrary

    Public Enum eControlState
        None
    End Enum

    Public Class PageHelper

        ' Empties each text box and label and sets each list back to its first item.
        Public Shared Sub ResetControls(ByVal state As eControlState, ByVal ParamArray controls() As Control)
            For Each ctrl As Control In controls
                If TypeOf ctrl Is ListControl Then
                    CType(ctrl, ListControl).ClearSelection()
                ElseIf TypeOf ctrl Is ITextControl Then
                    CType(ctrl, ITextControl).Text = String.Empty
                End If
            Next
        End Sub

    End Class

End Namespace

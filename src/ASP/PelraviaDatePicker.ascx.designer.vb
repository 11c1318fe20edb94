Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class usercontrols_tssipldatepicker_ascx
        Inherits Global.UserControls_PelraviaDatePicker

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Dim ctrl As New TextBox()
            Me.uxDate = ctrl
            ctrl.ID = "uxDate"
            ctrl.CssClass = "form-control"
            CType(Me, IParserAccessor).AddParsedSubObject(ctrl)
        End Sub

    End Class

End Namespace

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class swiftrequest_aspx
        Inherits Global.SwiftRequest
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/SwiftRequest.aspx"
            If Not swiftrequest_aspx.__initialized Then
                swiftrequest_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(9) As String
                dependencies(0) = "~/UserControls/VerticalMenu.ascx"
                dependencies(1) = "~/HelpDesk.master"
                dependencies(2) = "~/UserControls/HorizontalMenu.ascx"
                dependencies(3) = "~/SwiftRequest.aspx"
                dependencies(4) = "~/UserControls/HorizontalMenu.ascx.vb"
                dependencies(5) = "~/UserControls/VerticalMenu.ascx.vb"
                dependencies(6) = "~/UserControls/PelraviaDatePicker.ascx.vb"
                dependencies(7) = "~/SwiftRequest.aspx.vb"
                dependencies(8) = "~/UserControls/PelraviaDatePicker.ascx"
                dependencies(9) = "~/HelpDesk.master.vb"
                swiftrequest_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                swiftrequest_aspx.__initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlvldSummary() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            Me.vldSummary = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "vldSummary"
            ctrl.DisplayMode = ValidationSummaryDisplayMode.BulletList
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            ctrl.HeaderText = "Please Enter valid Email ID "
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxMessageInfo() As Label
            Dim ctrl As New Label()
            Me.uxMessageInfo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxMessageInfo"
            ctrl.Text = "Label"
            ctrl.Visible = False
            ctrl.Font.Bold = True
            ctrl.ForeColor = System.Drawing.Color.Red
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As RadioButton
            Dim ctrl As New RadioButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxselectrdo"
            ctrl.AutoPostBack = True
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "RadioCheck(this);")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HiddenField
            Dim ctrl As New HiddenField()
            ctrl.TemplateControl = Me
            ctrl.ID = "hidgridaccountId"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control6
            Return ctrl
        End Function

        Public Sub __DataBinding__control6(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HiddenField = CType(sender, HiddenField)
            target.Value = Convert.ToString(Me.Eval("AccountId"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Control)
            Dim selectRadio As RadioButton
            Dim accountIdField As HiddenField
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            selectRadio = Me.__BuildControl__control5()
            parser.AddParsedSubObject(selectRadio)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            accountIdField = Me.__BuildControl__control6()
            parser.AddParsedSubObject(accountIdField)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Center
            __ctrl.CssClass = "selnora-th"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As TemplateField
            Dim field As New TemplateField()
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control4), Nothing)
            Me.__BuildControl__control7(field.HeaderStyle)
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "selnora-th"
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Account Number"
            field.DataField = "FullAccountNumber"
            Me.__BuildControl__control9(field.HeaderStyle)
            Me.__BuildControl__control10(field.ItemStyle)
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "selnora-th"
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Account Type"
            field.DataField = "AccountType"
            Me.__BuildControl__control12(field.HeaderStyle)
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As TableItemStyle)
            __ctrl.CssClass = "selnora-th"
            __ctrl.HorizontalAlign = HorizontalAlign.Left
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As BoundField
            Dim field As New BoundField()
            field.HeaderText = "Branch Name"
            field.DataField = "BranchName"
            Me.__BuildControl__control14(field.HeaderStyle)
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxShowBalance"
            CType(ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
            ctrl.Text = "Show Balance"
            ctrl.CommandName = "Edit"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As HiddenField
            Dim ctrl As New HiddenField()
            ctrl.TemplateControl = Me
            ctrl.ID = "hdBalance"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control18
            Return ctrl
        End Function

        Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HiddenField = CType(sender, HiddenField)
            target.Value = Convert.ToString(Me.Eval("Balance"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LinkButton
            Dim ctrl As New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxHideBalance"
            CType(ctrl, IAttributeAccessor).SetAttribute("AutoPostBack", "true")
            ctrl.Text = "Hide Balance"
            ctrl.CommandName = "Edit"
            ctrl.Visible = False
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Control)
            Dim showBalance As LinkButton
            Dim balanceField As HiddenField
            Dim hideBalance As LinkButton
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            showBalance = Me.__BuildControl__control17()
            parser.AddParsedSubObject(showBalance)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            balanceField = Me.__BuildControl__control18()
            parser.AddParsedSubObject(balanceField)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            hideBalance = Me.__BuildControl__control19()
            parser.AddParsedSubObject(hideBalance)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As TableItemStyle)
            __ctrl.HorizontalAlign = HorizontalAlign.Left
            __ctrl.CssClass = "selnora-th"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As TemplateField
            Dim field As New TemplateField()
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control16), Nothing)
            field.HeaderText = "Balance"
            Me.__BuildControl__control20(field.HeaderStyle)
            Return field
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As DataControlFieldCollection)
            Dim selectField As TemplateField = Me.__BuildControl__control3()
            __ctrl.Add(selectField)
            Dim accountNumberField As BoundField = Me.__BuildControl__control8()
            __ctrl.Add(accountNumberField)
            Dim accountTypeField As BoundField = Me.__BuildControl__control11()
            __ctrl.Add(accountTypeField)
            Dim branchNameField As BoundField = Me.__BuildControl__control13()
            __ctrl.Add(branchNameField)
            Dim balanceField As TemplateField = Me.__BuildControl__control15()
            __ctrl.Add(balanceField)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControluxAccWireTransferGrid() As GridView
            Dim ctrl As New GridView()
            Me.uxAccWireTransferGrid = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxAccWireTransferGrid"
            Dim gridWidth As New Unit(100.0R, UnitType.Percentage)
            ctrl.Width = gridWidth
            ctrl.AutoGenerateColumns = False
            ctrl.PageSize = 5
            Dim keyNames(0) As String
            keyNames(0) = "OrgElementId"
            ctrl.DataKeyNames = keyNames
            ctrl.AllowPaging = True
            Me.__BuildControl__control2(ctrl.Columns)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitRemittersAddress() As Literal
            Dim ctrl As New Literal()
            Me.uxlitRemittersAddress = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitRemittersAddress"
            ctrl.Text = "Remitters Address:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxRemittersAddress() As TextBox
            Dim ctrl As New TextBox()
            Me.uxRemittersAddress = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemittersAddress"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqRemittersAddress() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqRemittersAddress = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqRemittersAddress"
            ctrl.ControlToValidate = "uxRemittersAddress"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Remitters Address"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitRemittersName() As Literal
            Dim ctrl As New Literal()
            Me.uxlitRemittersName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitRemittersName"
            ctrl.Text = "Remitters Name :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxRemittersName() As TextBox
            Dim ctrl As New TextBox()
            Me.uxRemittersName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemittersName"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqRemittersName() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqRemittersName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqRemittersName"
            ctrl.ControlToValidate = "uxRemittersName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Remitters Name"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitswiftdate() As Literal
            Dim ctrl As New Literal()
            Me.uxlitswiftdate = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitswiftdate"
            ctrl.Text = "Wire Transfer Date :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxswiftdate() As usercontrols_tssipldatepicker_ascx
            Dim ctrl As New usercontrols_tssipldatepicker_ascx()
            Me.uxswiftdate = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "uxswiftdate"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluclitContactName() As Literal
            Dim ctrl As New Literal()
            Me.uclitContactName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uclitContactName"
            ctrl.Text = "Contact Name:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxContactName() As TextBox
            Dim ctrl As New TextBox()
            Me.uxContactName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxContactName"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqContactName() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqContactName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqContactName"
            ctrl.ControlToValidate = "uxContactName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Contact Name"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitPhoneNumber() As Literal
            Dim ctrl As New Literal()
            Me.uxlitPhoneNumber = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitPhoneNumber"
            ctrl.Text = "Phone Number:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxPhoneNumber() As TextBox
            Dim ctrl As New TextBox()
            Me.uxPhoneNumber = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxPhoneNumber"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqPhoneNumber() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqPhoneNumber = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqPhoneNumber"
            ctrl.ControlToValidate = "uxPhoneNumber"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Phone Number."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitEMail() As Literal
            Dim ctrl As New Literal()
            Me.uxlitEMail = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitEMail"
            ctrl.Text = "EMail:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxEMail() As TextBox
            Dim ctrl As New TextBox()
            Me.uxEMail = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxEMail"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreguxEMail() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.reguxEMail = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reguxEMail"
            ctrl.ErrorMessage = "*"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ControlToValidate = "uxEMail"
            ctrl.ForeColor = System.Drawing.Color.Red
            ctrl.ValidationExpression = "\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitAmountOfTransfer() As Literal
            Dim ctrl As New Literal()
            Me.uxlitAmountOfTransfer = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitAmountOfTransfer"
            ctrl.Text = "Amount Of Transfer :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxAmountOfTransfer() As TextBox
            Dim ctrl As New TextBox()
            Me.uxAmountOfTransfer = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxAmountOfTransfer"
            ctrl.CssClass = "form-control"
            ctrl.AutoPostBack = True
            CType(ctrl, IAttributeAccessor).SetAttribute("onKeyPress", "return MaskMoney(event)")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqAmountOfTransfer() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqAmountOfTransfer = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqAmountOfTransfer"
            ctrl.ControlToValidate = "uxAmountOfTransfer"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Amount of Transfer."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluclitFee() As Literal
            Dim ctrl As New Literal()
            Me.uclitFee = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uclitFee"
            ctrl.Text = "Fee :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxFee() As TextBox
            Dim ctrl As New TextBox()
            Me.uxFee = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxFee"
            ctrl.CssClass = "form-control"
            CType(ctrl, IAttributeAccessor).SetAttribute("onKeyPress", "return MaskMoney(event)")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitTransferAmount() As Literal
            Dim ctrl As New Literal()
            Me.uxlitTransferAmount = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitTransferAmount"
            ctrl.Text = "Transfer Amount :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxTransferAmount() As TextBox
            Dim ctrl As New TextBox()
            Me.uxTransferAmount = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxTransferAmount"
            ctrl.CssClass = "form-control"
            ctrl.Enabled = False
            CType(ctrl, IAttributeAccessor).SetAttribute("onKeyPress", "return MaskMoney(event)")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqTransferAmount() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqTransferAmount = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqTransferAmount"
            ctrl.ControlToValidate = "uxAmountOfTransfer"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Amount of Transfer."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitCurrency() As Literal
            Dim ctrl As New Literal()
            Me.uxlitCurrency = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitCurrency"
            ctrl.Text = "Currency :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim item As New ListItem()
            item.Text = "Select"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As ListItemCollection)
            Dim selectItem As ListItem = Me.__BuildControl__control22()
            __ctrl.Add(selectItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControluxCurrency() As DropDownList
            Dim ctrl As New DropDownList()
            Me.uxCurrency = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxCurrency"
            ctrl.CssClass = "form-control"
            ctrl.AutoPostBack = True
            ctrl.AppendDataBoundItems = True
            Me.__BuildControl__control21(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqUxCurrency() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqUxCurrency = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqUxCurrency"
            ctrl.ControlToValidate = "uxCurrency"
            ctrl.InitialValue = "Select"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Select Currency"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitIntermediaryBank() As Literal
            Dim ctrl As New Literal()
            Me.uxlitIntermediaryBank = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitIntermediaryBank"
            ctrl.Text = "Intermediary Bank :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxIntermediaryBank() As TextBox
            Dim ctrl As New TextBox()
            Me.uxIntermediaryBank = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxIntermediaryBank"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluclitSwiftBICCode() As Literal
            Dim ctrl As New Literal()
            Me.uclitSwiftBICCode = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uclitSwiftBICCode"
            ctrl.Text = "Swift (BIC) Code :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxSwiftBICCode() As TextBox
            Dim ctrl As New TextBox()
            Me.uxSwiftBICCode = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxSwiftBICCode"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitBeneficiaryBankAcNo() As Literal
            Dim ctrl As New Literal()
            Me.uxlitBeneficiaryBankAcNo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitBeneficiaryBankAcNo"
            ctrl.Text = "Beneficiary Bank Account No.:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiaryBankAcNo() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBeneficiaryBankAcNo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiaryBankAcNo"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitBeneficiaryName() As Literal
            Dim ctrl As New Literal()
            Me.uxlitBeneficiaryName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitBeneficiaryName"
            ctrl.Text = "Beneficiary Name :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiaryName() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBeneficiaryName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiaryName"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqBeneficiaryName() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqBeneficiaryName = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqBeneficiaryName"
            ctrl.ControlToValidate = "uxBeneficiaryName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Beneficiary Name."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitBeneficiaryBank() As Literal
            Dim ctrl As New Literal()
            Me.uxlitBeneficiaryBank = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitBeneficiaryBank"
            ctrl.Text = "Beneficiary Bank :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiaryBank() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBeneficiaryBank = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiaryBank"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqBeneficiaryBank() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqBeneficiaryBank = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqBeneficiaryBank"
            ctrl.ControlToValidate = "uxBeneficiaryBank"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Beneficiary Bank."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluclitBeneficiaryAcNo() As Literal
            Dim ctrl As New Literal()
            Me.uclitBeneficiaryAcNo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uclitBeneficiaryAcNo"
            ctrl.Text = "Beneficiary Account No.:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiaryAcNo() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBeneficiaryAcNo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiaryAcNo"
            ctrl.CssClass = "form-control"
            CType(ctrl, IAttributeAccessor).SetAttribute("onKeyPress", "return IsNumberKey(event)")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqBeneficiaryAcNo() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqBeneficiaryAcNo = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqBeneficiaryAcNo"
            ctrl.ControlToValidate = "uxBeneficiaryAcNo"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Beneficiary Account No."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitbicmandotary() As Literal
            Dim ctrl As New Literal()
            Me.uxlitbicmandotary = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitbicmandotary"
            ctrl.Text = "Beneficiary bank Swift (BIC) Code:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxbicmandotary() As TextBox
            Dim ctrl As New TextBox()
            Me.uxbicmandotary = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxbicmandotary"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqbicmandotary() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqbicmandotary = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqbicmandotary"
            ctrl.ControlToValidate = "uxbicmandotary"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Beneficiary Bank Swift (BIC) Code"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluclitBeneficiaryBankAdd() As Literal
            Dim ctrl As New Literal()
            Me.uclitBeneficiaryBankAdd = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uclitBeneficiaryBankAdd"
            ctrl.Text = "Beneficiary Bank Address :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiaryBankAdd() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBeneficiaryBankAdd = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiaryBankAdd"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitDestinationCountry() As Literal
            Dim ctrl As New Literal()
            Me.uxlitDestinationCountry = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitDestinationCountry"
            ctrl.Text = "Destination Country :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxDestinationCountry() As TextBox
            Dim ctrl As New TextBox()
            Me.uxDestinationCountry = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxDestinationCountry"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqDestinationCountry() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqDestinationCountry = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqDestinationCountry"
            ctrl.ControlToValidate = "uxDestinationCountry"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Destination Country"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitBankIdentifier() As Literal
            Dim ctrl As New Literal()
            Me.uxlitBankIdentifier = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitBankIdentifier"
            ctrl.Text = "Bank Identifier (IBAN):"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBankIdentifier() As TextBox
            Dim ctrl As New TextBox()
            Me.uxBankIdentifier = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBankIdentifier"
            ctrl.CssClass = "form-control"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqBankIdentifier() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqBankIdentifier = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqBankIdentifier"
            ctrl.ControlToValidate = "uxBankIdentifier"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Bank Identifier"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitPaymentDetails() As Literal
            Dim ctrl As New Literal()
            Me.uxlitPaymentDetails = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitPaymentDetails"
            ctrl.Text = "Payment Details :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxPaymentDetails() As TextBox
            Dim ctrl As New TextBox()
            Me.uxPaymentDetails = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxPaymentDetails"
            ctrl.CssClass = "form-control"
            ctrl.TextMode = TextBoxMode.MultiLine
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlreqPaymentDetails() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.reqPaymentDetails = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "reqPaymentDetails"
            ctrl.ControlToValidate = "uxPaymentDetails"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Enter Payment Details"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxlitIsChargesBy() As Literal
            Dim ctrl As New Literal()
            Me.uxlitIsChargesBy = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "uxlitIsChargesBy"
            ctrl.Text = "Charges-Paid By :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxRemitter() As RadioButton
            Dim ctrl As New RadioButton()
            Me.uxRemitter = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxRemitter"
            ctrl.Text = "Remitter"
            ctrl.GroupName = "isChargesBy"
            ctrl.Checked = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxBeneficiary() As RadioButton
            Dim ctrl As New RadioButton()
            Me.uxBeneficiary = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxBeneficiary"
            ctrl.Text = "Beneficiary"
            ctrl.GroupName = "isChargesBy"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxSave() As Button
            Dim ctrl As New Button()
            Me.uxSave = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxSave"
            ctrl.CssClass = "btn btn-default"
            ctrl.Text = "Submit"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControluxCancel() As Button
            Dim ctrl As New Button()
            Me.uxCancel = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "uxCancel"
            ctrl.CssClass = "btn btn-default"
            ctrl.CausesValidation = False
            ctrl.Text = "Cancel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim summaryControl As ValidationSummary = Me.__BuildControlvldSummary()
            Dim swiftDateLabel As Literal
            Dim swiftDatePicker As usercontrols_tssipldatepicker_ascx
            Dim contactNameLabel As Literal
            Dim contactNameBox As TextBox
            Dim contactNameValidator As RequiredFieldValidator
            Dim phoneNumberLabel As Literal
            Dim phoneNumberBox As TextBox
            Dim phoneNumberValidator As RequiredFieldValidator
            Dim eMailLabel As Literal
            Dim eMailBox As TextBox
            Dim messageInfoLabel As Label
            Dim eMailValidator As RegularExpressionValidator
            Dim amountOfTransferLabel As Literal
            Dim amountOfTransferBox As TextBox
            Dim amountOfTransferValidator As RequiredFieldValidator
            Dim feeLabel As Literal
            Dim feeBox As TextBox
            Dim transferAmountLabel As Literal
            Dim transferAmountBox As TextBox
            Dim transferAmountValidator As RequiredFieldValidator
            Dim currencyLabel As Literal
            Dim accountGrid As GridView
            Dim currencyList As DropDownList
            Dim currencyValidator As RequiredFieldValidator
            Dim intermediaryBankLabel As Literal
            Dim intermediaryBankBox As TextBox
            Dim swiftBicCodeLabel As Literal
            Dim swiftBicCodeBox As TextBox
            Dim beneficiaryBankAcNoLabel As Literal
            Dim beneficiaryBankAcNoBox As TextBox
            Dim beneficiaryNameLabel As Literal
            Dim beneficiaryNameBox As TextBox
            Dim remittersAddressLabel As Literal
            Dim beneficiaryNameValidator As RequiredFieldValidator
            Dim beneficiaryBankLabel As Literal
            Dim beneficiaryBankBox As TextBox
            Dim beneficiaryBankValidator As RequiredFieldValidator
            Dim beneficiaryAcNoLabel As Literal
            Dim beneficiaryAcNoBox As TextBox
            Dim beneficiaryAcNoValidator As RequiredFieldValidator
            Dim bicMandatoryLabel As Literal
            Dim bicMandatoryBox As TextBox
            Dim bicMandatoryValidator As RequiredFieldValidator
            Dim remittersAddressBox As TextBox
            Dim beneficiaryBankAddLabel As Literal
            Dim beneficiaryBankAddBox As TextBox
            Dim destinationCountryLabel As Literal
            Dim destinationCountryBox As TextBox
            Dim destinationCountryValidator As RequiredFieldValidator
            Dim bankIdentifierLabel As Literal
            Dim bankIdentifierBox As TextBox
            Dim bankIdentifierValidator As RequiredFieldValidator
            Dim paymentDetailsLabel As Literal
            Dim paymentDetailsBox As TextBox
            Dim remittersAddressValidator, paymentDetailsValidator As RequiredFieldValidator
            Dim isChargesByLabel As Literal
            Dim remitterRadio, beneficiaryRadio As RadioButton
            Dim saveButton, cancelButton As Button
            Dim remittersNameLabel As Literal
            Dim remittersNameBox As TextBox
            Dim remittersNameValidator As RequiredFieldValidator
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(summaryControl)
            messageInfoLabel = Me.__BuildControluxMessageInfo()
            parser.AddParsedSubObject(messageInfoLabel)
            accountGrid = Me.__BuildControluxAccWireTransferGrid()
            parser.AddParsedSubObject(accountGrid)
            remittersAddressLabel = Me.__BuildControluxlitRemittersAddress()
            parser.AddParsedSubObject(remittersAddressLabel)
            remittersAddressBox = Me.__BuildControluxRemittersAddress()
            parser.AddParsedSubObject(remittersAddressBox)
            remittersAddressValidator = Me.__BuildControlreqRemittersAddress()
            parser.AddParsedSubObject(remittersAddressValidator)
            remittersNameLabel = Me.__BuildControluxlitRemittersName()
            parser.AddParsedSubObject(remittersNameLabel)
            remittersNameBox = Me.__BuildControluxRemittersName()
            parser.AddParsedSubObject(remittersNameBox)
            remittersNameValidator = Me.__BuildControlreqRemittersName()
            parser.AddParsedSubObject(remittersNameValidator)
            swiftDateLabel = Me.__BuildControluxlitswiftdate()
            parser.AddParsedSubObject(swiftDateLabel)
            swiftDatePicker = Me.__BuildControluxswiftdate()
            parser.AddParsedSubObject(swiftDatePicker)
            contactNameLabel = Me.__BuildControluclitContactName()
            parser.AddParsedSubObject(contactNameLabel)
            contactNameBox = Me.__BuildControluxContactName()
            parser.AddParsedSubObject(contactNameBox)
            contactNameValidator = Me.__BuildControlreqContactName()
            parser.AddParsedSubObject(contactNameValidator)
            phoneNumberLabel = Me.__BuildControluxlitPhoneNumber()
            parser.AddParsedSubObject(phoneNumberLabel)
            phoneNumberBox = Me.__BuildControluxPhoneNumber()
            parser.AddParsedSubObject(phoneNumberBox)
            phoneNumberValidator = Me.__BuildControlreqPhoneNumber()
            parser.AddParsedSubObject(phoneNumberValidator)
            eMailLabel = Me.__BuildControluxlitEMail()
            parser.AddParsedSubObject(eMailLabel)
            eMailBox = Me.__BuildControluxEMail()
            parser.AddParsedSubObject(eMailBox)
            eMailValidator = Me.__BuildControlreguxEMail()
            parser.AddParsedSubObject(eMailValidator)
            amountOfTransferLabel = Me.__BuildControluxlitAmountOfTransfer()
            parser.AddParsedSubObject(amountOfTransferLabel)
            amountOfTransferBox = Me.__BuildControluxAmountOfTransfer()
            parser.AddParsedSubObject(amountOfTransferBox)
            amountOfTransferValidator = Me.__BuildControlreqAmountOfTransfer()
            parser.AddParsedSubObject(amountOfTransferValidator)
            feeLabel = Me.__BuildControluclitFee()
            parser.AddParsedSubObject(feeLabel)
            feeBox = Me.__BuildControluxFee()
            parser.AddParsedSubObject(feeBox)
            transferAmountLabel = Me.__BuildControluxlitTransferAmount()
            parser.AddParsedSubObject(transferAmountLabel)
            transferAmountBox = Me.__BuildControluxTransferAmount()
            parser.AddParsedSubObject(transferAmountBox)
            transferAmountValidator = Me.__BuildControlreqTransferAmount()
            parser.AddParsedSubObject(transferAmountValidator)
            currencyLabel = Me.__BuildControluxlitCurrency()
            parser.AddParsedSubObject(currencyLabel)
            currencyList = Me.__BuildControluxCurrency()
            parser.AddParsedSubObject(currencyList)
            currencyValidator = Me.__BuildControlreqUxCurrency()
            parser.AddParsedSubObject(currencyValidator)
            intermediaryBankLabel = Me.__BuildControluxlitIntermediaryBank()
            parser.AddParsedSubObject(intermediaryBankLabel)
            intermediaryBankBox = Me.__BuildControluxIntermediaryBank()
            parser.AddParsedSubObject(intermediaryBankBox)
            swiftBicCodeLabel = Me.__BuildControluclitSwiftBICCode()
            parser.AddParsedSubObject(swiftBicCodeLabel)
            swiftBicCodeBox = Me.__BuildControluxSwiftBICCode()
            parser.AddParsedSubObject(swiftBicCodeBox)
            beneficiaryBankAcNoLabel = Me.__BuildControluxlitBeneficiaryBankAcNo()
            parser.AddParsedSubObject(beneficiaryBankAcNoLabel)
            beneficiaryBankAcNoBox = Me.__BuildControluxBeneficiaryBankAcNo()
            parser.AddParsedSubObject(beneficiaryBankAcNoBox)
            beneficiaryNameLabel = Me.__BuildControluxlitBeneficiaryName()
            parser.AddParsedSubObject(beneficiaryNameLabel)
            beneficiaryNameBox = Me.__BuildControluxBeneficiaryName()
            parser.AddParsedSubObject(beneficiaryNameBox)
            beneficiaryNameValidator = Me.__BuildControlreqBeneficiaryName()
            parser.AddParsedSubObject(beneficiaryNameValidator)
            beneficiaryBankLabel = Me.__BuildControluxlitBeneficiaryBank()
            parser.AddParsedSubObject(beneficiaryBankLabel)
            beneficiaryBankBox = Me.__BuildControluxBeneficiaryBank()
            parser.AddParsedSubObject(beneficiaryBankBox)
            beneficiaryBankValidator = Me.__BuildControlreqBeneficiaryBank()
            parser.AddParsedSubObject(beneficiaryBankValidator)
            beneficiaryAcNoLabel = Me.__BuildControluclitBeneficiaryAcNo()
            parser.AddParsedSubObject(beneficiaryAcNoLabel)
            beneficiaryAcNoBox = Me.__BuildControluxBeneficiaryAcNo()
            parser.AddParsedSubObject(beneficiaryAcNoBox)
            beneficiaryAcNoValidator = Me.__BuildControlreqBeneficiaryAcNo()
            parser.AddParsedSubObject(beneficiaryAcNoValidator)
            bicMandatoryLabel = Me.__BuildControluxlitbicmandotary()
            parser.AddParsedSubObject(bicMandatoryLabel)
            bicMandatoryBox = Me.__BuildControluxbicmandotary()
            parser.AddParsedSubObject(bicMandatoryBox)
            bicMandatoryValidator = Me.__BuildControlreqbicmandotary()
            parser.AddParsedSubObject(bicMandatoryValidator)
            beneficiaryBankAddLabel = Me.__BuildControluclitBeneficiaryBankAdd()
            parser.AddParsedSubObject(beneficiaryBankAddLabel)
            beneficiaryBankAddBox = Me.__BuildControluxBeneficiaryBankAdd()
            parser.AddParsedSubObject(beneficiaryBankAddBox)
            destinationCountryLabel = Me.__BuildControluxlitDestinationCountry()
            parser.AddParsedSubObject(destinationCountryLabel)
            destinationCountryBox = Me.__BuildControluxDestinationCountry()
            parser.AddParsedSubObject(destinationCountryBox)
            destinationCountryValidator = Me.__BuildControlreqDestinationCountry()
            parser.AddParsedSubObject(destinationCountryValidator)
            bankIdentifierLabel = Me.__BuildControluxlitBankIdentifier()
            parser.AddParsedSubObject(bankIdentifierLabel)
            bankIdentifierBox = Me.__BuildControluxBankIdentifier()
            parser.AddParsedSubObject(bankIdentifierBox)
            bankIdentifierValidator = Me.__BuildControlreqBankIdentifier()
            parser.AddParsedSubObject(bankIdentifierValidator)
            paymentDetailsLabel = Me.__BuildControluxlitPaymentDetails()
            parser.AddParsedSubObject(paymentDetailsLabel)
            paymentDetailsBox = Me.__BuildControluxPaymentDetails()
            parser.AddParsedSubObject(paymentDetailsBox)
            paymentDetailsValidator = Me.__BuildControlreqPaymentDetails()
            parser.AddParsedSubObject(paymentDetailsValidator)
            isChargesByLabel = Me.__BuildControluxlitIsChargesBy()
            parser.AddParsedSubObject(isChargesByLabel)
            remitterRadio = Me.__BuildControluxRemitter()
            parser.AddParsedSubObject(remitterRadio)
            beneficiaryRadio = Me.__BuildControluxBeneficiary()
            parser.AddParsedSubObject(beneficiaryRadio)
            saveButton = Me.__BuildControluxSave()
            parser.AddParsedSubObject(saveButton)
            cancelButton = Me.__BuildControluxCancel()
            parser.AddParsedSubObject(cancelButton)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderContent1))
        End Sub

        Private Sub __RenderContent1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 852, True)
            __w.Write(Me.uxAccWireTransferGrid.ClientID)
            Me.WriteUTF8ResourceString(__w, 852, 443, True)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "    ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "    <div>" & vbCrLf & "        <fieldset>" & vbCrLf & "            <legend>Application For Wire Transfer</legend>" & vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"" width=""100%"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""grid"">" & vbCrLf & "                        ")
            parameterContainer.Controls(2).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 1295, 625, True)
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(6).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "                                    ")
            parameterContainer.Controls(8).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(9).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""text-align: left"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(10).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(11).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(12).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(13).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(14).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(15).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(16).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(17).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(18).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(19).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(20).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(21).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(22).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(23).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(24).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(25).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(26).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "                                    ")
            parameterContainer.Controls(27).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(28).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    " & vbCrLf & "                                    ")
            parameterContainer.Controls(29).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "                                    ")
            parameterContainer.Controls(30).RenderControl(__w)
            __w.Write(vbCrLf & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(31).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(32).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(33).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(34).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(35).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(36).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(37).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(38).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(39).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(40).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(41).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(42).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(43).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(44).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(45).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 1920, 259, True)
            parameterContainer.Controls(46).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(47).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(48).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(49).RenderControl(__w)
            __w.Write(vbCrLf & "                                    " & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(50).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left;"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(51).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(52).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(53).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(54).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(55).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(56).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(57).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(58).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(59).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""bold"" style=""text-align: left; width: 143px"">" & vbCrLf & "                                    ")
            parameterContainer.Controls(60).RenderControl(__w)
            __w.Write(vbCrLf & "                                    <span style=""color: #ff0000"" __designer:mapid=""22"">*</span>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
            parameterContainer.Controls(61).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(62).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 2179, 352, True)
            parameterContainer.Controls(63).RenderControl(__w)
            __w.Write(vbCrLf & "                                    ")
            parameterContainer.Controls(64).RenderControl(__w)
            __w.Write(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As swiftrequest_aspx)
            __ctrl.MasterPageFile = "~/HelpDesk.master"
            __ctrl.Title = "Untitled Page"
            __ctrl.Theme = "bank_theme1"
            Me.InitializeCulture()
            Me.AddContentTemplate("CPH_HelpDesk", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(swiftrequest_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(swiftrequest_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 815123362
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace

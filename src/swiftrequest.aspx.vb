Imports Pelravia.UserControls.MessageBox
Imports Pelravia.WebLibrary.PageHelper
Imports Pelravia.WebLibrary
Imports Pelravia.Bank
Imports System.Data
Imports Pelravia.Bank.Utilities
Imports System.Web.UI.WebControls

''' <summary>
''' A page where the signed-in user picks one of their accounts from a grid and fills in a SWIFT
''' wire transfer request, which is sent to a help-desk request service. On first load Page_Load
''' binds the account grid and fills the currency list. On every request LoadDetails copies the
''' checked row's account id and org element id into ViewState and Session, and GetCurrencyAccount
''' reads those session values to preselect and lock the account's currency. Save runs validation,
''' reads the checked row again and sends every form field with fixed type and status codes to
''' SaveSwiftRequest. The helpers rethrow their errors, and the event handlers report them through
''' Show.
''' </summary>
Public Class SwiftRequest
    Inherits System.Web.UI.Page

    Protected WithEvents vldSummary As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents uxMessageInfo As Global.System.Web.UI.WebControls.Label
    Protected WithEvents uxAccWireTransferGrid As Global.System.Web.UI.WebControls.GridView
    Protected WithEvents uxlitRemittersAddress As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxRemittersAddress As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqRemittersAddress As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitRemittersName As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxRemittersName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqRemittersName As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitswiftdate As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxswiftdate As Global.ASP.usercontrols_tssipldatepicker_ascx
    Protected WithEvents uclitContactName As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxContactName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqContactName As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitPhoneNumber As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxPhoneNumber As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqPhoneNumber As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitEMail As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxEMail As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reguxEMail As Global.System.Web.UI.WebControls.RegularExpressionValidator
    Protected WithEvents uxlitAmountOfTransfer As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxAmountOfTransfer As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqAmountOfTransfer As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uclitFee As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxFee As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents uxlitTransferAmount As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxTransferAmount As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqTransferAmount As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitCurrency As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxCurrency As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents reqUxCurrency As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitIntermediaryBank As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxIntermediaryBank As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents uclitSwiftBICCode As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxSwiftBICCode As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents uxlitBeneficiaryBankAcNo As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBeneficiaryBankAcNo As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents uxlitBeneficiaryName As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBeneficiaryName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqBeneficiaryName As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitBeneficiaryBank As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBeneficiaryBank As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqBeneficiaryBank As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uclitBeneficiaryAcNo As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBeneficiaryAcNo As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqBeneficiaryAcNo As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitbicmandotary As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxbicmandotary As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqbicmandotary As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uclitBeneficiaryBankAdd As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBeneficiaryBankAdd As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents uxlitDestinationCountry As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxDestinationCountry As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqDestinationCountry As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitBankIdentifier As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxBankIdentifier As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqBankIdentifier As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitPaymentDetails As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxPaymentDetails As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents reqPaymentDetails As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents uxlitIsChargesBy As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents uxRemitter As Global.System.Web.UI.WebControls.RadioButton
    Protected WithEvents uxBeneficiary As Global.System.Web.UI.WebControls.RadioButton
    Protected WithEvents uxSave As Global.System.Web.UI.WebControls.Button
    Protected WithEvents uxCancel As Global.System.Web.UI.WebControls.Button

#Region "enum"
    ''' <summary>
    ''' These enum values are sent to SaveSwiftRequest as plain integers, so changing a number
    ''' changes what the service receives as the request type or status.
    ''' </summary>
    Private Enum eRequestType
        SwiftRequest = 9
    End Enum

    Private Enum eRequestStatus
        SwiftRequest_Pending = 901
    End Enum

#End Region

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            If Not IsPostBack Then

                ' Date.Now is converted to text with the current culture, and validation reads it
                ' back with Date.Parse, so both steps depend on the same culture settings.
                uxswiftdate.Text = Date.Now
                ' The grid is bound only on first load; on postbacks its rows, including the
                ' checked radio button, come back from view state.
                BindAccountGrid()

            End If
            ' This runs on every request so that ViewState("AccountId") and the two session keys
            ' that GetCurrencyAccount reads follow the row currently checked in the grid.
            LoadDetails()
            ' On postback only the currency lock is reapplied. On first load PopulateCurrency
            ' fills the list and then calls GetCurrencyAccount itself.
            If IsPostBack Then
                GetCurrencyAccount()
            Else
                PopulateCurrency()
            End If

        Catch ex As Exception
            ' Exceptions end here, including those rethrown by BindAccountGrid, LoadDetails,
            ' PopulateCurrency and GetCurrencyAccount, and their message goes to Show.
            Show(ex.Message)
        End Try
    End Sub

    Protected Sub uxSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxSave.Click

        Try
            If validation() = False Then
                Exit Sub
            End If

            Dim accorgid As Integer
            ' The loop keeps the org element id of the last checked row. If no row is checked,
            ' accorgid stays 0 and is sent as 0.
            For i As Integer = 0 To uxAccWireTransferGrid.Rows.Count - 1
                Dim rdo As RadioButton = DirectCast(uxAccWireTransferGrid.Rows(i).Cells(0).FindControl("uxselectrdo"), RadioButton)

                If rdo.Checked = True Then
                    accorgid = Convert.ToInt32(uxAccWireTransferGrid.DataKeys(i)("OrgElementId"))
                End If
            Next

            Dim requestId As Integer
            Dim objRequest As New MelleLio.WsHelpDesk.Proxy.RequestClient()

            ' CDec on the amount fields throws for text that is not numeric, because validation
            ' only checks that the fields are not empty; such errors reach the Catch below. The
            ' charges flag is sent as "0" when uxRemitter is checked and "1" otherwise.
            ' ViewState("AccountId") is the value LoadDetails stored.
            requestId = objRequest.SaveSwiftRequest(SessionHelper.User.UserId, ViewState("AccountId"), accorgid, CInt(eRequestStatus.SwiftRequest_Pending), CInt(eRequestType.SwiftRequest), uxswiftdate.Text, uxRemittersName.Text, uxRemittersAddress.Text, uxContactName.Text, uxPhoneNumber.Text, uxEMail.Text, CDec(uxAmountOfTransfer.Text), uxFee.Text, CDec(uxTransferAmount.Text), CInt(uxCurrency.SelectedValue), uxIntermediaryBank.Text, uxSwiftBICCode.Text, uxBeneficiaryBankAcNo.Text, uxBeneficiaryName.Text, uxBeneficiaryBank.Text, uxBeneficiaryAcNo.Text, uxbicmandotary.Text, uxBeneficiaryBankAdd.Text, uxDestinationCountry.Text, uxBankIdentifier.Text, uxPaymentDetails.Text, CStr(IIf(uxRemitter.Checked = True, 0, 1)))

            ' The service's return value decides the outcome: a positive id means the request was
            ' created, and zero or a negative value is reported as a duplicate.
            If requestId > 0 Then
                Show(String.Format("Wire Transfer request submitted successfully and your Request ID is [ {0} ]", requestId.ToString()))

                clear()

            Else

                Show("Request already submitted.")
            End If

        Catch ex As Exception
            Show(ex.Message)
        End Try
    End Sub

    Public Sub clear()


        ' The date picker, the charges radio buttons and the grid selection are not passed here,
        ' so this call leaves them as they are after a save or cancel.
        ResetControls(eControlState.None, uxAmountOfTransfer, uxBankIdentifier, uxBeneficiaryAcNo, uxBeneficiaryBank, uxBeneficiaryBankAcNo, uxBeneficiaryBankAdd, uxBeneficiaryName, uxContactName, uxCurrency, uxDestinationCountry, uxEMail, uxFee, uxbicmandotary, uxIntermediaryBank, uxPaymentDetails, uxPhoneNumber, uxRemittersAddress, uxRemittersName, uxSwiftBICCode, uxTransferAmount, uxMessageInfo)
        ' This rebuilds the currency list with its "Select" entry and reapplies the currency lock
        ' for the selected account, which the reset may have changed.
        PopulateCurrency()

    End Sub

    Public Sub PopulateCurrency()
        Try

            Dim dsCurrency As New DataSet()
            Dim objRequest As New MelleLio.WsHelpDesk.Proxy.RequestClient()

            ' If the service returns Nothing or an empty first table, the list is left exactly as
            ' it was.
            dsCurrency = objRequest.BindCurrency
            If Not dsCurrency Is Nothing Then

                If dsCurrency.Tables(0).Rows.Count > 0 Then

                    uxCurrency.Items.Clear()
                    ' The placeholder's text and value are both "Select", and validation compares
                    ' SelectedValue against that string to detect that no currency was chosen.
                    uxCurrency.Items.Add("Select")
                    uxCurrency.DataSource = dsCurrency
                    uxCurrency.DataTextField = "CurrencyCode"
                    ' uxSave_Click converts SelectedValue with CInt, so the value field must hold
                    ' the integer currency id.
                    uxCurrency.DataValueField = "CurrencyId"
                    uxCurrency.DataBind()
                    GetCurrencyAccount()
                End If
            End If

        Catch ex As Exception
            Throw ex

        End Try
    End Sub

    Public Sub GetCurrencyAccount()

        Dim objRequest As New MelleLio.WsHelpDesk.Proxy.RequestClient()

        Try
            ' Both keys are set by LoadDetails. If either one is missing, the currency list is not
            ' touched.
            If Not Session("HelpDesk_AccountId") Is Nothing And Not Session("SelectedAccorgId") Is Nothing Then

                Dim ds As DataSet = objRequest.GetCurrencyAccount(CInt(Session("HelpDesk_AccountId")), CInt(Session("SelectedAccorgId")))

                If (ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0) Then
                    ' The CURRENCY value in the first row must match a CurrencyId in the list.
                    ' Assigning a value the list does not contain throws, and that error reaches
                    ' the caller's Catch.
                    uxCurrency.SelectedValue = ds.Tables(0).Rows(0).Item("CURRENCY").ToString()
                    uxCurrency.Enabled = False
                ElseIf Not uxCurrency.Enabled Then
                    uxCurrency.ClearSelection()
                    uxCurrency.Enabled = True
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Function validation() As Boolean

        Dim valid As Boolean = True
        ' Date.Parse throws on text it cannot read, and uxSave_Click then shows that message. A
        ' picked time later than the current moment fails this check, while today's date at
        ' midnight passes.
        If Date.Now() < Date.Parse(uxswiftdate.Text) Then
            Show("Wire transfer date can not be greater than todays date.")
            valid = False
            Return valid
        ElseIf uxAmountOfTransfer.Text = "" Then
            Show("Enter Amount Of Transfer")
            valid = False
            Return valid
        ElseIf uxBankIdentifier.Text = "" Then
            Show("Enter Bank Identifier")
            valid = False
            Return valid
        ElseIf uxBeneficiaryAcNo.Text = "" Then
            Show("Enter Beneficiary Ac.No")
            valid = False
            Return valid
        ElseIf uxBeneficiaryBank.Text = "" Then
            Show("Enter Beneficiary Bank")
            valid = False
            Return valid
        ElseIf uxBeneficiaryName.Text = "" Then
            Show("Enter Beneficiary Name")
            valid = False
            Return valid
        ElseIf uxContactName.Text = "" Then
            Show("Enter Contact Name")
            valid = False
            Return valid
        ElseIf uxCurrency.SelectedValue = "Select" Then
            Show("Select Currency")
            valid = False
            Return valid
        ElseIf uxDestinationCountry.Text = "" Then
            Show("Enter Destination Country")
            valid = False
            Return valid
        ElseIf uxbicmandotary.Text = "" Then
            Show("Enter Beneficiary Bank Swift(BIC)code")
            valid = False
            Return valid
        ElseIf uxPaymentDetails.Text = "" Then
            Show("Enter Payment Details")
            valid = False
            Return valid
        ElseIf uxPhoneNumber.Text = "" Then
            Show("Enter Phone Number")
            valid = False
            Return valid
        ElseIf uxRemittersAddress.Text = "" Then
            Show("Enter Remitters Address")
            valid = False
            Return valid
        ElseIf uxRemittersName.Text = "" Then
            Show("Enter Remitters Name")
            valid = False
            Return valid
        ElseIf uxTransferAmount.Text = "" Then
            Show("Enter Transfer Amount")
            valid = False
            Return valid
        ElseIf uxRemitter.Checked = False And uxBeneficiary.Checked = False Then
            Show("Select Charges-paid By")
            valid = False
            Return valid

        End If

        Return valid

    End Function

    Protected Sub uxCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uxCancel.Click
        clear()
        Show(String.Empty)
    End Sub

    Protected Sub uxAmountOfTransfer_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles uxAmountOfTransfer.TextChanged
        ' Val reads only the leading numeric part of the text and gives 0 when there is none. For
        ' example, "250abc" gives 250 and "1,250.50" gives 1 because Val stops at the comma. The
        ' Double result is then converted back to text. The fee is not used in this copy.
        uxTransferAmount.Text = Val(uxAmountOfTransfer.Text)
    End Sub

    Public Sub BindAccountGrid()
        Try

            Dim objAuthentication As New MelleLio.WsHelpDesk.Proxy.AuthenticationClient()
            Dim ds As DataSet
            ' CInt of a missing session value gives 0. The grid binds to the table named "Account"
            ' in the returned set.
            ds = objAuthentication.GetHdAccountsAndMenus(SessionHelper.User.UserId, CInt(Session("ParentLoginId")))

            ''Bind Grid
            uxAccWireTransferGrid.DataSource = ds.Tables("Account")
            uxAccWireTransferGrid.DataBind()

            ' The first row on the current page is checked so that LoadDetails always finds a
            ' selection after binding. After a page change this moves the selection to the new
            ' page's first row.
            If uxAccWireTransferGrid.Rows.Count > 0 Then
                Dim rdo As RadioButton = DirectCast(uxAccWireTransferGrid.Rows(0).Cells(0).FindControl("uxselectrdo"), RadioButton)
                rdo.Checked = True
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub uxAccWireTransferGrid_PageIndexChanging(ByVal sender As Object, ByVal e As GridViewPageEventArgs) Handles uxAccWireTransferGrid.PageIndexChanging
        Try
            uxAccWireTransferGrid.PageIndex = e.NewPageIndex
            BindAccountGrid()
            ' This runs after rebinding so that ViewState and Session take the account from the
            ' row that BindAccountGrid has just checked on the new page.
            LoadDetails()
        Catch ex As Exception
            Show(ex.Message)
        End Try

    End Sub

    Private Sub LoadDetails()
        Try

            Dim accorgid As Integer
            ' The loop uses the same rule as uxSave_Click: the last checked row wins. The hidden
            ' field's account id is stored as a string, and GetCurrencyAccount converts it back
            ' with CInt.
            For i As Integer = 0 To uxAccWireTransferGrid.Rows.Count - 1
                Dim rdo As RadioButton = DirectCast(uxAccWireTransferGrid.Rows(i).Cells(0).FindControl("uxselectrdo"), RadioButton)
                Dim haccid As HiddenField = DirectCast(uxAccWireTransferGrid.Rows(i).Cells(0).FindControl("hidgridaccountId"), HiddenField)

                If rdo.Checked = True Then

                    ViewState("AccountId") = haccid.Value
                    accorgid = Convert.ToInt32(uxAccWireTransferGrid.DataKeys(i)("OrgElementId"))
                    Session("HelpDesk_AccountId") = haccid.Value
                    Session("SelectedAccorgId") = accorgid
                End If
            Next

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' The row's edit command is used only as a toggle for showing the balance. EditIndex is never
    ''' set, so the row stays in display mode.
    ''' </summary>
    Private Sub uxAccWireTransferGrid_RowEditing(ByVal sender As Object, ByVal e As GridViewEditEventArgs) Handles uxAccWireTransferGrid.RowEditing
        Try

            If DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxShowBalance"), LinkButton).Text = "Show Balance" Then

                Dim balance As String = DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("hdBalance"), HiddenField).Value

                ' A positive balance is marked Cr and zero or a negative balance Dr, both with two
                ' decimals. For example, "-1500.5" shows "1500.50 Dr " and "200" shows "200.00 Cr
                ' ". Because the link text no longer reads "Show Balance", the next click takes
                ' the Else branch.
                DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxShowBalance"), LinkButton).Text = Math.Abs(CDbl(balance)).ToString("F2") + IIf(CDbl(balance) > 0, " Cr ", " Dr ")
                DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxShowBalance"), LinkButton).ForeColor = System.Drawing.Color.Navy
                DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxHideBalance"), LinkButton).Visible = True
            Else

                ' Restoring the "Show Balance" text and hiding the second link returns the row to
                ' its starting state, so the next click shows the balance again.
                DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxHideBalance"), LinkButton).Visible = False
                DirectCast(uxAccWireTransferGrid.Rows(e.NewEditIndex).FindControl("uxShowBalance"), LinkButton).Text = "Show Balance"

            End If
        Catch ex As Exception
            Show(ex.Message)
        End Try

    End Sub
End Class

' One test for each job of the wire-transfer request page (shared/JOBS.md), then the rules those jobs rest on.
Public Class SwiftRequestTests

    ''' <summary>
    ''' Grid row controls are named Grid, then the row (ctl02 is the first), then the control's own
    ''' name.
    ''' </summary>
    Private Const Grid As String = "uxAccWireTransferGrid$"
    ''' <summary>
    ''' Captures only a selected option with a numeric value. No match means no currency is chosen.
    ''' </summary>
    Private Const SelectedCurrency As String = "<option selected=""selected"" value=""(\d+)"""
    ''' <summary>
    ''' Captures the row name whose radio is rendered checked. A single match means exactly one
    ''' account is selected.
    ''' </summary>
    Private Const CheckedAccount As String = "\$(ctl\d+)\$uxselectrdo"" value=""uxselectrdo"" checked"
    ''' <summary>
    ''' aspNetDisabled is the class ASP.NET puts on a disabled control, so a match means the
    ''' currency list is locked.
    ''' </summary>
    Private Const LockedCurrency As String = "<select [^>]*(aspNetDisabled)"
    Private Const AccountNumber As String = "<td align=""left"">([^<]*)</td>"
    ''' <summary>
    ''' Captures each row's balance link text: either "Show Balance" or the formatted balance.
    ''' </summary>
    Private Const BalanceLink As String = "uxShowBalance_\d""[^>]*>([^<]*)<"

    ''' <summary>
    ''' Builds a form that passes validation, with names given without Prefix. The changes are
    ''' name/value pairs, so FilledForm("uxCurrency", "3") overrides one field, and an odd count
    ''' runs past the array.
    ''' </summary>
    Private Shared Function FilledForm(ByVal ParamArray changes() As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String) From {
            {"uxRemittersAddress", "1 Quay Street"}, {"uxRemittersName", "Ann Lee"}, {"uxContactName", "Ann Lee"},
            {"uxPhoneNumber", "5550100"}, {"uxEMail", "ann@example.com"}, {"uxAmountOfTransfer", "1250.75"}, {"uxFee", "5"},
            {"uxBeneficiaryName", "Bob Hart"}, {"uxBeneficiaryBank", "Bank of Bees"}, {"uxBeneficiaryAcNo", "99887766"},
            {"uxbicmandotary", "BEESGB22"}, {"uxDestinationCountry", "United Kingdom"}, {"uxBankIdentifier", "GB29NWBK60161331926819"},
            {"uxPaymentDetails", "Invoice 7"}}
        For i As Integer = 0 To changes.Length - 1 Step 2
            form(changes(i)) = changes(i + 1)
        Next
        Return form
    End Function

    ' Clicks the radio of the grid row named (ctl02 is the first) in place of the one checked now.
    Private Shared Sub ChooseAccount(ByVal browser As Browser, ByVal checkedRow As String, ByVal row As String)
        ' Sending Nothing drops the old radio from the post. Targeting the new radio makes the
        ' server raise its change, as a click would.
        browser.PostBack(New Dictionary(Of String, String) From {{Grid & checkedRow & "$uxselectrdo", Nothing}, {Grid & row & "$uxselectrdo", "uxselectrdo"}}, Browser.Prefix & Grid & row & "$uxselectrdo")
    End Sub

    Private Shared Sub Submit(ByVal browser As Browser, ByVal form As Dictionary(Of String, String))
        ' Browser leaves submit buttons out of a post, so the button's name and value must be
        ' added for the server to raise its click.
        form("uxSave") = "Submit"
        browser.PostBack(form)
    End Sub

    <Fact>
    Public Sub OpeningTheFormListsTheUsersAccountsAndLocksTheFirstAccountsCurrency()
        Dim browser As New Browser()
        ' The field carries the current time, so it must parse within the last ten minutes.
        Assert.InRange(Date.Parse(browser.Field("uxswiftdate$uxDate"), CultureInfo.InvariantCulture), Date.Now.AddMinutes(-10), Date.Now)
        Assert.Equal({"0011-2000-0101", "0012-3000-0102", "0011-2000-0103", "0013-3000-0104", "0012-2000-0105"}, browser.Matches(AccountNumber))
        Assert.Single(browser.Matches("0011-2000-0101</td><td>(Savings)</td><td>Main Street</td>"))
        Assert.Equal({"ctl02"}, browser.Matches(CheckedAccount))
        ' The currency list starts with the placeholder, followed by the currencies from
        ' BindCurrency in order.
        Assert.Equal({"Select", "USD", "EUR", "GBP", "INR"}, browser.Matches("<option [^>]*>([^<]*)</option>"))
        ' The first row is checked, so its currency, 1, is selected and locked.
        Assert.Equal({"1"}, browser.Matches(SelectedCurrency))
        Assert.Single(browser.Matches(LockedCurrency))
        Assert.Empty(browser.Alerts())
    End Sub

    <Fact>
    Public Sub ChoosingAnotherAccountMakesTheCurrencyFollowIt()
        Dim browser As New Browser()
        ChooseAccount(browser, "ctl02", "ctl03")
        Assert.Equal({"ctl03"}, browser.Matches(CheckedAccount))
        ' The account in row ctl03 has currency 2 of its own.
        Assert.Equal({"2"}, browser.Matches(SelectedCurrency))
    End Sub

    <Fact>
    Public Sub AnAccountWithoutItsOwnCurrencyAsksForOneAndSavesTheOneChosen()
        Dim browser As New Browser()
        ' The account in row ctl05 has no currency of its own, so the list is left open for a
        ' choice.
        ChooseAccount(browser, "ctl02", "ctl05")
        Assert.Empty(browser.Matches(SelectedCurrency))
        Assert.Empty(browser.Matches(LockedCurrency))
        Submit(browser, FilledForm())
        Assert.Equal({"Select Currency"}, browser.Alerts())
        ' Currency 3 comes from the list, because the account supplies none.
        Submit(browser, FilledForm("uxCurrency", "3"))
        Assert.Matches("^Wire Transfer request submitted successfully", Assert.Single(browser.Alerts()))
    End Sub

    <Fact>
    Public Sub PagingShowsTheNextAccountsWithTheFirstSelected()
        Dim browser As New Browser()
        ' "Page$2" is the grid's paging argument. Page 2 holds the two remaining accounts.
        browser.PostBack(New Dictionary(Of String, String), Browser.Prefix & "uxAccWireTransferGrid", "Page$2")
        Assert.Equal({"0013-2000-0106", "0011-3000-0107"}, browser.Matches(AccountNumber))
        ' After paging, the first row on the new page is checked.
        Assert.Equal({"ctl02"}, browser.Matches(CheckedAccount))
    End Sub

    <Fact>
    Public Sub ShowBalanceGivesTwoDecimalsWithCrOrDrAndHideBalancePutsTheLinkBack()
        Dim browser As New Browser()
        browser.PostBack(New Dictionary(Of String, String), Browser.Prefix & Grid & "ctl02$uxShowBalance")
        browser.PostBack(New Dictionary(Of String, String), Browser.Prefix & Grid & "ctl03$uxShowBalance")
        ' The balances show two decimals, Cr or Dr, and a trailing space. The third row still
        ' shows its link.
        Assert.Equal({"2500.50 Cr ", "1520.26 Dr ", "Show Balance"}, browser.Matches(BalanceLink).Take(3))
        Assert.Equal(2, browser.Matches("(Hide Balance)").Length)
        ' Hiding row ctl02 restores only that row's link, and row ctl03 keeps its balance.
        browser.PostBack(New Dictionary(Of String, String), Browser.Prefix & Grid & "ctl02$uxHideBalance")
        Assert.Equal({"Show Balance", "1520.26 Dr "}, browser.Matches(BalanceLink).Take(2))
        Assert.Single(browser.Matches("(Hide Balance)"))
    End Sub

    <Fact>
    Public Sub TypingTheAmountOfTransferFillsTheTransferAmount()
        Dim browser As New Browser()
        ' Targeting the amount box stands in for its automatic postback, which copies the amount
        ' into the transfer amount.
        browser.PostBack(New Dictionary(Of String, String) From {{"uxAmountOfTransfer", "1250.75"}}, Browser.Prefix & "uxAmountOfTransfer")
        Assert.Equal("1250.75", browser.Field("uxTransferAmount"))
    End Sub

    <Fact>
    Public Sub SubmittingSavesTheRequestClearsTheFormAndRefusesTheSameRequestAgain()
        Dim browser As New Browser()
        Submit(browser, FilledForm())
        Dim saved As String = Assert.Single(browser.Alerts())
        Assert.Matches("^Wire Transfer request submitted successfully and your Request ID is \[ [1-9]\d* \]$", saved)
        Assert.Equal("", browser.Field("uxRemittersName"))
        Assert.Equal("", browser.Field("uxTransferAmount"))
        ' The repeated submit carries the same account, beneficiary account and amount, which the
        ' service answers with 0.
        Submit(browser, FilledForm())
        Assert.Equal({"Request already submitted."}, browser.Alerts())
    End Sub

    <Fact>
    Public Sub CancelClearsTheFormWithoutAMessage()
        Dim browser As New Browser()
        ' This posts the filled fields back so they are shown in the page before Cancel.
        browser.PostBack(FilledForm(), Browser.Prefix & "uxAmountOfTransfer")
        browser.PostBack(New Dictionary(Of String, String) From {{"uxCancel", "Cancel"}})
        Assert.Equal("", browser.Field("uxRemittersName"))
        Assert.Equal("", browser.Field("uxPaymentDetails"))
        Assert.Equal("", browser.Field("uxTransferAmount"))
        ' Cancel resets the currency to the checked account's currency rather than to the
        ' placeholder.
        Assert.Equal({"1"}, browser.Matches(SelectedCurrency))
        Assert.Empty(browser.Alerts())
    End Sub

    <Fact>
    Public Sub SubmitAnswersTheFormsOwnMessageForAMistake()
        Dim browser As New Browser()
        ' The client runs no script, so client validation never stops a post. The alerts below
        ' come back from the server.
        Assert.Equal({"True"}, browser.Matches("vldSummary\.showmessagebox = ""(\w+)"""))
        Submit(browser, FilledForm("uxswiftdate$uxDate", Date.Now.AddDays(2).ToString("yyyy-MM-dd")))
        Assert.Equal({"Wire transfer date can not be greater than todays date."}, browser.Alerts())
        Submit(browser, FilledForm("uxswiftdate$uxDate", Date.Now.ToString("yyyy-MM-dd"), "uxBankIdentifier", ""))
        Assert.Equal({"Enter Bank Identifier"}, browser.Alerts())
        ' After a refused submit, the entered values stay in the form.
        Assert.Equal("Ann Lee", browser.Field("uxRemittersName"))
    End Sub

    <Fact>
    Public Sub SubmitShowsTheMessageOfAnException()
        Dim browser As New Browser()
        ' "12O0" contains the letter O, so the amount conversion fails. The page then shows the
        ' exception's message unchanged as the alert.
        Submit(browser, FilledForm("uxAmountOfTransfer", "12O0"))
        Assert.Equal({"Conversion from string ""12O0"" to type 'Decimal' is not valid."}, browser.Alerts())
    End Sub

End Class

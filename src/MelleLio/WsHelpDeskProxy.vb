' Clients of the bank's help desk web service: its Authentication and Request contracts, as the page calls them.
' The endpoints are in web.config.
Namespace MelleLio.WsHelpDesk.Proxy

    ''' <summary>
    ''' Without a Name or Namespace, WCF names this contract after the interface, so the hosting
    ''' service must expose a contract of the same name for calls to match.
    ''' </summary>
    <ServiceContract()>
    Public Interface IAuthentication

        ''' <summary>
        ''' The stub service in this program answers with the Account rows whose UserId matches and
        ''' makes no use of parentLoginId.
        ''' </summary>
        <OperationContract()>
        Function GetHdAccountsAndMenus(ByVal userId As Integer, ByVal parentLoginId As Integer) As DataSet

    End Interface

    <ServiceContract()>
    Public Interface IRequest

        ''' <summary>
        ''' The stub service answers with a copy of its whole Currency table.
        ''' </summary>
        <OperationContract()>
        Function BindCurrency() As DataSet

        ''' <summary>
        ''' The stub service answers with one column, CURRENCY, and no row when the account has no
        ''' currency of its own. The page then leaves the currency list unselected and unlocked.
        ''' </summary>
        <OperationContract()>
        Function GetCurrencyAccount(ByVal accountId As Integer, ByVal orgElementId As Integer) As DataSet

        ''' <summary>
        ''' The stub service answers 0 when the same account, beneficiary account, amount and
        ''' wire-transfer date are already stored, and otherwise answers a positive count. Many
        ''' adjacent parameters are Strings, so a swapped pair still compiles.
        ''' </summary>
        <OperationContract()>
        Function SaveSwiftRequest(ByVal userId As Integer, ByVal accountId As Integer, ByVal orgElementId As Integer, ByVal requestStatus As Integer, ByVal requestType As Integer, ByVal wireTransferDate As String, ByVal remittersName As String, ByVal remittersAddress As String, ByVal contactName As String, ByVal phoneNumber As String, ByVal eMail As String, ByVal amountOfTransfer As Decimal, ByVal fee As String, ByVal transferAmount As Decimal, ByVal currencyId As Integer, ByVal intermediaryBank As String, ByVal swiftBICCode As String, ByVal beneficiaryBankAcNo As String, ByVal beneficiaryName As String, ByVal beneficiaryBank As String, ByVal beneficiaryAcNo As String, ByVal bicMandatory As String, ByVal beneficiaryBankAdd As String, ByVal destinationCountry As String, ByVal bankIdentifier As String, ByVal paymentDetails As String, ByVal isChargesBy As String) As Integer

    End Interface

    ''' <summary>
    ''' With only the default constructor, ClientBase takes its endpoint from the configuration
    ''' entry for IAuthentication.
    ''' </summary>
    Public Class AuthenticationClient
        Inherits ClientBase(Of IAuthentication)
        Implements IAuthentication

        Public Function GetHdAccountsAndMenus(ByVal userId As Integer, ByVal parentLoginId As Integer) As DataSet Implements IAuthentication.GetHdAccountsAndMenus
            ' Each call is a synchronous round trip over the client's channel, and a service fault
            ' reaches the caller as an exception.
            Return Channel.GetHdAccountsAndMenus(userId, parentLoginId)
        End Function

    End Class

    ''' <summary>
    ''' Follows the same pattern as AuthenticationClient, configured by the entry for IRequest.
    ''' </summary>
    Public Class RequestClient
        Inherits ClientBase(Of IRequest)
        Implements IRequest

        Public Function BindCurrency() As DataSet Implements IRequest.BindCurrency
            Return Channel.BindCurrency()
        End Function

        Public Function GetCurrencyAccount(ByVal accountId As Integer, ByVal orgElementId As Integer) As DataSet Implements IRequest.GetCurrencyAccount
            Return Channel.GetCurrencyAccount(accountId, orgElementId)
        End Function

        ''' <summary>
        ''' The arguments must stay in the same order as the contract's parameters.
        ''' </summary>
        Public Function SaveSwiftRequest(ByVal userId As Integer, ByVal accountId As Integer, ByVal orgElementId As Integer, ByVal requestStatus As Integer, ByVal requestType As Integer, ByVal wireTransferDate As String, ByVal remittersName As String, ByVal remittersAddress As String, ByVal contactName As String, ByVal phoneNumber As String, ByVal eMail As String, ByVal amountOfTransfer As Decimal, ByVal fee As String, ByVal transferAmount As Decimal, ByVal currencyId As Integer, ByVal intermediaryBank As String, ByVal swiftBICCode As String, ByVal beneficiaryBankAcNo As String, ByVal beneficiaryName As String, ByVal beneficiaryBank As String, ByVal beneficiaryAcNo As String, ByVal bicMandatory As String, ByVal beneficiaryBankAdd As String, ByVal destinationCountry As String, ByVal bankIdentifier As String, ByVal paymentDetails As String, ByVal isChargesBy As String) As Integer Implements IRequest.SaveSwiftRequest
            ' Forwards every argument unchanged and in the same order.
            Return Channel.SaveSwiftRequest(userId, accountId, orgElementId, requestStatus, requestType, wireTransferDate, remittersName, remittersAddress, contactName, phoneNumber, eMail, amountOfTransfer, fee, transferAmount, currencyId, intermediaryBank, swiftBICCode, beneficiaryBankAcNo, beneficiaryName, beneficiaryBank, beneficiaryAcNo, bicMandatory, beneficiaryBankAdd, destinationCountry, bankIdentifier, paymentDetails, isChargesBy)
        End Function

    End Class

End Namespace

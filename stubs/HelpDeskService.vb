' Replacement for the bank's help desk web service (MelleLio.WsHelpDesk), which cannot be had here.
' It hosts the Authentication and Request contracts of App on the addresses that web.config names,
' answers from its data file (HelpDeskData.xml) and keeps the wire-transfer requests it is given in memory.
' Usage: mono HelpDeskService.exe <web.config> <data file>
Public Class HelpDeskService
    Implements IAuthentication, IRequest

    Private Shared ReadOnly Data As New DataSet()
    Private Shared ReadOnly Requests As New Dictionary(Of Tuple(Of Integer, String, Decimal, String), Object())

    Public Shared Sub Main(ByVal args() As String)
        Data.ReadXml(args(1))
        Dim host As New ServiceHost(GetType(HelpDeskService))
        For Each endpoint As XElement In XDocument.Load(args(0)).Descendants("endpoint")
            host.AddServiceEndpoint(endpoint.@contract, New BasicHttpBinding(), endpoint.@address)
        Next
        host.Open()
        Console.WriteLine("Help desk service ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Shared Function InDataSet(ByVal table As DataTable) As DataSet
        Dim ds As New DataSet()
        ds.Tables.Add(table)
        Return ds
    End Function

    Public Function GetHdAccountsAndMenus(ByVal userId As Integer, ByVal parentLoginId As Integer) As DataSet Implements IAuthentication.GetHdAccountsAndMenus
        Return InDataSet(New DataView(Data.Tables("Account"), "UserId = '" & userId & "'", "", DataViewRowState.CurrentRows).ToTable())
    End Function

    Public Function BindCurrency() As DataSet Implements IRequest.BindCurrency
        Return InDataSet(Data.Tables("Currency").Copy())
    End Function

    ' The account's currency, as column CURRENCY; no row for an account without a currency of its own.
    Public Function GetCurrencyAccount(ByVal accountId As Integer, ByVal orgElementId As Integer) As DataSet Implements IRequest.GetCurrencyAccount
        Dim currency As DataTable = New DataView(Data.Tables("Account"), "AccountId = '" & accountId & "' AND OrgElementId = '" & orgElementId & "' AND CurrencyId IS NOT NULL", "", DataViewRowState.CurrentRows).ToTable(False, "CurrencyId")
        currency.Columns(0).ColumnName = "CURRENCY"
        Return InDataSet(currency)
    End Function

    ' Stores the request under a new id; a request equal to a stored one (same account, beneficiary account,
    ' amount and wire-transfer date) is not stored again and answers 0.
    Public Function SaveSwiftRequest(ByVal userId As Integer, ByVal accountId As Integer, ByVal orgElementId As Integer, ByVal requestStatus As Integer, ByVal requestType As Integer, ByVal wireTransferDate As String, ByVal remittersName As String, ByVal remittersAddress As String, ByVal contactName As String, ByVal phoneNumber As String, ByVal eMail As String, ByVal amountOfTransfer As Decimal, ByVal fee As String, ByVal transferAmount As Decimal, ByVal currencyId As Integer, ByVal intermediaryBank As String, ByVal swiftBICCode As String, ByVal beneficiaryBankAcNo As String, ByVal beneficiaryName As String, ByVal beneficiaryBank As String, ByVal beneficiaryAcNo As String, ByVal bicMandatory As String, ByVal beneficiaryBankAdd As String, ByVal destinationCountry As String, ByVal bankIdentifier As String, ByVal paymentDetails As String, ByVal isChargesBy As String) As Integer Implements IRequest.SaveSwiftRequest
        Dim key = Tuple.Create(accountId, beneficiaryAcNo, amountOfTransfer, wireTransferDate)
        SyncLock Requests
            If Requests.ContainsKey(key) Then Return 0
            Requests.Add(key, New Object() {userId, accountId, orgElementId, requestStatus, requestType, wireTransferDate, remittersName, remittersAddress, contactName, phoneNumber, eMail, amountOfTransfer, fee, transferAmount, currencyId, intermediaryBank, swiftBICCode, beneficiaryBankAcNo, beneficiaryName, beneficiaryBank, beneficiaryAcNo, bicMandatory, beneficiaryBankAdd, destinationCountry, bankIdentifier, paymentDetails, isChargesBy})
            Console.WriteLine("SwiftRequest {0}: {1}", Requests.Count, String.Join(" | ", Requests(key)))
            Return Requests.Count
        End SyncLock
    End Function

End Class

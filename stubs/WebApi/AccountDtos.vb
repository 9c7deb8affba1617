' Stand-in for the maker's Web API client library (TELTANORNetRestClients): the data objects of the
' finance account mass change (close or open accounts in several districts at once) that the program
' sends to the Web API and gets back from it. Written from the program's calls in frmAcctClose and
' frmAcctCloseResolved.

Namespace TELTANORNetRestClients.DTO.Finance.Account

    ''' <summary>
    ''' A mass change request: the accounts (account class without delimiters) in the districts DiNo
    ''' for the year YrNo. Action "V" verifies them (nothing changes), "U" updates them; UpdateType
    ''' "C" closes the accounts, "O" opens them.
    ''' </summary>
    Public Class AccountMassChangeMultiDistDto
        Public Property Action As String
        Public Property UpdateType As String
        Public Property YrNo As Integer
        Public Property DiNo As List(Of Integer)
        Public Property Accounts As List(Of String)
    End Class

    ''' <summary>
    ''' One account the Web API found for a mass change: district, account class, its amounts, its
    ''' status (OPEN or CLOSED) and, after an update, what the update did to it.
    ''' </summary>
    Public Class AccountMassChangeReturnDto
        Public Property DiNo As Integer
        Public Property Acctclass As String
        Public Property AppBdg As Decimal
        Public Property RevBdg As Decimal
        Public Property WorkBdg As Decimal
        Public Property Expense As Decimal
        Public Property Pend As Decimal
        Public Property Enc As Decimal
        Public Property PreEnc As Decimal
        Public Property Status As String
        Public Property UpdateFlag As String
    End Class

End Namespace

' Stand-in for the Web API server that the maker's Web API client (TELTANORNetRestClients) calls: an
' in-process server, reached through the base address WebApiServer.BaseAddress (no network is used).
' It serves the route the program calls, /Accounts/masschangeaccountsalldistricts (verify, close or
' open accounts in several districts at once), over the accounts in data/accounts.txt. The account
' statuses an update changes are kept in <WorkFolder>/accountstatus.txt, so they last from run to run.
Imports System.Globalization
Imports System.IO
Imports System.Web.Script.Serialization
Imports TELTANORNetRestClients.DTO.Finance.Account

Namespace TELTANORSystem.StandIn

    Public NotInheritable Class WebApiServer

        ''' <summary>The base address of this server.</summary>
        Friend Const BaseAddress As String = "standin://webapi/"
        Friend Const Scheme As String = "standin"

        Private Const STATUS_OPEN As String = "OPEN"
        Private Const STATUS_CLOSED As String = "CLOSED"

        Private Const ACCOUNTS_FILE As String = "accounts.txt"
        Private Const STATUS_FILE As String = "accountstatus.txt"

        Private Shared ReadOnly _Lock As New Object

        ''' <summary>One account as the server keeps it.</summary>
        Private Class AccountRecord
            Public DiNo As Integer
            Public YrNo As Integer
            Public Acctclass As String
            Public AppBdg, RevBdg, WorkBdg, Expense, Pend, Enc, PreEnc As Decimal
            Public Status As String
        End Class

        ''' <summary>
        ''' Answers one request posted to path with the JSON text requestBody: returns the HTTP status
        ''' code and puts the JSON answer in responseBody.
        ''' </summary>
        Friend Shared Function Send(ByVal path As String, ByVal requestBody As String, ByRef responseBody As String) As Integer
            Dim serializer As New JavaScriptSerializer
            SyncLock _Lock
                Select Case path.TrimEnd("/"c).ToLowerInvariant
                    Case "/accounts/masschangeaccountsalldistricts"
                        Dim request As AccountMassChangeMultiDistDto
                        Try
                            request = serializer.Deserialize(Of AccountMassChangeMultiDistDto)(requestBody)
                        Catch ex As Exception
                            responseBody = ErrorBody(serializer, "The request is not a mass change request: " & ex.Message)
                            Return 400
                        End Try
                        Return MassChangeAccounts(serializer, request, responseBody)
                    Case Else
                        responseBody = ErrorBody(serializer, "No resource was found that matches " & path & ".")
                        Return 404
                End Select
            End SyncLock
        End Function

        ''' <summary>
        ''' Finds every account of the request's year, in one of its districts, whose account class
        ''' is one of its accounts. Action "V" returns them as they are; action "U" closes them
        ''' (UpdateType "C") or opens them (UpdateType "O"), keeps the new statuses and returns them
        ''' with UpdateFlag UPDATED, or NO CHANGE where the account already had that status.
        ''' </summary>
        Private Shared Function MassChangeAccounts(ByVal serializer As JavaScriptSerializer, ByVal request As AccountMassChangeMultiDistDto, ByRef responseBody As String) As Integer
            If request Is Nothing Then
                responseBody = ErrorBody(serializer, "The request is empty.")
                Return 400
            End If

            Dim strNewStatus As String = ""
            Select Case request.Action
                Case "V"
                Case "U"
                    Select Case request.UpdateType
                        Case "C" : strNewStatus = STATUS_CLOSED
                        Case "O" : strNewStatus = STATUS_OPEN
                        Case Else
                            responseBody = ErrorBody(serializer, "Unknown update type '" & request.UpdateType & "': C closes the accounts, O opens them.")
                            Return 400
                    End Select
                Case Else
                    responseBody = ErrorBody(serializer, "Unknown action '" & request.Action & "': V verifies the accounts, U updates them.")
                    Return 400
            End Select

            Dim districts As List(Of Integer) = If(request.DiNo, New List(Of Integer))
            Dim wanted As New HashSet(Of String)
            If request.Accounts IsNot Nothing Then
                For Each strAccount As String In request.Accounts
                    If strAccount IsNot Nothing Then wanted.Add(strAccount.TrimEnd)
                Next
            End If

            Dim accounts As List(Of AccountRecord) = LoadAccounts()
            Dim result As New List(Of AccountMassChangeReturnDto)
            Dim booChanged As Boolean = False

            For Each account As AccountRecord In accounts
                If account.YrNo <> request.YrNo OrElse Not districts.Contains(account.DiNo) _
                        OrElse Not wanted.Contains(account.Acctclass) Then Continue For

                Dim strUpdateFlag As String = ""
                If request.Action = "U" Then
                    If account.Status = strNewStatus Then
                        strUpdateFlag = "NO CHANGE"
                    Else
                        account.Status = strNewStatus
                        strUpdateFlag = "UPDATED"
                        booChanged = True
                    End If
                End If

                result.Add(New AccountMassChangeReturnDto With {
                    .DiNo = account.DiNo, .Acctclass = account.Acctclass,
                    .AppBdg = account.AppBdg, .RevBdg = account.RevBdg, .WorkBdg = account.WorkBdg,
                    .Expense = account.Expense, .Pend = account.Pend, .Enc = account.Enc, .PreEnc = account.PreEnc,
                    .Status = account.Status, .UpdateFlag = strUpdateFlag})
            Next

            If booChanged Then SaveStatuses(accounts)

            responseBody = serializer.Serialize(result)
            Return 200
        End Function

        Private Shared Function ErrorBody(ByVal serializer As JavaScriptSerializer, ByVal message As String) As String
            Return serializer.Serialize(New Dictionary(Of String, String) From {{"Message", message}})
        End Function

        Private Shared Function StatusKey(ByVal diNo As Integer, ByVal yrNo As Integer, ByVal acctclass As String) As String
            Return diNo.ToString("00") & "|" & yrNo.ToString("00") & "|" & acctclass
        End Function

        ''' <summary>
        ''' The accounts of data/accounts.txt (DiNo|YrNo|Acctclass|AppBdg|RevBdg|WorkBdg|Expense|Pend|Enc|PreEnc|Status),
        ''' with the statuses kept in the work folder put over theirs.
        ''' </summary>
        Private Shared Function LoadAccounts() As List(Of AccountRecord)
            Dim accounts As New List(Of AccountRecord)
            For Each line As String In ReadDataLines(ACCOUNTS_FILE)
                Dim fields() As String = line.Split("|"c)
                accounts.Add(New AccountRecord With {
                    .DiNo = Integer.Parse(fields(0).Trim, CultureInfo.InvariantCulture),
                    .YrNo = Integer.Parse(fields(1).Trim, CultureInfo.InvariantCulture),
                    .Acctclass = fields(2).TrimEnd,
                    .AppBdg = Amount(fields(3)), .RevBdg = Amount(fields(4)), .WorkBdg = Amount(fields(5)),
                    .Expense = Amount(fields(6)), .Pend = Amount(fields(7)), .Enc = Amount(fields(8)),
                    .PreEnc = Amount(fields(9)),
                    .Status = fields(10).Trim.ToUpperInvariant})
            Next

            Dim statusFile As String = Path.Combine(WorkFolder, STATUS_FILE)
            If File.Exists(statusFile) Then
                Dim kept As New Dictionary(Of String, String)
                For Each line As String In File.ReadAllLines(statusFile)
                    Dim fields() As String = line.Split("|"c)
                    If fields.Length = 4 Then kept(fields(0) & "|" & fields(1) & "|" & fields(2)) = fields(3)
                Next
                For Each account As AccountRecord In accounts
                    Dim strKey As String = StatusKey(account.DiNo, account.YrNo, account.Acctclass)
                    If kept.ContainsKey(strKey) Then account.Status = kept(strKey)
                Next
            End If

            Return accounts
        End Function

        ''' <summary>Writes the status of every account to the work folder (DiNo|YrNo|Acctclass|Status).</summary>
        Private Shared Sub SaveStatuses(ByVal accounts As List(Of AccountRecord))
            Dim lines As New List(Of String)
            For Each account As AccountRecord In accounts
                lines.Add(StatusKey(account.DiNo, account.YrNo, account.Acctclass) & "|" & account.Status)
            Next
            File.WriteAllLines(Path.Combine(WorkFolder, STATUS_FILE), lines)
        End Sub

        Private Shared Function Amount(ByVal text As String) As Decimal
            Return Decimal.Parse(text.Trim, NumberStyles.Number, CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace

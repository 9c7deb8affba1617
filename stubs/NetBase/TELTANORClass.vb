' Stand-in for the maker's framework library: the signed-in session (user, district, year, site,
' session id) and the user-security strings of the XDS service. Both come from plain text files:
'   data/signin.txt   KEY=VALUE lines: USERNAME, USERDINO, USERDINAME, USERYEAR, USERSITE, SESSIONID
'   data/usersec.txt  USER|KIND|NAME|VALUE lines (see TELTANORXDSProxy for the TASK kind); kind USERSEC
'                     gives a program's user-security string: CLERK1|USERSEC|GLIA00|YYN...
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Module TELTANORClass

        Friend Const USERSEC_FILE As String = "usersec.txt"
        Private Const SIGNIN_FILE As String = "signin.txt"

        Private _SignedIn As Boolean
        Private _UserName As String = ""
        Private _UserDiNo As String = ""
        Private _UserDiName As String = ""
        Private _UserYear As String = ""
        Private _UserSite As String = ""
        Private _SessionID As Object = ""
        Private _MainForm As Form

        ''' <summary>Reads the signed-in session from data/signin.txt (once).</summary>
        Friend Sub SignIn()
            If _SignedIn Then Return
            For Each line As String In StubData.ReadDataLines(SIGNIN_FILE)
                Dim equals As Integer = line.IndexOf("="c)
                If equals < 0 Then Continue For
                Dim value As String = line.Substring(equals + 1).Trim
                Select Case line.Substring(0, equals).Trim.ToUpperInvariant
                    Case "USERNAME" : _UserName = value
                    Case "USERDINO" : _UserDiNo = value
                    Case "USERDINAME" : _UserDiName = value
                    Case "USERYEAR" : _UserYear = value
                    Case "USERSITE" : _UserSite = value
                    Case "SESSIONID" : _SessionID = value
                End Select
            Next
            _SignedIn = True
        End Sub

        Public ReadOnly Property UserName As String
            Get
                SignIn()
                Return _UserName
            End Get
        End Property

        Public ReadOnly Property UserDiNo As String
            Get
                SignIn()
                Return _UserDiNo
            End Get
        End Property

        Public ReadOnly Property UserDiName As String
            Get
                SignIn()
                Return _UserDiName
            End Get
        End Property

        Public ReadOnly Property UserYear As String
            Get
                SignIn()
                Return _UserYear
            End Get
        End Property

        Public ReadOnly Property UserSite As String
            Get
                SignIn()
                Return _UserSite
            End Get
        End Property

        Public ReadOnly Property SessionID As Object
            Get
                SignIn()
                Return _SessionID
            End Get
        End Property

        ''' <summary>The program's main form.</summary>
        Public Sub RegisterMainForm(ByVal mainForm As Form)
            _MainForm = mainForm
        End Sub

        ''' <summary>
        ''' Characters start to start + length - 1 (1-based) of the signed-in user's security string for a
        ''' program (data/usersec.txt, kind USERSEC); "" when the user has none for it.
        ''' </summary>
        Public Function ProcessRequestForUSERSEC(ByVal program As String, ByVal start As Integer, ByVal length As Integer) As String
            For Each entry As String() In UserSecurityEntries("USERSEC")
                If String.Equals(entry(2).Trim, program.Trim, StringComparison.OrdinalIgnoreCase) Then
                    Return Mid(entry(3), start, length)
                End If
            Next
            Return ""
        End Function

        ''' <summary>The signed-in user's lines of data/usersec.txt of one kind, split at |: user, kind, name, value.</summary>
        Friend Function UserSecurityEntries(ByVal kind As String) As List(Of String())
            Dim result As New List(Of String())
            For Each line As String In StubData.ReadDataLines(USERSEC_FILE)
                Dim entry As String() = line.Split("|"c)
                If entry.Length = 4 AndAlso
                   String.Equals(entry(0).Trim, UserName, StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(entry(1).Trim, kind, StringComparison.OrdinalIgnoreCase) Then
                    result.Add(entry)
                End If
            Next
            Return result
        End Function

    End Module

End Namespace

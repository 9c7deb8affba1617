' Stand-in for the maker's framework library: the parser of a framework program's command line, which is
' made of key=value words (input-file=pcl200 group=... ).
Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORCommandLineParser

        Private Shared _KeyPairs As New Dictionary(Of String, String)

        ''' <summary>The key=value pairs of the last parsed command line, keys as written.</summary>
        Public Shared ReadOnly Property GetCmdLineKeyPairs As Dictionary(Of String, String)
            Get
                Return _KeyPairs
            End Get
        End Property

        ''' <summary>
        ''' Splits the command line into words at spaces and keeps each word key=value as a pair (the value is
        ''' all after the first =; a later word with the same key replaces it). Words without = are not pairs.
        ''' True when at least one pair was found.
        ''' </summary>
        Public Shared Function ParseCmdLineString(ByVal commandLine As String) As Boolean
            _KeyPairs = New Dictionary(Of String, String)
            For Each word As String In commandLine.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim equals As Integer = word.IndexOf("="c)
                If equals > 0 Then _KeyPairs(word.Substring(0, equals)) = word.Substring(equals + 1)
            Next
            Return _KeyPairs.Count > 0
        End Function

    End Class

End Namespace

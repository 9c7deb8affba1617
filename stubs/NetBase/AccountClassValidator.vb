' Stand-in for the maker's framework library: the check of an account (account class) against the
' district's account layout. The stand-in checks the format (length, and digits in the numeric fields);
' it does not ask the server whether the account exists.
Namespace TELTANORSystem.TELTANORNetBase

    Public Class AccountClassValidator

        ''' <summary>The outcome of a check, with its message.</summary>
        Public Class AcctClassValidationInfo
            Public Enum eAcctClassValidationInfo
                AccountIsValid
                AccountIsFormatError
            End Enum

            Public Property Info As eAcctClassValidationInfo
            Public Property Message As String = ""

            Public Overrides Function ToString() As String
                Return Message
            End Function
        End Class

        ''' <summary>
        ''' Checks an account without delimiters (clip text) against the district's account fields: it must
        ''' be AcctclassLen long, and each numeric (N) field must hold digits only. The socket, year and last
        ''' argument are not used by the format check.
        ''' </summary>
        Public Shared Function GetAccountClassValidationInfo(ByVal socket As TELTANORSocketProxy, ByVal district As Databases.GLDSYS.DISTRICT, ByVal year As String, ByVal account As String, ByVal a5 As Boolean) As AcctClassValidationInfo
            Dim result As New AcctClassValidationInfo With {.Info = AcctClassValidationInfo.eAcctClassValidationInfo.AccountIsValid}
            If account.Length <> district.AcctclassLen Then
                result.Info = AcctClassValidationInfo.eAcctClassValidationInfo.AccountIsFormatError
                result.Message = "Account must be " & district.AcctclassLen.ToString & " characters long"
                Return result
            End If
            Dim position As Integer = 0
            For i As Integer = 0 To district.AcNoFields - 1
                Dim part As String = account.Substring(position, district.AcFieldLen(i))
                If district.AcFieldType(i) = "N" AndAlso Not part.All(Function(c) Char.IsDigit(c)) Then
                    result.Info = AcctClassValidationInfo.eAcctClassValidationInfo.AccountIsFormatError
                    result.Message = "Account field " & (i + 1).ToString & " (" & part & ") must be numeric"
                    Return result
                End If
                position += district.AcFieldLen(i)
            Next
            Return result
        End Function

    End Class

End Namespace

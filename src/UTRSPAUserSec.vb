Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class UTRSPAUserSec

    Public Shared Property FiscalYearAccess As FYAccessOptions = FYAccessOptions.LogonOnly

    ''' <summary>
    ''' The first FY number that can be selected for UTRSPA.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property StartFY As Integer

    ''' <summary>
    ''' The last FY number that can be selected for UTRSPA.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property EndFY As Integer

    Public Shared ReadOnly Buffer As String

    Public Shared Function ValidateFY(ByVal fy As String, ByRef errMsg As String) As Boolean
        Dim result As Boolean = True

        Try
            If FiscalYearAccess = FYAccessOptions.CanChange Then
                ' return an immediate true.  This user has access to any fiscal year
                ' in the system.
                Return True
            End If

            Dim fiscYear As Integer = CInt(getFullYear(fy))

            If FiscalYearAccess = FYAccessOptions.LogonOnly Then
                ' compare posted FY against logon FY.  We know that we can change to the logon, or
                ' current, fiscal year from USERSEC but not any other fiscal year.
                If CInt(getFullYear(TELTANORClass.UserYear)) <> fiscYear Then
                    errMsg = "The date must be in the current fiscal year."
                    result = False
                End If
            ElseIf FiscalYearAccess = FYAccessOptions.CanChangeRange Then
                ' If either bound is 0 the range is treated as not configured and the FY passes.
                If StartFY > 0 AndAlso EndFY > 0 Then
                    ' Inclusive bounds. For example, with a range of 2019 to 2021, 2021 passes and
                    ' 2022 fails.
                    If fiscYear < StartFY OrElse fiscYear > EndFY Then
                        ' errMsg is only written when validation fails.
                        errMsg = "FY must be between " & StartFY & " and " & EndFY
                        result = False
                    End If
                End If
            End If
        Catch ex As Exception
            errMsg = "The fiscal year is not valid."
            result = False
        End Try

        Return result
    End Function

    Shared Sub New()
        ' logic dealing with minor system being down
        Try
            ' Same layout as the other UserSec classes: access code at 0, start FY at 1-4, end FY
            ' at 5-8.
            Buffer = TELTANORClass.ProcessRequestForUSERSEC("UTRSPA", 1, 70).PadRight(60, " "c) '' 1-70

            Dim access As Integer = 0
            Integer.TryParse(Buffer.Substring(0, 1), access)

            ' A non-numeric or out-of-range code falls back to 1 (LogonOnly).
            If access <= 0 OrElse access > 3 Then
                access = 1
            End If

            FiscalYearAccess = CType(access, FYAccessOptions)

            Integer.TryParse(Buffer.Substring(1, 4), StartFY)
            Integer.TryParse(Buffer.Substring(5, 4), EndFY)
        Catch ex As Exception

        End Try
    End Sub

    Public Enum FYAccessOptions
        LogonOnly = 1
        CanChange = 2
        CanChangeRange = 3
    End Enum
End Class

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class UTRPYAUserSec

    Public Shared Property FiscalYearAccess As FYAccessOptions = FYAccessOptions.LogonOnly

    ''' <summary>
    ''' The first FY number that can be selected for UTRPYA.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property StartFY As Integer

    ''' <summary>
    ''' The last FY number that can be selected for UTRPYA.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Property EndFY As Integer

    Public Shared ReadOnly Buffer As String

    Public Shared Function ValidateFY(ByVal fy As String) As Boolean
    End Function

    Public Shared Function ValidateFY(ByVal fy As String, ByRef errMsg As String) As Boolean
        ' logic dealing with minor system being down
        On Error Resume Next
        Dim strFY As String

        If FiscalYearAccess = FYAccessOptions.CanChange Then
            ' return an immediate true.  This user has access to any fiscal year
            ' in the system.
            Return True
        End If

        ' Setup the return value.  We initialize to false, and we must prove that the
        ' return value should be true, based on the Fiscal Year.

        ValidateFY = False

        ' Account number posted to DB will be for the full fiscal year.  We strip off the
        ' fiscal month if it exists and compare full fiscal years

        strFY = getFullYear(fy)

        If FiscalYearAccess = FYAccessOptions.LogonOnly Then
            ' compare posted FY against logon FY.  We know that we can change to the logon, or
            ' current, fiscal year from USERSEC but not any other fiscal year.
            ' Fiscal year is Full Fiscal year.
            ValidateFY = Trim$(strFY) = Trim$(getFullYear(TELTANORClass.UserYear))

        ElseIf FiscalYearAccess = FYAccessOptions.CanChangeRange Then

            ' this user can change the FY, if the change is within the range as defined by
            ' USERSEC.  We will tell them what the valid range is if they are attempting to
            ' display the Begin Number window.  The program does not validate the FY change
            ' subsequent to entry of the fiscal year on the launch pad.

            If StartFY > 0 And EndFY > 0 Then

                ' Inclusive range. For example, with 2019 to 2021, 2019 and 2021 pass. A
                ' non-numeric FY raises an error that Resume Next skips, so the result stays False
                ' and the error is logged.
                ValidateFY = CInt(strFY) >= StartFY And CInt(strFY) <= EndFY
                ' errMsg is set every time the range is checked, whether or not the FY passes.
                errMsg = "FY must be between " & StartFY.ToString() & " and " & EndFY.ToString()

            Else
                ' Either bound at 0 means no range, so every FY is accepted.
                ValidateFY = True
            End If

        End If

        'log error if minor system is down
        If Err.Number <> 0 Then TELTANORSystemError(Err)

    End Function

    Shared Sub New()
        ' logic dealing with minor system being down
        On Error Resume Next

        ' Fixed layout: access code at 0, start FY at 1-4, end FY at 5-8.
        Buffer = TELTANORClass.ProcessRequestForUSERSEC("UTRPYA", 1, 70).PadRight(9, " "c) '' 1-70

        Dim access As Integer = 0
        Integer.TryParse(Buffer.Substring(0, 1), access)

        ' A non-numeric or out-of-range code falls back to 1 (LogonOnly).
        If access <= 0 OrElse access > 3 Then
            access = 1
        End If

        FiscalYearAccess = CType(access, FYAccessOptions)

        ' When a year does not parse it stays 0, and ValidateFY then treats the range as unset.
        Integer.TryParse(Buffer.Substring(1, 4), StartFY)
        Integer.TryParse(Buffer.Substring(5, 4), EndFY)

        'log error if minor system is down
        If Err.Number <> 0 Then TELTANORSystemError(Err)

    End Sub

    Public Enum FYAccessOptions
        LogonOnly = 1
        CanChange = 2
        CanChangeRange = 3
    End Enum

End Class

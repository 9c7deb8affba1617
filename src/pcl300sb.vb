' Holds two report presets, a sort choice and an open-payables exclusion, parsed from a
' two-character string, plus the raw string and a default marker. LoadUserSecPCL300SB resets
' everything to "1" and "Y" before parsing, so only recognised characters replace a default.
' Allow_Access is a Shared read-only field set to True and assigned nowhere else in this class.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class PCL300SB
    ''' <summary>
    ''' Kept as a string and only ever "1" or "2", so callers compare the character, not a number.
    ''' </summary>
    Private Shared _SortByPreset As String = "1" ' Default
    ''' <summary>
    ''' Only ever "Y" or "N", since the load accepts no other character.
    ''' </summary>
    Private Shared _ExcludeOpenPayables As String = "Y" ' Default
    Private Shared _all_data As String = "1Y"
    Private Shared IsDefault As Boolean = True
    ' ---------------------------------------------------------------------------------------
    ' Procedure : UsersecString
    ' Date      : 6/22/2015
    ' Purpose   : Audit routines need to display the user security options used to do the
    '             the update.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared Function UsersecString() As String
        If IsDefault = True Then
            UsersecString = "PCL300SB (Default):" & _all_data
        Else
            UsersecString = "PCL300SB:" & _all_data
        End If
    End Function

    Public Shared ReadOnly Property SortByPreset() As String
        Get
            SortByPreset = _SortByPreset
        End Get
    End Property

    Public Shared ReadOnly Property ExcludeOpenPayables() As String
        Get
            ExcludeOpenPayables = _ExcludeOpenPayables
        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access
    ' Date      : 1/7/13
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Allow_Access As Boolean = True
    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecPCL300SB
    ' Date      : 1/7/2013
    ' Purpose   : 
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecPCL300SB(ByVal strValues As String)

        ' Both presets are reset on every call. A blank string therefore restores the defaults,
        ' including _all_data and the default flag.
        Try

            'reset the values
            _SortByPreset = "1"
            _ExcludeOpenPayables = "Y"
            _all_data = "1Y"
            IsDefault = True

            If Not BlankStringValue(strValues) Then
                IsDefault = False
                ' The raw string is stored as given, even when its characters are not recognised
                ' below.
                _all_data = strValues

                ' Unrecognised characters keep the default. Example: "3N" gives sort "1" and
                ' exclusion "N", while _all_data is "3N" and IsDefault is False.
                If strValues.Substring(0, 1) = "1" OrElse strValues.Substring(0, 1) = "2" Then _SortByPreset = strValues.Substring(0, 1)
                ' A one-character string such as "2" throws here; the empty Catch keeps the sort
                ' "2" already set and leaves the exclusion at "Y". The test is case-sensitive, so
                ' "n" also keeps "Y".
                If strValues.Substring(1, 1) = "Y" OrElse strValues.Substring(1, 1) = "N" Then _ExcludeOpenPayables = strValues.Substring(1, 1)

            End If

        Catch ex As System.Exception
        End Try

        End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/7/2013
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function

End Class

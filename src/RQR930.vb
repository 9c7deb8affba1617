' Holds one reset option parsed from the first character of a stored string, and keeps the raw
' string for ToString and UsersecString.
Option Strict Off
Option Explicit On
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Public Class RQR930
    Private Shared _Allow_Reset As Boolean = False
    ''' <summary>
    ''' Starts as "N" and changes only on a non-blank load, so a blank load clears the flag below
    ''' but leaves the previous raw string.
    ''' </summary>
    Private Shared _all_data As String = "N"
    ' ---------------------------------------------------------------------------------------
    ' Procedure : UsersecString
    ' Date      : 6/22/2015
    ' Purpose   : Audit routines need to display the user security options used to do the
    '             the update.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared Function UsersecString() As String
        ' No default marker is kept here, so the prefix is always "RQR930:" whether or not a load
        ' has run.
        UsersecString = "RQR930:" & _all_data

    End Function

    Public Shared ReadOnly Property Allow_Reset() As Boolean
        Get
            Allow_Reset = _Allow_Reset
        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecRQR930
    ' Date      : 1/4/2013
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecRQR930(ByVal strValues As String)
        Try
            _Allow_Reset = False
            If Not BlankStringValue(strValues) Then
                _all_data = strValues
                ' ToUpper makes the test case-insensitive: "y" and "Y" both allow reset, and any
                ' other first character leaves it False.
                If strValues.Substring(0, 1).ToUpper = "Y" Then _Allow_Reset = True
            End If
        Catch
        End Try
    End Sub
    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/4/2013
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function
End Class

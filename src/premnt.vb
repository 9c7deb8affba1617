' Holds a single access flag parsed from the first character of a stored string, and keeps that
' raw string for ToString and UsersecString.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class PREMNT
    Private Shared _Allow_Access As Boolean = False
    ''' <summary>
    ''' Starts as "N" and is replaced only by a non-blank load.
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
        ' No default marker is tracked, so the prefix is always "PREMNT:".
        UsersecString = "PREMNT:" & _all_data

    End Function

    ''' <summary>
    ''' Starts False, so access is denied until a load sees "Y" or "y".
    ''' </summary>
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access
        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadSecPREMNT
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecPREMNT(ByVal strValues As String)

        Try
            ' Access is cleared before the blank check, so a blank string denies access while
            ' ToString still returns the raw string from the previous load.
            _Allow_Access = False

            If Not BlankStringValue(strValues) Then
                _all_data = strValues
                ' The test upper-cases the character, so "y" and "Y" grant access; any other
                ' character, including a space, leaves it False.
                If strValues.Substring(0, 1).ToUpper = "Y" Then _Allow_Access = True
            End If
        Catch
        End Try

    End Sub
    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function

End Class

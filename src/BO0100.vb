' Holds the district option for one screen, parsed from a positional string, together with the raw
' string and a marker for whether a real load has happened. LoadUserSecBO0100 sets the Shared
' fields, and UsersecString, ToString and the read-only properties report them. Character 0
' decides Allow_All_Districts, and no character affects Allow_Access.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class BO0100
    ''' <summary>
    ''' Each load sets this back to True and nothing here sets it False, so Allow_Access always
    ''' reports True.
    ''' </summary>
    Private Shared _Allow_Access As Boolean = True
    Private Shared _Allow_All_Districts As Boolean = False
    Private Shared _all_data As String = "N"
    ''' <summary>
    ''' Becomes False on the first non-blank load and is never set back, so later blank loads keep
    ''' the non-default label.
    ''' </summary>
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
        ' Example: before any non-blank load this returns "BO0100 (Default):N"; after loading "Y"
        ' it returns "BO0100:Y".
        If IsDefault = True Then
            UsersecString = "BO0100 (Default):" & _all_data
        Else
            UsersecString = "BO0100:" & _all_data
        End If
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access
    ' Date      : 5/21/2015
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access

        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_All_Districts
    ' Date      : 5/21/2015
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_All_Districts() As Boolean
        Get
            Allow_All_Districts = _Allow_All_Districts
        End Get
    End Property


    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecBO0100
    ' Date      : 5/21/2015
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecBO0100(ByVal strValues As String)

        Try
            _Allow_Access = True
            ' The district flag is cleared before the blank check, so a blank string turns it off
            ' while the raw string from an earlier load is kept.
            _Allow_All_Districts = False

            If Not BlankStringValue(strValues) Then
                IsDefault = False
                ' The raw string is stored before it is examined, so ToString and UsersecString
                ' show it even if the parse below fails.
                _all_data = strValues

                ' Only an upper-case "Y" grants all districts; "y" or "N" leave it False.
                If strValues.Substring(0, 1) = "Y" Then _Allow_All_Districts = True

            End If
        Catch ex As System.Exception
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/7/13
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function
End Class

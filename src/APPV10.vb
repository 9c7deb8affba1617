Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Access and update options for one screen. All state is Shared, so the last load applies to every
''' caller.
''' </summary>
Public Class APPV10
    Private Shared _Allow_Access As Boolean
    Private Shared _Allow_Update As Boolean
    ''' <summary>
    ''' The default raw value "YN" matches the defaults of access True and update False. The audit
    ''' label shows it until a non-blank string is loaded.
    ''' </summary>
    Private Shared _all_data As String = "YN"
    ''' <summary>
    ''' Cleared on the first non-blank load. Nothing in this class sets it back, so a later blank
    ''' load still reports as non-default.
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
        ' Example: before any non-blank load this returns "APPV10 (Default):YN". After loading
        ' "NY" it returns "APPV10:NY".
        If IsDefault = True Then
            UsersecString = "APPV10 (Default):" & _all_data
        Else
            UsersecString = "APPV10:" & _all_data
        End If

    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access
    ' Date      : 1/8/2016
    ' Purpose   :
    ' Returns if user can access main screen.  This may be different to if user is allowed
    ' view data.  Default value is True, if don't security type 'No' on main screen you
    ' may see data but not change.  Only read only-access.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Update
    ' Date      : 1/8/2016
    ' Purpose   : Returns if user is allowed to update invoices.  If False, they will only
    '             have read-only access if they are allowed view the screen.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Update() As Boolean
        Get
            Allow_Update = _Allow_Update
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecAPPV10
    ' Date      : 1/8/2016
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecAPPV10(ByVal strValues As String)

        ' The defaults are applied on every call. A blank string therefore resets access to True
        ' and update to False, while _all_data keeps the previous raw string.
        Try
            'If blank, then use defaults
            _Allow_Access = True
            _Allow_Update = False

            If Not BlankStringValue(strValues) Then
                IsDefault = False
                ' Access is denied only by an explicit "N" at position 0; any other character
                ' keeps the True default. Update is granted only by "Y" at position 1. Both
                ' matches are case-sensitive.
                If strValues.Substring(0, 1) = "N" Then _Allow_Access = False
                If strValues.Substring(1, 1) = "Y" Then _Allow_Update = True
            End If
        Catch ex As System.Exception
        Finally
            ' This is in Finally so a string shorter than two characters is still recorded. For
            ' "N", access is already set to False before the throw at position 1.
            If Not BlankStringValue(strValues) Then
                _all_data = strValues
            End If
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 1/8/2016
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function
End Class

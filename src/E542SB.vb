Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
''' <summary>
''' Access and district options for the school budget maintenance screen. The load routine records
''' the string but does not read its characters.
''' </summary>
Public Class E542SB
    Private Shared _Allow_Access As Boolean = True
    ''' <summary>
    ''' Starts as True, but every load sets it to False. Its value before the first load therefore
    ''' differs from its value after any load.
    ''' </summary>
    Private Shared _All_Districts As Boolean = True
    ''' <summary>
    ''' The default raw value shown by the audit label until a non-blank string is loaded.
    ''' </summary>
    Private Shared _all_data As String = "YN"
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
            UsersecString = "E542SB (Default):" & _all_data
        Else
            UsersecString = "E542SB:" & _all_data
        End If
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access
    ' Date      : 5/17/16
    ' Purpose   : Boolean value representing whether the User has access to the 551
    '              (School Budget Maintenance) screen.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access

        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : All_Districts
    ' Date      : 5/17/16
    ' Purpose   : Boolean value determines whether multiple districts will be displayed in
    '              maintenance screen.
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property All_Districts() As Boolean
        Get
            All_Districts = _All_Districts
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecE542SB
    ' Date      : 5/17/16
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecE542SB(ByVal strValues As String)

        ' Both flags are set on every call without looking at strValues. After any load, access is
        ' True and All_Districts is False whatever the string holds.
        Try
            'clear values
            _Allow_Access = True
            _All_Districts = False
            ' A non-blank string is kept only for ToString and the audit label, and it clears
            ' IsDefault. Nothing here sets IsDefault back to True.
            If Not BlankStringValue(strValues) Then
                IsDefault = False
                _all_data = strValues

            End If
        Catch
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 5/17/16
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function


End Class

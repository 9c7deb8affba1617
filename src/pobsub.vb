Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
''' <summary>
''' Access option and header text file name for one screen. All state is Shared.
''' </summary>
Public Class POBSUB
    Private Shared _Allow_Access As Boolean = True
    Private Shared _HeaderTextFilename As String = ""
    ''' <summary>
    ''' Starts empty, so the default audit label carries no option characters after the colon.
    ''' </summary>
    Private Shared _all_data As String = ""
    ''' <summary>
    ''' Cleared on a non-blank load and set back on a blank load.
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
        If IsDefault = True Then
            UsersecString = "POBSUB (Default):" & _all_data
        Else
            UsersecString = "POBSUB:" & _all_data
        End If
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access
    ' Date      : 5/9/2016
    ' Purpose   : deteremine if user can access the screen.
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access
        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : HeaderTextFilename 
    ' Date      : 5/9/2016
    ' Purpose   : name of the text file used for the file header.
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property HeaderTextFilename() As String
        Get
            ' Returned as stored, untrimmed, so any trailing padding from the 30-character field
            ' remains.
            HeaderTextFilename = _HeaderTextFilename
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecPOBSUB
    ' Date      : 5/9/2016
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecPOBSUB(ByVal strValues As String)

        ' Access is set to True on every call and never read from the string, so it is always
        ' True.
        Try
            'If blank, then use defaults
            _Allow_Access = True

            If Not BlankStringValue(strValues) Then
                IsDefault = False
                ' The raw string and IsDefault are updated before the file name is taken. A string
                ' shorter than 30 characters gives a file name of its full length.
                _all_data = strValues
                ' The first 30 characters form the header text file name.
                _HeaderTextFilename = VB.Left(strValues, 30)
            Else
                IsDefault = True
                _all_data = ""
                _HeaderTextFilename = ""
            End If
        Catch ex As System.Exception
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 5/9/2016
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function
End Class

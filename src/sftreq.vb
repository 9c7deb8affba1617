Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Layout: update flag at position 0, a 30-character title at positions 1 to 30, and a 30-character
''' file name at positions 31 to 60. A full string has 61 characters.
''' </summary>
Public Class SFTREQ
    Private Shared _Allow_Update As Boolean = False
    Private Shared _Report_Title As String = ""
    Private Shared _File_Name As String = ""
    ''' <summary>
    ''' There is no IsDefault field, so the audit label never says Default.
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
        UsersecString = "SFTREQ:" & _all_data

    End Function

    Public Shared ReadOnly Property Allow_Update() As Boolean
        Get
            Allow_Update = _Allow_Update
        End Get
    End Property
    Public Shared ReadOnly Property Report_Title() As String
        Get
            ' Stored padded and trimmed only when read.
            Report_Title = Trim(_Report_Title)
        End Get
    End Property
    Public Shared ReadOnly Property File_Name() As String
        Get
            File_Name = Trim(_File_Name)
        End Get
    End Property
    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadSecSFTREQ
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecSFTREQ(ByVal strValues As String)

        Try
            ' Reset on every call, so a blank load removes update rights while the title and file
            ' name keep their previous values.
            _Allow_Update = False

            If Not BlankStringValue(strValues) Then
                _all_data = strValues
                If strValues.Substring(0, 1).ToUpper = "Y" Then _Allow_Update = True
                ' A string shorter than 61 characters fills only the part that is present. Example:
                ' with 40 characters the title is taken and the file name gets the remaining 9.
                _Report_Title = Mid(strValues, 2, 30)
                _File_Name = Mid(strValues, 32, 30)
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

Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
''' <summary>
''' Layout: run mode at position 0, a 30-character title at positions 1 to 30, and the file name
''' from position 31. All three fields are trimmed.
''' </summary>
Public Class ARRISE
    Private Shared _RunMode As String
    Private Shared _ReportTitle As String
    Private Shared _ImportFile As String
    Private Shared _all_data As String = "RGraphics Import               GEmmddyy.IMPDAT             "
    Private Shared _ukey As String
    Private Shared IsDefault As Boolean = True

    ''' <summary>
    ''' Parses the default string with the same layout, so the properties have values before any
    ''' load.
    ''' </summary>
    Shared Sub New()

        _RunMode = Trim(_all_data.Substring(0, 1))
        _ReportTitle = Trim(_all_data.Substring(1, 30))
        ' The default file name is read to the end of the string. The load routine takes exactly
        ' 28 characters at position 31, so it pads shorter strings to 59 characters.
        _ImportFile = Trim(_all_data.Substring(31))
        IsDefault = True
    End Sub
    ''' <summary>
    ''' The prefix is the key passed to the most recent load, not a fixed class name.
    ''' </summary>
    Public Shared Function UsersecString() As String
        If IsDefault = True Then
            UsersecString = _ukey & " (Default):" & _all_data
        Else
            UsersecString = _ukey & ":" & _all_data
        End If
    End Function

    Public Shared ReadOnly Property RunMode() As String
        Get
            RunMode = _RunMode
        End Get
    End Property

    Public Shared ReadOnly Property ReportTitle() As String
        Get
            ReportTitle = _ReportTitle
        End Get
    End Property
    Public Shared ReadOnly Property ImportFile() As String
        Get
            ImportFile = _ImportFile
        End Get
    End Property
    Protected Friend Sub LoadUserSecARRISE(ByVal strValues As String, ByVal ukey As String)

        Try
            ' Assigned before the blank check, so even a blank load changes the audit label
            ' prefix.
            _ukey = ukey

            If BlankStringValue(strValues) = False Then
                ' IsDefault and _all_data change before parsing. A short string is padded
                ' with spaces to the full layout, so every field is parsed from it.
                Dim strPadded As String = strValues.PadRight(59)
                IsDefault = False
                _all_data = strValues
                _RunMode = Trim(strPadded.Substring(0, 1))
                _ReportTitle = Trim(strPadded.Substring(1, 30))
                _ImportFile = Trim(strPadded.Substring(31, 28))

            End If

        Catch
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 7/19/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function
End Class

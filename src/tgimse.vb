' Holds the run mode, report title and import file name for an import, taken from one fixed-layout
' string in which character 0 is the mode, characters 1 to 30 the title, and the remainder the
' file name. The shared constructor parses the built-in default, and LoadUserSecTGIMSE overwrites
' all three values only for a non-blank string.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Public Class TGIMSE
    Private Shared _RunMode As String
    Private Shared _ReportTitle As String
    Private Shared _ImportFile As String
    ''' <summary>
    ''' With this default the constructor yields mode "R", title "Graphics Import" and file name
    ''' "GDmmddyy.IMPDATA", each trimmed.
    ''' </summary>
    Private Shared _all_data As String = "RGraphics Import               GDmmddyy.IMPDATA            "
    Private Shared IsDefault As Boolean = True

    Shared Sub New()

        _RunMode = Trim(_all_data.Substring(0, 1))
        _ReportTitle = Trim(_all_data.Substring(1, 30))
        ' Substring(31) reads to the end of the string, so the file name has no fixed length.
        _ImportFile = Trim(_all_data.Substring(31))
        IsDefault = True
    End Sub
    Public Shared Function UsersecString() As String
        If IsDefault = True Then
            UsersecString = "TGIMSE (Default):" & _all_data
        Else
            UsersecString = "TGIMSE:" & _all_data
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
    Protected Friend Sub LoadUserSecTGIMSE(ByVal strValues As String)

        Try
            ' A blank string changes nothing, so the values from the constructor or the last
            ' non-blank load remain.
            If BlankStringValue(strValues) = False Then
                ' IsDefault and _all_data change before parsing. A string shorter than 31
                ' characters is padded with spaces, so the title is read from what is present.
                Dim strPadded As String = strValues.PadRight(31)
                IsDefault = False
                _all_data = strValues
                _RunMode = Trim(strPadded.Substring(0, 1))
                _ReportTitle = Trim(strPadded.Substring(1, 30))
                ' Example: loading "A" pads it to 31 characters, giving mode "A", an empty title
                ' and an empty file name.
                _ImportFile = Trim(strPadded.Substring(31))

            End If

        Catch
        End Try

    End Sub

    ' ---------------------------------------------------------------------------------------
    ' Procedure : ToString
    ' Date      : 8/20/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Overloads Function ToString() As String

        ToString = _all_data

    End Function
End Class

' Holds the APKE00 settings in shared fields, so every instance and caller sees the values from
' the last load. LoadUserSecAPKE00 cuts a fixed-position security string into an import file name
' and four one-character options. UsersecString and ToString hand back the raw stored string.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class APKE00

#Region "Public Instance Properties"

    Public Shared Function UsersecString() As String
        ' IsDefault is cleared only by a non-blank load and is never set back, so the "(Default)"
        ' label means no settings string has been loaded yet.
        If IsDefault Then
            UsersecString = "APKE00 (Default):" & _all_data
        Else
            UsersecString = "APKE00:" & _all_data
        End If

    End Function
    Public Shared ReadOnly Property Import_File() As String
        Get
            Import_File = _Import_File
        End Get
    End Property
    Public Shared ReadOnly Property Report_Mode() As String
        Get
            Report_Mode = _Report_Mode
        End Get
    End Property
    Public Shared ReadOnly Property Report_Type() As String
        Get
            Report_Type = _Report_Type
        End Get
    End Property
    Public Shared ReadOnly Property BatchSelection() As String
        Get
            BatchSelection = _BatchSelection
        End Get
    End Property
    Public Shared ReadOnly Property PVSelection() As String
        Get
            PVSelection = _PVSelection
        End Get
    End Property
#End Region
    Public Shared Allow_Access As Boolean = True

    Private Shared _Import_File As String = ""
    Private Shared _Report_Mode As String = ""
    Private Shared _Report_Type As String = ""
    Private Shared _BatchSelection As String = ""
    Private Shared _PVSelection As String = ""

    Protected Friend Sub LoadUserSecAPKE00(ByVal strValues As String)
        ' try to load from security string


        Try

            ' The fields are not reset first, so a blank string keeps whatever an earlier load
            ' stored.
            If BlankStringValue(strValues) = False Then
                IsDefault = False
                _all_data = strValues
                ' Mid$ returns an empty string past the end instead of throwing. A 31-character
                ' string therefore fills Import_File and Report_Mode and leaves the last three
                ' options empty.
                _Import_File = Mid$(strValues, 1, 30)
                _Report_Mode = Mid$(strValues, 31, 1)
                _Report_Type = Mid$(strValues, 32, 1)
                _BatchSelection = Mid$(strValues, 33, 1)
                _PVSelection = Mid$(strValues, 34, 1)
            End If
        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function

    Private Shared IsDefault As Boolean = True

    Private Shared _all_data As String = "                                  "

End Class

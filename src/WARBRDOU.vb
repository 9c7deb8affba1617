' Holds the WARBRDOU default sort code, kept in shared fields and read from a security string
' loaded by LoadUserSecWARBRDOU.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class WARBRDOU

#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        Return "WARBRDOU:" & _all_data
    End Function
#End Region


    Public Shared ReadOnly Property DefaultSort() As String
        Get
            DefaultSort = Trim$(_DefaultSort)
        End Get
    End Property
    Private Shared _DefaultSort As String = ""


    Protected Friend Sub LoadUserSecWARBRDOU(ByVal strValues As String)
        ' try to load from security string


        Try
            _DefaultSort = ""
            If BlankStringValue(strValues) = False Then

                _all_data = strValues
                ' The sort code is the fifth character. A string of four or fewer characters
                ' throws, the catch swallows it, and DefaultSort stays empty while _all_data
                ' already holds the new string.
                _DefaultSort = strValues.Substring(4, 1)
            End If

        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function


    Private Shared _all_data As String = ""


End Class

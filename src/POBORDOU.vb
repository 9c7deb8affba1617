' Holds the POBORDOU default sort code, taken from the first character of a security string and
' kept in shared fields.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class POBORDOU

#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        Return "POBORDOU:" & _all_data
    End Function
#End Region


    Public Shared ReadOnly Property DefaultSort() As String
        Get
            DefaultSort = Trim$(_DefaultSort)
        End Get
    End Property
    Private Shared _DefaultSort As String = ""

    Protected Friend Sub LoadUserSecPOBORDOU(ByVal strValues As String)
        ' try to load from security string


        Try
            ' This is cleared on every load, so a blank string yields no sort, yet _all_data keeps
            ' the earlier string. The getter trims, so a leading space also reads as empty.
            _DefaultSort = ""
            If BlankStringValue(strValues) = False Then

                _all_data = strValues

                _DefaultSort = strValues.Substring(0, 1)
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

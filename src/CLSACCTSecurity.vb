' Keeps the CLSACCT forced-verify switch in shared state, read from the first character of a
' security string loaded by LoadUserSecCLSACCT.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class CLSACCTSecurity

#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        If IsDefault Then
            UsersecString = "CLSACCT (Default):" & _all_data
        Else
            UsersecString = "CLSACCT:" & _all_data
        End If

    End Function
    Public Shared ReadOnly Property ForceVerify() As Boolean
        Get
            ForceVerify = _ForceVerify
        End Get

    End Property

#End Region


    Private Shared _ForceVerify As Boolean
    Protected Friend Sub LoadUserSecCLSACCT(ByVal strValues As String)
        ' try to load from security string


        Try
            ' This is reset on every load, so a blank string, or one not starting with an
            ' uppercase "Y", leaves verification off. A blank string still keeps the earlier
            ' stored string and the default label.
            _ForceVerify = False
            If BlankStringValue(strValues) = False Then

                IsDefault = False
                _all_data = strValues
                If strValues.Substring(0, 1) = "Y" Then
                    _ForceVerify = True
                End If


            End If

        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function

    Private Shared IsDefault As Boolean = True

    Private Shared _all_data As String = " "

End Class

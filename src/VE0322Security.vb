' Parses the VE0322 security string into a shared access flag and district scope.
' LoadUserSecVE0322 resets both before each parse, and UsersecString marks whether any non-blank
' string has been loaded.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class VE0322Security

#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        If IsDefault Then
            UsersecString = "VE0322 (Default):" & _all_data
        Else
            UsersecString = "VE0322:" & _all_data
        End If

    End Function
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access
        End Get
    End Property
    Public Shared ReadOnly Property MultiDistrict() As Boolean
        Get
            MultiDistrict = _MultiDistrict
        End Get

    End Property
    Public Shared ReadOnly Property LogonDistrictOnly() As Boolean
        Get
            LogonDistrictOnly = _LogonDistrictOnly
        End Get

    End Property

#End Region


    Private Shared _Allow_Access As Boolean
    Private Shared _LogonDistrictOnly As Boolean
    Private Shared _MultiDistrict As Boolean
    Protected Friend Sub LoadUserSecVE0322(ByVal strValues As String)
        ' try to load from security string


        Try
            ' This is the baseline for every load: access allowed and limited to the logon
            ' district, which is what a blank string leaves in place.
            _Allow_Access = True
            _LogonDistrictOnly = True
            _MultiDistrict = False
            If BlankStringValue(strValues) = False Then

                IsDefault = False
                _all_data = strValues
                If strValues.Substring(0, 1) = "N" Then
                    _Allow_Access = False
                End If
                ' In the second character, "1" clears both district flags, "2" allows multiple
                ' districts, and anything else keeps logon-district only. A one-character string
                ' such as "N" throws here, is caught, and leaves access denied with the
                ' logon-district baseline.
                Select Case strValues.Substring(1, 1)
                    Case "1"
                        _LogonDistrictOnly = False
                        _MultiDistrict = False
                    Case "2"
                        _LogonDistrictOnly = False
                        _MultiDistrict = True
                    Case Else
                        _LogonDistrictOnly = True
                        _MultiDistrict = False
                End Select

            End If

        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function

    ''' <summary>
    ''' This is never set back to True, so once a non-blank string loads, the "(Default)" label is
    ''' gone for the rest of the process.
    ''' </summary>
    Private Shared IsDefault As Boolean = True

    Private Shared _all_data As String = "Y0"

End Class

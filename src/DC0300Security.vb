' Parses the DC0300 security string into shared report settings: an access flag, a district scope,
' and default report type and sort codes. LoadUserSecDC0300 resets every setting before parsing,
' so each call starts from the same baseline. The read-only properties expose the result.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class DC0300Security

#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        If IsDefault Then
            UsersecString = "DC0300 (Default):" & _all_data
        Else
            UsersecString = "DC0300:" & _all_data
        End If

    End Function
    Public Shared ReadOnly Property SortByDefault() As String
        Get
            SortByDefault = _SortByDefault

        End Get
    End Property
    Public Shared ReadOnly Property ReportTypeDefault() As String
        Get
            ReportTypeDefault = _ReportTypeDefault

        End Get
    End Property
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
    Private Shared _ReportTypeDefault As String
    Private Shared _SortByDefault As String
    Protected Friend Sub LoadUserSecDC0300(ByVal strValues As String)
        ' try to load from security string


        Try

            _Allow_Access = True
            _LogonDistrictOnly = True
            _MultiDistrict = False
            _ReportTypeDefault = "1"
            _SortByDefault = "1"
            If BlankStringValue(strValues) = False Then

                IsDefault = False
                _all_data = strValues
                ' Only an uppercase "N" in the first position denies access; any other character
                ' keeps it.
                If strValues.Substring(0, 1) = "N" Then
                    _Allow_Access = False
                End If

                ' The second character picks the district scope: "1" clears both flags, "2" sets
                ' MultiDistrict only, and anything else restricts to the logon district.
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
                ' A string shorter than four characters throws here or on the next line, and the
                ' catch swallows it. For "N2", access is denied and MultiDistrict is set, but both
                ' defaults stay "1" while _all_data already holds "N2".
                _ReportTypeDefault = strValues.Substring(2, 1)

                _SortByDefault = strValues.Substring(3, 1)

            End If

        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function

    Private Shared IsDefault As Boolean = True

    Private Shared _all_data As String = "Y0AD"

End Class

Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
''' <summary>
''' Options for one screen: access, district scope, update and custom stream file. All state is
''' Shared.
''' </summary>
Public Class AFTSUB
    Private Shared _Allow_Access As Boolean
    Private Shared _LogonDistrictOnly As Boolean ' The only district is the logged on district
    Private Shared _MultiDistrict As Boolean ' User can select more than one
    Private Shared _Allow_Update As Boolean
    Private Shared _Allow_CustomStreamfile As Boolean
    ''' <summary>
    ''' The default holds only three characters: access "Y", district code "0" (logon district only)
    ''' and update "N". The load routine reads four positions.
    ''' </summary>
    Private Shared _all_data As String = "Y0N"
    ''' <summary>
    ''' Cleared on a non-blank load and set back on a blank one.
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
            UsersecString = "AFTSUB (Default):" & _all_data
        Else
            UsersecString = "AFTSUB:" & _all_data
        End If
    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access - property
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access

        End Get
    End Property
    ''' <summary>
    ''' True only when the district code is "2".
    ''' </summary>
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

    Public Shared ReadOnly Property Allow_Update() As Boolean
        Get
            Allow_Update = _Allow_Update
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_CustomStreamfile
    ' Date      : 7/21/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_CustomStreamfile() As Boolean
        Get
            Allow_CustomStreamfile = _Allow_CustomStreamfile
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadUserSecAFTSUB
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecAFTSUB(ByVal strValues As String)

        ' All five flags are reset first, so a blank string yields the defaults. _all_data and
        ' IsDefault are reset to their defaults in that case too.
        Try
            'If blank, then use defaults
            _Allow_Access = True
            _Allow_Update = False
            _LogonDistrictOnly = True
            _MultiDistrict = False
            _Allow_CustomStreamfile = False
            _all_data = "Y0N"
            IsDefault = True
            If Not BlankStringValue(strValues) Then

                IsDefault = False
                ' The raw string is stored before parsing, so it is recorded even if a later
                ' Substring throws on a short string.
                _all_data = strValues

                If strValues.Substring(0, 1) = "N" Then _Allow_Access = False

                ' District code at position 1. "1" lifts the logon-district limit without allowing
                ' several districts, "2" allows several, and any other character keeps the logon
                ' district only. LogonDistrictOnly and MultiDistrict are never both True.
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
                ' Positions 2 and 3 are case-sensitive. For a three-character string such as
                ' "Y2Y", update is set and then position 3 throws. Custom stream file stays False
                ' while the earlier flags keep their parsed values.
                If strValues.Substring(2, 1) = "Y" Then _Allow_Update = True
                If strValues.Substring(3, 1) = "Y" Then _Allow_CustomStreamfile = True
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

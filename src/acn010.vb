' Holds the account-maintenance options for the logged-on user, parsed from one positional string.
' LoadUserSecACN010 clears the Boolean flags, then reads characters 0, 1, 4, 5 and 9 to 15 as
' case-insensitive Y/N flags and copies characters 2 and 3 unchanged into two string options. Each
' option is a Shared field exposed by a Shared read-only property, and the raw string is kept for
' ToString and UsersecString. Positions 6 to 8 are not read by this code.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ACN010
    Private Shared _Allow_Access As Boolean = False
    Private Shared _Allow_Fiscal_Year As Boolean = False
    ''' <summary>
    ''' Holds a single raw character from position 2, not a Boolean. It is not cleared by a load, so
    ''' a blank load keeps the previous value, and it is Nothing before any non-blank load.
    ''' </summary>
    Private Shared _Allow_Access_Header As String
    ''' <summary>
    ''' Same as the header option, but taken from position 3.
    ''' </summary>
    Private Shared _Allow_Access_Detail As String
    Private Shared _Allow_Access_Report As Boolean = False
    Private Shared _Allow_Access_Conversion As Boolean = False
    Private Shared _Allow_Access_Accounts As Boolean = False
    Private Shared _Allow_Access_Budget_Development As Boolean = False
    Private Shared _Allow_Access_Budget_FTE As Boolean = False
    Private Shared _Allow_Access_Pos_Ctl As Boolean = False
    Private Shared _Allow_Access_Payroll As Boolean = False
    Private Shared _Allow_Access_Req As Boolean = False
    Private Shared _Validate_Account As Boolean = False
    ''' <summary>
    ''' Replaced only by a non-blank load; a blank load clears the flags but leaves this string, so
    ''' ToString can show options that no longer match the flags.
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
        ' The prefix is the fixed text "ACN0010:", not built from the class name, and there is no
        ' default marker.
        UsersecString = "ACN0010:" & _all_data

    End Function

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Fiscal_Year
    ' Date      : 5/20/15
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Fiscal_Year() As Boolean
        Get
            Allow_Fiscal_Year = _Allow_Fiscal_Year
        End Get
    End Property
    ''' <summary>
    ''' Starts False and is set True only when character 0 is "Y" or "y".
    ''' </summary>
    Public Shared ReadOnly Property Allow_Access() As Boolean
        Get
            Allow_Access = _Allow_Access
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access_Header - property
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access_Header() As String
        Get
            Allow_Access_Header = _Allow_Access_Header
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : Allow_Access_Detail - property
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Public Shared ReadOnly Property Allow_Access_Detail() As String
        Get
            Allow_Access_Detail = _Allow_Access_Detail
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Report() As Boolean
        Get
            Allow_Access_Report = _Allow_Access_Report
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Conversion() As Boolean
        Get
            Allow_Access_Conversion = _Allow_Access_Conversion
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Accounts() As Boolean
        Get
            Allow_Access_Accounts = _Allow_Access_Accounts
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Budget_Development() As Boolean
        Get
            Allow_Access_Budget_Development = _Allow_Access_Budget_Development
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Budget_FTE() As Boolean
        Get
            Allow_Access_Budget_FTE = _Allow_Access_Budget_FTE
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Pos_Ctl() As Boolean
        Get
            Allow_Access_Pos_Ctl = _Allow_Access_Pos_Ctl
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Payroll() As Boolean
        Get
            Allow_Access_Payroll = _Allow_Access_Payroll
        End Get
    End Property
    Public Shared ReadOnly Property Allow_Access_Req() As Boolean
        Get
            Allow_Access_Req = _Allow_Access_Req
        End Get
    End Property
    Public Shared ReadOnly Property Validate_Account() As Boolean
        Get
            Validate_Account = _Validate_Account
        End Get
    End Property

    ' ---------------------------------------------------------------------------------------
    ' Procedure : LoadSecACN010
    ' Date      : 1/8/10
    ' Purpose   :
    ' ---------------------------------------------------------------------------------------
    '
    ' ---------------------------------------------------------------------------------------
    Protected Friend Sub LoadUserSecACN010(ByVal strValues As String)

        Try
            ' Every Boolean flag is reset on each call, then set True from the string below.
            _Allow_Access = False
            _Allow_Fiscal_Year = False
            _Allow_Access_Report = False
            _Allow_Access_Conversion = False
            _Allow_Access_Accounts = False
            _Allow_Access_Budget_Development = False
            _Allow_Access_Budget_FTE = False
            _Allow_Access_Pos_Ctl = False
            _Allow_Access_Payroll = False
            _Allow_Access_Req = False
            _Validate_Account = False

            ' A blank string stops here, leaving every flag False and the raw string and both
            ' string options as they were.
            If Not BlankStringValue(strValues) Then
                ' The raw string is stored first, so it is kept even when the parse below stops
                ' early.
                _all_data = strValues
                ' Each test upper-cases its character, so "y" and "Y" both count; any other
                ' character leaves the flag False.
                If strValues.Substring(0, 1).ToUpper = "Y" Then _Allow_Access = True
                If strValues.Substring(1, 1).ToUpper = "Y" Then _Allow_Fiscal_Year = True
                ' The two string options are copied as they are, without trimming or upper-casing,
                ' so a lower-case or space character reaches callers unchanged.
                _Allow_Access_Header = strValues.Substring(2, 1)
                _Allow_Access_Detail = strValues.Substring(3, 1)
                If strValues.Substring(4, 1).ToUpper = "Y" Then _Allow_Access_Report = True
                If strValues.Substring(5, 1).ToUpper = "Y" Then _Allow_Access_Conversion = True
                ' Indexes 6 to 8 are skipped; the next flag comes from index 9.
                If strValues.Substring(9, 1).ToUpper = "Y" Then _Allow_Access_Accounts = True
                If strValues.Substring(10, 1).ToUpper = "Y" Then _Allow_Access_Budget_Development = True
                If strValues.Substring(11, 1).ToUpper = "Y" Then _Allow_Access_Budget_FTE = True
                ' A full parse needs at least 16 characters. Example: with a 12-character string
                ' the flags through index 11 are set, then Substring(12, 1) throws and the empty
                ' Catch swallows it, so position control, payroll, requisition and validation stay
                ' False.
                If strValues.Substring(12, 1).ToUpper = "Y" Then _Allow_Access_Pos_Ctl = True
                If strValues.Substring(13, 1).ToUpper = "Y" Then _Allow_Access_Payroll = True
                If strValues.Substring(14, 1).ToUpper = "Y" Then _Allow_Access_Req = True
                ' This is the last position read; any characters after index 15 stay in the raw
                ' string but are ignored.
                If strValues.Substring(15, 1).ToUpper = "Y" Then _Validate_Account = True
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

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class APY330
#Region "Public Instance Properties"


    Public Shared Function UsersecString() As String
        Return "APY330:" & _all_data
    End Function
#End Region


    Public Shared ReadOnly Property Report_Title() As String
        Get
            Report_Title = Trim$(_Report_Title)
        End Get
    End Property
    Public Shared ReadOnly Property Run_Mode() As String
        Get
            Run_Mode = Trim$(_Run_Mode)
        End Get
    End Property
    Public Shared ReadOnly Property Posting_Date() As Date
        Get
            Posting_Date = _Posting_Date

        End Get
    End Property
    Public Shared ReadOnly Property File_Name() As String
        Get
            File_Name = Trim$(_File_Name)
        End Get
    End Property
    Private Shared _Report_Title As String = ""
    Private Shared _Run_Mode As String = ""
    Private Shared _Posting_Date As Date = TELTANORDateTimePicker2.ZERO_DATE
    Private Shared _File_Name As String = ""

    Protected Friend Sub LoadUserSecAPY330(ByVal strValues As String)
        ' try to load from security string


        Try

            If BlankStringValue(strValues) = False Then

                Dim strPadded As String = strValues.PadRight(59)
                _all_data = strValues
                ' Fixed layout: title 0-19, run mode 20, CCYYMMDD date 21-28, file name 29-58.
                _Report_Title = strPadded.Substring(0, 20)
                _Run_Mode = strPadded.Substring(20, 1)
                ' Convert CCYMMDD to date.
                ' IE 20050203 to 2/3/2005

                Try
                    ' A separate Try means a bad date only resets _Posting_Date to ZERO_DATE,
                    ' and the file name is still read.
                    _Posting_Date = getDateFromCCYYMMDDString(strPadded.Substring(21, 8))

                Catch ex As Exception
                    Dim ex1 As Exception = ex
                    _Posting_Date = TELTANORDateTimePicker2.ZERO_DATE
                End Try
                ' A record shorter than 59 characters is padded with spaces, so every field is
                ' read from it.
                _File_Name = strPadded.Substring(29, 30)
            End If

        Catch ex As Exception
            Dim temp_ex As Exception = ex

        End Try
    End Sub
    Protected Friend Overloads Function ToString() As String
        ToString = _all_data
    End Function

    ''' <summary>
    ''' Returned by UsersecString and ToString until a non-blank record is loaded.
    ''' </summary>
    Private Shared _all_data As String = "N"

End Class

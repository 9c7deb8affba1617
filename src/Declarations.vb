Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' The program's globals: the master-file lookups filled by EntryPoint when the master files
''' arrive, the tables of conversion headers and preset categories, the application dates, and the
''' reply handler and wait used for single-answer GL server commands (36/01, 38/01, 38/02, 39/01).
''' </summary>
Module Declarations
    Friend objDistrict As GLDSYS.DISTRICT
    Friend dctDistrict As Dictionary(Of String, IMasterfileRetriever)
    Friend dctMFieldMaster As Dictionary(Of String, IMasterfileRetriever)
    Friend dctGLDICRules As Dictionary(Of String, IMasterfileRetriever)
    Friend dtDMsgLibrary As DataTable
    Friend dtPOType As DataTable
    ''' <summary>
    ''' SetupDataTables adds the columns to these two, so they must exist before it runs.
    ''' </summary>
    Friend dtHeader As New DataTable("Header")
    Friend dtPresetCategory As New DataTable("PresetCategory")
    ''' <summary>
    ''' Filled by GetAppDates from the reply to command 36/01.
    ''' </summary>
    Friend APPDateCurFY As New AppDates
    Friend booServerResponse As Boolean
    Friend booClearSettingsOnExit As Boolean
    Private booServerTimedOut As Boolean

    ''' <summary>
    ''' The application date and the number and date range of the current fiscal year.
    ''' </summary>
    Friend Class AppDates
        Public fy_no As Integer
        Public App_date As Date
        Public fy_date_beg As Date
        Public fy_date_end As Date
    End Class

    ''' <summary>
    ''' Reply handler for single-answer GL server commands. Statuses 1 and 2 keep waiting; status 3
    ''' (success) or 4 (failed / not found) is the answer: its text goes to strRetMsg, and
    ''' booServerResponse ends the wait in ServerResponse.
    ''' </summary>
    Friend Sub ProcessGLServerCommands(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Select Case CInt(MH.strStatus)
            Case 3, 4
                strRetMsg = strInfo
                booValidRecord = (CInt(MH.strStatus) = 3)
                booValidFile = booValidRecord
                booServerResponse = True
        End Select
    End Sub

    ''' <summary>
    ''' Pumps messages until the flag passed (booServerResponse) is set by the reply handler or the
    ''' socket reports a server time-out. Returns whether the reply came.
    ''' </summary>
    Friend Function ServerResponse(ByRef booResponse As Boolean) As Boolean
        booServerTimedOut = False
        AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf ServerTimedOut
        Do While Not booResponse AndAlso Not booServerTimedOut
            Application.DoEvents()
        Loop
        RemoveHandler _SocketCallBack.NotifyServerTimeout, AddressOf ServerTimedOut
        Return booResponse
    End Function

    Private Sub ServerTimedOut(ByVal sender As Object)
        booServerTimedOut = True
    End Sub
End Module

Imports System.Data.SqlClient
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem
Imports TELTANORSystem.Class_Conversion
Imports TELTANORSystem.Class_Encrypt
Imports TELTANORSystem.Class_TypeValue
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORBasicDataTypes
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNet.TELTANORNetSocket
Imports TELTANORSystem.Settings
Imports TELTANORSystem.Serialization
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy

Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.GLDSYS

#Region "Module EntryPoint"

Partial Module EntryPoint


#Region "Functions"


#Region "XDS Callbacks"

    ''' <summary>
    ''' Reads the tree colours and the bold flag from the settings. Any exception while reading them
    ''' is swallowed. Whatever was assigned before the failure is kept, and the flags below are
    ''' still updated, so anything waiting on __SettingsReceived is never left waiting.
    ''' </summary>
    Private Sub _XDSCallBack_DoneGettingSettings(sender As Object, ByVal settingsEntry() As SettingsEntryNET) Handles _XDSCallBack.DoneGettingSettings
        Dim intCount As Integer
        ' Read the application specific settings from the XDS Proxy
        Try
            Dim TreeForeColor As String
            TreeForeColor = SettingValue("GENERAL", "MainTreeForeColor", "")
            intCount += 1
            ' Only a non-zero number is used as an ARGB value. For example, "-16777216" gives
            ' opaque black. A stored "0", which would be a fully transparent colour, falls back to
            ' Black, and so does an empty or non-numeric value.
            If IsNumeric(TreeForeColor) = True AndAlso TreeForeColor <> "0" Then
                SettingsTreeForeColor = Drawing.Color.FromArgb(CInt(TreeForeColor))
            Else
                SettingsTreeForeColor = Drawing.Color.Black
            End If

            Dim TreeBackColor As String
            TreeBackColor = SettingValue("GENERAL", "MainTreeBackColor", "")
            intCount += 1
            If IsNumeric(TreeBackColor) = True AndAlso TreeBackColor <> "0" Then
                SettingsTreeBackColor = Drawing.Color.FromArgb(CInt(TreeBackColor))
            Else
                SettingsTreeBackColor = Drawing.Color.White
            End If

            Dim TreeBold As String
            TreeBold = SettingValue("GENERAL", "MainTreeBold", "True")
            intCount += 1
            ' The match is exact and case-sensitive, so "true" or "TRUE" turns bold off. A missing
            ' setting defaults to "True", which keeps bold on.
            If TreeBold = "True" Then
                SettingsTreeBold = True
            Else
                SettingsTreeBold = False
            End If

        Catch ex As Exception
        End Try
        ' The progress step is shown only for the first settings delivery during start-up. Later
        ' deliveries only set __SettingsReceived.
        If booInitializing Then
            ShowProgress(ApplicationFriendlyName, "Done getting settings", 45, True, False, 0)
            booInitializing = False
        End If

        __SettingsReceived = True
    End Sub

    ''' <summary>
    ''' Left empty on purpose: the status notification is received but nothing is done with it.
    ''' </summary>
    Private Sub _XDSCallBack_MFStatus(sender As Object, ByVal currFileName As String) Handles _XDSCallBack.MFStatus
    End Sub

#End Region

    ''' <summary>
    ''' Attaches ProcessGLServerCommands only for the length of command 36/01, which sends UserYear.
    ''' It then blocks in ServerResponse and detaches the handler whether or not a reply came.
    ''' booValidRecord and strRetMsg are shared state that this method reads but does not set.
    ''' </summary>
    Friend Sub GetAppDates()
        AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        booServerResponse = False
        _MySocketProxy.SendCommand(New ServerCommandInfo(_MySocketProxy.TaskInfo, "36", "01", "00", "N", UserYear))
        Dim booResponded As Boolean = ServerResponse(booServerResponse)
        ' Detaching here keeps later server commands from being routed to ProcessGLServerCommands.
        RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        If booResponded Then
            If booValidRecord = True Then
                ' strRetMsg has a fixed layout: fiscal year number (2 digits), then three yyyyMMdd
                ' dates for the application date, the year start and the year end. For example,
                ' "05202403150202307010" followed by "20240630" gives fy_no 5, App_date
                ' 03/15/2024, fy_date_beg 07/01/2023 and fy_date_end 06/30/2024. A field that does
                ' not parse keeps its previous value.
                If IsNumeric(strRetMsg.Substring(0, 2)) Then APPDateCurFY.fy_no = CInt(strRetMsg.Substring(0, 2))
                If IsDate(strRetMsg.Substring(6, 2) & "/" & strRetMsg.Substring(8, 2) & "/" & strRetMsg.Substring(2, 4)) Then APPDateCurFY.App_date = CDate(strRetMsg.Substring(6, 2) & "/" & strRetMsg.Substring(8, 2) & "/" & strRetMsg.Substring(2, 4))
                ' Mid is 1-based and Substring is 0-based, so Mid(strRetMsg, 15, 2) and
                ' Substring(14, 2) read the same two characters.
                If IsDate(Mid(strRetMsg, 15, 2) & "/" & Mid(strRetMsg, 17, 2) & "/" & Mid(strRetMsg, 11, 4)) Then APPDateCurFY.fy_date_beg = CDate(strRetMsg.Substring(14, 2) & "/" & strRetMsg.Substring(16, 2) & "/" & strRetMsg.Substring(10, 4))
                If IsDate(Mid(strRetMsg, 23, 2) & "/" & Mid(strRetMsg, 25, 2) & "/" & Mid(strRetMsg, 19, 4)) Then APPDateCurFY.fy_date_end = CDate(strRetMsg.Substring(22, 2) & "/" & strRetMsg.Substring(24, 2) & "/" & strRetMsg.Substring(18, 4))
            End If
        End If
    End Sub


    ''' <summary>
    ''' Creates the columns that ProcessDatabaseReturn fills by name, so it must run once before
    ''' either fetch. Running it a second time would throw, because DataTable.Columns.Add rejects
    ''' duplicate names. It always returns "".
    ''' </summary>
    Private Function SetupDataTables() As String
        With dtHeader
            .Columns.Add("Header", System.Type.GetType("System.String"))
            .Columns.Add("Name", System.Type.GetType("System.String"))
            .Columns.Add("HeaderDesc", System.Type.GetType("System.String"))
            .Columns.Add("NameDesc", System.Type.GetType("System.String"))
            .Columns.Add("LastUsedID", System.Type.GetType("System.String"))
            .Columns.Add("LastUsedTime", System.Type.GetType("System.DateTime"))
            .Columns.Add("LastUsedDate", System.Type.GetType("System.DateTime"))
            .Columns.Add("AuditID", System.Type.GetType("System.String"))
            .Columns.Add("AuditTime", System.Type.GetType("System.DateTime"))
            .Columns.Add("AuditDate", System.Type.GetType("System.DateTime"))
            ' The Record* columns keep the raw values as text, next to the formatted display
            ' columns above them.
            .Columns.Add("RecordLastUsedID", System.Type.GetType("System.String"))
            .Columns.Add("RecordLastUsedTime", System.Type.GetType("System.String"))
            .Columns.Add("RecordLastUsedDate", System.Type.GetType("System.String"))
            .Columns.Add("RecordAuditID", System.Type.GetType("System.String"))
            .Columns.Add("RecordAuditTime", System.Type.GetType("System.String"))
            .Columns.Add("RecordAuditDate", System.Type.GetType("System.String"))
            .Columns.Add("Year", System.Type.GetType("System.String"))
            .Columns.Add("Record Changed", System.Type.GetType("System.String"))
        End With

        With dtPresetCategory
            .Columns.Add("Preset Category", System.Type.GetType("System.String"))
            .Columns.Add("Name", System.Type.GetType("System.String"))
            .Columns.Add("Record Changed", System.Type.GetType("System.String"))
        End With
        Return ""
    End Function


    ''' <summary>
    ''' Loads the preset categories with command 63/01/01 and an empty key. It always returns
    ''' Nothing, because strResponse is never assigned.
    ''' </summary>
    Friend Function GetPresetRecords() As String
        Dim strResponse As String = Nothing

        ' If another fetch is still waiting, this returns at once and leaves the table untouched.
        If _IsProcessing Then Return Nothing
        dtPresetCategory.Rows.Clear()

        Dim strRecord As String = ""

        ' Caching mode collects the whole batch in _SocketCallBack.Records so the completion
        ' handler can split it. ResetRecords drops anything left over from an earlier fetch.
        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SocketCallBack.ResetRecords()

        ' The handlers are attached for each call and removed again by remDatabaseEventHandles or
        ' HandleTimeout when the fetch ends.
        AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout


        _IsProcessing = True

        _SearchSocket = _MySocketProxy

        _SearchSocket.TaskInfo = New ServerTaskInfo("GLD", "GLD", "GENERAL")
        Dim C As New ServerCommandInfo(_SearchSocket.TaskInfo, "63", "01", "01", "N", strRecord)

        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = C
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        ' Pumping messages lets the socket callbacks run. They end the loop by clearing
        ' _IsProcessing, either after loading rows or on a timeout.
        Do While _IsProcessing
            ''Wait until record transfer is complete
            Application.DoEvents()
        Loop

        ' Accepting changes marks the loaded rows as unchanged, so only later edits show up as
        ' modifications.
        dtPresetCategory.AcceptChanges()
        Return strResponse
    End Function


    ''' <summary>
    ''' Loads the conversion headers for one year. The key is UserDiNo padded to 3 digits, followed
    ''' by getFullYear of the year padded to 2 digits. For example, a UserDiNo of "7" becomes "007".
    ''' </summary>
    Friend Function GetHeaderRecords(ByVal strYear As String) As String
        Dim strResponse As String = Nothing

        If _IsProcessing Then Return Nothing

        ' These checks return before the table is cleared, so the rows from the previous fetch
        ' stay in place.
        If Not IsNumeric(UserDiNo) OrElse CInt(UserDiNo) = 0 OrElse strYear.Length = 0 Then Return strResponse
        dtHeader.Rows.Clear()

        Dim strRecord As String = UserDiNo.PadLeft(3, "0"c) + getFullYear(strYear.PadLeft(2, "0"c))
        ' The year is stored unpadded. ProcessDatabaseReturn compares it with DchYearNo as an
        ' exact string, so "5" and "05" do not match.
        _strHeaderYear = strYear

        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SocketCallBack.ResetRecords()

        AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout


        _IsProcessing = True

        _SearchSocket = _MySocketProxy

        _SearchSocket.TaskInfo = New ServerTaskInfo("GLD", "GLD", "GENERAL")
        Dim C As New ServerCommandInfo(_SearchSocket.TaskInfo, "60", "01", "01", "N", strRecord)

        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = C
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        Do While _IsProcessing
            ''Wait until record transfer is complete
            Application.DoEvents()
        Loop
        dtHeader.AcceptChanges()
        Return strResponse
    End Function


    ''' <summary>
    ''' Dispatches on command, option and status. Statuses 1 and 2 keep the wait going, status 3
    ''' loads the cached batch, and status 4 ends the wait with no rows. Only commands 60 and 63
    ''' with option 1 change _IsProcessing here.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim records() As String = Nothing
        Dim intCount As Integer = CInt(MH.strRec_Size)
        Dim intRecs As Integer = CInt(MH.strNum_Recs)
        Dim i As Integer
        Dim drX As DataRow

        Select Case CLng(MH.strCmd)
            Case 60
                Select Case CInt(MH.strOption)
                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                ' SplitRecords cuts the cached buffer into records of
                                ' MH.strRec_Size characters. Nothing means there is nothing to
                                ' load, so the wait ends and the handlers are removed.
                                records = SplitRecords(_SocketCallBack.Records, intCount)
                                If records Is Nothing Then
                                    _IsProcessing = False
                                    remDatabaseEventHandles()
                                    ' Jumps to the end of the sub, the same as the Exit Sub in the
                                    ' command 63 branch.
                                    GoTo STN
                                End If
                                For i = 0 To records.Length - 1
                                    Dim RecX As New D_CONVERSION_HDR
                                    RecX = RecX.FromString(records(i), _MySocketProxy.ServerDataType)

                                    ' Only headers whose year equals the requested year are added.
                                    ' Others in the batch are skipped.
                                    If _strHeaderYear = RecX.DchYearNo Then
                                        drX = dtHeader.NewRow
                                        drX.Item("Year") = RecX.DchYrNo
                                        drX.Item("Header") = RecX.DchCnvId
                                        drX.Item("Name") = RecX.DchName
                                        ' The id is padded to 6 characters so the descriptions
                                        ' line up. For example, id "AB" with name "Sales" gives
                                        ' "AB     - Sales".
                                        drX.Item("HeaderDesc") = RecX.DchCnvId.PadRight(6) & " - " & Trim(RecX.DchName)
                                        drX.Item("NameDesc") = RecX.DchName & " (" & RecX.DchCnvId & ")"
                                        ' The display last-used columns are filled only when a
                                        ' last-used id exists, and otherwise stay DBNull. The
                                        ' Record* copies below are always filled.
                                        If RecX.DchLastUsedId IsNot Nothing AndAlso RecX.DchLastUsedId.Trim <> "" Then
                                            drX.Item("LastUsedID") = RecX.DchLastUsedId
                                            drX.Item("LastUsedTime") = HPTimetoStr(RecX.DchLastUsedTime, True)
                                            drX.Item("LastUsedDate") = RecX.DchLastUsedDate.ToString("MM/dd/yyyy")
                                        End If
                                        drX.Item("RecordLastUsedID") = RecX.DchLastUsedId
                                        drX.Item("RecordLastUsedTime") = RecX.DchLastUsedTime
                                        drX.Item("RecordLastUsedDate") = RecX.DchLastUsedDate.ToString("MM/dd/yyyy")
                                        drX.Item("AuditID") = RecX.DchAuditId
                                        drX.Item("AuditTime") = HPTimetoStr(RecX.DchAuditTime, True)
                                        drX.Item("AuditDate") = RecX.DchAuditDate
                                        drX.Item("RecordAuditID") = RecX.DchAuditId
                                        drX.Item("RecordAuditTime") = RecX.DchAuditTime
                                        drX.Item("RecordAuditDate") = RecX.DchAuditDate
                                        ' An empty "Record Changed" marks a freshly loaded row
                                        ' that has not been edited.
                                        drX.Item("Record Changed") = ""
                                        dtHeader.Rows.Add(drX)
                                    End If
                                Next
                                ' This runs only after every row has been added, so the waiting
                                ' loop resumes with a complete table.
                                _IsProcessing = False
                                remDatabaseEventHandles()
                            Case 4
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select
            Case 63
                Select Case CInt(MH.strOption)
                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                Dim arrRecord As String() = _SocketCallBack.Records
                                ' If splitting throws, the failure is swallowed and records stays
                                ' Nothing, so control takes the early-exit path below.
                                Try
                                    records = SplitRecords(arrRecord, intCount)
                                Catch ex As Exception
                                End Try

                                If records Is Nothing Then
                                    _IsProcessing = False
                                    remDatabaseEventHandles()
                                    Exit Sub
                                End If
                                For i = 0 To records.Length - 1
                                    drX = dtPresetCategory.NewRow
                                    ' Each preset record holds a 4-character category code
                                    ' followed by a 30-character name, and both are trimmed. For
                                    ' example, "AB01Payroll" gives "AB01" and "Payroll".
                                    drX.Item("Preset Category") = Trim(Mid(records(i), 1, 4))
                                    drX.Item("Name") = Trim(Mid(records(i), 5, 30))
                                    drX.Item("Record Changed") = ""
                                    dtPresetCategory.Rows.Add(drX)
                                Next
                                _IsProcessing = False
                                remDatabaseEventHandles()

                            Case 4
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select
        End Select
STN:

    End Sub

    ''' <summary>
    ''' Called when the server times out. It detaches every handler and clears _IsProcessing, so the
    ''' waiting fetch returns with whatever rows it has. Each removal is wrapped in its own Try, so
    ''' a failure in one does not stop the others.
    ''' </summary>
    Private Sub HandleTimeout(sender As Object)
        Try
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        _IsProcessing = False
    End Sub
    ' The following in used with the GetHeaderRecords function ( above ) & ProcessDatabaseReturn sub ( Above )
    Private Sub remDatabaseEventHandles()
        ' Removes the same three handlers as HandleTimeout but does not touch _IsProcessing; the
        ' callers clear it themselves.
        Try
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
    End Sub
#End Region


#Region "Private Methods"

    ''' <summary>
    ''' A symmetric XOR transform. The characters after the header are XORed with a Rnd stream
    ''' seeded from header characters 2 to lngRecHeaderLen. The header does not change, so running
    ''' the transform again rebuilds the same stream and reverses it. For example, with a header
    ''' length of 5, "~ABCD" plus data takes its key from "abcd": 1+97+196+297+400 = 991.
    ''' </summary>
    Private Function StringEncrypt(booEncrypt As Boolean, strData As String, lngRecHeaderLen As Long) As String
        ' returns encrypted string "strData"...Prefixed with "~" & An encryption Key & Encrypted Data
        ' if strData is less than the  filler (data less than recHeaderLen) it is returned as is
        ' if strData is not encrypted (first character <> "~") and booEncrypt is False it is returned as is

        Dim Key As Long
        ' A string with no characters after the header has nothing to transform, so it is returned
        ' unchanged.
        If strData.Length < (lngRecHeaderLen + 1) Then
            '  string too short so return it
            StringEncrypt = strData
        ElseIf Left$(strData, 1) <> "~" And booEncrypt = False Then
            '  Data not Crypted so forget about it
            StringEncrypt = strData
        Else
            If booEncrypt Then
                ' Only the first character, the flag, is overwritten. It is not part of the key,
                ' so flipping it does not change the stream.
                Mid$(strData, 1, 1) = "~"   ' Puts in the Crypted Flag
            Else
                Mid$(strData, 1, 1) = "N"   ' Puts in the Non-Crypted Flag
            End If

            ' Creates the Key for the Encryption
            Key = ConvertPassKey((Mid$(strData, 2, lngRecHeaderLen - 1)))
            ' Rnd with a negative argument reseeds the generator, so the same key always produces
            ' the same sequence.
            Key = Rnd(-Key) ' set the PRNG
            '       Crypt to the Data portion
            Dim i As Long, lngSeed As Integer
            Try
                For i = lngRecHeaderLen + 1 To strData.Length
                    ' Int(Rnd() * 256) gives a mask from 0 to 255 for each character.
                    lngSeed = Int(Rnd() * 256)
                    Call Mid(strData, i, 1)
                    ' If any step throws, the loop stops and the partly transformed string is
                    ' returned.
                    Mid(strData, i, 1) = Chr(Asc(Mid(strData, i, 1)) Xor lngSeed)
                Next
            Catch ex As Exception

            End Try
            StringEncrypt = strData ' Returns the Encrypted String
        End If

    End Function

    ''' <summary>
    ''' Builds the key as 1 plus each character code times its 1-based position, after lowercasing.
    ''' Order matters: "ab" gives 294 but "ba" gives 293. An empty key gives 1.
    ''' </summary>
    Private Function ConvertPassKey(ByVal Key As String) As Long
        Dim Length As Integer
        Dim Temp As Integer
        'assumes that key contains a value
        Key = LCase(Key)
        ConvertPassKey = 1
        For Temp = 0 To Key.Length - 1
            Length = Temp + 1
            ConvertPassKey = ConvertPassKey + (Length * Asc(Key.Substring(Temp, 1)))
        Next

    End Function

#End Region

End Module

#End Region

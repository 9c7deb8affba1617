' Stand-in for the GL/job server that the maker's socket proxy talks to (a host that cannot be had).
' It answers, in-process, the command codes the program sends through TELTANORSocketProxy.SendCommand,
' from the plain text files in data/server (copied beside the exe). Tables it changes are written to
' <WorkFolder>/server/ and read from there afterwards; submitted report requests are appended to
' <WorkFolder>/jobqueue.txt (the report programs themselves run on the host and are not rebuilt).
'
' Commands served (group/option/action, data sent -> reply):
'   03/01/00  report request (the panel's Send string) -> 3 "JOB nnnnnn SUBMITTED", or 4 and the reason
'   36/01/00  fiscal year "yy" -> 3 and the record fy_no(2) app date(yyyyMMdd) fy begin(yyyyMMdd) fy end(yyyyMMdd)
'   38/01/00  file name (30) -> 3 and the file record (see FileRecord), or 4 "FILE NOT FOUND ..."
'   38/02/00  5 x (group 20 + type 2), count (4), count x file name (20) -> 3 when every file exists, else 4
'   39/01/00  district (2) + year (2) + transaction type (2) + number -> 3 and the record when on file, else 4
'   60/01/01  district (3) + full year (4) -> conversion header records (D_CONVERSION_HDR), 4 when none
'   60/01/02  count (4) + count x (action letter A/U/D + header record) -> 3 saved, 4 and the reason
'   60/02/01  district (3) + full year (4) + conversion id (6) -> conversion detail records (D_CONVERSION_DET), 4 when none
'   60/02/02  count (4) + count x (action letter A/U/D + detail record) -> 3 saved, 4 and the reason
'   63/01/01  (nothing) -> preset category records code(4) + name(30), 4 when none
'   63/02/01  start of a preset category update -> 1
'   63/02/02  n x (flag A/U/D + code(4) + name(30)) -> 2
'   63/02/03  end of the update: applies it -> 3, or 4 and the reason
' Any other command gets no answer (the caller's callback sees a server timeout).
Imports System.IO
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.StandIn

    ''' <summary>What the server answers to one command: status 1 to 4, the reply text and the records.</summary>
    Friend Class ServerReply
        Friend Property Status As Integer
        Friend Property Info As String = ""
        Friend Property Records As New List(Of String)

        ''' <summary>A reply without records; the text says what happened.</summary>
        Friend Sub New(ByVal status As Integer, ByVal info As String)
            Me.Status = status
            Me.Info = info
        End Sub

        ''' <summary>A reply carrying records; the reply text is the last record.</summary>
        Friend Sub New(ByVal status As Integer, ByVal records As List(Of String))
            Me.Status = status
            Me.Records = records
            If records.Count > 0 Then Me.Info = records(records.Count - 1)
        End Sub
    End Class

    Friend Module StandInServer

        Private Const STATUS_STARTED As Integer = 1
        Private Const STATUS_IN_PROGRESS As Integer = 2
        Private Const STATUS_COMPLETE As Integer = 3
        Private Const STATUS_FAILED As Integer = 4

        Friend Const APPDATES_FILE As String = "appdates.txt"
        Friend Const FILES_FILE As String = "files.txt"
        Friend Const TRANSACTION_FILE As String = "transactions.txt"
        Friend Const CONVERSION_HDR_FILE As String = "conversion_hdr.txt"
        Friend Const CONVERSION_DET_FILE As String = "conversion_det.txt"
        Friend Const PRESET_CATEGORY_FILE As String = "presetcategories.txt"
        Friend Const JOB_QUEUE_FILE As String = "jobqueue.txt"

        ''' <summary>The record layout the conversion tables are kept in (data/server/conversion_*.txt).</summary>
        Friend Const STORAGE_DATA_TYPE As String = "QDBI"

        ' One request at a time, also for calls from other threads (GlobalServerCalls from a Task).
        Private ReadOnly _Lock As New Object

        ' Records of an open preset category update (63/02/01 .. 63/02/03); Nothing when none is open.
        Private _PresetUpdate As List(Of String)
        Private _PresetUpdateError As String

#Region "Command dispatch"

        ''' <summary>Runs one command; Nothing when the server does not serve it.</summary>
        Friend Function Execute(ByVal proxy As TELTANORSocketProxy, ByVal taskInfo As ServerTaskInfo, ByVal commandInfo As ServerCommandInfo) As ServerReply
            Dim data As String = If(commandInfo.Data, "")
            SyncLock _Lock
                Select Case commandInfo.Command & "/" & commandInfo.CommandOption
                    Case "03/01"
                        Return SubmitReportRequest(data)
                    Case "36/01"
                        Return GetApplicationDates(data)
                    Case "38/01"
                        Return CheckFile(data)
                    Case "38/02"
                        Return CheckFilesInGroups(data)
                    Case "39/01"
                        Return FindTransaction(data)
                    Case "60/01"
                        Select Case commandInfo.Action
                            Case "01" : Return GetConversionHeaders(proxy.ServerDataType, data)
                            Case "02" : Return SaveConversionHeaders(proxy.ServerDataType, commandInfo)
                        End Select
                    Case "60/02"
                        Select Case commandInfo.Action
                            Case "01" : Return GetConversionDetails(proxy.ServerDataType, data)
                            Case "02" : Return SaveConversionDetails(proxy.ServerDataType, commandInfo)
                        End Select
                    Case "63/01"
                        Return GetPresetCategories()
                    Case "63/02"
                        Select Case commandInfo.Action
                            Case "01" : Return StartPresetCategoryUpdate()
                            Case "02" : Return ReceivePresetCategoryBlock(data)
                            Case "03" : Return EndPresetCategoryUpdate()
                        End Select
                End Select
            End SyncLock
            Return Nothing
        End Function

#End Region

#Region "Tables"

        Private ReadOnly Property ServerWorkFolder As String
            Get
                Dim folder As String = Path.Combine(StubData.WorkFolder, "server")
                Directory.CreateDirectory(folder)
                Return folder
            End Get
        End Property

        ''' <summary>
        ''' The lines of a server table: the copy in the work folder once the server has changed it,
        ''' else data/server/(fileName). Blank lines and lines starting with # are skipped.
        ''' </summary>
        Friend Function ReadTable(ByVal fileName As String) As List(Of String)
            SyncLock _Lock
                Dim changed As String = Path.Combine(ServerWorkFolder, fileName)
                If File.Exists(changed) Then
                    Dim result As New List(Of String)
                    For Each line As String In File.ReadAllLines(changed)
                        If line.Trim <> "" AndAlso Not line.StartsWith("#") Then result.Add(line)
                    Next
                    Return result
                End If
                Return StubData.ReadDataLines(Path.Combine("server", fileName))
            End SyncLock
        End Function

        ''' <summary>Writes a changed server table to the work folder.</summary>
        Friend Sub WriteTable(ByVal fileName As String, ByVal lines As IEnumerable(Of String))
            SyncLock _Lock
                File.WriteAllLines(Path.Combine(ServerWorkFolder, fileName), lines)
            End SyncLock
        End Sub

        ''' <summary>Columns start to start + length - 1 (1-based) of a fixed-width line, trimmed.</summary>
        Friend Function Field(ByVal line As String, ByVal start As Integer, ByVal length As Integer) As String
            If line Is Nothing OrElse line.Length < start Then Return ""
            Return Mid(line, start, length).Trim
        End Function

        ''' <summary>The value padded on the right with spaces, or cut, to length characters.</summary>
        Friend Function Fixed(ByVal value As String, ByVal length As Integer) As String
            If value Is Nothing Then value = ""
            If value.Length > length Then Return value.Substring(0, length)
            Return value.PadRight(length)
        End Function

        ''' <summary>A date written yyyyMMdd in the tables; Date.MinValue when blank or not a date.</summary>
        Friend Function TableDate(ByVal value As String) As Date
            Dim result As Date
            If Date.TryParseExact(value.Trim, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, result) Then Return result
            Return Date.MinValue
        End Function

        ''' <summary>Two numeric texts name the same number ("5" and "05"); non-numeric texts compare as trimmed text.</summary>
        Friend Function SameNumber(ByVal a As String, ByVal b As String) As Boolean
            a = If(a, "").Trim
            b = If(b, "").Trim
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CLng(a) = CLng(b)
            Return a = b
        End Function

#End Region

#Region "Job server"

        ''' <summary>
        ''' Queues a job request: appends it as one line to (WorkFolder)/jobqueue.txt. The job number is
        ''' the request's line number in the queue. Returns Nothing and the reason when it refuses.
        ''' </summary>
        Friend Function QueueJob(ByVal request As String, ByRef reason As String) As String
            If request Is Nothing OrElse request.Trim = "" Then
                reason = "EMPTY REQUEST - NOTHING TO SUBMIT"
                Return Nothing
            End If
            SyncLock _Lock
                Dim queueFile As String = Path.Combine(StubData.WorkFolder, JOB_QUEUE_FILE)
                Dim jobCount As Integer = 0
                If File.Exists(queueFile) Then jobCount = File.ReadAllLines(queueFile).Length
                File.AppendAllText(queueFile, request & Environment.NewLine)
                Return (jobCount + 1).ToString("000000")
            End SyncLock
        End Function

        Private Function SubmitReportRequest(ByVal request As String) As ServerReply
            Dim reason As String = ""
            Dim jobNumber As String = QueueJob(request, reason)
            If jobNumber Is Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            Return New ServerReply(STATUS_COMPLETE, "JOB " & jobNumber & " SUBMITTED")
        End Function

#End Region

#Region "36 application dates"

        ' appdates.txt: year(2) fy_no(2) application date(8) fiscal year begin(8) fiscal year end(8), dates yyyyMMdd.
        Private Function GetApplicationDates(ByVal year As String) As ServerReply
            For Each line As String In ReadTable(APPDATES_FILE)
                If SameNumber(Field(line, 1, 2), year) Then
                    Dim record As String = Fixed(Field(line, 3, 2), 2) & Fixed(Field(line, 5, 8), 8) & Fixed(Field(line, 13, 8), 8) & Fixed(Field(line, 21, 8), 8)
                    Return New ServerReply(STATUS_COMPLETE, New List(Of String) From {record})
                End If
            Next
            Return New ServerReply(STATUS_FAILED, "FISCAL YEAR " & year.Trim & " NOT FOUND")
        End Function

#End Region

#Region "38 file checks"

        ' files.txt: group(20, blank for a plain host file) name(30) created(8) modified(8) modified time(8)
        ' creator(8) record count(10) record size(6). The record sent back is the line from the name on.

        ''' <summary>The file record (name .. record size, 78 characters) of a file, or Nothing.</summary>
        Friend Function FileRecord(ByVal group As String, ByVal fileName As String) As String
            For Each line As String In ReadTable(FILES_FILE)
                If String.Equals(Field(line, 1, 20), group.Trim, StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(Field(line, 21, 30), fileName.Trim, StringComparison.OrdinalIgnoreCase) Then
                    Return Fixed(Mid(line.PadRight(98), 21), 78)
                End If
            Next
            Return Nothing
        End Function

        Private Function CheckFile(ByVal fileName As String) As ServerReply
            Dim record As String = FileRecord("", fileName)
            If record Is Nothing Then Return New ServerReply(STATUS_FAILED, "FILE NOT FOUND: " & fileName.Trim)
            Return New ServerReply(STATUS_COMPLETE, New List(Of String) From {record})
        End Function

        Private Function CheckFilesInGroups(ByVal data As String) As ServerReply
            Const GROUPS As Integer = 5
            Const GROUP_ENTRY_SIZE As Integer = 22
            Const NAME_SIZE As Integer = 20
            Dim groupNames As New List(Of String)
            For i As Integer = 0 To GROUPS - 1
                Dim groupName As String = Field(data, i * GROUP_ENTRY_SIZE + 1, 20)
                If groupName <> "" Then groupNames.Add(groupName)
            Next
            Dim countText As String = Field(data, GROUPS * GROUP_ENTRY_SIZE + 1, 4)
            If Not IsNumeric(countText) Then Return New ServerReply(STATUS_FAILED, "INVALID FILE COUNT")
            Dim fileCount As Integer = CInt(countText)
            Dim namesStart As Integer = GROUPS * GROUP_ENTRY_SIZE + 5
            For i As Integer = 0 To fileCount - 1
                Dim fileName As String = Field(data, namesStart + i * NAME_SIZE, NAME_SIZE)
                Dim found As Boolean = False
                For Each groupName As String In groupNames
                    If FileRecord(groupName, fileName) IsNot Nothing Then found = True : Exit For
                Next
                If Not found Then Return New ServerReply(STATUS_FAILED, "FILE NOT FOUND: " & fileName)
            Next
            Return New ServerReply(STATUS_COMPLETE, fileCount.ToString("0000") & " FILES FOUND")
        End Function

#End Region

#Region "39 transactions"

        ' transactions.txt: district(2) year(2) type(2) number(10), the transaction numbers on file.
        Private Function FindTransaction(ByVal data As String) As ServerReply
            Dim district As String = Field(data, 1, 2)
            Dim year As String = Field(data, 3, 2)
            Dim transactionType As String = Field(data, 5, 2)
            Dim number As String = If(data.Length > 6, data.Substring(6).Trim, "")
            For Each line As String In ReadTable(TRANSACTION_FILE)
                If SameNumber(Field(line, 1, 2), district) AndAlso SameNumber(Field(line, 3, 2), year) AndAlso
                   Field(line, 5, 2) = transactionType AndAlso SameNumber(Field(line, 7, 10), number) Then
                    Return New ServerReply(STATUS_COMPLETE, New List(Of String) From {Fixed(line, 16)})
                End If
            Next
            Return New ServerReply(STATUS_FAILED, transactionType & " " & number & " NOT FOUND")
        End Function

#End Region

#Region "60 account code conversion (GLDSYS D_CONVERSION_HDR / D_CONVERSION_DET)"

        ' conversion_hdr.txt / conversion_det.txt: one D_CONVERSION_HDR / D_CONVERSION_DET record per line,
        ' in the layout of STORAGE_DATA_TYPE.

        Private Function HeaderKey(ByVal rec As D_CONVERSION_HDR) As String
            Return Val(rec.DchDiNo).ToString("00") & "|" & Val(rec.DchYearNo).ToString("00") & "|" & If(rec.DchCnvId, "").Trim
        End Function

        Private Function DetailKey(ByVal rec As D_CONVERSION_DET) As String
            Return Val(rec.DcdDiNo).ToString("00") & "|" & Val(rec.DcdYearNo).ToString("00") & "|" & If(rec.DcdCnvId, "").Trim & "|" & If(rec.DcdAcctclass, "").Trim
        End Function

        ''' <summary>District (3) and full year (4) of a read request; False when they are not numbers.</summary>
        Private Function ParseDistrictYear(ByVal data As String, ByRef district As Integer, ByRef year As Integer) As Boolean
            Dim districtText As String = Field(data, 1, 3)
            Dim yearText As String = Field(data, 4, 4)
            If Not IsNumeric(districtText) OrElse Not IsNumeric(yearText) Then Return False
            district = CInt(districtText)
            year = CInt(yearText) Mod 100
            Return True
        End Function

        Private Function LoadHeaders() As List(Of D_CONVERSION_HDR)
            Dim result As New List(Of D_CONVERSION_HDR)
            For Each line As String In ReadTable(CONVERSION_HDR_FILE)
                Dim rec As New D_CONVERSION_HDR
                result.Add(rec.FromString(line, STORAGE_DATA_TYPE))
            Next
            Return result
        End Function

        Private Function LoadDetails() As List(Of D_CONVERSION_DET)
            Dim result As New List(Of D_CONVERSION_DET)
            For Each line As String In ReadTable(CONVERSION_DET_FILE)
                Dim rec As New D_CONVERSION_DET
                result.Add(rec.FromString(line, STORAGE_DATA_TYPE))
            Next
            Return result
        End Function

        Private Function GetConversionHeaders(ByVal dataType As String, ByVal data As String) As ServerReply
            Dim district, year As Integer
            If Not ParseDistrictYear(data, district, year) Then Return New ServerReply(STATUS_FAILED, "INVALID KEY: " & data)
            Dim records As New List(Of String)
            For Each rec As D_CONVERSION_HDR In LoadHeaders().OrderBy(Function(r) If(r.DchCnvId, "").Trim)
                If Val(rec.DchDiNo) = district AndAlso Val(rec.DchYearNo) = year Then records.Add(rec.AsString(dataType))
            Next
            If records.Count = 0 Then Return New ServerReply(STATUS_FAILED, "NO CONVERSION HEADERS FOUND")
            Return New ServerReply(STATUS_COMPLETE, records)
        End Function

        Private Function GetConversionDetails(ByVal dataType As String, ByVal data As String) As ServerReply
            Dim district, year As Integer
            If Not ParseDistrictYear(data, district, year) Then Return New ServerReply(STATUS_FAILED, "INVALID KEY: " & data)
            Dim conversionId As String = Field(data, 8, 6)
            Dim records As New List(Of String)
            For Each rec As D_CONVERSION_DET In LoadDetails().OrderBy(Function(r) If(r.DcdAcctclass, ""))
                If Val(rec.DcdDiNo) = district AndAlso Val(rec.DcdYearNo) = year AndAlso If(rec.DcdCnvId, "").Trim = conversionId Then
                    records.Add(rec.AsString(dataType))
                End If
            Next
            If records.Count = 0 Then Return New ServerReply(STATUS_FAILED, "NO CONVERSION DETAILS FOUND")
            Return New ServerReply(STATUS_COMPLETE, records)
        End Function

        ''' <summary>
        ''' Splits the data of a save command, count (4) and then count records of recordSize characters, each
        ''' led by its action letter. Returns the reason when the data does not add up, else Nothing.
        ''' </summary>
        Private Function SplitSaveData(ByVal commandInfo As ServerCommandInfo, ByVal recordSize As Integer, ByVal records As List(Of String)) As String
            Dim data As String = If(commandInfo.Data, "")
            If IsNumeric(commandInfo.RecordSize) Then recordSize = CInt(commandInfo.RecordSize)
            If Not IsNumeric(Field(data, 1, 4)) Then Return "INVALID RECORD COUNT"
            Dim count As Integer = CInt(Field(data, 1, 4))
            If data.Length - 4 <> count * recordSize Then Return "RECORD COUNT AND DATA LENGTH DO NOT MATCH"
            For i As Integer = 0 To count - 1
                records.Add(data.Substring(4 + i * recordSize, recordSize))
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Applies action-letter records (A add, U change, D delete) to a keyed table; all or none. Returns
        ''' the reason when one of them cannot be applied, else Nothing.
        ''' </summary>
        Private Function ApplyChanges(Of T)(ByVal table As List(Of T), ByVal changes As List(Of KeyValuePair(Of Char, T)), ByVal keyOf As Func(Of T, String)) As String
            For Each change As KeyValuePair(Of Char, T) In changes
                Dim key As String = keyOf(change.Value)
                Dim index As Integer = table.FindIndex(Function(r) keyOf(r) = key)
                Select Case change.Key
                    Case "A"c
                        If index >= 0 Then Return "RECORD ALREADY EXISTS: " & key.Replace("|", " ")
                        table.Add(change.Value)
                    Case "U"c
                        If index < 0 Then Return "RECORD NOT FOUND: " & key.Replace("|", " ")
                        table(index) = change.Value
                    Case "D"c
                        If index < 0 Then Return "RECORD NOT FOUND: " & key.Replace("|", " ")
                        table.RemoveAt(index)
                    Case Else
                        Return "INVALID ACTION: " & change.Key
                End Select
            Next
            Return Nothing
        End Function

        ''' <summary>The server stamps each record it adds or changes with the user and the time (HHMMSSCC).</summary>
        Private Sub StampAudit(ByRef auditId As String, ByRef auditDate As Date, ByRef auditTime As Integer)
            auditId = UserName
            auditDate = Date.Today
            auditTime = CInt(Date.Now.ToString("HHmmssff"))
        End Sub

        Private Function SaveConversionHeaders(ByVal dataType As String, ByVal commandInfo As ServerCommandInfo) As ServerReply
            Dim records As New List(Of String)
            Dim reason As String = SplitSaveData(commandInfo, D_CONVERSION_HDR.GetSize(dataType) + 1, records)
            If reason IsNot Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            Dim changes As New List(Of KeyValuePair(Of Char, D_CONVERSION_HDR))
            For Each record As String In records
                Dim rec As D_CONVERSION_HDR = (New D_CONVERSION_HDR).FromString(record.Substring(1), dataType)
                If record(0) <> "D"c Then StampAudit(rec.DchAuditId, rec.DchAuditDate, rec.DchAuditTime)
                changes.Add(New KeyValuePair(Of Char, D_CONVERSION_HDR)(record(0), rec))
            Next
            Dim table As List(Of D_CONVERSION_HDR) = LoadHeaders()
            reason = ApplyChanges(table, changes, AddressOf HeaderKey)
            If reason IsNot Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            WriteTable(CONVERSION_HDR_FILE, table.Select(Function(r) r.AsString(STORAGE_DATA_TYPE)))
            Return New ServerReply(STATUS_COMPLETE, records.Count.ToString("0000") & " RECORDS UPDATED")
        End Function

        Private Function SaveConversionDetails(ByVal dataType As String, ByVal commandInfo As ServerCommandInfo) As ServerReply
            Dim records As New List(Of String)
            Dim reason As String = SplitSaveData(commandInfo, D_CONVERSION_DET.GetSize(dataType) + 1, records)
            If reason IsNot Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            Dim changes As New List(Of KeyValuePair(Of Char, D_CONVERSION_DET))
            For Each record As String In records
                Dim rec As D_CONVERSION_DET = (New D_CONVERSION_DET).FromString(record.Substring(1), dataType)
                If record(0) <> "D"c Then StampAudit(rec.DcdAuditId, rec.DcdAuditDate, rec.DcdAuditTime)
                changes.Add(New KeyValuePair(Of Char, D_CONVERSION_DET)(record(0), rec))
            Next
            Dim table As List(Of D_CONVERSION_DET) = LoadDetails()
            reason = ApplyChanges(table, changes, AddressOf DetailKey)
            If reason IsNot Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            WriteTable(CONVERSION_DET_FILE, table.Select(Function(r) r.AsString(STORAGE_DATA_TYPE)))
            Return New ServerReply(STATUS_COMPLETE, records.Count.ToString("0000") & " RECORDS UPDATED")
        End Function

#End Region

#Region "63 preset categories"

        ' presetcategories.txt: code(4) name(30).
        Private Const PRESET_RECORD_SIZE As Integer = 34
        Private Const PRESET_UPDATE_RECORD_SIZE As Integer = 35

        Private Function GetPresetCategories() As ServerReply
            Dim records As New List(Of String)
            For Each line As String In ReadTable(PRESET_CATEGORY_FILE).OrderBy(Function(l) Field(l, 1, 4))
                records.Add(Fixed(Field(line, 1, 4), 4) & Fixed(Field(line, 5, 30), 30))
            Next
            If records.Count = 0 Then Return New ServerReply(STATUS_FAILED, "NO PRESET CATEGORIES FOUND")
            Return New ServerReply(STATUS_COMPLETE, records)
        End Function

        Private Function StartPresetCategoryUpdate() As ServerReply
            _PresetUpdate = New List(Of String)
            _PresetUpdateError = Nothing
            Return New ServerReply(STATUS_STARTED, "UPDATE STARTED")
        End Function

        Private Function ReceivePresetCategoryBlock(ByVal data As String) As ServerReply
            If _PresetUpdate Is Nothing Then Return New ServerReply(STATUS_FAILED, "NO UPDATE STARTED")
            If data.Length = 0 OrElse data.Length Mod PRESET_UPDATE_RECORD_SIZE <> 0 Then
                _PresetUpdateError = "INVALID RECORD LENGTH"
                Return New ServerReply(STATUS_FAILED, _PresetUpdateError)
            End If
            For i As Integer = 0 To data.Length \ PRESET_UPDATE_RECORD_SIZE - 1
                _PresetUpdate.Add(data.Substring(i * PRESET_UPDATE_RECORD_SIZE, PRESET_UPDATE_RECORD_SIZE))
            Next
            Return New ServerReply(STATUS_IN_PROGRESS, _PresetUpdate.Count.ToString("0000") & " RECORDS RECEIVED")
        End Function

        Private Function EndPresetCategoryUpdate() As ServerReply
            If _PresetUpdate Is Nothing Then Return New ServerReply(STATUS_FAILED, "NO UPDATE STARTED")
            Dim received As List(Of String) = _PresetUpdate
            Dim receiveError As String = _PresetUpdateError
            _PresetUpdate = Nothing
            _PresetUpdateError = Nothing
            If receiveError IsNot Nothing Then Return New ServerReply(STATUS_FAILED, receiveError)

            Dim changes As New List(Of KeyValuePair(Of Char, String))
            For Each record As String In received
                changes.Add(New KeyValuePair(Of Char, String)(record(0), record.Substring(1)))
            Next
            Dim table As List(Of String) = ReadTable(PRESET_CATEGORY_FILE).Select(Function(l) Fixed(Field(l, 1, 4), 4) & Fixed(Field(l, 5, 30), 30)).ToList
            Dim reason As String = ApplyChanges(table, changes, Function(r) Field(r, 1, 4))
            If reason IsNot Nothing Then Return New ServerReply(STATUS_FAILED, reason)
            WriteTable(PRESET_CATEGORY_FILE, table.OrderBy(Function(r) Field(r, 1, 4)))
            Return New ServerReply(STATUS_COMPLETE, received.Count.ToString("0000") & " RECORDS UPDATED")
        End Function

#End Region

    End Module

End Namespace

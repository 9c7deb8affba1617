' Stand-in for the maker's framework library: GlobalServerCalls, the calls that ask the GL/job server
' for batches, odometers, buyer and commodity codes, requisitions, control files, file details, UTR
' data and uploads, PO print history and reprints. Each call answers from the tables of the in-process
' stand-in server (StandInServer.vb, data/server/*.txt; changed tables in <WorkFolder>/server) and
' returns when the answer is there. A reprint is queued in the job server's queue (<WorkFolder>/jobqueue.txt).
'
' Tables (fixed width, one record per line, dates yyyyMMdd):
'   batchenvironments.txt district(2) year(2) batching(1: R standard with revolving batch, N no batching)
'   batches.txt           district(2) year(2) batch(4) type(1) status(8) description(30) opened(8) closed(8)
'                         held(8) released(8) paid(8) audit id(8)
'   odometers.txt         district(2) year(2) odometer(2) program(8) autonumber(1 Y/N) next number(10)
'   buyers.txt            district(2) buyer code(4) buyer name(30)
'   commodities.txt       one M_COMMODITY record: district(2) commodity code(12) commodity name(30)
'   requisitions.txt      district(2) year(2) PO number(6) requisition number(6)
'   controlfiles.txt      control file(20) report format(10) template(30) last update(10)
'   pohistory.txt         district(2) year(2) type(2: PO, CO) PO number(6) batch(6) key(12) loaded(8)
'   utrcoa.txt            district(2) year(2) updated(8) time(6 HHmmss) user(8) records(8)
'   utrpy.txt             district(2) pre-list year(4) last report year(4) last file created year(4)
'   utrsp.txt             district(2) year(2) pre-list from(8) pre-list to(8) submission from(8) submission to(8)
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.StandIn
Imports TELTANORSystem.TELTANORNetBase

Public Module GlobalServerCalls

    Private Const BATCH_ENVIRONMENT_FILE As String = "batchenvironments.txt"
    Private Const BATCH_FILE As String = "batches.txt"
    Private Const ODOMETER_FILE As String = "odometers.txt"
    Private Const BUYER_FILE As String = "buyers.txt"
    Private Const COMMODITY_FILE As String = "commodities.txt"
    Private Const REQUISITION_FILE As String = "requisitions.txt"
    Private Const CONTROL_FILE_FILE As String = "controlfiles.txt"
    Private Const PO_HISTORY_FILE As String = "pohistory.txt"
    Private Const UTRCOA_FILE As String = "utrcoa.txt"
    Private Const UTRPY_FILE As String = "utrpy.txt"
    Private Const UTRSP_FILE As String = "utrsp.txt"

#Region "Types"

    Public Class BatchEnvironment
        Public Enum BatchTypes
            NONE
            StandardRevolving
            NoBatching
        End Enum

        Public Property BatchType As BatchTypes = BatchTypes.NONE
    End Class

    Public Class GetBatchEnvironmentParms
        Public Property District As String
        Public Property FiscalYear As String
        ''' <summary>True: a district and year without a batch environment raise an error; False: the result is empty.</summary>
        Public Property ThrowOnError As Boolean

        Public Sub New(ByVal district As String, ByVal fiscalYear As String)
            Me.New(district, fiscalYear, True)
        End Sub

        Public Sub New(ByVal district As String, ByVal fiscalYear As String, ByVal throwOnError As Boolean)
            Me.District = district
            Me.FiscalYear = fiscalYear
            Me.ThrowOnError = throwOnError
        End Sub
    End Class

    ''' <summary>An open batch as the batch lists show it.</summary>
    Public Class BatchMetaData
        Public Property BatchNumber As String
        Public Property BatchType As String
        Public Property Description As String
    End Class

    Public Class GetOpenBatchesParms
        Public Property District As String
        Public Property FiscalYear As String

        Public Sub New(ByVal district As String, ByVal fiscalYear As String)
            Me.District = district
            Me.FiscalYear = fiscalYear
        End Sub
    End Class

    ''' <summary>A batch record of the AP batch file.</summary>
    Public Class APBatch
        Public Property No As String
        Public Property Type As String
        Public Property Status As String
        Public Property Description As String
    End Class

    Public Class BatchRecord
        Public Property Value As APBatch
    End Class

    Public Class GetBatchRecordParms
        Public Property District As String
        Public Property Year As String
        Public Property BatchNumber As String

        Public Sub New(ByVal district As String, ByVal year As String, ByVal batchNumber As String)
            Me.District = district
            Me.Year = year
            Me.BatchNumber = batchNumber
        End Sub
    End Class

    ''' <summary>The batch search criteria; a blank criterion selects every batch.</summary>
    Public Class BatchSearchParms
        Public Property BatchBegin As String
        Public Property BatchEnd As String
        ''' <summary>Up to 50 two-digit districts to search besides District.</summary>
        Public Property DiArray As String
        Public Property District As String
        Public Property Year As String
        Public Property Description As String
        Public Property Type As String
        Public Property Status As String
        Public Property DateOpenedBegin As String
        Public Property DateOpenedEnd As String
        Public Property DateClosedBegin As String
        Public Property DateClosedEnd As String
        Public Property DateHeldBegin As String
        Public Property DateHeldEnd As String
        Public Property DateReleasedBegin As String
        Public Property DateReleasedEnd As String
        Public Property DatePaidBegin As String
        Public Property DatePaidEnd As String
        Public Property AuditId As String
        Public Property OverrideDD As String
    End Class

    ''' <summary>One batch found by BatchSearch.</summary>
    Public Class BatchSearchResult
        Public Property APBatch As APBatch
    End Class

    ''' <summary>An odometer (automatic numbering) as IsAutonumberOn found it.</summary>
    Public Class CheckOdometerResult
        Public Property OdometerNumber As String = ""
    End Class

    Public Class BuyerCode
        Public Property bn As String = ""
        Public Property BuyerName As String = ""
    End Class

    Public Class Requisition
        Public Property RequisitionNumber As String
    End Class

    ''' <summary>One entry of a report control file.</summary>
    Public Class ControlFile
        Public Property Format As String
        Public Property Template As String
        Public Property Updated As String
    End Class

    ''' <summary>The details of a file on the host, from the record the file check (38/01) returns.</summary>
    Public Class CheckFileSpecs
        Public Property CreateDate As Date
        Public Property ModifiedDate As Date
        Public Property ModifiedTime As String
        Public Property Creator As String
        Public Property Numrecs As Integer
        Public Property Recsize As Integer

        ''' <summary>fileRecord: name(30) created(8) modified(8) modified time(8) creator(8) record count(10) record size(6).</summary>
        Public Sub New(ByVal fileRecord As String)
            CreateDate = StandInServer.TableDate(StandInServer.Field(fileRecord, 31, 8))
            ModifiedDate = StandInServer.TableDate(StandInServer.Field(fileRecord, 39, 8))
            ModifiedTime = StandInServer.Field(fileRecord, 47, 8)
            Creator = StandInServer.Field(fileRecord, 55, 8)
            Numrecs = CInt(Val(StandInServer.Field(fileRecord, 63, 10)))
            Recsize = CInt(Val(StandInServer.Field(fileRecord, 73, 6)))
        End Sub
    End Class

    Public Enum FileUpdateMode
        N
        Y
    End Enum

    Public Class FileUploadOrInfoRequest
        Public Property FY As String
        Public Property FileData As String
        Public Property NoOfRecordsSent As Integer
        ''' <summary>Y: the records sent replace the year's file; N: only its details are asked for.</summary>
        Public Property UpdateMode As FileUpdateMode
    End Class

    Public Class FileInfoRequestResult
        Public Property FileInfoFound As Boolean
        Public Property LastUpdateInfo As String = ""
    End Class

    Public Class UTRPYData
        Public Property LastPreListFY As String = ""
        Public Property LastFileCreatedFY As String = ""
        Public Property ErrorOccurred As Boolean
        Public Property ErrorMsg As String = ""
    End Class

    Public Class UTRSPData
        Public Property FiscalYear As String
        Public Property PrelistFrom As Date
        Public Property PrelistTo As Date
        Public Property SubmissionFrom As Date
        Public Property SubmissionTo As Date
        Public Property DBError As String = ""
    End Class

    ''' <summary>A reprint of purchase orders or change orders, by batch or by the keys of printed orders.</summary>
    Public Class POorPOCOData
        Public Enum PrintType
            PuchaseOrder
            ChangeOrder
            ChangeOrderDetailed
        End Enum

        Public Property District As String
        Public Property FiscalYear As String
        Public Property BatchNumber As String
        Public Property FormatCode As String
        Public Property TypeToPrint As PrintType
        Public Property POKey As New List(Of String)
        ''' <summary>The job number of the queued reprint.</summary>
        Public Property JobNumber As String = ""
    End Class

    ''' <summary>A search of the PO print history; the rows found go to ResultsDatatable.</summary>
    Public Class SearchLookupData
        Public Enum PrintType
            PuchaseOrder
            ChangeOrder
        End Enum

        Public Property District As String
        Public Property FiscalYear As String
        Public Property PONumber As String
        Public Property BatchNumber As String
        Public Property TypeToPrint As PrintType
        Public Property ResultsDatatable As DataTable
        Public Property DBError As String = ""
    End Class

#End Region

#Region "Results of the last call"

    ''' <summary>The batches the last BatchSearch found.</summary>
    Public Property _BatchSearchData As BatchSearchResult() = New BatchSearchResult() {}
    Public Property _BatchSearchDataRecordCount As Integer
    ''' <summary>The odometer the last IsAutonumberOn looked at.</summary>
    Public Property _CheckOdometerResult As New CheckOdometerResult

#End Region

#Region "Helpers"

    Private Function Field(ByVal line As String, ByVal start As Integer, ByVal length As Integer) As String
        Return StandInServer.Field(line, start, length)
    End Function

    Private Function SameNumber(ByVal a As String, ByVal b As String) As Boolean
        Return StandInServer.SameNumber(a, b)
    End Function

    ''' <summary>Two fiscal years are the same year: "26" and "2026" match.</summary>
    Private Function SameYear(ByVal a As String, ByVal b As String) As Boolean
        a = If(a, "").Trim
        b = If(b, "").Trim
        If IsNumeric(a) AndAlso IsNumeric(b) Then Return CLng(a) Mod 100 = CLng(b) Mod 100
        Return a = b
    End Function

    Private Function IsBlank(ByVal value As String) As Boolean
        Return value Is Nothing OrElse value.Trim = ""
    End Function

    ''' <summary>A date criterion as sent (yyyyMMdd or any date text); Nothing when blank or not a date.</summary>
    Private Function CriterionDate(ByVal value As String) As Date?
        If IsBlank(value) Then Return Nothing
        Dim result As Date = StandInServer.TableDate(value)
        If result <> Date.MinValue Then Return result
        If IsDate(value.Trim) Then Return CDate(value.Trim)
        Return Nothing
    End Function

    Private Function InDateRange(ByVal value As Date, ByVal rangeBegin As String, ByVal rangeEnd As String) As Boolean
        Dim fromDate As Date? = CriterionDate(rangeBegin)
        Dim toDate As Date? = CriterionDate(rangeEnd)
        If fromDate.HasValue AndAlso value < fromDate.Value Then Return False
        If toDate.HasValue AndAlso value > toDate.Value Then Return False
        Return True
    End Function

    Private Function SignedInDistrict() As String
        Return TELTANORClass.UserDiNo
    End Function

#End Region

#Region "Batches"

    Public Function GetBatchEnvironments(ByVal socketProxy As TELTANORSocketProxy, ByVal parms As GetBatchEnvironmentParms) As BatchEnvironment()
        For Each line As String In StandInServer.ReadTable(BATCH_ENVIRONMENT_FILE)
            If SameNumber(Field(line, 1, 2), parms.District) AndAlso SameYear(Field(line, 3, 2), parms.FiscalYear) Then
                Dim environment As New BatchEnvironment
                Select Case Field(line, 5, 1)
                    Case "R" : environment.BatchType = BatchEnvironment.BatchTypes.StandardRevolving
                    Case "N" : environment.BatchType = BatchEnvironment.BatchTypes.NoBatching
                End Select
                Return New BatchEnvironment() {environment}
            End If
        Next
        If parms.ThrowOnError Then
            Throw New ApplicationException("No batch environment for district " & parms.District & " year " & parms.FiscalYear)
        End If
        Return New BatchEnvironment() {}
    End Function

    Private Function ReadBatch(ByVal line As String) As APBatch
        Dim batch As New APBatch
        batch.No = Field(line, 5, 4)
        batch.Type = Field(line, 9, 1)
        batch.Status = Field(line, 10, 8)
        batch.Description = Field(line, 18, 30)
        Return batch
    End Function

    ''' <summary>The open batches of a district and year, by batch number.</summary>
    Public Function GetOpenBatches(ByVal socketProxy As TELTANORSocketProxy, ByVal parms As GetOpenBatchesParms) As BatchMetaData()
        Dim result As New List(Of BatchMetaData)
        For Each line As String In StandInServer.ReadTable(BATCH_FILE).OrderBy(Function(l) Field(l, 5, 4))
            If SameNumber(Field(line, 1, 2), parms.District) AndAlso SameYear(Field(line, 3, 2), parms.FiscalYear) Then
                Dim batch As APBatch = ReadBatch(line)
                If batch.Status = "OPEN" Then
                    result.Add(New BatchMetaData With {.BatchNumber = batch.No, .BatchType = batch.Type, .Description = batch.Description})
                End If
            End If
        Next
        Return result.ToArray
    End Function

    ''' <summary>The batch with the given number, or Nothing.</summary>
    Public Function GetBatchRecord(ByVal socketProxy As TELTANORSocketProxy, ByVal parms As GetBatchRecordParms) As BatchRecord
        For Each line As String In StandInServer.ReadTable(BATCH_FILE)
            If SameNumber(Field(line, 1, 2), parms.District) AndAlso SameYear(Field(line, 3, 2), parms.Year) AndAlso
               SameNumber(Field(line, 5, 4), parms.BatchNumber) Then
                Return New BatchRecord With {.Value = ReadBatch(line)}
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Finds the batches that meet every non-blank criterion; the result goes to _BatchSearchData.</summary>
    Public Sub BatchSearch(ByVal socketProxy As TELTANORSocketProxy, ByVal parms As BatchSearchParms)
        Dim districts As New List(Of String) From {parms.District}
        If Not IsBlank(parms.DiArray) Then
            For i As Integer = 1 To parms.DiArray.Length Step 2
                If Mid(parms.DiArray, i, 2).Trim <> "" Then districts.Add(Mid(parms.DiArray, i, 2).Trim)
            Next
        End If

        Dim found As New List(Of BatchSearchResult)
        For Each line As String In StandInServer.ReadTable(BATCH_FILE).OrderBy(Function(l) Field(l, 5, 4))
            Dim batch As APBatch = ReadBatch(line)
            If Not districts.Any(Function(d) SameNumber(Field(line, 1, 2), d)) Then Continue For
            If Not IsBlank(parms.Year) AndAlso Not SameYear(Field(line, 3, 2), parms.Year) Then Continue For
            If Not IsBlank(parms.BatchBegin) AndAlso Val(batch.No) < Val(parms.BatchBegin) Then Continue For
            If Not IsBlank(parms.BatchEnd) AndAlso Val(batch.No) > Val(parms.BatchEnd) Then Continue For
            If Not IsBlank(parms.Description) AndAlso batch.Description.IndexOf(parms.Description.Trim, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
            If Not IsBlank(parms.Type) AndAlso batch.Type <> parms.Type.Trim Then Continue For
            If Not IsBlank(parms.Status) AndAlso batch.Status <> parms.Status.Trim Then Continue For
            If Not InDateRange(StandInServer.TableDate(Field(line, 48, 8)), parms.DateOpenedBegin, parms.DateOpenedEnd) Then Continue For
            If Not InDateRange(StandInServer.TableDate(Field(line, 56, 8)), parms.DateClosedBegin, parms.DateClosedEnd) Then Continue For
            If Not InDateRange(StandInServer.TableDate(Field(line, 64, 8)), parms.DateHeldBegin, parms.DateHeldEnd) Then Continue For
            If Not InDateRange(StandInServer.TableDate(Field(line, 72, 8)), parms.DateReleasedBegin, parms.DateReleasedEnd) Then Continue For
            If Not InDateRange(StandInServer.TableDate(Field(line, 80, 8)), parms.DatePaidBegin, parms.DatePaidEnd) Then Continue For
            If Not IsBlank(parms.AuditId) AndAlso Field(line, 88, 8) <> parms.AuditId.Trim Then Continue For
            found.Add(New BatchSearchResult With {.APBatch = batch})
        Next
        _BatchSearchData = found.ToArray
        _BatchSearchDataRecordCount = found.Count
    End Sub

    ''' <summary>
    ''' Whether automatic numbering is on for an odometer of a program (e.g. "BD" of BCUPDT). The odometer
    ''' itself goes to _CheckOdometerResult.
    ''' </summary>
    Public Function IsAutonumberOn(ByVal district As String, ByVal year As String, ByVal odometer As String, ByVal program As String) As Boolean
        _CheckOdometerResult = New CheckOdometerResult
        For Each line As String In StandInServer.ReadTable(ODOMETER_FILE)
            If SameNumber(Field(line, 1, 2), district) AndAlso SameYear(Field(line, 3, 2), year) AndAlso
               Field(line, 5, 2) = odometer AndAlso Field(line, 7, 8) = program Then
                _CheckOdometerResult.OdometerNumber = Field(line, 16, 10)
                Return Field(line, 15, 1) = "Y"
            End If
        Next
        Return False
    End Function

#End Region

#Region "Purchasing"

    ''' <summary>The buyer codes of a district, by code.</summary>
    Public Function GetBuyerCodes(ByVal district As String) As BuyerCode()
        Dim result As New List(Of BuyerCode)
        For Each line As String In StandInServer.ReadTable(BUYER_FILE).OrderBy(Function(l) Field(l, 3, 4))
            If SameNumber(Field(line, 1, 2), district) Then
                result.Add(New BuyerCode With {.bn = Field(line, 3, 4), .BuyerName = Field(line, 7, 30)})
            End If
        Next
        Return result.ToArray
    End Function

    ''' <summary>The commodity codes of a district, by code.</summary>
    Public Function GetCommodityCodes(ByVal district As String) As M_COMMODITY()
        Dim result As New List(Of M_COMMODITY)
        For Each line As String In StandInServer.ReadTable(COMMODITY_FILE)
            Dim commodity As New M_COMMODITY(line)
            If SameNumber(commodity.CmtDist, district) Then result.Add(commodity)
        Next
        Return result.OrderBy(Function(c) c.CmtCode).ToArray
    End Function

    ''' <summary>The requisition a purchase order was made from, or Nothing.</summary>
    Public Function GetRequisition(ByVal district As String, ByVal year As String, ByVal poNumber As String) As Requisition
        For Each line As String In StandInServer.ReadTable(REQUISITION_FILE)
            If SameNumber(Field(line, 1, 2), district) AndAlso SameYear(Field(line, 3, 2), year) AndAlso SameNumber(Field(line, 5, 6), poNumber) Then
                Return New Requisition With {.RequisitionNumber = Field(line, 11, 6)}
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>The printed purchase orders or change orders that meet the criteria; False and DBError when none.</summary>
    Public Function SearchHistory(ByVal data As SearchLookupData) As Boolean
        Dim typeCode As String = If(data.TypeToPrint = SearchLookupData.PrintType.ChangeOrder, "CO", "PO")
        Dim table As New DataTable("History")
        table.Columns.Add("Checked", GetType(Boolean))
        table.Columns.Add("District", GetType(String))
        table.Columns.Add("Year", GetType(String))
        table.Columns.Add("PONumber", GetType(String))
        table.Columns.Add("BatchNumber", GetType(String))
        table.Columns.Add("Key", GetType(String))
        table.Columns.Add("LoadedDate", GetType(String))
        table.Columns.Add("Type", GetType(String))

        For Each line As String In StandInServer.ReadTable(PO_HISTORY_FILE)
            If Not SameNumber(Field(line, 1, 2), data.District) OrElse Not SameYear(Field(line, 3, 2), data.FiscalYear) Then Continue For
            If Field(line, 5, 2) <> typeCode Then Continue For
            If Not IsBlank(data.PONumber) AndAlso Not SameNumber(Field(line, 7, 6), data.PONumber) Then Continue For
            If Not IsBlank(data.BatchNumber) AndAlso Not SameNumber(Field(line, 13, 6), data.BatchNumber) Then Continue For
            Dim loaded As Date = StandInServer.TableDate(Field(line, 31, 8))
            table.Rows.Add(False, Field(line, 1, 2), Field(line, 3, 2), Field(line, 7, 6), Field(line, 13, 6), Field(line, 19, 12),
                           If(loaded = Date.MinValue, "", loaded.ToString("MM/dd/yyyy")),
                           If(typeCode = "CO", "Change Order", "Purchase Order"))
        Next
        table.AcceptChanges()

        If table.Rows.Count = 0 Then
            data.DBError = "No print history found"
            Return False
        End If
        data.ResultsDatatable = table
        Return True
    End Function

    ''' <summary>
    ''' Queues the reprint job: "REPRINT" (10) type (3: PO, CO, COD) district (2) year (2) batch (6)
    ''' format (2) key count (4) and the keys (12 each). False when neither a batch nor a key is given.
    ''' </summary>
    Public Function RunReprintReport(ByVal data As POorPOCOData) As Boolean
        If IsBlank(data.BatchNumber) AndAlso data.POKey.Count = 0 Then Return False
        Dim typeCode As String = "PO"
        Select Case data.TypeToPrint
            Case POorPOCOData.PrintType.ChangeOrder : typeCode = "CO"
            Case POorPOCOData.PrintType.ChangeOrderDetailed : typeCode = "COD"
        End Select
        Dim request As New Text.StringBuilder
        request.Append(StandInServer.Fixed("REPRINT", 10))
        request.Append(StandInServer.Fixed(typeCode, 3))
        request.Append(StandInServer.Fixed(If(data.District, "").Trim.PadLeft(2, "0"c), 2))
        request.Append(StandInServer.Fixed(If(data.FiscalYear, "").Trim.PadLeft(2, "0"c), 2))
        request.Append(StandInServer.Fixed(If(data.BatchNumber, "").Trim, 6))
        request.Append(StandInServer.Fixed(If(data.FormatCode, "").Trim, 2))
        request.Append(data.POKey.Count.ToString("0000"))
        For Each key As String In data.POKey
            request.Append(StandInServer.Fixed(key, 12))
        Next
        Dim reason As String = ""
        Dim jobNumber As String = StandInServer.QueueJob(request.ToString, reason)
        If jobNumber Is Nothing Then Return False
        data.JobNumber = jobNumber
        Return True
    End Function

#End Region

#Region "Control files"

    ''' <summary>The entries of a report control file, or Nothing when the file does not exist.</summary>
    Public Function GetControlFiles(ByVal controlFileName As String) As ControlFile()
        Dim result As New List(Of ControlFile)
        For Each line As String In StandInServer.ReadTable(CONTROL_FILE_FILE)
            If String.Equals(Field(line, 1, 20), controlFileName.Trim, StringComparison.OrdinalIgnoreCase) Then
                result.Add(New ControlFile With {.Format = Field(line, 21, 10), .Template = Field(line, 31, 30), .Updated = Field(line, 61, 10)})
            End If
        Next
        If result.Count = 0 Then Return Nothing
        Return result.ToArray
    End Function

#End Region

#Region "UTR (transparency reporting)"

    Private Function UTRCOAInfo(ByVal district As String, ByVal fiscalYear As String) As FileInfoRequestResult
        Dim result As New FileInfoRequestResult
        For Each line As String In StandInServer.ReadTable(UTRCOA_FILE)
            If SameNumber(Field(line, 1, 2), district) AndAlso SameYear(Field(line, 3, 2), fiscalYear) Then
                Dim updated As Date = StandInServer.TableDate(Field(line, 5, 8))
                Dim time As String = Field(line, 13, 6).PadLeft(6, "0"c)
                updated = updated.AddHours(Val(time.Substring(0, 2))).AddMinutes(Val(time.Substring(2, 2))).AddSeconds(Val(time.Substring(4, 2)))
                result.FileInfoFound = True
                result.LastUpdateInfo = updated.ToString("MM/dd/yyyy hh:mm tt") & " by " & Field(line, 19, 8) & " (" & CInt(Val(Field(line, 27, 8))) & " records)"
            End If
        Next
        Return result
    End Function

    ''' <summary>When and by whom the signed-in district's chart of accounts file of the year was last uploaded.</summary>
    Public Function GetUTRCOAFileInfo(ByVal request As FileUploadOrInfoRequest) As FileInfoRequestResult
        Return UTRCOAInfo(SignedInDistrict, request.FY)
    End Function

    ''' <summary>
    ''' With UpdateMode Y, the records replace the signed-in district's chart of accounts file of the year
    ''' ((WorkFolder)/server/utrcoa_(district)_(year).txt) and the upload is recorded. Returns the file's
    ''' details; FileInfoFound is False when nothing was uploaded.
    ''' </summary>
    Public Function UploadUTRCOAFile(ByVal request As FileUploadOrInfoRequest, ByVal records As String()) As FileInfoRequestResult
        Dim district As String = SignedInDistrict()
        If request.UpdateMode <> FileUpdateMode.Y Then Return UTRCOAInfo(district, request.FY)
        If records Is Nothing OrElse records.Length = 0 OrElse Not IsNumeric(request.FY) Then Return New FileInfoRequestResult

        Dim districtKey As String = district.Trim.PadLeft(2, "0"c)
        Dim yearKey As String = (CInt(request.FY) Mod 100).ToString("00")
        StandInServer.WriteTable("utrcoa_" & districtKey & "_" & yearKey & ".txt", records)

        Dim table As List(Of String) = StandInServer.ReadTable(UTRCOA_FILE)
        table.RemoveAll(Function(l) SameNumber(Field(l, 1, 2), districtKey) AndAlso SameYear(Field(l, 3, 2), yearKey))
        Dim now As Date = Date.Now
        table.Add(districtKey & yearKey & now.ToString("yyyyMMdd") & now.ToString("HHmmss") &
                  StandInServer.Fixed(TELTANORClass.UserName, 8) & records.Length.ToString("00000000"))
        StandInServer.WriteTable(UTRCOA_FILE, table)
        Return UTRCOAInfo(district, yearKey)
    End Function

    ''' <summary>The last report and last file created for the signed-in district's pre-list year (four digits).</summary>
    Public Function GetUTRPYData(ByVal fiscalYear As String) As UTRPYData
        Dim result As New UTRPYData
        If IsBlank(fiscalYear) OrElse Not IsNumeric(fiscalYear) OrElse fiscalYear.Trim.Length <> 4 Then
            result.ErrorOccurred = True
            result.ErrorMsg = "Invalid pre-list fiscal year: " & fiscalYear
            Return result
        End If
        For Each line As String In StandInServer.ReadTable(UTRPY_FILE)
            If SameNumber(Field(line, 1, 2), SignedInDistrict) AndAlso SameNumber(Field(line, 3, 4), fiscalYear) Then
                result.LastPreListFY = Field(line, 7, 4)
                result.LastFileCreatedFY = Field(line, 11, 4)
            End If
        Next
        Return result
    End Function

    ''' <summary>The pre-list and submission periods of the signed-in district's year; False and DBError when there are none.</summary>
    Public Function GetUTRSPData(ByVal data As UTRSPData) As Boolean
        For Each line As String In StandInServer.ReadTable(UTRSP_FILE)
            If SameNumber(Field(line, 1, 2), SignedInDistrict) AndAlso SameYear(Field(line, 3, 2), data.FiscalYear) Then
                data.PrelistFrom = StandInServer.TableDate(Field(line, 5, 8))
                data.PrelistTo = StandInServer.TableDate(Field(line, 13, 8))
                data.SubmissionFrom = StandInServer.TableDate(Field(line, 21, 8))
                data.SubmissionTo = StandInServer.TableDate(Field(line, 29, 8))
                Return True
            End If
        Next
        data.DBError = "No UTR submission periods found for fiscal year " & data.FiscalYear
        Return False
    End Function

#End Region

End Module

' Stand-in for the maker's framework library: the proxy to the XDS service and the service behind it,
' in-process. It serves
'   master files: ADDMF asks for one, GetRequestedMF reads every asked one from data/mf/<NAME>.txt (one
'     fixed-width record per line, in the layout of the record class) and reports DoneGettingMF through
'     the message loop; SetupMF, SetSelection and SetListDisplay describe which records and which key
'     fields a load wants, ReturnMFAsObjectDictionary / ReturnMFAsDataTable hand the records out;
'   settings: data/settings.txt (GROUP|KEY|VALUE|DESCRIPTION lines) with the user's saved settings over
'     them, saved by UpdateSettings to (WorkFolder)/settings_<user>_<system>_<program>.txt, same layout;
'   module and task security: data/usersec.txt lines USER|TASK|SYSTEM/MODULE/TASK|flag and options,
'     e.g. CLERK1|TASK|QFINANCE/NETReportsFin/OPENACCT|Y (the flag is Y or N, options follow it).
Imports System.IO
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    ''' <summary>How ReturnMFAsDataTable is to build its table.</summary>
    Public Class SettingsMFDataTable
        ''' <summary>The selections and key fields of the load (the dictionary given to SetupMF).</summary>
        Public Property SelectionParms As Dictionary(Of String, Object)
        ''' <summary>A record of the master file's class.</summary>
        Public Property targetObject As Object
        Public Property ServerDataType As String
        ''' <summary>Adds a column "Display" with the key fields' text.</summary>
        Public Property CreateDisplayColumn As Boolean
        ''' <summary>The record fields that become columns, in this order.</summary>
        Public FieldsToBeIncluded As String()
        ''' <summary>Adds a column (ReturnObjectColumnName) holding the record itself.</summary>
        Public Property ReturnTheObject As Boolean
        Public Property ReturnObjectColumnName As String
        ''' <summary>Rows ordered by the key fields.</summary>
        Public Property Sorted As Boolean
    End Class

    Public Class TELTANORXDSProxy

        Private Const SETTINGS_FILE As String = "settings.txt"
        ''' <summary>Entry that SetupMF adds to a load's selection dictionary: the master file's name.</summary>
        Private Const MASTER_FILE_ENTRY As String = "MasterFileNET"

#Region "Master files"

        Private Shared ReadOnly _RequestedMF As New List(Of String)
        Private Shared ReadOnly _MasterFiles As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>A record selection: Mid(field, start, length) must equal the value (numbers formatted with valueFormat).</summary>
        Private Class MFSelection
            Friend FieldName As String
            Friend Value As String
            Friend Start As Integer
            Friend Length As Integer
            Friend ValueFormat As String
            Friend Include As Boolean

            Friend Function Matches(ByVal record As IFixedWidthRecord) As Boolean
                Dim part As String = Mid(record.FieldValue(FieldName), Start, Length)
                Dim equal As Boolean = FormatPart(part, ValueFormat).Trim = FormatPart(Value, ValueFormat).Trim
                Return equal = Include
            End Function
        End Class

        ''' <summary>Up to four key fields: each Mid(field, start, length), numbers formatted, followed by its separator.</summary>
        Private Class MFListDisplay
            Friend ReadOnly Parts As New List(Of Object())

            Friend Function KeyOf(ByVal record As IFixedWidthRecord) As String
                Dim key As String = ""
                For Each part As Object() In Parts
                    key &= FormatPart(Mid(record.FieldValue(CStr(part(0))), CInt(part(1)), CInt(part(2))), CStr(part(4))) & CStr(part(3))
                Next
                Return key
            End Function
        End Class

        ''' <summary>A number in the given format (05 with "00"); other text and an empty format leave it as it is.</summary>
        Private Shared Function FormatPart(ByVal value As String, ByVal valueFormat As String) As String
            If valueFormat <> "" AndAlso IsNumeric(value) Then Return CLng(value).ToString(valueFormat)
            Return value
        End Function

        ''' <summary>Asks for a master file (e.g. GLDSYS.DISTRICT) in the next GetRequestedMF.</summary>
        Public Shared Sub ADDMF(ByVal mfName As String, ByVal a2 As String)
            If Not _RequestedMF.Contains(mfName) Then _RequestedMF.Add(mfName)
        End Sub

        ''' <summary>
        ''' Gets every asked master file: through the message loop, each is read from data/mf (MFStatus with
        ''' its name), then DoneGettingMF is raised on the registered XDS callback.
        ''' </summary>
        Public Shared Sub GetRequestedMF()
            Dim requested As New List(Of String)(_RequestedMF)
            _RequestedMF.Clear()
            XDSMessageLoop.Post(
                Sub()
                    For Each mfName As String In requested
                        _MasterFiles(mfName) = StubData.ReadDataLines(Path.Combine("mf", mfName & ".txt"))
                        If TELTANORGlobal.XDSCallBack IsNot Nothing Then TELTANORGlobal.XDSCallBack.ReportMFStatus(Nothing, mfName)
                    Next
                    If TELTANORGlobal.XDSCallBack IsNot Nothing Then TELTANORGlobal.XDSCallBack.ReportDoneGettingMF(Nothing)
                End Sub)
        End Sub

        ''' <summary>Names the master file a load reads: added to the load's selection dictionary.</summary>
        Public Shared Sub SetupMF(ByVal mfName As String, ByVal mfAlias As String, ByVal selectionParms As Dictionary(Of String, Object), ByVal keyField As String, ByVal ParamArray displaySettings As String())
            selectionParms(MASTER_FILE_ENTRY) = mfName
        End Sub

        ''' <summary>A selection for a load's dictionary: records whose field (start, length) equals the value (include) or not.</summary>
        Public Shared Function SetSelection(ByVal fieldName As String, ByVal value As String, ByVal start As Integer, ByVal length As Integer, ByVal valueFormat As String, ByVal include As Boolean) As Object
            Return New MFSelection With {.FieldName = fieldName, .Value = value, .Start = start, .Length = length, .ValueFormat = valueFormat, .Include = include}
        End Function

        ''' <summary>
        ''' The key fields of a load, up to four groups of (field name, start, length, separator, number
        ''' format); a group with a blank field name is unused. The key of a record is its groups' text joined.
        ''' </summary>
        Public Shared Function SetListDisplay(ByVal ParamArray keyFieldGroups As Object()) As Object
            Dim display As New MFListDisplay
            For i As Integer = 0 To keyFieldGroups.Length - 5 Step 5
                If CStr(keyFieldGroups(i)) <> "" Then display.Parts.Add(New Object() {keyFieldGroups(i), keyFieldGroups(i + 1), keyFieldGroups(i + 2), CStr(keyFieldGroups(i + 3)), CStr(keyFieldGroups(i + 4))})
            Next
            Return display
        End Function

        ''' <summary>The records of the load's master file that pass every selection in the dictionary, read as the template's class.</summary>
        Private Shared Function SelectRecords(ByVal selectionParms As Dictionary(Of String, Object), ByVal template As Object) As List(Of IFixedWidthRecord)
            Dim reader As IFixedWidthRecord = DirectCast(template, IFixedWidthRecord)
            Dim result As New List(Of IFixedWidthRecord)
            For Each line As String In _MasterFiles(CStr(selectionParms(MASTER_FILE_ENTRY)))
                Dim record As IFixedWidthRecord = reader.ReadNew(line)
                If selectionParms.Values.OfType(Of MFSelection).All(Function(s) s.Matches(record)) Then result.Add(record)
            Next
            Return result
        End Function

        Private Shared Function KeyFields(ByVal selectionParms As Dictionary(Of String, Object)) As MFListDisplay
            Return selectionParms.Values.OfType(Of MFListDisplay).FirstOrDefault
        End Function

        ''' <summary>The selected records of the load, keyed by the key fields that SetListDisplay named.</summary>
        Public Shared Function ReturnMFAsObjectDictionary(ByVal selectionParms As Dictionary(Of String, Object), ByVal template As Object, ByVal serverDataType As String) As Dictionary(Of String, IMasterfileRetriever)
            Dim keys As MFListDisplay = KeyFields(selectionParms)
            Dim result As New Dictionary(Of String, IMasterfileRetriever)
            For Each record As IFixedWidthRecord In SelectRecords(selectionParms, template)
                result(keys.KeyOf(record)) = DirectCast(record, IMasterfileRetriever)
            Next
            Return result
        End Function

        ''' <summary>The selected records of the load as a table, as the settings describe it.</summary>
        Public Shared Function ReturnMFAsDataTable(ByVal settings As SettingsMFDataTable) As DataTable
            Dim keys As MFListDisplay = KeyFields(settings.SelectionParms)
            Dim records As List(Of IFixedWidthRecord) = SelectRecords(settings.SelectionParms, settings.targetObject)
            If settings.Sorted AndAlso keys IsNot Nothing Then records = records.OrderBy(Function(r) keys.KeyOf(r), StringComparer.Ordinal).ToList

            Dim table As New DataTable
            For Each fieldName As String In settings.FieldsToBeIncluded
                table.Columns.Add(fieldName, GetType(String))
            Next
            If settings.CreateDisplayColumn Then table.Columns.Add("Display", GetType(String))
            If settings.ReturnTheObject Then table.Columns.Add(settings.ReturnObjectColumnName, GetType(Object))

            For Each record As IFixedWidthRecord In records
                Dim row As DataRow = table.NewRow
                For Each fieldName As String In settings.FieldsToBeIncluded
                    row(fieldName) = record.FieldValue(fieldName)
                Next
                If settings.CreateDisplayColumn AndAlso keys IsNot Nothing Then row("Display") = keys.KeyOf(record)
                If settings.ReturnTheObject Then row(settings.ReturnObjectColumnName) = record
                table.Rows.Add(row)
            Next
            Return table
        End Function

#End Region

#Region "Settings"

        Private Shared _DefaultSettings As List(Of SettingsEntryNET)
        Private Shared ReadOnly _SavedSettings As New List(Of SettingsEntryNET)
        Private Shared ReadOnly _PendingUpdates As New List(Of SettingsEntryNET)
        Private Shared _SavedSettingsFile As String

        Private Shared Function ReadSettings(ByVal lines As IEnumerable(Of String)) As List(Of SettingsEntryNET)
            Dim result As New List(Of SettingsEntryNET)
            For Each line As String In lines
                Dim parts As String() = line.Split("|"c)
                If parts.Length < 3 Then Continue For
                result.Add(New SettingsEntryNET With {.Group = parts(0).Trim, .Key = parts(1).Trim, .Value = parts(2), .Description = If(parts.Length > 3, parts(3), "")})
            Next
            Return result
        End Function

        Private Shared Function FindSetting(ByVal entries As List(Of SettingsEntryNET), ByVal group As String, ByVal key As String) As SettingsEntryNET
            Return entries.Find(Function(e) String.Equals(e.Group, group, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(e.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function

        Private Shared ReadOnly Property DefaultSettings As List(Of SettingsEntryNET)
            Get
                If _DefaultSettings Is Nothing Then _DefaultSettings = ReadSettings(StubData.ReadDataLines(SETTINGS_FILE))
                Return _DefaultSettings
            End Get
        End Property

        ''' <summary>
        ''' Reads the user's settings for a system and program: those of data/settings.txt, with the ones the
        ''' user saved over them. Returns every setting.
        ''' </summary>
        Friend Shared Function LoadSettings(ByVal userName As String, ByVal systemName As String, ByVal programName As String) As SettingsEntryNET()
            _SavedSettingsFile = Path.Combine(StubData.WorkFolder, "settings_" & userName & "_" & systemName & "_" & programName & ".txt")
            _SavedSettings.Clear()
            If File.Exists(_SavedSettingsFile) Then _SavedSettings.AddRange(ReadSettings(File.ReadAllLines(_SavedSettingsFile)))
            Dim result As New List(Of SettingsEntryNET)(_SavedSettings)
            result.AddRange(DefaultSettings.Where(Function(d) FindSetting(_SavedSettings, d.Group, d.Key) Is Nothing))
            Return result.ToArray
        End Function

        ''' <summary>The value of a setting: the user's saved one, else the one in data/settings.txt, else the default.</summary>
        Public Shared Function SettingValue(ByVal group As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim entry As SettingsEntryNET = FindSetting(_SavedSettings, group, key)
            If entry Is Nothing Then entry = FindSetting(DefaultSettings, group, key)
            If entry Is Nothing Then Return defaultValue
            Return entry.Value
        End Function

        ''' <summary>
        ''' Queues a setting to be saved by UpdateSettings; startNewUpdate drops what was queued before. An
        ''' entry with a blank group and key deletes the user's saved settings. Returns the number queued.
        ''' </summary>
        Public Shared Function AddSettingsUpdate(ByVal group As String, ByVal key As String, ByVal value As String, ByVal description As String, ByVal startNewUpdate As Boolean) As Integer
            If startNewUpdate Then _PendingUpdates.Clear()
            _PendingUpdates.Add(New SettingsEntryNET With {.Group = group, .Key = key, .Value = value, .Description = description})
            Return _PendingUpdates.Count
        End Function

        ''' <summary>Saves the queued settings to the user's settings file in the work folder.</summary>
        Public Shared Sub UpdateSettings()
            If _SavedSettingsFile Is Nothing Then LoadSettings(TELTANORClass.UserName, "", "")
            For Each update As SettingsEntryNET In _PendingUpdates
                If update.Group = "" AndAlso update.Key = "" Then
                    _SavedSettings.Clear()
                    Continue For
                End If
                Dim entry As SettingsEntryNET = FindSetting(_SavedSettings, update.Group, update.Key)
                If entry Is Nothing Then
                    _SavedSettings.Add(update)
                Else
                    entry.Value = update.Value
                    entry.Description = update.Description
                End If
            Next
            _PendingUpdates.Clear()
            File.WriteAllLines(_SavedSettingsFile, _SavedSettings.Select(Function(e) e.Group & "|" & e.Key & "|" & e.Value & "|" & e.Description))
        End Sub

#End Region

#Region "Module and task security"

        Private Shared ReadOnly _TaskSecurity As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Fetches the user's task security entries whose name starts with the prefix (SYSTEM/MODULE/...).</summary>
        Private Shared Sub FetchTaskSecurity(ByVal namePrefix As String)
            For Each entry As String() In TELTANORClass.UserSecurityEntries("TASK")
                If entry(2).Trim.StartsWith(namePrefix, StringComparison.OrdinalIgnoreCase) Then _TaskSecurity(entry(2).Trim) = entry(3)
            Next
        End Sub

        Public Shared Sub SecurityRequestForModule(ByVal systemName As String, ByVal moduleName As String)
            FetchTaskSecurity(systemName & "/" & moduleName & "/")
        End Sub

        Public Shared Sub SecurityRetrieveForModule(ByVal systemName As String, ByVal moduleName As String)
            FetchTaskSecurity(systemName & "/" & moduleName & "/")
        End Sub

        Public Shared Sub SecurityRetrieveForTask(ByVal systemName As String, ByVal moduleName As String, ByVal taskName As String)
            FetchTaskSecurity(systemName & "/" & moduleName & "/" & taskName)
        End Sub

        ''' <summary>Y or N: whether the task is enabled for the user; "" when its security was not fetched or there is none.</summary>
        Public Shared Function SecurityRetrieveEnabledFlag(ByVal systemName As String, ByVal moduleName As String, ByVal taskName As String) As String
            Dim value As String = Nothing
            If Not _TaskSecurity.TryGetValue(systemName & "/" & moduleName & "/" & taskName, value) Then Return ""
            Return Left(value, 1)
        End Function

        ''' <summary>Characters start to start + length - 1 (1-based) of the task's options, which follow the flag.</summary>
        Public Shared Function SecurityRetrieveTask_Option(ByVal systemName As String, ByVal moduleName As String, ByVal taskName As String, ByVal start As Integer, ByVal length As Integer, ByVal a6 As Boolean) As String
            Dim value As String = Nothing
            If Not _TaskSecurity.TryGetValue(systemName & "/" & moduleName & "/" & taskName, value) Then Return ""
            Return Mid(value, start + 1, length)
        End Function

#End Region

    End Class

    ''' <summary>The older name of the XDS proxy.</summary>
    Public Class QSSXDSProxy
        Inherits TELTANORXDSProxy
    End Class

End Namespace

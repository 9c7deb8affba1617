' Stand-in for the record classes of the maker's GLDSYS database (district, field master, intercompany
' rules, message library, PO types, commodities, program options, account code conversion). Each class
' reads and writes one fixed-width record; the layouts are in the comment above each class, positions
' 1-based. The master files in data/mf/GLDSYS.<CLASS>.txt hold one such record per line.
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.Databases.GLDSYS

    ''' <summary>
    ''' District master, 246 characters: No 1-2, YrNo 3-4, Name 5-34, AcctTitle 35-74, AcNoFields 75-76,
    ''' FundLoc 77-78, SubfundLoc 79-80, Resource 81-82, ObjectLoc 83-84, Program 85-86 (1-based account
    ''' field positions, 0 when none), then 16 account field slots of 10 from 87: field id (4), length (2),
    ''' delimiter after the field (1), type N numeric / A alphanumeric (1), balance sheet Y/N (1),
    ''' fiscal-year controlled 1/0 (1).
    ''' </summary>
    Public Class DISTRICT
        Inherits FixedWidthRecord(Of DISTRICT)

        Private Const FIELD_SLOTS As Integer = 16

        Public Property No As String = ""
        Public Property YrNo As String = ""
        Public Property Name As String = ""
        Public Property AcctTitle As String = ""
        Public Property AcNoFields As Integer
        Public Property FundLoc As Integer
        Public Property SubfundLoc As Integer
        Public Property Resource As Integer
        Public Property ObjectLoc As Integer
        Public Property Program As Integer

        Private ReadOnly _FieldId(FIELD_SLOTS - 1) As String
        Private ReadOnly _FieldLen(FIELD_SLOTS - 1) As Integer
        Private ReadOnly _FieldDelim(FIELD_SLOTS - 1) As Char
        Private ReadOnly _FieldType(FIELD_SLOTS - 1) As String
        Private ReadOnly _FieldBalsheet(FIELD_SLOTS - 1) As String
        Private ReadOnly _FieldFyControl(FIELD_SLOTS - 1) As String

        Public Function AcFieldId(ByVal index As Integer) As String
            Return _FieldId(index)
        End Function

        Public Function AcFieldLen(ByVal index As Integer) As Integer
            Return _FieldLen(index)
        End Function

        Public Function AcFieldDelim(ByVal index As Integer) As Char
            Return _FieldDelim(index)
        End Function

        Public Function AcFieldType(ByVal index As Integer) As String
            Return _FieldType(index)
        End Function

        Public Function AcFieldBalsheet(ByVal index As Integer) As String
            Return _FieldBalsheet(index)
        End Function

        Public Function AcFyControl(ByVal index As Integer) As Object
            Return _FieldFyControl(index)
        End Function

        ''' <summary>Length of an account without delimiters: the lengths of the district's account fields added up.</summary>
        Public ReadOnly Property AcctclassLen As Integer
            Get
                Dim total As Integer = 0
                For i As Integer = 0 To AcNoFields - 1
                    total += _FieldLen(i)
                Next
                Return total
            End Get
        End Property

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            No = reader.Text(2)
            YrNo = reader.Text(2)
            Name = reader.Text(30)
            AcctTitle = reader.Text(40)
            AcNoFields = reader.Number(2)
            FundLoc = reader.Number(2)
            SubfundLoc = reader.Number(2)
            Resource = reader.Number(2)
            ObjectLoc = reader.Number(2)
            Program = reader.Number(2)
            For i As Integer = 0 To FIELD_SLOTS - 1
                _FieldId(i) = reader.Text(4)
                _FieldLen(i) = reader.Number(2)
                _FieldDelim(i) = reader.Text(1)(0)
                _FieldType(i) = reader.Text(1)
                _FieldBalsheet(i) = reader.Text(1)
                _FieldFyControl(i) = reader.Text(1)
            Next
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(No, 2)
            writer.Text(YrNo, 2)
            writer.Text(Name, 30)
            writer.Text(AcctTitle, 40)
            writer.Number(AcNoFields, 2)
            writer.Number(FundLoc, 2)
            writer.Number(SubfundLoc, 2)
            writer.Number(Resource, 2)
            writer.Number(ObjectLoc, 2)
            writer.Number(Program, 2)
            For i As Integer = 0 To FIELD_SLOTS - 1
                writer.Text(_FieldId(i), 4)
                writer.Number(_FieldLen(i), 2)
                writer.Text(_FieldDelim(i), 1)
                writer.Text(_FieldType(i), 1)
                writer.Text(_FieldBalsheet(i), 1)
                writer.Text(_FieldFyControl(i), 1)
            Next
        End Sub
    End Class

    ''' <summary>Account field master, 50 characters: FieldId 1-4, FieldMnemonic 5-6, FieldName 7-36, FieldNameShort 37-48, FieldSize 49-50.</summary>
    Public Class M_FIELD_MASTER
        Inherits FixedWidthRecord(Of M_FIELD_MASTER)

        Public Property FieldId As String = ""
        Public Property FieldMnemonic As String = ""
        Public Property FieldName As String = ""
        Public Property FieldNameShort As String = ""
        Public Property FieldSize As Integer

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            FieldId = reader.Text(4)
            FieldMnemonic = reader.Text(2)
            FieldName = reader.Text(30)
            FieldNameShort = reader.Text(12)
            FieldSize = reader.Number(2)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(FieldId, 4)
            writer.Text(FieldMnemonic, 2)
            writer.Text(FieldName, 30)
            writer.Text(FieldNameShort, 12)
            writer.Number(FieldSize, 2)
        End Sub
    End Class

    ''' <summary>Intercompany rule, 42 characters: IcrlDiNo 1-2, IcrlYrNo 3-4, IcrlRuleId 5-12, IcrlDesc 13-42.</summary>
    Public Class M_IC_RULE
        Inherits FixedWidthRecord(Of M_IC_RULE)

        Public Property IcrlDiNo As String = ""
        Public Property IcrlYrNo As String = ""
        Public Property IcrlRuleId As String = ""
        Public Property IcrlDesc As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            IcrlDiNo = reader.Text(2)
            IcrlYrNo = reader.Text(2)
            IcrlRuleId = reader.Text(8)
            IcrlDesc = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(IcrlDiNo, 2)
            writer.Text(IcrlYrNo, 2)
            writer.Text(IcrlRuleId, 8)
            writer.Text(IcrlDesc, 30)
        End Sub
    End Class

    ''' <summary>
    ''' Message library entry, 412 characters: MsgDist 1-2, MsgType 3-4, MsgId 5-12, then 10 message lines
    ''' of 40 from 13 (MsgTxt(0) 13-52 ... MsgTxt(9) 373-412).
    ''' </summary>
    Public Class D_MSG_LIBRARY
        Inherits FixedWidthRecord(Of D_MSG_LIBRARY)

        Private Const LINES As Integer = 10
        Private Const LINE_LENGTH As Integer = 40

        Public Property MsgDist As String = ""
        Public Property MsgType As String = ""
        Public Property MsgId As String = ""
        Private ReadOnly _MsgTxt(LINES - 1) As String

        ''' <summary>Line index (0 to 9) of the message text, 40 characters.</summary>
        Public Function MsgTxt(ByVal index As Integer) As String
            Return _MsgTxt(index)
        End Function

        ''' <summary>MsgTxt as a field is the whole message text, its lines one after another.</summary>
        Friend Overrides Function FieldValue(ByVal fieldName As String) As String
            If String.Equals(fieldName, "MsgTxt", StringComparison.OrdinalIgnoreCase) Then Return String.Concat(_MsgTxt)
            Return MyBase.FieldValue(fieldName)
        End Function

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            MsgDist = reader.Text(2)
            MsgType = reader.Text(2)
            MsgId = reader.Text(8).TrimEnd()
            For i As Integer = 0 To LINES - 1
                _MsgTxt(i) = reader.Text(LINE_LENGTH)
            Next
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(MsgDist, 2)
            writer.Text(MsgType, 2)
            writer.Text(MsgId, 8)
            For i As Integer = 0 To LINES - 1
                writer.Text(_MsgTxt(i), LINE_LENGTH)
            Next
        End Sub
    End Class

    ''' <summary>PO type, 34 characters: PotDist 1-2, PotType 3-4, PotDesc 5-34.</summary>
    Public Class M_PO_TYPE
        Inherits FixedWidthRecord(Of M_PO_TYPE)

        Public Property PotDist As String = ""
        Public Property PotType As String = ""
        Public Property PotDesc As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            PotDist = reader.Text(2)
            PotType = reader.Text(2)
            PotDesc = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(PotDist, 2)
            writer.Text(PotType, 2)
            writer.Text(PotDesc, 30)
        End Sub
    End Class

    ''' <summary>Commodity code, 44 characters: CmtDist 1-2, CmtCode 3-14, CmtName 15-44.</summary>
    Public Class M_COMMODITY
        Inherits FixedWidthRecord(Of M_COMMODITY)

        Public Property CmtDist As String = ""
        Public Property CmtCode As String = ""
        Public Property CmtName As String = ""

        Public Sub New()
        End Sub

        ''' <summary>A commodity read from its record ("" gives a blank commodity).</summary>
        Public Sub New(ByVal record As String)
            Read(New RecordReader(record))
        End Sub

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            CmtDist = reader.Text(2)
            CmtCode = reader.Text(12)
            CmtName = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(CmtDist, 2)
            writer.Text(CmtCode, 12)
            writer.Text(CmtName, 30)
        End Sub
    End Class

    ''' <summary>Program option, 70 characters: DiNo 1-2 ("00" for all districts), ProgramName 3-10, OptionValue 11-70.</summary>
    Public Class PROGRAM_OPTION
        Inherits FixedWidthRecord(Of PROGRAM_OPTION)

        Public Property DiNo As String = ""
        Public Property ProgramName As String = ""
        Public Property OptionValue As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DiNo = reader.Text(2)
            ProgramName = reader.Text(8)
            OptionValue = reader.Text(60)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DiNo, 2)
            writer.Text(ProgramName, 8)
            writer.Text(OptionValue, 60)
        End Sub
    End Class

    ''' <summary>Cross-system option, 70 characters: DiNo 1-2, OptionId 3-10, OptionValue 11-70.</summary>
    Public Class CSSF_OPTION
        Inherits FixedWidthRecord(Of CSSF_OPTION)

        Public Property DiNo As String = ""
        Public Property OptionId As String = ""
        Public Property OptionValue As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DiNo = reader.Text(2)
            OptionId = reader.Text(8)
            OptionValue = reader.Text(60)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DiNo, 2)
            writer.Text(OptionId, 8)
            writer.Text(OptionValue, 60)
        End Sub
    End Class

    ''' <summary>
    ''' Account code conversion header, 92 characters: DchDiNo 1-2, DchYearNo 3-4, DchCnvId 5-10,
    ''' DchDistNo 11-12, DchYrNo 13-14, DchName 15-44, DchLastUsedDate 45-52 (yyyyMMdd, zeros for none),
    ''' DchLastUsedId 53-60, DchLastUsedTime 61-68 (HHMMSSCC), DchAuditDate 69-76, DchAuditId 77-84,
    ''' DchAuditTime 85-92.
    ''' </summary>
    Public Class D_CONVERSION_HDR
        Inherits FixedWidthRecord(Of D_CONVERSION_HDR)

        Public Property DchDiNo As String = ""
        Public Property DchYearNo As String = ""
        Public Property DchCnvId As String = ""
        Public Property DchDistNo As String = ""
        Public Property DchYrNo As String = ""
        Public Property DchName As String = ""
        Public Property DchLastUsedDate As Date = Date.MinValue
        Public Property DchLastUsedId As String = ""
        Public Property DchLastUsedTime As Integer
        Public Property DchAuditDate As Date = Date.MinValue
        Public Property DchAuditId As String = ""
        Public Property DchAuditTime As Integer

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DchDiNo = reader.Text(2)
            DchYearNo = reader.Text(2)
            DchCnvId = reader.Text(6)
            DchDistNo = reader.Text(2)
            DchYrNo = reader.Text(2)
            DchName = reader.Text(30)
            DchLastUsedDate = reader.DateValue
            DchLastUsedId = reader.Text(8)
            DchLastUsedTime = reader.Number(8)
            DchAuditDate = reader.DateValue
            DchAuditId = reader.Text(8)
            DchAuditTime = reader.Number(8)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DchDiNo, 2)
            writer.Text(DchYearNo, 2)
            writer.Text(DchCnvId, 6)
            writer.Text(DchDistNo, 2)
            writer.Text(DchYrNo, 2)
            writer.Text(DchName, 30)
            writer.DateValue(DchLastUsedDate)
            writer.Text(DchLastUsedId, 8)
            writer.Number(DchLastUsedTime, 8)
            writer.DateValue(DchAuditDate)
            writer.Text(DchAuditId, 8)
            writer.Number(DchAuditTime, 8)
        End Sub
    End Class

    ''' <summary>
    ''' Account code conversion detail, 298 characters: DcdDiNo 1-2, DcdYearNo 3-4, DcdCnvId 5-10,
    ''' DcdAcctclass 11-40 (account without delimiters), DcdDistNo 41-42, DcdYrNo 43-44, DcdConvId 45-50,
    ''' DcdAction 51, DcdAmtRule 52, then 6 target slots of 37 from 53: target account (30), percent (6,
    ''' e.g. 050.00), flag (1); then DcdAuditDate 275-282 (yyyyMMdd), DcdAuditId 283-290, DcdAuditTime 291-298.
    ''' </summary>
    Public Class D_CONVERSION_DET
        Inherits FixedWidthRecord(Of D_CONVERSION_DET)

        Private Const TARGETS As Integer = 6

        Public Property DcdDiNo As String = ""
        Public Property DcdYearNo As String = ""
        Public Property DcdCnvId As String = ""
        Public Property DcdAcctclass As String = ""
        Public Property DcdDistNo As String = ""
        Public Property DcdYrNo As String = ""
        Public Property DcdConvId As String = ""
        Public Property DcdAction As String = ""
        Public Property DcdAmtRule As String = ""
        Public DcdToAcctclass(TARGETS - 1) As String
        Public DcdToPercent(TARGETS - 1) As Double
        Public DcdToRfuFlag(TARGETS - 1) As String
        Public Property DcdAuditDate As Date = Date.MinValue
        Public Property DcdAuditId As String = ""
        Public Property DcdAuditTime As Integer

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DcdDiNo = reader.Text(2)
            DcdYearNo = reader.Text(2)
            DcdCnvId = reader.Text(6)
            DcdAcctclass = reader.Text(30)
            DcdDistNo = reader.Text(2)
            DcdYrNo = reader.Text(2)
            DcdConvId = reader.Text(6)
            DcdAction = reader.Text(1)
            DcdAmtRule = reader.Text(1)
            For i As Integer = 0 To TARGETS - 1
                DcdToAcctclass(i) = reader.Text(30)
                DcdToPercent(i) = reader.Amount(6)
                DcdToRfuFlag(i) = reader.Text(1)
            Next
            DcdAuditDate = reader.DateValue
            DcdAuditId = reader.Text(8)
            DcdAuditTime = reader.Number(8)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DcdDiNo, 2)
            writer.Text(DcdYearNo, 2)
            writer.Text(DcdCnvId, 6)
            writer.Text(DcdAcctclass, 30)
            writer.Text(DcdDistNo, 2)
            writer.Text(DcdYrNo, 2)
            writer.Text(DcdConvId, 6)
            writer.Text(DcdAction, 1)
            writer.Text(DcdAmtRule, 1)
            For i As Integer = 0 To TARGETS - 1
                writer.Text(DcdToAcctclass(i), 30)
                writer.Amount(DcdToPercent(i), 6)
                writer.Text(DcdToRfuFlag(i), 1)
            Next
            writer.DateValue(DcdAuditDate)
            writer.Text(DcdAuditId, 8)
            writer.Number(DcdAuditTime, 8)
        End Sub
    End Class

End Namespace

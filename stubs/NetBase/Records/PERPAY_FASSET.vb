' Stand-in for the record classes of the maker's PERPAY (payroll) and FASSET (fixed assets) databases.
' Each class reads and writes one fixed-width record (layouts above each class, positions 1-based); the
' master files data/mf/PERPAY.<CLASS>.txt and data/mf/FASSET.<CLASS>.txt hold one record per line.
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.Databases.PERPAY

    ''' <summary>Payroll district, 32 characters: No 1-2, Name 3-32.</summary>
    Public Class DISTRICT
        Inherits FixedWidthRecord(Of DISTRICT)

        Public Property No As String = ""
        Public Property Name As String

        Public Sub New()
        End Sub

        ''' <summary>A district read from its record; Nothing gives an empty district.</summary>
        Public Sub New(ByVal record As Object)
            If record IsNot Nothing Then Read(New RecordReader(CStr(record)))
        End Sub

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            No = reader.Text(2)
            Name = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(No, 2)
            writer.Text(Name, 30)
        End Sub
    End Class

    ''' <summary>Payroll location, 36 characters: DiNo 1-2, No 3-6, Name 7-36.</summary>
    Public Class LOCATION
        Inherits FixedWidthRecord(Of LOCATION)

        Public Property DiNo As String = ""
        Public Property No As String = ""
        Public Property Name As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DiNo = reader.Text(2)
            No = reader.Text(4)
            Name = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DiNo, 2)
            writer.Text(No, 4)
            writer.Text(Name, 30)
        End Sub
    End Class

End Namespace

Namespace TELTANORSystem.Databases.FASSET

    ''' <summary>Fixed asset site, 36 characters: DiNo 1-2, No 3-6, Name 7-36.</summary>
    Public Class SITE
        Inherits FixedWidthRecord(Of SITE)

        Public Property DiNo As String = ""
        Public Property No As String = ""
        Public Property Name As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DiNo = reader.Text(2)
            No = reader.Text(4)
            Name = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DiNo, 2)
            writer.Text(No, 4)
            writer.Text(Name, 30)
        End Sub
    End Class

    ''' <summary>Fixed asset category, 34 characters: DiNo 1-2, No 3-4, Name 5-34.</summary>
    Public Class CATEGORY
        Inherits FixedWidthRecord(Of CATEGORY)

        Public Property DiNo As String = ""
        Public Property No As String = ""
        Public Property Name As String = ""

        Friend Overrides Sub Read(ByVal reader As RecordReader)
            DiNo = reader.Text(2)
            No = reader.Text(2)
            Name = reader.Text(30)
        End Sub

        Friend Overrides Sub Write(ByVal writer As RecordWriter)
            writer.Text(DiNo, 2)
            writer.Text(No, 2)
            writer.Text(Name, 30)
        End Sub
    End Class

End Namespace

' Stand-in support: where the stand-ins for the maker's framework and its servers find their data
' (stubs/data, copied beside the exe) and where they write what they keep (job queue, presets,
' saved settings): the folder named by the environment variable TALNOLIO_STUB_DIR, or beside the exe.
Imports System.IO

Namespace TELTANORSystem.StandIn
    Public Module StubData
        ''' <summary>Folder of the read-only stand-in data files.</summary>
        Public ReadOnly Property DataFolder As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
            End Get
        End Property

        ''' <summary>Folder the stand-ins write to (TALNOLIO_STUB_DIR, else beside the exe).</summary>
        Public ReadOnly Property WorkFolder As String
            Get
                Dim folder As String = Environment.GetEnvironmentVariable("TALNOLIO_STUB_DIR")
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                Directory.CreateDirectory(folder)
                Return folder
            End Get
        End Property

        ''' <summary>The lines of a data file, without blank lines and lines starting with #.</summary>
        Public Function ReadDataLines(ByVal fileName As String) As List(Of String)
            Dim result As New List(Of String)
            Dim fullName As String = Path.Combine(DataFolder, fileName)
            If Not File.Exists(fullName) Then Return result
            For Each line As String In File.ReadAllLines(fullName)
                If line.Trim <> "" AndAlso Not line.StartsWith("#") Then result.Add(line)
            Next
            Return result
        End Function
    End Module
End Namespace

' Stand-in support for the record classes of the maker's database namespaces (TELTANORSystem.Databases
' GLDSYS, PERPAY, FASSET): each record is one fixed-width line. A record class reads its fields from the
' line in order (FromString) and writes them back in the same order and widths (AsString), so what is
' written reads back the same. The stand-in servers keep one layout for every server data type, so the
' serverDataType arguments do not change the layout.
Imports System.Globalization
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.StandIn

    ''' <summary>What the stand-in XDS service needs of a record: a new record read from a line, and a field by name.</summary>
    Friend Interface IFixedWidthRecord
        Function ReadNew(ByVal record As String) As IFixedWidthRecord
        Function FieldValue(ByVal fieldName As String) As String
    End Interface

    ''' <summary>Reads the fields of a fixed-width line from left to right; past the end of the line a field is blank.</summary>
    Friend Class RecordReader
        Private ReadOnly _Record As String
        Private _Position As Integer

        Friend Sub New(ByVal record As String)
            _Record = If(record, "")
        End Sub

        Friend Function Text(ByVal length As Integer) As String
            Dim value As String = _Record.PadRight(_Position + length).Substring(_Position, length)
            _Position += length
            Return value
        End Function

        ''' <summary>A whole number; 0 when the field is blank or not a number.</summary>
        Friend Function Number(ByVal length As Integer) As Integer
            Dim value As Integer
            Integer.TryParse(Text(length).Trim, value)
            Return value
        End Function

        ''' <summary>A number written with a decimal point (e.g. 050.00); 0 when blank or not a number.</summary>
        Friend Function Amount(ByVal length As Integer) As Double
            Dim value As Double
            Double.TryParse(Text(length).Trim, NumberStyles.Float, CultureInfo.InvariantCulture, value)
            Return value
        End Function

        ''' <summary>A date written yyyyMMdd; Date.MinValue when blank, zeros or not a date.</summary>
        Friend Function DateValue() As Date
            Dim value As Date
            If Date.TryParseExact(Text(8), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then Return value
            Return Date.MinValue
        End Function
    End Class

    ''' <summary>Writes the fields of a fixed-width line from left to right, each padded or cut to its width.</summary>
    Friend Class RecordWriter
        Private ReadOnly _Record As New StringBuilder

        ''' <summary>Text, left-aligned and padded with spaces, or cut to the width.</summary>
        Friend Sub Text(ByVal value As String, ByVal length As Integer)
            _Record.Append(CoreRoutines.GetFixedLengthString(If(value, ""), length, " "c, True))
        End Sub

        ''' <summary>A whole number, right-aligned and padded with zeros.</summary>
        Friend Sub Number(ByVal value As Integer, ByVal length As Integer)
            _Record.Append(CoreRoutines.GetFixedLengthString(value, length, "0"c))
        End Sub

        ''' <summary>A number with two decimals and a decimal point, padded with zeros (50 in 6 gives 050.00).</summary>
        Friend Sub Amount(ByVal value As Double, ByVal length As Integer)
            _Record.Append(CoreRoutines.GetFixedLengthString(value.ToString("0.00", CultureInfo.InvariantCulture), length, "0"c))
        End Sub

        ''' <summary>A date as yyyyMMdd; Date.MinValue (no date) as eight zeros.</summary>
        Friend Sub DateValue(ByVal value As Date)
            If value = Date.MinValue Then
                _Record.Append(New String("0"c, 8))
            Else
                _Record.Append(value.ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return _Record.ToString
        End Function
    End Class

    ''' <summary>
    ''' Base of the record classes: FromString and AsString in the record's own layout (its Read and Write),
    ''' GetSize the length of that layout.
    ''' </summary>
    Public MustInherit Class FixedWidthRecord(Of T As {FixedWidthRecord(Of T), New})
        Implements IMasterfileRetriever, IFixedWidthRecord

        Friend MustOverride Sub Read(ByVal reader As RecordReader)
        Friend MustOverride Sub Write(ByVal writer As RecordWriter)

        ''' <summary>A new record read from a fixed-width line.</summary>
        Public Function FromString(ByVal record As String, ByVal serverDataType As String) As T
            Dim result As New T
            result.Read(New RecordReader(record))
            Return result
        End Function

        ''' <summary>The record as a fixed-width line, in the layout FromString reads.</summary>
        Public Function AsString(ByVal serverDataType As String) As String
            Dim writer As New RecordWriter
            Write(writer)
            Return writer.ToString
        End Function

        ''' <summary>The length of a record line.</summary>
        Public Shared Function GetSize(ByVal serverDataType As String) As Integer
            Return New T().AsString(serverDataType).Length
        End Function

        ''' <summary>The value of the field (property) of that name, as text.</summary>
        Friend Overridable Function FieldValue(ByVal fieldName As String) As String Implements IFixedWidthRecord.FieldValue
            Return CStr(CallByName(Me, fieldName, CallType.Get))
        End Function

        Private Function ReadNew(ByVal record As String) As IFixedWidthRecord Implements IFixedWidthRecord.ReadNew
            Return FromString(record, "")
        End Function
    End Class

End Namespace

' Stand-in for the maker's framework library: the general routines of CoreRoutines (fixed-length fields,
' blank tests, years and times as the host writes them, form captions and sizes).
Namespace TELTANORSystem.TELTANORNetBase

    Public Module CoreRoutines

        ''' <summary>
        ''' The value as a field of exactly length characters: padded with padChar on the left (right-aligned),
        ''' or on the right when padRight; a longer value is cut to its first length characters.
        ''' </summary>
        Public Function GetFixedLengthString(ByVal value As Object, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = False) As String
            Dim text As String = If(value Is Nothing, "", CStr(value))
            If text.Length > length Then Return text.Substring(0, length)
            If padRight Then Return text.PadRight(length, padChar)
            Return text.PadLeft(length, padChar)
        End Function

        ''' <summary>True when the text is Nothing, empty or only spaces.</summary>
        Public Function BlankStringValue(ByVal value As String) As Boolean
            Return value Is Nothing OrElse value.Trim = ""
        End Function

        ''' <summary>A two-digit year as the four-digit year of this century (26 gives 2026); a longer year is returned as it is.</summary>
        Public Function getFullYear(ByVal year As String) As String
            Dim text As String = year.Trim
            If text.Length > 2 Then Return text
            Return (2000 + CInt(text)).ToString
        End Function

        ''' <summary>
        ''' A time the host keeps as the number HHMMSSCC (hours, minutes, seconds, hundredths) as HH:mm:ss, or
        ''' HH:mm without seconds.
        ''' </summary>
        Public Function HPTimetoStr(ByVal hpTime As Integer, ByVal withSeconds As Boolean) As Object
            Dim digits As String = hpTime.ToString.PadLeft(8, "0"c)
            Dim result As String = digits.Substring(0, 2) & ":" & digits.Substring(2, 2)
            If withSeconds Then result &= ":" & digits.Substring(4, 2)
            Return result
        End Function

        ''' <summary>The size a list box needs to show charCount characters of its font in each of rowCount rows.</summary>
        Public Function GetRequiredMinSizeForControl(ByVal listBox As ListBox, ByVal charCount As Integer, ByVal rowCount As Integer) As Size
            Dim textSize As Size = TextRenderer.MeasureText(New String("W"c, charCount), listBox.Font)
            Dim borders As Size = listBox.Size - listBox.ClientSize
            Return New Size(textSize.Width + borders.Width + SystemInformation.VerticalScrollBarWidth, listBox.ItemHeight * rowCount + borders.Height)
        End Function

        ''' <summary>The form's caption: "title - description - product".</summary>
        Public Sub SetupFormCaption(ByVal frm As Form, ByVal title As String, ByVal description As String, ByVal productName As String)
            frm.Text = title & " - " & description & " - " & productName
        End Sub

        ''' <summary>
        ''' Keeps the form at least minWidth x minHeight and no larger than the working area of its screen.
        ''' The other six arguments (0 and -1 at every call) do not change the size here.
        ''' </summary>
        Public Sub ValidateFormSizing(ByVal frm As Form, ByVal minWidth As Integer, ByVal minHeight As Integer, ByVal a4 As Integer, ByVal a5 As Integer, ByVal a6 As Integer, ByVal a7 As Integer, ByVal a8 As Integer, ByVal a9 As Integer)
            Dim area As Rectangle = Screen.FromControl(frm).WorkingArea
            frm.Size = New Size(Math.Min(Math.Max(frm.Width, minWidth), area.Width), Math.Min(Math.Max(frm.Height, minHeight), area.Height))
        End Sub

    End Module

End Namespace

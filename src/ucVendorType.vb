' A user control that holds five short code fields and exchanges them either as a string array or
' as one fixed-width string with a two-character slot per field. Both setters clear all five boxes
' first, so any field missing from the input ends up empty. The string form passes each trimmed
' field to CoreRoutines.GetFixedLengthString with a width of 2 and a space filler, and the parser
' reads the same 2-character slots back.
Imports QSSNETControls.UserControls
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase

Imports TELTANORNetDatabases.DTOs
Imports TELTANORNetDatabases

Public Class ucVendorType
    Private WithEvents _SelectorForm As frmMFSelect
    ''' <summary>
    ''' Number of code fields; the string parser pads its input to size * COUNT = 10 characters.
    ''' </summary>
    Const COUNT As Integer = 5

    ''' <summary>
    ''' Selects the whole text on entry so typing replaces the existing code; any exception is
    ''' ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter
        Try
            Dim qs As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qs.SelectAll()
        Catch Ex As Exception

        End Try
    End Sub
    Public Function GetValues() As String()
        Return New String() {qtbCode1.Text, qtbCode2.Text, qtbCode3.Text, qtbCode4.Text, qtbCode5.Text}
    End Function

    ''' <summary>
    ''' A shorter array fills only the leading boxes, for example {"A","B"} sets boxes 1 and 2 and
    ''' leaves 3 to 5 empty, while elements past index 4 are ignored.
    ''' </summary>
    Public Sub SetValues(ByVal values As String())
        ClearField()
        If values Is Nothing Then
            Exit Sub
        End If

        If values.GetUpperBound(0) >= 0 Then
            qtbCode1.Text = values(0)
        End If

        If values.GetUpperBound(0) >= 1 Then
            qtbCode2.Text = values(1)
        End If

        If values.GetUpperBound(0) >= 2 Then
            qtbCode3.Text = values(2)
        End If

        If values.GetUpperBound(0) >= 3 Then
            qtbCode4.Text = values(3)
        End If

        If values.GetUpperBound(0) >= 4 Then
            qtbCode5.Text = values(4)
        End If
    End Sub
    Public Function GetValuesAsString() As String
        Dim size As Integer = 2 'Fixed Size for each code field

        Dim sb As New System.Text.StringBuilder(40)

        sb.Append(CoreRoutines.GetFixedLengthString(Trim(qtbCode1.Text), size, " "c, True))
        sb.Append(CoreRoutines.GetFixedLengthString(Trim(qtbCode2.Text), size, " "c, True))
        sb.Append(CoreRoutines.GetFixedLengthString(Trim(qtbCode3.Text), size, " "c, True))
        sb.Append(CoreRoutines.GetFixedLengthString(Trim(qtbCode4.Text), size, " "c, True))
        sb.Append(CoreRoutines.GetFixedLengthString(Trim(qtbCode5.Text), size, " "c, True))
        Return sb.ToString()
    End Function
    Public Sub SetValuesFromString(ByVal values As String)
        ClearField()
        If values Is Nothing OrElse Trim(values) = "" Then
            Exit Sub
        End If

        Dim size As Integer = 2 'Fixed Size for each code field
        ' Padding to 10 keeps every Mid call within range, so "AB C" becomes "AB C      " and
        ' yields "AB", "C", "", "", "". Characters past position 10 are never read.
        values = values.PadRight(size * COUNT)

        ' Mid is 1-based, so the first slot starts at position 1.
        Dim pos As Integer = 1
        qtbCode1.Text = Trim(Mid(values, pos, size))
        pos += size

        qtbCode2.Text = Trim(Mid(values, pos, size))
        pos += size

        qtbCode3.Text = Trim(Mid(values, pos, size))
        pos += size

        qtbCode4.Text = Trim(Mid(values, pos, size))
        pos += size

        qtbCode5.Text = Trim(Mid(values, pos, size))
    End Sub
    Public Sub ClearField()
        qtbCode1.Clear()
        qtbCode2.Clear()
        qtbCode3.Clear()
        qtbCode4.Clear()
        qtbCode5.Clear()
    End Sub

    Private Sub ucVendorType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnLookup.Visible = False
            ' Stretches the label so it ends 3 pixels left of the first code box.
            TeltanorLabel1.Width = qtbCode1.Left - 3 - TeltanorLabel1.Left

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup.Click

    End Sub
End Class

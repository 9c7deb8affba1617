' Stand-in for the maker's framework library: the saved layout of forms and grids. Layouts are kept per
' user in (WorkFolder)/customsettings_<user>.txt, one line per form or grid:
'   FORM|<name>|left,top,width,height
'   GRID|<name>|<column name>:<width>:<display index>:<visible>;...   (only the parts the caller saved)
Imports System.IO
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Class SaveCustomSettings

        Private Shared ReadOnly Property SettingsFile As String
            Get
                Return Path.Combine(StubData.WorkFolder, "customsettings_" & TELTANORClass.UserName & ".txt")
            End Get
        End Property

        Private Shared Function ReadEntry(ByVal kind As String, ByVal name As String) As String
            If Not File.Exists(SettingsFile) Then Return Nothing
            For Each line As String In File.ReadAllLines(SettingsFile)
                Dim parts As String() = line.Split(New Char() {"|"c}, 3)
                If parts.Length = 3 AndAlso parts(0) = kind AndAlso String.Equals(parts(1), name, StringComparison.OrdinalIgnoreCase) Then Return parts(2)
            Next
            Return Nothing
        End Function

        Private Shared Sub WriteEntry(ByVal kind As String, ByVal name As String, ByVal value As String)
            Dim lines As New List(Of String)
            If File.Exists(SettingsFile) Then lines.AddRange(File.ReadAllLines(SettingsFile))
            lines.RemoveAll(Function(l) l.StartsWith(kind & "|" & name & "|", StringComparison.OrdinalIgnoreCase))
            lines.Add(kind & "|" & name & "|" & value)
            File.WriteAllLines(SettingsFile, lines)
        End Sub

        Private Shared Function FormSettingName(ByVal frm As Form, ByVal settingName As String) As String
            If settingName = "" Then Return frm.Name
            Return settingName
        End Function

        ''' <summary>Saves the form's location and size (under the form's name when settingName is "").</summary>
        Public Shared Sub SaveFormSettings(ByVal frm As Form, ByVal settingName As String)
            Dim bounds As Rectangle = If(frm.WindowState = FormWindowState.Normal, frm.Bounds, frm.RestoreBounds)
            WriteEntry("FORM", FormSettingName(frm, settingName), bounds.Left & "," & bounds.Top & "," & bounds.Width & "," & bounds.Height)
        End Sub

        ''' <summary>Gives the form its saved location and size, or the default size when none is saved.</summary>
        Public Shared Sub LoadFormSettings(ByVal frm As Form, ByVal defaultWidth As Integer, ByVal defaultHeight As Integer, ByVal settingName As String)
            Dim saved As String = ReadEntry("FORM", FormSettingName(frm, settingName))
            If saved Is Nothing Then
                frm.Size = New Size(defaultWidth, defaultHeight)
                Return
            End If
            Dim values As Integer() = saved.Split(","c).Select(Function(v) CInt(v)).ToArray
            frm.StartPosition = FormStartPosition.Manual
            frm.Bounds = New Rectangle(values(0), values(1), values(2), values(3))
        End Sub

        Public Shared Sub LoadFormSettings(ByVal frm As Form, ByVal settingName As String, ByVal defaultWidth As Integer, ByVal defaultHeight As Integer)
            LoadFormSettings(frm, defaultWidth, defaultHeight, settingName)
        End Sub

        ''' <summary>Saves the grid's column widths, column order and column visibility, each when asked for.</summary>
        Public Shared Sub SaveGridSettings(ByVal grid As DataGridView, ByVal widths As Boolean, ByVal order As Boolean, ByVal visibility As Boolean, ByVal settingName As String)
            Dim columns As New List(Of String)
            For Each column As DataGridViewColumn In grid.Columns
                columns.Add(column.Name & ":" & If(widths, column.Width.ToString, "") & ":" & If(order, column.DisplayIndex.ToString, "") & ":" & If(visibility, column.Visible.ToString, ""))
            Next
            WriteEntry("GRID", settingName, String.Join(";", columns))
        End Sub

        ''' <summary>Gives the grid's columns their saved widths, order and visibility, each when asked for and saved.</summary>
        Public Shared Sub LoadGridSettings(ByVal grid As DataGridView, ByVal widths As Boolean, ByVal order As Boolean, ByVal visibility As Boolean, ByVal settingName As String)
            Dim saved As String = ReadEntry("GRID", settingName)
            If saved Is Nothing OrElse saved = "" Then Return
            For Each columnText As String In saved.Split(";"c)
                Dim parts As String() = columnText.Split(":"c)
                If Not grid.Columns.Contains(parts(0)) Then Continue For
                Dim column As DataGridViewColumn = grid.Columns(parts(0))
                If widths AndAlso parts(1) <> "" Then column.Width = CInt(parts(1))
                If order AndAlso parts(2) <> "" Then column.DisplayIndex = CInt(parts(2))
                If visibility AndAlso parts(3) <> "" Then column.Visible = CBool(parts(3))
            Next
        End Sub

    End Class

End Namespace

' Stand-in for the maker's preset store (report parameters a user saves and retrieves), with the service
' behind it. A preset is kept per user, system, program and the two further keys in
' (WorkFolder)/presets/<user>_<system>_<program>_<key3>_<key4>.txt, one TAG=VALUE line per tag.
Imports System.IO
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORPreset

        Private ReadOnly _TagsToSave As New Dictionary(Of String, String)
        Private ReadOnly _RetrievedTags As New Dictionary(Of String, String)

        Private Shared Function PresetFile(ByVal presetSystem As Object, ByVal program As String, ByVal a3 As String, ByVal a4 As String) As String
            Dim folder As String = Path.Combine(StubData.WorkFolder, "presets")
            Directory.CreateDirectory(folder)
            Return Path.Combine(folder, TELTANORClass.UserName & "_" & CStr(presetSystem) & "_" & program & "_" & a3 & "_" & a4 & ".txt")
        End Function

        ''' <summary>Adds a tag to the preset that SaveBulkTags saves next. The stand-in stores every value the same way, whatever a3.</summary>
        Public Sub AddBulkTagValue(ByVal tag As String, ByVal value As String, Optional ByVal a3 As Boolean = False)
            _TagsToSave(tag) = If(value, "")
        End Sub

        ''' <summary>Saves the added tags as the preset (replacing a saved one) and starts a new set.</summary>
        Public Sub SaveBulkTags(ByVal presetSystem As Object, ByVal program As String, ByVal a3 As String, ByVal a4 As String)
            File.WriteAllLines(PresetFile(presetSystem, program, a3, a4), _TagsToSave.Select(Function(t) t.Key & "=" & t.Value))
            _TagsToSave.Clear()
        End Sub

        ''' <summary>Reads a saved preset for BulkTagsValue; False when none is saved.</summary>
        Public Function GetBulkTags(ByVal presetSystem As Object, ByVal program As String, ByVal a3 As String, ByVal a4 As String) As Boolean
            _RetrievedTags.Clear()
            Dim fileName As String = PresetFile(presetSystem, program, a3, a4)
            If Not File.Exists(fileName) Then Return False
            For Each line As String In File.ReadAllLines(fileName)
                Dim equals As Integer = line.IndexOf("="c)
                If equals > 0 Then _RetrievedTags(line.Substring(0, equals)) = line.Substring(equals + 1)
            Next
            Return True
        End Function

        ''' <summary>The value of a tag of the retrieved preset, or the default when it has none.</summary>
        Public Function BulkTagsValue(ByVal tag As String, Optional ByVal defaultValue As String = Nothing) As String
            Dim value As String = Nothing
            If _RetrievedTags.TryGetValue(tag, value) Then Return value
            Return defaultValue
        End Function

    End Class

End Namespace

''' <summary>
''' A user control that edits a conversion ID made of up to ten text boxes, qtbCode1 to qtbCode10,
''' which it finds by building each name and looking it up in Controls. Count decides how many boxes
''' are visible and sets the control's width to end at the last visible box. Values go in through
''' SetValues or from frmMFSelect's ReturnData event, and come out through GetValues,
''' GetValuesString or the SetupData event, each padded to the box's MaxLength. The selector form is
''' created when the button is clicked and is given CurrDataTable. ValidateValues checks non-blank
''' entries against dtHeader.
''' </summary>
Public Class ucMFConversionID

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' ClearField has to run after InitializeComponent because it looks up the boxes the
        ' designer creates.
        ClearField()

    End Sub

    <System.ComponentModel.DefaultValue(10)>
    <System.ComponentModel.Category("Custom")>
    <System.ComponentModel.Browsable(True)>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            ' Width becomes the right edge of the Nth box plus one pixel, so with Count 3 it is
            ' qtbCode3.Left + qtbCode3.Width + 1. Values outside 1 to 10 fall back to 10 but leave
            ' the width unchanged.
            Select Case value
                Case 1
                    Me.Width = qtbCode1.Left + qtbCode1.Width + 1
                Case 2
                    Me.Width = qtbCode2.Left + qtbCode2.Width + 1
                Case 3
                    Me.Width = qtbCode3.Left + qtbCode3.Width + 1
                Case 4
                    Me.Width = qtbCode4.Left + qtbCode4.Width + 1
                Case 5
                    Me.Width = qtbCode5.Left + qtbCode5.Width + 1
                Case 6
                    Me.Width = qtbCode6.Left + qtbCode6.Width + 1
                Case 7
                    Me.Width = qtbCode7.Left + qtbCode7.Width + 1
                Case 8
                    Me.Width = qtbCode8.Left + qtbCode8.Width + 1
                Case 9
                    Me.Width = qtbCode9.Left + qtbCode9.Width + 1
                Case 10
                    Me.Width = qtbCode10.Left + qtbCode10.Width + 1
                Case Else
                    _Count = 10
            End Select
            On Error Resume Next
            If value <= 0 OrElse value > 10 Then _Count = 10
            ' Shows boxes 1 to _Count, then hides the rest, so Count 4 shows qtbCode1 to qtbCode4
            ' and hides qtbCode5 to qtbCode10.
            For i As Integer = 1 To _Count
                Dim name As String = "qtbCode" + i.ToString()
                If Me.Controls.ContainsKey(name) Then
                    Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                    tb = Me.Controls.Item(name)
                    tb.Visible = True
                End If
            Next
            ' With all ten boxes visible there is nothing to hide.
            If _Count = 10 Then Exit Property
            For i As Integer = _Count + 1 To 10
                Dim name As String = "qtbCode" + i.ToString()
                If Me.Controls.ContainsKey(name) Then
                    Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                    tb = Me.Controls.Item(name)
                    tb.Visible = False
                End If
            Next
        End Set
    End Property
    ''' <summary>
    ''' Starts at 10 to match the designer DefaultValue, so all boxes show until Count is set.
    ''' </summary>
    Private _Count As Integer = 10

    Public Sub ClearField()
        On Error Resume Next
        Dim vals(Count - 1) As String
        ' Clears all ten boxes whatever Count is, so boxes hidden now keep no stale text if they
        ' are shown again.
        For i As Integer = 1 To 10
            Dim name As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                tb.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears every box and then fills them in order from values(0). Entries past the tenth find no
    ''' box and are skipped, and Count is not checked, so hidden boxes can also receive values.
    ''' Nothing leaves every box empty.
    ''' </summary>
    Public Sub SetValues(values() As String)
        ClearField()
        If values Is Nothing Then Exit Sub
        Try
            For i As Integer = 1 To values.Length
                Dim name As String = "qtbCode" + i.ToString
                If Me.Controls.ContainsKey(name) Then
                    Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                    tb = Me.Controls.Item(name)
                    tb.Text = values(i - 1)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns an array of exactly Count entries. Each entry is the box text passed through
    ''' GetFixedLengthString with that box's MaxLength, a space pad character and padvalues. A box
    ''' that can't be found leaves its entry as Nothing.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim vals(Count - 1) As String
        For i As Integer = 1 To Count
            Dim name As String = "qtbCode" + i.ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                vals(i - 1) = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tb.Text, tb.MaxLength, " "c, padvalues)
            End If
        Next
        Return vals
    End Function

    ''' <summary>
    ''' Same per-box values as GetValues, but joined into one string in box order.
    ''' </summary>
    Public Function GetValuesString(Optional ByVal padvalues As Boolean = True) As String
        On Error Resume Next
        Dim vals As String = ""
        For i As Integer = 1 To Count
            Dim name As String = "qtbCode" + i.ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                vals += TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tb.Text, tb.MaxLength, " "c, padvalues)
            End If
        Next
        Return vals
    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter,
        qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
        tb = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If tb Is Nothing Then Exit Sub
        ' Selecting all on entry lets typing replace the existing code rather than add to it.
        tb.SelectAll()
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the ReturnData and SetupData handlers below are wired to whichever
    ''' form instance is current.
    ''' </summary>
    Private WithEvents _SelectorForm As frmMFSelect

    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Exit Sub
        ' s(0) goes into qtbCode1 and so on. Boxes are not cleared first, so boxes past s.Length
        ' keep their earlier text.
        For i As Integer = 0 To s.Length - 1
            Dim name As String = "qtbCode" + (i + 1).ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                tb.Text = s(i)
            End If
        Next
    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ' s and itemCount are ByRef, so the form receives an array of Count entries, always
        ' padded, regardless of any pad option.
        ReDim s(Count - 1)
        itemCount = Count
        For i As Integer = 1 To Count
            Dim name As String = "qtbCode" + i.ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                s(i - 1) = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tb.Text, tb.MaxLength, " "c, True)
            End If
        Next
    End Sub

    Private Sub ucPayCode_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the icon can't be loaded the error is swallowed and the button keeps its designer
            ' image and text.
            Me.btnPayCodeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap()
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The table handed to frmMFSelect when the selection button is clicked.
    ''' </summary>
    Public Property CurrDataTable() As DataTable
        Get
            Return _currDataTable
        End Get
        Set(ByVal value As DataTable)
            _currDataTable = value
        End Set
    End Property
    Private _currDataTable As DataTable

    Private Sub btnPayCodeSelections_Click(sender As System.Object, e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' Disposes any earlier selector before replacing it, so each click gets a fresh form
            ' bound to the current CurrDataTable.
            If _SelectorForm IsNot Nothing Then _SelectorForm.Dispose()
            _SelectorForm = New frmMFSelect("useevents", "conversion id", Me.CurrDataTable, True, "Header", "Name", "HeaderDesc", "NameDesc")
            _SelectorForm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Public Function ValidateValues() As Boolean
        For i As Integer = 1 To Count
            Dim name As String = "qtbCode" + i.ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                ' Blank boxes pass. Each non-blank trimmed entry must match a Header value in
                ' dtHeader, and the first miss gets focus and returns False.
                If tb.Text IsNot Nothing AndAlso tb.Text.Trim.Length > 0 Then
                    ' Single quotes are doubled for the Select filter syntax, so O'Neil becomes
                    ' Header = 'O''Neil'.
                    If dtHeader.Select("Header = '" & Trim$(tb.Text).Replace("'", "''") & "'").Length = 0 Then
                        tb.Focus()
                        Return False
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Stored only; nothing in this class reads CurrDist or CurrFY.
    ''' </summary>
    Public Property CurrDist() As String
        Get
            Return _CurrDist
        End Get
        Set(ByVal value As String)
            _CurrDist = value
        End Set
    End Property
    Private _CurrDist As String

    Public Property CurrFY() As String
        Get
            Return _CurrFY
        End Get
        Set(ByVal value As String)
            _CurrFY = value
        End Set
    End Property
    Private _CurrFY As String

End Class

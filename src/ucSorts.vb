Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.GUI.Controls

''' <summary>
''' The Sorts page of the financial reports: up to eight sort fields picked in order from the
''' district's account fields (qtxtSort01 to qtxtSort08, text "mnemonic - short name"), an
''' optional rollup length per sort field and an optional break field (qcbBreak, "* None" first).
''' GetSortData and GetRollupData give the sixteen-slot strings the report requests carry.
''' </summary>
Public Class ucSorts

    Private Const SORT_COUNT As Integer = 8
    Private Const FIELD_SLOTS As Integer = 16

    Private _BalSheetOnly As Boolean = False
    Private _HasFundAsDef As Boolean = False
    Private _ReportTitle As String = ""
    Private _ShowBreak As Boolean = False
    Private _ShowRollups As Boolean = False
    Private _CurrentSort As Integer = 1
    Private _FieldsLoaded As Boolean = False
    ''' <summary>
    ''' Every account field of the district by mnemonic: its 1-based position in the account and
    ''' its length. Filled with the field list.
    ''' </summary>
    Private _SortFieldPositions As New Dictionary(Of String, Integer)
    Private _SortFieldLengths As New Dictionary(Of String, Integer)

#Region "Properties"
    ''' <summary>
    ''' When True only balance-sheet fields are offered. Changing it refills the field list.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)>
    Public Property BalSheetOnly() As Boolean
        Get
            Return _BalSheetOnly
        End Get
        Set(ByVal value As Boolean)
            If value <> _BalSheetOnly Then _FieldsLoaded = False
            _BalSheetOnly = value
        End Set
    End Property

    ''' <summary>
    ''' When True the fund field in the first sort is the default, so it does not count as a change.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)>
    Public Property HasFundAsDef() As Boolean
        Get
            Return _HasFundAsDef
        End Get
        Set(ByVal value As Boolean)
            _HasFundAsDef = value
        End Set
    End Property

    Public Property ReportTitle() As String
        Get
            Return _ReportTitle
        End Get
        Set(ByVal value As String)
            _ReportTitle = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)>
    Public Property ShowBreak() As Boolean
        Get
            Return _ShowBreak
        End Get
        Set(ByVal value As Boolean)
            _ShowBreak = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(False)>
    Public Property ShowRollups() As Boolean
        Get
            Return _ShowRollups
        End Get
        Set(ByVal value As Boolean)
            _ShowRollups = value
        End Set
    End Property

    ''' <summary>
    ''' True when the sorts, rollups or break differ from the defaults: no sorts (or only the fund
    ''' in the first sort when HasFundAsDef), each rollup at its field's full length, no break.
    ''' </summary>
    Public ReadOnly Property DefaultsChanged() As Boolean
        Get
            For i As Integer = 1 To SORT_COUNT
                Dim expected As String = ""
                If i = 1 AndAlso _HasFundAsDef Then expected = FundText()
                If SortBox(i).Text.Trim <> expected Then Return True
                If RollupBox(i).Text.Trim <> "" AndAlso RollupBox(i).Text.Trim <> DefaultRollup(SortBox(i).Text) Then Return True
            Next
            If qcbBreak.SelectedIndex > 0 Then Return True
            Return False
        End Get
    End Property
#End Region

    Private Sub ucSorts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Callers may already have set sorts before this control is first shown, so nothing is
        ' cleared here.
        SetVisibleFields()
    End Sub

    Private Function SortBox(ByVal index As Integer) As TELTANORTextBox
        Return CType(grpSorts.Controls("qtxtSort" & String.Format("{0:00}", index)), TELTANORTextBox)
    End Function

    Private Function RollupBox(ByVal index As Integer) As TELTANORTextBox
        Return CType(grpSorts.Controls("qtxtRollup" & String.Format("{0:00}", index)), TELTANORTextBox)
    End Function

    ''' <summary>
    ''' The sort text is "mnemonic - short name"; the mnemonic is the part before " - ".
    ''' </summary>
    Private Function Mnemonic(ByVal sortText As String) As String
        Return Trim(sortText).Split(New String() {" - "}, StringSplitOptions.None)(0).Trim
    End Function

    Private Function DefaultRollup(ByVal sortText As String) As String
        Dim m As String = Mnemonic(sortText)
        If m <> "" AndAlso _SortFieldLengths.ContainsKey(m) Then Return _SortFieldLengths(m).ToString
        Return ""
    End Function

    ''' <summary>
    ''' The district's fund field as the callers show it in the first sort.
    ''' </summary>
    Private Function FundText() As String
        Try
            Dim objFM As M_FIELD_MASTER = CType(dctMFieldMaster(objDistrict.AcFieldId(objDistrict.FundLoc - 1)), M_FIELD_MASTER)
            Return Trim(objFM.FieldMnemonic) & " - " & Trim(objFM.FieldNameShort)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Fills the field list and the break list from the district's account fields, in account
    ''' order. Only balance-sheet fields are listed when BalSheetOnly is set; the position and
    ''' length maps hold every field.
    ''' </summary>
    Private Sub LoadFields()
        If _FieldsLoaded Then Exit Sub
        lstFields.Items.Clear()
        qcbBreak.Items.Clear()
        qcbBreak.Items.Add("* None")
        _SortFieldPositions.Clear()
        _SortFieldLengths.Clear()
        If objDistrict Is Nothing OrElse dctMFieldMaster Is Nothing Then Exit Sub

        For i As Integer = 0 To FIELD_SLOTS - 1
            Try
                Dim fieldId As String = Trim(objDistrict.AcFieldId(i))
                If fieldId = "" Then Continue For
                For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                    Dim objFM As M_FIELD_MASTER = CType(kvp.Value, M_FIELD_MASTER)
                    If Trim(objFM.FieldId) = fieldId Then
                        Dim m As String = Trim(objFM.FieldMnemonic)
                        If Not _SortFieldPositions.ContainsKey(m) Then
                            _SortFieldPositions.Add(m, i + 1)
                            _SortFieldLengths.Add(m, objDistrict.AcFieldLen(i))
                        End If
                        If Not _BalSheetOnly OrElse objDistrict.AcFieldBalsheet(i) = "Y" Then
                            Dim text As String = m & " - " & Trim(objFM.FieldNameShort)
                            lstFields.Items.Add(text)
                            qcbBreak.Items.Add(text)
                        End If
                        Exit For
                    End If
                Next
            Catch ex As Exception

            End Try
        Next
        _FieldsLoaded = True
    End Sub

    ''' <summary>
    ''' Applies ReportTitle, ShowRollups and ShowBreak to the page, filling the field lists first
    ''' when needed.
    ''' </summary>
    Public Sub SetVisibleFields()
        LoadFields()
        lblTitle.Text = _ReportTitle
        lblRollup.Visible = _ShowRollups
        For i As Integer = 1 To SORT_COUNT
            RollupBox(i).Visible = _ShowRollups
        Next
        lblBreak.Visible = _ShowBreak
        qcbBreak.Visible = _ShowBreak
        If qcbBreak.Items.Count > 0 AndAlso qcbBreak.SelectedIndex < 0 Then qcbBreak.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Gives every sort field a rollup: an empty rollup gets the field's full length. Rollups of
    ''' empty sorts are cleared and cannot be edited.
    ''' </summary>
    Public Sub PopRollups()
        LoadFields()
        For i As Integer = 1 To SORT_COUNT
            If SortBox(i).Text.Trim <> "" Then
                RollupBox(i).Enabled = True
                If RollupBox(i).Text.Trim = "" Then RollupBox(i).Text = DefaultRollup(SortBox(i).Text)
            Else
                RollupBox(i).Text = ""
                RollupBox(i).Enabled = False
            End If
        Next
    End Sub

    Public Sub ClearFields()
        LoadFields()
        For i As Integer = 1 To SORT_COUNT
            SortBox(i).Clear()
            RollupBox(i).Clear()
        Next
        _CurrentSort = 1
        If qcbBreak.Items.Count > 0 Then qcbBreak.SelectedIndex = 0
        PopRollups()
    End Sub

    ''' <summary>
    ''' Sixteen two-digit slots, one per account field position: the sort order (01 to 08) of the
    ''' field in that position, or 00 when it is not sorted. 32 characters.
    ''' </summary>
    Public Function GetSortData() As String
        LoadFields()
        Dim slots(FIELD_SLOTS - 1) As Integer
        For i As Integer = 1 To SORT_COUNT
            Dim m As String = Mnemonic(SortBox(i).Text)
            If m <> "" AndAlso _SortFieldPositions.ContainsKey(m) Then
                slots(_SortFieldPositions(m) - 1) = i
            End If
        Next
        Dim sb As New System.Text.StringBuilder(FIELD_SLOTS * 2)
        For x As Integer = 0 To FIELD_SLOTS - 1
            sb.Append(slots(x).ToString.PadLeft(2, "0"c))
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Sixteen two-digit slots, one per account field position: the rollup length of the sorted
    ''' field in that position, or 00. 32 characters.
    ''' </summary>
    Public Function GetRollupData() As String
        LoadFields()
        Dim slots(FIELD_SLOTS - 1) As Integer
        For i As Integer = 1 To SORT_COUNT
            Dim m As String = Mnemonic(SortBox(i).Text)
            If m <> "" AndAlso _SortFieldPositions.ContainsKey(m) AndAlso IsNumeric(RollupBox(i).Text.Trim) Then
                slots(_SortFieldPositions(m) - 1) = CInt(RollupBox(i).Text.Trim)
            End If
        Next
        Dim sb As New System.Text.StringBuilder(FIELD_SLOTS * 2)
        For x As Integer = 0 To FIELD_SLOTS - 1
            sb.Append(slots(x).ToString.PadLeft(2, "0"c))
        Next
        Return sb.ToString
    End Function

    Private Sub qbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnAdd.Click
        If lstFields.SelectedIndex < 0 Then Exit Sub
        Dim text As String = lstFields.SelectedItem.ToString
        Dim open As Integer = -1
        For i As Integer = 1 To SORT_COUNT
            ' A field already sorted on is not added twice.
            If Mnemonic(SortBox(i).Text) = Mnemonic(text) Then Exit Sub
            If open = -1 AndAlso SortBox(i).Text.Trim = "" Then open = i
        Next
        If open = -1 Then Exit Sub ' all sorts are used
        SortBox(open).Text = text
        PopRollups()
        lstFields.Focus()
    End Sub

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnRemove.Click
        ' Clears the sort that last had focus, then moves the later sorts up one place with their
        ' rollups, so the order has no gaps.
        SortBox(_CurrentSort).Text = ""
        RollupBox(_CurrentSort).Text = ""
        Dim sorts As New List(Of String)
        Dim rollups As New List(Of String)
        For i As Integer = 1 To SORT_COUNT
            If SortBox(i).Text.Trim <> "" Then
                sorts.Add(SortBox(i).Text)
                rollups.Add(RollupBox(i).Text)
            End If
        Next
        For i As Integer = 1 To SORT_COUNT
            If i <= sorts.Count Then
                SortBox(i).Text = sorts(i - 1)
                RollupBox(i).Text = rollups(i - 1)
            Else
                SortBox(i).Text = ""
                RollupBox(i).Text = ""
            End If
        Next
        _CurrentSort = 1
        PopRollups()
    End Sub

    Private Sub SortGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtSort01.GotFocus, qtxtSort02.GotFocus, qtxtSort03.GotFocus, qtxtSort04.GotFocus,
        qtxtSort05.GotFocus, qtxtSort06.GotFocus, qtxtSort07.GotFocus, qtxtSort08.GotFocus,
        qtxtRollup01.GotFocus, qtxtRollup02.GotFocus, qtxtRollup03.GotFocus, qtxtRollup04.GotFocus,
        qtxtRollup05.GotFocus, qtxtRollup06.GotFocus, qtxtRollup07.GotFocus, qtxtRollup08.GotFocus
        ' Each box name ends with its two-digit sort number.
        _CurrentSort = CInt(Microsoft.VisualBasic.Right(CType(sender, Control).Name, 2))
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRollup01.KeyPress, qtxtRollup02.KeyPress, qtxtRollup03.KeyPress, qtxtRollup04.KeyPress,
        qtxtRollup05.KeyPress, qtxtRollup06.KeyPress, qtxtRollup07.KeyPress, qtxtRollup08.KeyPress
        ' Only digits pass; backspace (8) is let through again after the first test.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

End Class

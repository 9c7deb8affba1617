' Builds and reads the sort and rollup settings of a report: a grid whose combo columns pick
' fields from the shared _dtM_Field_Master table, plus restrict/unrestrict choices and four fund
' ranges. On load the fixed dropdowns are filled first, then the grid's combo columns get their
' item lists and one row per objDistrict.AcNoFields. The Get*DataString methods flatten the
' controls into fixed-width strings, and the matching Set*DataString methods read the same layout
' back. For grid columns, field strings must be restored before rollup strings, because the rollup
' setter finds its slots through the field values already in the grid. ValidateRanges and
' ValidateRollups report the first problem found through frmReport and stop there.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports System.Text
Public Class ucSortsRollups
    ''' <summary>
    ''' Item source for qcboRestrictUnrestrict; its Value and Description columns are added in
    ''' LoadHardCodedDropDowns.
    ''' </summary>
    Private _dtRestrictUnrestrict As New DataTable("_dtRestrictUnrestrict")
    Private _dtRestricted As New DataTable("_dtRestricted")
    ''' <summary>
    ''' FieldIndex of the first balance-sheet field, set once by SetupGrid ("1" when any master row
    ''' has BalSheet "Y", otherwise it stays empty) and written into the first Sort cell on load and
    ''' by ClearForm.
    ''' </summary>
    Private _defaultSort As String = ""

#Region "Properties"
    ''' <summary>
    ''' Shows or hides the grid column named colPage; the getter reads that column's current
    ''' visibility.
    ''' </summary>
    Public Property PageVisible() As Boolean
        Get
            Return grdSortsandRollups.Columns("colPage").Visible
        End Get
        Set(ByVal value As Boolean)
            grdSortsandRollups.Columns("colPage").Visible = value
        End Set
    End Property
    ''' <summary>
    ''' The getter reflects only qtxtFundFrom1, so it matches the other boxes only while they are
    ''' all set together through this setter.
    ''' </summary>
    Public Property FundRangesVisible() As Boolean
        Get
            Return qtxtFundFrom1.Visible
        End Get
        Set(ByVal value As Boolean)
            qtxtFundFrom1.Visible = value
            qtxtFundFrom2.Visible = value
            qtxtFundFrom3.Visible = value
            qtxtFundFrom4.Visible = value
            qtxtFundTitle1.Visible = value
            qtxtFundTitle2.Visible = value
            qtxtFundTitle3.Visible = value
            qtxtFundTitle4.Visible = value
            qtxtFundTo1.Visible = value
            qtxtFundTo2.Visible = value
            qtxtFundTo3.Visible = value
            qtxtFundTo4.Visible = value
            Label7.Visible = value
            Label8.Visible = value
            Label9.Visible = value
            Label10.Visible = value
            Label11.Visible = value
            Label12.Visible = value

            ' Hiding moves the grid up to a fixed position in place of the fund boxes; showing
            ' them again does not move the grid back.
            If Not value Then
                grdSortsandRollups.Location = New Point(12, 97)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Fills the dropdowns, then configures the grid; both read _dtM_Field_Master and objDistrict,
    ''' which need to be available when the control loads.
    ''' </summary>
    Private Sub ucSortsRollups_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        SetupGrid()
    End Sub
    ''' <summary>
    ''' Gives the three field combo columns their item lists and adds the grid rows. Sort items are
    ''' numbered over balance-sheet fields with a blank item first, while Income and Expense items
    ''' are numbered over fields whose Object is not "Y" with no blank item, so a cell value k is
    ''' item k for Sort but item k-1 for Income and Expense, which ValidateRollups relies on.
    ''' </summary>
    Private Function SetupGrid() As String

        'Set values
        Dim colSort As DataGridViewComboBoxColumn = New DataGridViewComboBoxColumn()
        colSort = grdSortsandRollups.Columns("colSort")

        ' Clone copies only the master's columns, not its rows, so the table starts empty and
        ' gains the FieldIndex text column used as the combo value.
        Dim dtSort As DataTable = _dtM_Field_Master.Clone
        dtSort.Columns.Add("FieldIndex")

        Dim row As DataRow
        ' The blank item, FieldIndex "00", lets a Sort cell be left empty; it sits at item
        ' position 0, so each real field's position equals its FieldIndex.
        row = dtSort.NewRow
        row("FieldMnemonic") = ""
        row("FieldName") = ""
        row("Description") = ""
        row("BalSheet") = ""
        row("FieldIndex") = "00"
        dtSort.Rows.Add(row)

        ' x counts only the kept rows, so FieldIndex is dense: with master rows flagged Y, N, Y
        ' the Sort items are "00", "1", "2".
        Dim x As Integer = 1
        For Each row In _dtM_Field_Master.Rows
            If row("BalSheet").ToString = "Y" Then
                ' Only the first qualifying row sets the default, because x is 1 at that point.
                If _defaultSort = "" Then _defaultSort = x.ToString
                Dim drow As DataRow = dtSort.NewRow
                drow("FieldMnemonic") = row("FieldMnemonic")
                drow("FieldName") = row("FieldName")
                drow("Description") = row("Description")
                drow("BalSheet") = row("BalSheet")
                drow("Length") = row("Length")
                drow("FieldIndex") = x.ToString
                dtSort.Rows.Add(drow)
                x = x + 1
            End If
        Next
        colSort.DataSource = dtSort
        colSort.ValueMember = "FieldIndex"
        colSort.DisplayMember = "Description"

        'Set values
        Dim colIncome As DataGridViewComboBoxColumn = New DataGridViewComboBoxColumn()
        colIncome = grdSortsandRollups.Columns("colIncome")

        x = 1
        ' Income indices restart at 1 and count master rows whose Object is not "Y"; the Expense
        ' list below is built the same way, so both columns offer the same numbering.
        Dim dtIncome As DataTable = _dtM_Field_Master.Clone
        dtIncome.Columns.Add("FieldIndex")

        For Each row In _dtM_Field_Master.Rows
            If row("Object").ToString <> "Y" Then
                Dim drow As DataRow = dtIncome.NewRow
                drow("FieldMnemonic") = row("FieldMnemonic")
                drow("FieldName") = row("FieldName")
                drow("Description") = row("Description")
                drow("BalSheet") = row("BalSheet")
                drow("Length") = row("Length")
                drow("FieldIndex") = x.ToString
                dtIncome.Rows.Add(drow)
                x = x + 1
            End If
        Next
        colIncome.DataSource = dtIncome
        colIncome.ValueMember = "FieldIndex"
        colIncome.DisplayMember = "Description"

        'Set values
        Dim colExpense As DataGridViewComboBoxColumn = New DataGridViewComboBoxColumn()
        colExpense = grdSortsandRollups.Columns("colExpense")

        x = 1
        Dim dtExpense As DataTable = _dtM_Field_Master.Clone
        dtExpense.Columns.Add("FieldIndex")

        For Each row In _dtM_Field_Master.Rows
            If row("Object").ToString <> "Y" Then
                Dim drow As DataRow = dtExpense.NewRow
                drow("FieldMnemonic") = row("FieldMnemonic")
                drow("FieldName") = row("FieldName")
                drow("Description") = row("Description")
                drow("BalSheet") = row("BalSheet")
                drow("Length") = row("Length")
                drow("FieldIndex") = x.ToString
                dtExpense.Rows.Add(drow)
                x = x + 1
            End If
        Next
        colExpense.DataSource = dtExpense
        colExpense.ValueMember = "FieldIndex"
        colExpense.DisplayMember = "Description"

        For i As Integer = 1 To objDistrict.AcNoFields
            grdSortsandRollups.Rows.Add()
        Next
        ' Raises when AcNoFields is zero and the grid has no rows; the error is ignored and no
        ' default is set.
        Try
            grdSortsandRollups(0, 0).Value = _defaultSort
        Catch ex As Exception

        End Try

        Return ""
    End Function
    ''' <summary>
    ''' Fills the C/S/R/U choice list and the restricted-field combo, each with its starting
    ''' selection.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        Dim dtR = _dtRestrictUnrestrict
        dtR.Columns.Add("Value")
        dtR.Columns.Add("Description")
        Dim row As DataRow
        row = dtR.NewRow()
        row("Value") = "C"
        row("Description") = "C - Combine Restricted/Unrestricted"
        dtR.Rows.Add(row)
        row = dtR.NewRow()
        row("Value") = "S"
        row("Description") = "S - Segregate Restricted/Unrestricted"
        dtR.Rows.Add(row)
        row = dtR.NewRow()
        row("Value") = "R"
        row("Description") = "R - Restricted Only"
        dtR.Rows.Add(row)
        row = dtR.NewRow()
        row("Value") = "U"
        row("Description") = "U - Unrestricted Only"
        dtR.Rows.Add(row)
        With qcboRestrictUnrestrict
            .DataSource = _dtRestrictUnrestrict
            .ValueMember = "Value"
            .DisplayMember = "Description"
            ' C is the starting choice, the same one ClearForm restores.
            .SelectedValue = "C"
        End With

        ' Copy takes the master's rows as well as its structure, unlike the Clone calls in
        ' SetupGrid.
        Dim dt As DataTable = _dtM_Field_Master.Copy()
        With qcboRestrictedField
            .Clear()
            ' The empty entry sits at position 0; ValidateRollups treats SelectedIndex 0 as no
            ' restricted field chosen.
            .AddItem("", "")
            .DataSource = dt
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
                ' A non-zero objDistrict.Resource moves the selection to Resource - 1 when
                ' ObjectLoc is less than Resource, otherwise to Resource itself; for example
                ' Resource 5 with ObjectLoc 3 selects index 4. An index outside the list raises,
                ' is ignored, and leaves index 0 selected.
                If objDistrict.Resource <> 0 Then
                    If objDistrict.ObjectLoc < objDistrict.Resource Then
                        .SelectedIndex = objDistrict.Resource - 1
                    Else
                        .SelectedIndex = objDistrict.Resource
                    End If

                End If
            Catch ex As Exception

            End Try
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Checks each fund From/To pair in order through frmReport.CheckGenericRange and returns False
    ''' at the first failing pair, leaving the later pairs unchecked.
    ''' </summary>
    Public Function ValidateRanges() As Boolean
        If Not frmReport.CheckGenericRange(qtxtFundFrom1, qtxtFundTo1, False) Then Return False
        If Not frmReport.CheckGenericRange(qtxtFundFrom2, qtxtFundTo2, False) Then Return False
        If Not frmReport.CheckGenericRange(qtxtFundFrom3, qtxtFundTo3, False) Then Return False
        If Not frmReport.CheckGenericRange(qtxtFundFrom4, qtxtFundTo4, False) Then Return False

        Return True
    End Function
    ''' <summary>
    ''' Returns False at the first broken rule, after a message and a focus move. Per row the checks
    ''' run in order: rollup lengths for Sort, Income and Expense, then duplicates within each
    ''' column, then clashes between the row's Sort value and Income or Expense values anywhere in
    ''' the grid.
    ''' </summary>
    Public Function ValidateRollups() As Boolean
        ' Don't call directly, call from form level ValidateRollups
        If qcboRestrictUnrestrict.SelectedValue.ToString <> "C" Then
            ' Any choice except C needs a restricted field; index 0 is the blank entry added in
            ' LoadHardCodedDropDowns.
            If qcboRestrictedField.SelectedIndex = 0 Then
                frmReport.DisplayMsg("Restricted Field cannot be blank if something other than C - Combine Restricted/Unrestricted is selected.")
                qcboRestrictUnrestrict.Focus()
                Return False
            End If
        End If
        ' Validate the grid to make sure the length of the data in the grid
        ' won't cause the report to run off the page.
        ' This is done ONLY by request for now.
        Dim x As Integer = 0
        Dim row As DataGridViewComboBoxCell
        Dim drowv As DataRowView
        For x = 0 To grdSortsandRollups.RowCount - 1
            ' A rollup is checked only when both the field and its rollup are filled; the rollup
            ' cell has to hold integer text for CInt.
            If grdSortsandRollups("colSort", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colSort", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colRollup", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colRollup", x).Value.ToString <> "" Then

                row = New DataGridViewComboBoxCell()
                row = grdSortsandRollups("colSort", x)
                ' No -1 here because Sort items start with the blank row: value "2" reads item 2,
                ' the second balance-sheet field.
                drowv = row.Items(CInt(grdSortsandRollups("colSort", x).Value.ToString))
                ' The rollup may not exceed the chosen field's Length: a Length of 4 accepts 4 and
                ' rejects 5.
                If CInt(grdSortsandRollups("colRollup", x).Value.ToString) > CInt(drowv.Item("Length").ToString) Then
                    frmReport.DisplayMsg("Rollup for " & drowv.Item("FieldMnemonic").ToString & " may Not be greater than " & drowv.Item("Length").ToString)
                    grdSortsandRollups.GotoCell(x, 1, True)
                    Return False
                End If
            End If
            If grdSortsandRollups("colIncome", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colIncome", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colRollup2", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colRollup2", x).Value.ToString <> "" Then

                row = New DataGridViewComboBoxCell()
                row = grdSortsandRollups("colIncome", x)
                ' Income items have no blank row, so value k is item k - 1; the Expense check
                ' below uses the same shift.
                drowv = row.Items(CInt(grdSortsandRollups("colIncome", x).Value.ToString) - 1)
                If CInt(grdSortsandRollups("colRollup2", x).Value.ToString) > CInt(drowv.Item("Length").ToString) Then
                    frmReport.DisplayMsg("Rollup for " & drowv.Item("FieldMnemonic").ToString & " may not be greater than " & drowv.Item("Length").ToString)
                    grdSortsandRollups.GotoCell(x, 4, True)
                    Return False
                End If
            End If

            If grdSortsandRollups("colExpense", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colExpense", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colRollup3", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colRollup3", x).Value.ToString <> "" Then

                row = New DataGridViewComboBoxCell()
                row = grdSortsandRollups("colExpense", x)
                drowv = row.Items(CInt(grdSortsandRollups("colExpense", x).Value.ToString) - 1)
                If CInt(grdSortsandRollups("colRollup3", x).Value.ToString) > CInt(drowv.Item("Length").ToString) Then
                    frmReport.DisplayMsg("Rollup for " & drowv.Item("FieldMnemonic").ToString & " may not be greater than " & drowv.Item("Length").ToString)
                    grdSortsandRollups.GotoCell(x, 6, True)
                    Return False
                End If
            End If
            'bug#5673/12384 add new check on dup income  value for tc04
            If grdSortsandRollups("colIncome", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colIncome", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colIncome", x).Value.ToString <> "0" Then
                'bug 16168: added line for early exiting
                For y As Integer = x + 1 To grdSortsandRollups.RowCount - 1
                    ' Only later rows are compared, since each earlier pair was already compared
                    ' when the outer loop was on the earlier row; a "0" or blank in row x skips
                    ' the search.
                    If grdSortsandRollups("colIncome", y).Value IsNot Nothing AndAlso
                                grdSortsandRollups("colIncome", y).Value.ToString <> "" AndAlso
                                grdSortsandRollups("colIncome", y).Value.ToString = grdSortsandRollups("colIncome", x).Value.ToString Then
                        frmReport.DisplayMsg("Duplicate Income Sort values are not allowed.")
                        grdSortsandRollups.GotoCell(x, 3, True)
                        Return False
                    End If
                Next
            End If
            'bug#5673/12384 add new check on dup expense  value for tc04
            If grdSortsandRollups("colExpense", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colExpense", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colExpense", x).Value.ToString <> "0" Then
                For y As Integer = x + 1 To grdSortsandRollups.RowCount - 1
                    If grdSortsandRollups("colExpense", y).Value IsNot Nothing AndAlso
                       grdSortsandRollups("colExpense", y).Value.ToString <> "" AndAlso
                       grdSortsandRollups("colExpense", y).Value.ToString = grdSortsandRollups("colExpense", x).Value.ToString Then
                        frmReport.DisplayMsg("Duplicate Expense Sort values are not allowed.")
                        grdSortsandRollups.GotoCell(x, 5, True)
                        Return False
                    End If
                Next
            End If
            'bug#7562 check new sort values gt003
            If grdSortsandRollups("colSort", x).Value IsNot Nothing AndAlso
             grdSortsandRollups("colSort", x).Value.ToString <> "" AndAlso
             grdSortsandRollups("colSort", x).Value.ToString <> "0" Then
                ' Same duplicate rule for Sort; "0" and blank in row x are never searched for.
                For y As Integer = x + 1 To grdSortsandRollups.RowCount - 1
                    If grdSortsandRollups("colSort", y).Value IsNot Nothing AndAlso
                            grdSortsandRollups("colSort", y).Value.ToString <> "" AndAlso
                            grdSortsandRollups("colSort", y).Value.ToString = grdSortsandRollups("colSort", x).Value.ToString Then
                        frmReport.DisplayMsg("Duplicate Sort values are not allowed.")
                        grdSortsandRollups.GotoCell(x, 0, True)
                        Return False
                    End If
                Next

                ' Every row is scanned, not only later ones, because this compares across columns
                ' rather than within one.
                For y As Integer = 0 To grdSortsandRollups.RowCount - 1
                    If grdSortsandRollups("colIncome", y).Value IsNot Nothing AndAlso
                          grdSortsandRollups("colIncome", y).Value.ToString <> "" AndAlso
                          grdSortsandRollups("colIncome", y).Value.ToString <> "0" Then

                        ' An Income value one above the Sort value is treated as a clash: Sort "3"
                        ' clashes with Income "4". The message focuses the Sort's row x, not row
                        ' y.
                        If CInt(grdSortsandRollups("colIncome", y).Value.ToString) - 1 = CInt(grdSortsandRollups("colSort", x).Value.ToString) Then
                            row = New DataGridViewComboBoxCell()
                            row = grdSortsandRollups("colIncome", y)
                            drowv = row.Items(CInt(grdSortsandRollups("colIncome", y).Value.ToString) - 1)
                            frmReport.DisplayMsg("Income Sort value " & CStr(drowv.Item("FieldMnemonic").ToString) & " is already used as a Sort.")
                            grdSortsandRollups.GotoCell(x, 3, True)
                            Return False
                        End If
                        ' Nested under a set Income value, this looks for any Expense cell equal
                        ' to it; it runs only while row x has a Sort value, so with no Sort values
                        ' anywhere an Expense matching an Income passes.
                        For z As Integer = 0 To grdSortsandRollups.RowCount - 1
                            If grdSortsandRollups("colExpense", z).Value IsNot Nothing AndAlso
                                  grdSortsandRollups("colExpense", z).Value.ToString <> "" AndAlso
                                  grdSortsandRollups("colExpense", z).Value.ToString <> "0" Then

                                If grdSortsandRollups("colExpense", z).Value.ToString = grdSortsandRollups("colIncome", y).Value.ToString Then
                                    row = New DataGridViewComboBoxCell()
                                    row = grdSortsandRollups("colExpense", z)
                                    ' bug#14201
                                    drowv = row.Items(CInt(grdSortsandRollups("colExpense", z).Value.ToString) - 1)
                                    ' end bug#14201

                                    frmReport.DisplayMsg("Expense Sort value " & CStr(drowv.Item("FieldMnemonic").ToString) & " is already used as an Income Sort.")
                                    grdSortsandRollups.GotoCell(x, 5, True)
                                    Return False
                                End If
                            End If
                        Next
                    End If
                    ' Same one-step shift as for Income: Sort "3" clashes with Expense "4".
                    If grdSortsandRollups("colExpense", y).Value IsNot Nothing AndAlso
                          grdSortsandRollups("colExpense", y).Value.ToString <> "" AndAlso
                          grdSortsandRollups("colExpense", y).Value.ToString <> "0" Then

                        If CInt(grdSortsandRollups("colExpense", y).Value.ToString) - 1 = CInt(grdSortsandRollups("colSort", x).Value.ToString) Then
                            row = New DataGridViewComboBoxCell()
                            row = grdSortsandRollups("colExpense", y)
                            drowv = row.Items(CInt(grdSortsandRollups("colExpense", y).Value.ToString) - 1)
                            frmReport.DisplayMsg("Expense Sort value " & CStr(drowv.Item("FieldMnemonic").ToString) & " is already used as a Sort.")
                            grdSortsandRollups.GotoCell(x, 5, True)
                            Return False
                        End If
                    End If
                Next
            End If

        Next

        Return True
    End Function
    ''' <summary>
    ''' The C/S/R/U code, exactly two characters of the restricted field text (padded or cut), then
    ''' the income object, expense object and fund texts, each padded to at least one character.
    ''' SetFieldDataString reads fixed positions, so longer texts in the last three boxes shift
    ''' later fields. Example: S, "A", "1", "", "" gives "SA 1  ".
    ''' </summary>
    Public Function GetFieldDataString() As String
        Dim bsb As New StringBuilder
        bsb.Append(qcboRestrictUnrestrict.SelectedValue.ToString())
        bsb.Append(Mid(qcboRestrictedField.Text.ToString.PadRight(2), 1, 2))
        bsb.Append(qtxtIncomeObj.Text.PadRight(1))
        bsb.Append(qtxtExpenseObj.Text.PadRight(1))
        bsb.Append(qtxtFund.Text.PadRight(1))
        Return bsb.ToString
    End Function
    ''' <summary>
    ''' Four blocks of From (8), To (8) and Title (30), 184 characters when every text fits;
    ''' PadRight does not cut longer text, so an overlong entry shifts every later block.
    ''' </summary>
    Public Function GetRangeDataString() As String
        Dim bsb As New StringBuilder
        bsb.Append(qtxtFundFrom1.Text.PadRight(8))
        bsb.Append(qtxtFundTo1.Text.PadRight(8))
        bsb.Append(qtxtFundTitle1.Text.PadRight(30))
        bsb.Append(qtxtFundFrom2.Text.PadRight(8))
        bsb.Append(qtxtFundTo2.Text.PadRight(8))
        bsb.Append(qtxtFundTitle2.Text.PadRight(30))
        bsb.Append(qtxtFundFrom3.Text.PadRight(8))
        bsb.Append(qtxtFundTo3.Text.PadRight(8))
        bsb.Append(qtxtFundTitle3.Text.PadRight(30))
        bsb.Append(qtxtFundFrom4.Text.PadRight(8))
        bsb.Append(qtxtFundTo4.Text.PadRight(8))
        bsb.Append(qtxtFundTitle4.Text.PadRight(30))
        Return bsb.ToString
    End Function
    ''' <summary>
    ''' Reverses GetFieldDataString by 1-based positions; Mid returns an empty string past the end,
    ''' so a short string clears the later boxes. Any exception stops the remaining assignments and
    ''' is ignored.
    ''' </summary>
    Public Function SetFieldDataString(ByVal values As String) As String
        Try
            qcboRestrictUnrestrict.SelectedValue = Mid(values, 1, 1)
            qcboRestrictedField.Text = Mid(values, 2, 2)
            qtxtIncomeObj.Text = Mid(values, 4, 1)
            qtxtExpenseObj.Text = Mid(values, 5, 1)
            qtxtFund.Text = Mid(values, 6, 1)
        Catch ex As Exception

        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Encodes one field column as 16 two-digit slots: the slot is picked by the cell's field index
    ''' and holds the 1-based grid row that chose it, or 00. For column index 3 or 5 the slot is the
    ''' value minus 2, otherwise minus 1. Example with offset 0: value "4" in grid row index 2 sets
    ''' slot 3 to 3, so the string starts 00000003.
    ''' </summary>
    Public Function GetColumnFieldDataString(ByVal colIndex As Integer) As String
        Dim bsb As New StringBuilder
        Dim x As Integer
        Dim offset As Integer = 0
        ' Holds indices 0 to 16, but only 0 to 15 are written out; a value that maps outside 0 to
        ' 16 raises here without being caught.
        Dim values(16) As Integer
        Select Case colIndex
            Case 3, 5
                offset = 1
        End Select
        For x = 0 To grdSortsandRollups.RowCount - 1
            ' Blank, "0" and "00" all pad to "00" and are skipped, leaving their slot at 0.
            If grdSortsandRollups(colIndex, x).Value IsNot Nothing AndAlso grdSortsandRollups(colIndex, x).Value.ToString.PadLeft(2, "0"c) <> "00" Then
                ' When two rows pick the same field, the later row overwrites the slot.
                values(CInt(grdSortsandRollups(colIndex, x).Value.ToString) - 1 - offset) = x + 1
            End If
        Next
        For x = 0 To 15
            bsb.Append(values(x).ToString.PadLeft(2, "0"c))
        Next
        Return bsb.ToString
    End Function

    ''' <summary>
    ''' Same 16-slot layout as GetColumnFieldDataString, keyed by the field column to the left
    ''' (colIndex - 1), but each slot holds the rollup number from colIndex instead of a row number.
    ''' Offset 1 applies for colIndex 4 or 6, whose left neighbours are 3 and 5, so slots line up
    ''' with that column's field string.
    ''' </summary>
    Public Function GetColumnRollupDataString(ByVal colIndex As Integer) As String
        Dim bsb As New StringBuilder
        Dim x As Integer
        Dim values(16) As Integer
        Dim offset As Integer = 0
        Select Case colIndex
            Case 4, 6
                offset = 1
        End Select
        For x = 0 To grdSortsandRollups.RowCount - 1
            If grdSortsandRollups(colIndex - 1, x).Value IsNot Nothing AndAlso grdSortsandRollups(colIndex - 1, x).Value.ToString.PadLeft(2, "0"c) <> "00" Then
                ' A chosen field with no rollup value still writes 0; a blank rollup pads to "00"
                ' and also gives 0.
                If grdSortsandRollups(colIndex, x).Value IsNot Nothing Then
                    values(CInt(grdSortsandRollups(colIndex - 1, x).Value.ToString) - 1 - offset) = CInt(grdSortsandRollups(colIndex, x).Value.ToString.PadLeft(2, "0"c))
                Else
                    values(CInt(grdSortsandRollups(colIndex - 1, x).Value.ToString) - 1 - offset) = 0
                End If
            End If
        Next
        For x = 0 To 15
            bsb.Append(values(x).ToString.PadLeft(2, "0"c))
        Next
        Return bsb.ToString
    End Function

    ''' <summary>
    ''' Inverse of GetColumnFieldDataString: slot x holding row number r sets the cell in row r - 1
    ''' to x + 1 + offset. Example with offset 0: slot 3 holding "03" puts "4" in grid row index 2.
    ''' </summary>
    Public Function SetColumnFieldDataString(ByVal colIndex As Integer, ByVal values As String) As String
        Dim x As Integer
        Dim val(16) As String
        Dim offset As Integer = 0
        Select Case colIndex
            Case 3, 5
                offset = 1
        End Select

        ' SplitRecords gets the whole string and a width of 2; the loop below treats each returned
        ' element as one two-digit slot.
        val = SplitRecords(New String() {values}, 2)
        ' Every cell is reset to "0" first, so rows absent from the string end up with no field
        ' chosen.
        For x = 0 To grdSortsandRollups.RowCount - 1
            grdSortsandRollups(colIndex, x).Value = "0"
        Next

        ' A non-numeric slot or a row number beyond the grid raises, and only that slot is
        ' skipped.
        For x = 0 To UBound(val) - 1
            Try
                If CInt(val(x)) > 0 Then
                    Dim ch As New DataGridViewComboBoxCell()
                    ch = grdSortsandRollups(colIndex, CInt(val(x)) - 1)
                    ch.Value = (x + 1 + offset).ToString
                End If
            Catch ex As Exception

            End Try

        Next
        Return ""
    End Function

    ''' <summary>
    ''' Reads the field column (colIndex - 1) to find each row's slot, so it has to run after
    ''' SetColumnFieldDataString for that column has restored the field values.
    ''' </summary>
    Public Function SetColumnRollupDataString(ByVal colIndex As Integer, ByVal values As String) As String
        Dim x As Integer
        Dim val(16) As String
        Dim offset As Integer = 0
        Select Case colIndex
            Case 4, 6
                offset = 1
        End Select

        val = SplitRecords(New String() {values}, 2)
        ' Rollup cells are cleared to "" so rows with no field, or whose slot is "00", end up
        ' empty.
        For x = 0 To grdSortsandRollups.RowCount - 1
            grdSortsandRollups(colIndex, x).Value = ""
        Next

        For x = 0 To grdSortsandRollups.RowCount - 1
            Try
                ' Example with offset 0: a field cell "4" reads slot 3, and "05" there sets the
                ' rollup to 5. A blank field cell fails CInt and that row is skipped by the Catch.
                If grdSortsandRollups(colIndex - 1, x).Value IsNot Nothing AndAlso grdSortsandRollups(colIndex - 1, x).Value.ToString <> "0" AndAlso val(CInt(grdSortsandRollups(colIndex - 1, x).Value.ToString) - 1 - offset) <> "00" Then
                    grdSortsandRollups(colIndex, x).Value = CInt(val(CInt(grdSortsandRollups(colIndex - 1, x).Value.ToString) - 1 - offset))
                End If
            Catch ex As Exception

            End Try
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Returns the controls to their state after load: C, the same restricted-field selection rule
    ''' as LoadHardCodedDropDowns, empty text boxes and grid cells, and _defaultSort in the first
    ''' Sort cell.
    ''' </summary>
    Public Function ClearForm() As String
        qcboRestrictUnrestrict.SelectedValue = "C"
        With qcboRestrictedField
            Try
                .SelectedIndex = 0
                If objDistrict.Resource <> 0 Then
                    If objDistrict.ObjectLoc < objDistrict.Resource Then
                        .SelectedIndex = objDistrict.Resource - 1
                    Else
                        .SelectedIndex = objDistrict.Resource
                    End If

                End If
            Catch ex As Exception

            End Try
        End With

        qtxtIncomeObj.Text = ""
        qtxtExpenseObj.Text = ""
        ' qtxtFund is cleared only while visible, so a hidden fund box keeps its text.
        If qtxtFund.Visible Then qtxtFund.Text = ""
        qtxtFundFrom1.Text = ""
        qtxtFundFrom2.Text = ""
        qtxtFundFrom3.Text = ""
        qtxtFundFrom4.Text = ""
        qtxtFundTo1.Text = ""
        qtxtFundTo2.Text = ""
        qtxtFundTo3.Text = ""
        qtxtFundTo4.Text = ""
        qtxtFundTitle1.Text = ""
        qtxtFundTitle2.Text = ""
        qtxtFundTitle3.Text = ""
        qtxtFundTitle4.Text = ""
        For i As Integer = 0 To grdSortsandRollups.RowCount - 1
            Try
                ' Cells get "" here while SetColumnFieldDataString writes "0"; the Get*DataString
                ' methods and the duplicate checks skip both.
                grdSortsandRollups(0, i).Value = ""
                grdSortsandRollups(1, i).Value = ""
                grdSortsandRollups(2, i).Value = ""
                grdSortsandRollups(3, i).Value = ""
                grdSortsandRollups(4, i).Value = ""
                grdSortsandRollups(5, i).Value = ""
                grdSortsandRollups(6, i).Value = ""
            Catch ex As Exception

            End Try
        Next
        ' Needs at least one grid row; with none the error is ignored and nothing is set.
        Try
            grdSortsandRollups(0, 0).Value = _defaultSort
        Catch ex As Exception

        End Try
        Return ""
    End Function
End Class

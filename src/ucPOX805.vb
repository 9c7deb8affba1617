' A user control for launching change-order reprint jobs. The user searches history by PO number
' or by batch number, and the results are bound to a grid with a checkbox column. Send then builds
' a launch request from either a typed batch number or the keys of the checked rows, but not both.
' The grid, the select-all buttons and Send all work on the same results table held in
' _SearchData, whose "Checked" column is bound to the grid's checkbox. Send is Shared and reaches
' that state through frmReport.POX805, so it acts on whichever instance that property returns.
Option Strict Off
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Public Class ucPOX805

    ''' <summary>
    ''' Holds the latest search request and its ResultsDatatable. It is Nothing before any search
    ''' and after ClearField, so each reader either checks for Nothing or relies on a surrounding
    ''' Try to absorb the failure.
    ''' </summary>
    Private _SearchData As GlobalServerCalls.SearchLookupData
    ''' <summary>
    ''' Shared because Send is Shared. A new request replaces it on every launch attempt.
    ''' </summary>
    Private Shared _LaunchData As GlobalServerCalls.POorPOCOData

    ''' <summary>
    ''' Created once per control and added to the grid as its first column in FormatMainGrid.
    ''' </summary>
    Private _CheckedCol As New DataGridViewCheckBoxColumn

    ''' <summary>
    ''' The grid must be cleared and unbound before the columns are defined, so the first search
    ''' binds against the fixed column set.
    ''' </summary>
    Private Sub ucPOX805_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Set default values
        ClearField()
        'Clear status
        EntryPoint._frmMain.DisplayStatus("")
        'Make sure Progress is Closed
        CloseProgress()
        'Format the Grid
        FormatMainGrid()

        ' The icons are set through frmReport.POX805 rather than Me. Any exception here is ignored
        ' so the load still completes.
        Try
            'Can set the icons only if in the designer for the usercontrol
            frmReport.POX805.tsbSelectAll.Image = GetTELTANORIcon("icoQSSSTUDENTINFO24").ToBitmap
            frmReport.POX805.tsbUnselectAll.Image = GetTELTANORIcon("icoERASE24").ToBitmap
        Catch ex As Exception
            'Most likely not in designer
        End Try
    End Sub

    'Grid formatting
    Private Sub FormatMainGrid()
        ' AutoGenerateColumns is off, so only the columns defined here are shown. Each column
        ' binds to the results table through its DataPropertyName, which must match a column name
        ' in the table.
        With grdMain
            .AutoGenerateColumns = False
            .ReadOnly = False
            .AllowUserToOrderColumns = True
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            ' This column is added first, so it is index 0. It is named through that index and
            ' referred to by name afterwards.
            .Columns.Add(_CheckedCol)
            .Columns.Item(0).Name = "Checked"
            .Columns.Item(0).HeaderText = "C"
            .Columns("Checked").Width = 20
            .Columns("Checked").ReadOnly = False
            .Columns("Checked").Visible = True
            .Columns("Checked").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Checked").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Checked").DataPropertyName = "Checked"

            .Columns.Add("District", "District")
            .Columns("District").HeaderText = "District"
            .Columns("District").Width = 80
            .Columns("District").ReadOnly = True
            .Columns("District").Visible = True
            .Columns("District").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("District").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("District").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("District").DataPropertyName = "District"

            .Columns.Add("Year", "Year")
            .Columns("Year").HeaderText = "Year"
            .Columns("Year").Width = 100
            .Columns("Year").ReadOnly = True
            .Columns("Year").Visible = True
            .Columns("Year").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Year").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Year").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Year").DataPropertyName = "Year"

            .Columns.Add("PONumber", "PONumber")
            .Columns("PONumber").HeaderText = "PO Number"
            .Columns("PONumber").Width = 120
            .Columns("PONumber").ReadOnly = True
            .Columns("PONumber").Visible = True
            .Columns("PONumber").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("PONumber").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("PONumber").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("PONumber").DataPropertyName = "PONumber"

            .Columns.Add("BatchNumber", "BatchNumber")
            .Columns("BatchNumber").HeaderText = "Batch Number"
            .Columns("BatchNumber").Width = 120
            .Columns("BatchNumber").ReadOnly = True
            .Columns("BatchNumber").Visible = True
            .Columns("BatchNumber").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("BatchNumber").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("BatchNumber").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("BatchNumber").DataPropertyName = "BatchNumber"

            ' The Key column stays bound but hidden. Send reads Key straight from the DataRow, so
            ' the column's visibility has no effect on the launch.
            .Columns.Add("Key", "Key")
            .Columns("Key").HeaderText = "Key"
            .Columns("Key").Width = 40
            .Columns("Key").ReadOnly = True
            .Columns("Key").Visible = False
            .Columns("Key").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Key").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Key").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Key").DataPropertyName = "Key"

            .Columns.Add("LoadedDate", "LoadedDate")
            .Columns("LoadedDate").HeaderText = "Loaded Date"
            .Columns("LoadedDate").Width = 120
            .Columns("LoadedDate").ReadOnly = True
            .Columns("LoadedDate").Visible = True
            .Columns("LoadedDate").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("LoadedDate").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("LoadedDate").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("LoadedDate").DataPropertyName = "LoadedDate"

            .Columns.Add("Type", "Type")
            .Columns("Type").HeaderText = "Type"
            .Columns("Type").Width = 188
            .Columns("Type").ReadOnly = True
            .Columns("Type").Visible = True
            .Columns("Type").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Type").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type").DataPropertyName = "Type"

        End With
    End Sub

    ''' <summary>
    ''' Validates that exactly one way of choosing purchase orders is used. For example, batch "123"
    ''' with nothing checked launches by batch with no keys. One checked row with the batch blank
    ''' launches with that row's key. Both together, or neither, shows a message and returns.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Try
            'Cause anything entered in the datagrid to be entered in the datatable because datagrid validation does not do it
            frmReport.POX805.grdMain.EndEdit()
            ' No search may have run yet, in which case only EndEdit applies.
            If Not IsNothing(frmReport.POX805._SearchData) Then
                DataTableForceChangedRowsToUpdate(frmReport.POX805._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception

        End Try

        Dim bAtLeastOneSelected As Boolean = False
        If Not IsNothing(frmReport.POX805._SearchData) Then
            Try
                ' Stops at the first checked row. If CBool throws, for example on a DBNull value,
                ' the loop ends and the flag keeps whatever value it already had.
                For Each DR As DataRow In frmReport.POX805._SearchData.ResultsDatatable.Rows
                    If CBool(DR.Item("Checked")) Then
                        bAtLeastOneSelected = True
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' The batch text is trimmed only for this test, so a batch made only of spaces counts as
        ' empty.
        If bAtLeastOneSelected = False Then
            If frmReport.POX805.txtBatchNo.Text.Trim = "" Then
                MsgBox("You must enter a Batch Number or select a Purchase Order to run the report.")
                Exit Sub
            End If
        Else
            If frmReport.POX805.txtBatchNo.Text.Trim <> "" Then
                MsgBox("You can only run the report by using a Batch Number or by selecting Purchase Orders.")
                Exit Sub
            End If
        End If

        'Make sure nothing gets reported
        EntryPoint._frmMain.DisplayStatus("")

        'Cause anything entered in the datagrid to be entered in the datatable because datagrid validation does not do it
        Try
            frmReport.POX805.grdMain.EndEdit()
            If Not IsNothing(frmReport.POX805._SearchData) Then
                DataTableForceChangedRowsToUpdate(frmReport.POX805._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception

        End Try

        Try
            'Create a new instance of LaunchData
            _LaunchData = Nothing
            _LaunchData = New GlobalServerCalls.POorPOCOData
            With _LaunchData
                .District = UserDiNo
                .FiscalYear = UserYear
                ' The batch number is passed exactly as typed, untrimmed, even though validation
                ' compared the trimmed text.
                .BatchNumber = frmReport.POX805.txtBatchNo.Text
                .FormatCode = frmReport.POX805.txtFormat.Text
                ' Both the launch request and the search request use ChangeOrder, so the report
                ' matches what the grid listed.
                .TypeToPrint = GlobalServerCalls.POorPOCOData.PrintType.ChangeOrder
                '  Loop through the checked rows in the grid and add the PO# for each to the POKey list.
                If Not IsNothing(frmReport.POX805._SearchData) Then
                    Try
                        For Each DR As DataRow In frmReport.POX805._SearchData.ResultsDatatable.Rows
                            If CBool(DR.Item("Checked")) Then
                                ' Keys are trimmed before they are added. Rows whose "Checked" is
                                ' False are skipped, so in batch mode no keys are added.
                                .POKey.Add(DR.Item("Key").ToString.Trim)
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                End If
                '
                If GlobalServerCalls.RunReprintReport(_LaunchData) Then
                    ' JobNumber is read from the request object after RunReprintReport returns
                    ' True.
                    EntryPoint._frmMain.DisplayStatus("Last Job " & .JobNumber)
                    MsgBox("Job launched: " & .JobNumber, vbInformation, "Launch Job")
                Else 'Error in launching
                    MsgBox("Error launching Job!", vbCritical, "Launch Job")
                    EntryPoint._frmMain.DisplayStatus("Error launching Job!")
                End If
            End With
        Catch ex As Exception
            ' Any exception while building or running the request ends here, and the user sees the
            ' exception text in the message.
            MsgBox("Error launching Job! " & ex.Message, vbCritical, "Launch Job")
            EntryPoint._frmMain.DisplayStatus("Error launching Job!")
        End Try
    End Sub

    ''' <summary>
    ''' Unbinds the grid before replacing _SearchData, so the grid never points at the old table. If
    ''' SearchHistory returns False, the request's DBError is shown and the grid stays empty.
    ''' </summary>
    Private Sub SearchData()
        Try
            'Detatch binding and clear the grid
            grdMain.DataSource = Nothing
            _SearchData = Nothing
            _SearchData = New GlobalServerCalls.SearchLookupData()
            With _SearchData
                .District = UserDiNo
                .FiscalYear = UserYear
                .PONumber = txtSearchPONum.Text
                .BatchNumber = txtSearchBNum.Text
                .TypeToPrint = GlobalServerCalls.SearchLookupData.PrintType.ChangeOrder
                If GlobalServerCalls.SearchHistory(_SearchData) = False Then
                    ' Display error message
                    frmReport.DisplayMsg(.DBError)
                Else
                    ' Display results
                    _SearchBindingSource.DataSource = _SearchData.ResultsDatatable
                    ' The table is bound through the binding source rather than directly, so edits
                    ' to the checkbox column flow into the same DataRows that Send reads.
                    grdMain.DataSource = _SearchBindingSource
                End If
            End With
        Catch ex As Exception
            frmReport.DisplayMsg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the search state through frmReport.POX805 rather than Me, then clears the grid
    ''' binding and the form's controls. Exceptions are ignored.
    ''' </summary>
    Public Sub ClearField()
        Try
            frmReport.POX805._SearchData = Nothing
            grdMain.DataSource = Nothing
            ClearConrolsOnForm(frmReport.POX805, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        Try
            'Stop the user from running real time searches
            If Me.Cursor = Cursors.WaitCursor Then Exit Sub

            ' The wait cursor doubles as a busy flag against repeated clicks. The Finally block
            ' restores it even when a validation message exits early.
            Me.Cursor = Cursors.WaitCursor
            'Check the batch or po number
            '  The user must enter one or the other.
            If txtSearchBNum.Text.Trim = "" AndAlso txtSearchPONum.Text.Trim = "" Then
                ' Exactly one of the two search fields must be filled. For example, PO "A1" with
                ' the batch field blank runs a PO search.
                MsgBox("You must enter a PO Number or Batch Number to search by.")
                Exit Sub
            End If
            '  The user can only search by one field
            If txtSearchBNum.Text.Trim <> "" AndAlso txtSearchPONum.Text.Trim <> "" Then
                MsgBox("You can only enter a PO Number or Batch Number to search by.")
                Exit Sub
            End If
            ' Only reached when exactly one search field has trimmed text.
            SearchData()
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub tsbSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles tsbSelectAll.Click
        ' The same wait-cursor guard as the search button, so a second click during the update is
        ' ignored.
        If Me.Cursor = Cursors.WaitCursor Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            'Cause anything entered in the datagrid to be entered in the datatable because datagrid validation does not do it
            grdMain.EndEdit()
            ' If no search has run, _SearchData is Nothing. The exception is swallowed, nothing is
            ' selected, and Finally restores the cursor.
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)
            ' Select with no filter returns the table's rows as an array. Setting "Checked" on
            ' each DataRow updates the grid through its binding.
            For Each DR As DataRow In _SearchData.ResultsDatatable.Select
                DR.Item("Checked") = True
            Next
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub tsbUnselectAll_Click(sender As System.Object, e As System.EventArgs) Handles tsbUnselectAll.Click
        If Me.Cursor = Cursors.WaitCursor Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            'Cause anything entered in the datagrid to be entered in the datatable because datagrid validation does not do it
            grdMain.EndEdit()
            ' Commits any pending cell edit first so it is not written back over the cleared
            ' values. Without a search, the exception is swallowed as in select-all.
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)
            For Each DR As DataRow In _SearchData.ResultsDatatable.Select
                ' Clearing every row leaves Send requiring a batch number before it will launch.
                DR.Item("Checked") = False
            Next
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class

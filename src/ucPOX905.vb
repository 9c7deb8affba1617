' A user control that looks up purchase orders by PO number or batch number, lets the user tick
' result rows in a grid, and launches a reprint job. On load it clears the fields and builds grid
' columns that bind by name to the search result table. The Search button requires exactly one
' search box to be filled, and SearchData then calls SearchHistory and binds ResultsDatatable to
' the grid. The toolbar buttons rewrite the Checked column of that table. The shared Send reaches
' the control through frmReport.POX905, requires either a batch number or at least one checked row
' but not both, and passes the checked keys in a new POorPOCOData to RunReprintReport.
Imports System.Windows.Forms
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports System.Data
Imports GlobalServerCalls

Public Class ucPOX905
    ''' <summary>
    ''' Holds the last search request and its ResultsDatatable, which the grid, the select buttons
    ''' and Send all read; it is Nothing before the first search and after ClearField.
    ''' </summary>
    Private _SearchData As SearchLookupData
    ''' <summary>
    ''' Shared because Send is Shared; it is replaced on every Send, so keys from an earlier launch
    ''' are never carried into the next one.
    ''' </summary>
    Private Shared _LaunchData As POorPOCOData
    ''' <summary>
    ''' Added first in FormatMainGrid, so it is column index 0 there.
    ''' </summary>
    Private _CheckedCol As New DataGridViewCheckBoxColumn

    Private Sub ucPOX905_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fields are cleared before FormatMainGrid runs, so the grid is unbound while its columns
        ' are added.
        Call ClearField()

        EntryPoint._frmMain.DisplayStatus("")
        TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()

        FormatMainGrid()

        'Set the icons for the toolstrip buttons
        Try
            ' Failures to load an icon are swallowed, so the control still loads, only without
            ' button images.
            frmReport.POX905.tsbSelectAll.Image = TELTANORGlobal.GetTELTANORIcon("icoQSSSTUDENTINFO24").ToBitmap
            frmReport.POX905.tsbUnselectAll.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FormatMainGrid()
        Dim grdReport As DataGridView
        grdReport = grdMain

        With grdReport
            ' Only the columns defined below are shown; each one is matched to a result table
            ' column through its DataPropertyName.
            .AutoGenerateColumns = False
            ' The grid itself stays editable so the checkbox column can be clicked, and every
            ' other column is set ReadOnly on its own.
            .ReadOnly = False
            .AllowUserToOrderColumns = True
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            .Columns.Add(_CheckedCol)
            ' Index 0 names the checkbox column only because it is the first column added;
            ' inserting another column before it would rename the wrong one.
            .Columns(0).Name = "Checked"
            .Columns(0).HeaderText = "C"
            .Columns("Checked").Width = 20
            .Columns("Checked").ReadOnly = False
            .Columns("Checked").Visible = True
            .Columns("Checked").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Checked").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            ' Binds to the Checked column of ResultsDatatable, which Send and the select buttons
            ' read and write.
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

            .Columns.Add("Key", "Key")
            .Columns("Key").HeaderText = "Key"
            .Columns("Key").Width = 40
            .Columns("Key").ReadOnly = True
            ' Hidden but still bound; Send reads Key from the data rows, not from the grid cells,
            ' so hiding the column does not affect the launch.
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
    ''' Shared, so every member is reached through the frmReport.POX905 instance rather than Me.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim bolCheckedData As Boolean

        'End any inline editing.
        Try
            ' EndEdit commits a checkbox click that is still in edit mode, and the result table's
            ' changed rows are forced to update, so the scan below sees the user's latest ticks;
            ' if nothing is being edited the exception is ignored.
            frmReport.POX905.grdMain.EndEdit()
            If Not IsNothing(frmReport.POX905._SearchData) Then
                Call DataTableForceChangedRowsToUpdate(frmReport.POX905._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception
            'Not editing
        End Try

        'Test if any POs have been selected.
        'See if any rows are selected.
        bolCheckedData = False
        If Not IsNothing(frmReport.POX905._SearchData) Then
            Try
                ' Stops at the first checked row; a Checked value that CBool cannot convert
                ' throws, and the exception leaves the flag False.
                For Each dRow As DataRow In frmReport.POX905._SearchData.ResultsDatatable.Rows
                    If CBool(dRow("Checked")) = True Then
                        bolCheckedData = True
                        Exit For
                    End If
                Next
            Catch ex As Exception

            End Try
        End If

        'Test if Both Batch and PO are used
        If bolCheckedData = False AndAlso frmReport.POX905.txtBatchNo.Text.Trim = "" Then
            ' Exactly one source is allowed: a blank batch box with no ticks gets this message,
            ' and a batch number plus one or more ticked rows gets the next one.
            MsgBox("You must enter a Batch Number or select a Purchase Order to run the report.")
            Exit Sub
        ElseIf bolCheckedData = True AndAlso frmReport.POX905.txtBatchNo.Text.Trim <> "" Then
            MsgBox("You can only run the report by using a Batch Number or by selecting Purchase Orders.")
            Exit Sub
        End If

        EntryPoint._frmMain.DisplayStatus("")


        'End any inline editing.
        Try
            frmReport.POX905.grdMain.EndEdit()
            If Not IsNothing(frmReport.POX905._SearchData) Then
                Call DataTableForceChangedRowsToUpdate(frmReport.POX905._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception
            'Not editing
        End Try

        Try

            _LaunchData = Nothing
            ' A fresh request object is built for each launch, so POKey starts with only this
            ' run's keys.
            _LaunchData = New POorPOCOData

            With _LaunchData
                .District = UserDiNo
                .FiscalYear = UserYear

                ' Copied as typed; when rows are checked, the check above has already ensured this
                ' box is empty after trimming.
                .BatchNumber = frmReport.POX905.txtBatchNo.Text
                .FormatCode = frmReport.POX905.txtFormat.Text

                .TypeToPrint = POorPOCOData.PrintType.PuchaseOrder

                If Not IsNothing(frmReport.POX905._SearchData) Then
                    Try
                        ' Keys are added in table row order and trimmed; if a row fails
                        ' conversion, the loop stops and only the keys gathered before it are
                        ' sent.
                        For Each dRow As DataRow In frmReport.POX905._SearchData.ResultsDatatable.Rows
                            If CBool(dRow("Checked")) = True Then
                                .POKey.Add(dRow("Key").ToString.Trim)
                            End If
                        Next
                    Catch ex As Exception

                    End Try
                End If


                ' On True, the job number is read back from _LaunchData after the call and shown
                ' in both the status bar and a message box; on False, only an error is shown.
                If RunReprintReport(_LaunchData) = True Then
                    EntryPoint._frmMain.DisplayStatus("Last Job " & .JobNumber)
                    MsgBox("Job launched: " & .JobNumber, MsgBoxStyle.Information, _
                    "Launch Job")
                Else
                    MsgBox("Error launching Job!", MsgBoxStyle.Critical, _
                           "Launch Job")
                    EntryPoint._frmMain.DisplayStatus("Error launching Job!")
                End If
            End With

        Catch ex As Exception
            ' Any exception while building the request or launching it is reported with its
            ' message instead of propagating to the caller.
            MsgBox("Error launching Job! " & ex.Message, MsgBoxStyle.Critical, "Launch Job")
            EntryPoint._frmMain.DisplayStatus("Error launching Job!")
        End Try

    End Sub
    Private Sub SearchData()
        Try

            ' The grid is unbound before _SearchData is replaced, so it is not left showing the
            ' old table while the new search runs.
            grdMain.DataSource = Nothing
            _SearchData = Nothing

            _SearchData = New SearchLookupData

            With _SearchData
                .District = UserDiNo
                .FiscalYear = UserYear

                .PONumber = txtSearchPONum.Text
                .BatchNumber = txtSearchBNum.Text
                .TypeToPrint = SearchLookupData.PrintType.PuchaseOrder

                ' On False, the request's DBError text is shown and the grid stays unbound; on
                ' True, the result table is bound through the binding source.
                If Not (SearchHistory(_SearchData)) Then
                    frmReport.DisplayMsg(.DBError)
                Else
                    _SearchBindingSource.DataSource = _SearchData.ResultsDatatable
                    grdMain.DataSource = _SearchBindingSource
                End If
            End With

        Catch ex As Exception
            ' Exceptions from the search are shown to the user rather than thrown.
            frmReport.DisplayMsg(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the search data, unbinds the grid and clears the form's controls; errors are ignored
    ''' so loading can continue.
    ''' </summary>
    Sub ClearField()

        Try
            frmReport.POX905._SearchData = Nothing

            grdMain.DataSource = Nothing

            Call ClearConrolsOnForm(frmReport.POX905, False)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim bolCanContinue As Boolean

        Try
            ' The wait cursor serves as a busy flag: a click that arrives while a search is still
            ' running returns at once, and Finally always restores the cursor.
            If Me.Cursor = Cursors.WaitCursor Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            bolCanContinue = True

            ' Exactly one search box must be filled: a batch of "B1" with an empty PO box
            ' searches, while both boxes filled or both empty show a message instead.
            If txtSearchBNum.Text.Trim = "" AndAlso txtSearchPONum.Text.Trim = "" Then
                MsgBox("You must enter a PO Number or Batch Number to search by.")
                bolCanContinue = False
            ElseIf txtSearchBNum.Text.Trim <> "" AndAlso txtSearchPONum.Text.Trim <> "" Then
                MsgBox("You can only enter a PO Number or Batch Number to search by.")
                bolCanContinue = False
            End If

            If bolCanContinue = True Then
                Call SearchData()
            End If

        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing if a search is already running; if no search has been made, _SearchData is
    ''' Nothing and the exception is caught, so nothing is selected.
    ''' </summary>
    Private Sub tsbSelectAll_Click(sender As Object, e As EventArgs) Handles tsbSelectAll.Click
        Dim drRows As DataRow()
        Dim dRow As DataRow
        If Me.Cursor = Cursors.WaitCursor Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The pending edit is committed first, so a cell still in edit mode cannot later write
            ' its old value over the one set below.
            grdMain.EndEdit()
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)

            ' Select with no filter returns every row of the table; the new values show in the
            ' grid through the binding.
            drRows = _SearchData.ResultsDatatable.Select()
            For Each dRow In drRows
                dRow("Checked") = True
            Next

        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Select All with the same busy check and commit order, but clears every row's Checked
    ''' value instead.
    ''' </summary>
    Private Sub tsbUnselectAll_Click(sender As Object, e As EventArgs) Handles tsbUnselectAll.Click
        Dim drRows As DataRow()
        Dim dRow As DataRow
        If Me.Cursor = Cursors.WaitCursor Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            grdMain.EndEdit()
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)

            drRows = _SearchData.ResultsDatatable.Select()
            For Each dRow In drRows
                dRow("Checked") = False
            Next

        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

' Lets the user look up change-order records by PO number or batch number and tick rows in a grid.
' It then launches a detailed change-order reprint job for either a batch number or the ticked
' POs. Load builds the grid columns, the search button fills _SearchData and binds its results
' table to the grid, and the toolbar buttons set or clear Checked on every result row. Send is
' shared and works through the instance frmReport.POX705, reading its text boxes and search
' results, so that instance must be the one the user filled in. The Checked and Key columns carry
' the selection from the grid into the launch request.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls

Public Class ucPOX705
    'Search
    Private _SearchData As GlobalServerCalls.SearchLookupData
    ''' <summary>
    ''' Shared because Send is shared; Send replaces it with a new request on each run.
    ''' </summary>
    Private Shared _LaunchData As GlobalServerCalls.POorPOCOData
    ''' <summary>
    ''' The only editable column, created once per instance and added at index 0 by FormatMainGrid.
    ''' </summary>
    Private _CheckedCol As New DataGridViewCheckBoxColumn

#Region "Form Code Items"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' ClearField runs before the columns exist, so the grid starts unbound and empty when
    ''' FormatMainGrid adds its columns.
    ''' </summary>
    Private Sub ucPOX705_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call ClearField()
        Call _frmMain.DisplayStatus("")
        Call CloseProgress()
        Call FormatMainGrid()
        Try
            ' The icons are set on frmReport.POX705 rather than Me; if an icon cannot be loaded
            ' the error is ignored and the buttons keep their current images.
            frmReport.POX705.tsbSelectAll.Image = GetTELTANORIcon("icoQSSSTUDENTINFO24").ToBitmap()
            frmReport.POX705.tsbUnselectAll.Image = GetTELTANORIcon("icoERASE24").ToBitmap()
        Catch ex As Exception

        End Try
    End Sub


#End Region

#Region "Main Report Sub Routines"

    ''' <summary>
    ''' Runs once from Load; columns are added, not replaced, so a second call would add a second
    ''' set.
    ''' </summary>
    Private Sub FormatMainGrid()

        With Me.grdMain
            ' With auto-generation off, only these columns appear, each bound to a results-table
            ' column through its DataPropertyName.
            .AutoGenerateColumns = False
            ' The grid stays editable so the Checked box can be ticked, while every other column
            ' is set read-only below.
            .ReadOnly = False
            .AllowUserToOrderColumns = True

            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            ' Added first so that Columns(0) below refers to it when it is given its name.
            .Columns.Add(_CheckedCol)
            .Columns(0).Name = "Checked"
            .Columns(0).HeaderText = "C"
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

            ' Hidden but still bound, because Send reads each ticked row's Key to build the list
            ' of POs to print.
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
    ''' Entry point from main form
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' Shared entry point that validates the selection and launches the job using the state of
        ' frmReport.POX705.
        Dim bolPOlisted As Boolean
        Dim dr As DataRow
        Try
            ' Commits a checkbox still being edited so its value reaches the results table before
            ' the Checked scan.
            Call frmReport.POX705.grdMain.EndEdit()
            If Not IsNothing(frmReport.POX705._SearchData) Then
                Call DataTableForceChangedRowsToUpdate(frmReport.POX705._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception

        End Try

        ' Stops at the first ticked row; if a row's Checked value cannot be converted, the scan
        ' ends with whatever it found so far.
        bolPOlisted = False
        If Not IsNothing(frmReport.POX705._SearchData) Then
            Try
                For Each dr In frmReport.POX705._SearchData.ResultsDatatable.Rows
                    If CBool(dr("Checked")) = True Then
                        bolPOlisted = True
                        Exit For
                    End If
                Next
            Catch ex As Exception

            End Try
        End If
        ' Exactly one source is allowed: with no ticked row and an empty batch box the first
        ' message shows; with batch "123" and one ticked row the second message shows, and no job
        ' is launched in either case.
        If bolPOlisted = False AndAlso frmReport.POX705.txtBatchNo.Text.Trim = "" Then
            MsgBox("You must enter a Batch Number or select a Purchase Order to run the report.",, "")
            Exit Sub
        ElseIf bolPOlisted = True AndAlso frmReport.POX705.txtBatchNo.Text.Trim <> "" Then
            MsgBox("You can only run the report by using a Batch Number or by selecting Purchase Orders.",, "")
            Exit Sub
        End If
        Call _frmMain.DisplayStatus("")
        ' Commits any pending edit again just before the keys are read into the request.
        Try
            Call frmReport.POX705.grdMain.EndEdit()
            If Not IsNothing(frmReport.POX705._SearchData) Then
                Call DataTableForceChangedRowsToUpdate(frmReport.POX705._SearchData.ResultsDatatable)
            End If
        Catch ex As Exception

        End Try


        Try

            'Launch the report
            _LaunchData = Nothing
            ' A fresh request each run, so keys from an earlier launch are not carried over.
            _LaunchData = New GlobalServerCalls.POorPOCOData
            With _LaunchData
                .District = TELTANORClass.UserDiNo
                .FiscalYear = TELTANORClass.UserYear
                .BatchNumber = frmReport.POX705.txtBatchNo.Text
                .FormatCode = frmReport.POX705.txtFormat.Text
                ' The batch number and format code are copied as typed; in a PO-based run the
                ' batch box is already known to be blank.
                .TypeToPrint = GlobalServerCalls.POorPOCOData.PrintType.ChangeOrderDetailed

                'Assign selected POs to print.
                If Not IsNothing(frmReport.POX705._SearchData) Then
                    Try
                        ' Each ticked row adds its trimmed Key; an error here ends the loop
                        ' silently and the job is still launched with the keys gathered so far.
                        For Each dr In frmReport.POX705._SearchData.ResultsDatatable.Rows
                            If CBool(dr("Checked")) = True Then
                                .POKey.Add(dr("Key").ToString.Trim)
                            End If
                        Next
                    Catch ex As Exception

                    End Try
                End If
                ' The job number is read from the same request object after the call, so
                ' RunReprintReport is expected to fill it on success.
                If GlobalServerCalls.RunReprintReport(_LaunchData) Then
                    Call _frmMain.DisplayStatus("Last Job " & .JobNumber)
                    MsgBox("Job launched: " & .JobNumber, MsgBoxStyle.Information, "Launch Job")
                Else
                    MsgBox("Error launching Job!", MsgBoxStyle.Critical, "Launch Job")
                    Call _frmMain.DisplayStatus("Error launching Job!")
                End If
            End With

        Catch ex As Exception
            MsgBox("Error launching Job! " & ex.Message, MsgBoxStyle.Critical, "Launch Job")
            Call _frmMain.DisplayStatus("Error launching Job!")
        End Try

    End Sub


#End Region

#Region "Main Report Search Routine:"

    ''' <summary>
    ''' Builds a search request from the user's district and year and the two search boxes, and
    ''' binds the results on success.
    ''' </summary>
    Private Sub SearchData()
        Try
            ' Unbinding first leaves the grid empty if the search then fails or throws.
            Me.grdMain.DataSource = Nothing
            _SearchData = Nothing
            _SearchData = New GlobalServerCalls.SearchLookupData

            With _SearchData
                .District = TELTANORClass.UserDiNo
                .FiscalYear = TELTANORClass.UserYear
                .PONumber = txtSearchPONum.Text
                .BatchNumber = txtSearchBNum.Text


                .TypeToPrint = GlobalServerCalls.SearchLookupData.PrintType.ChangeOrder
                ' On failure the message comes from the request's DBError and the grid stays
                ' unbound.
                If Not GlobalServerCalls.SearchHistory(_SearchData) Then
                    Call frmReport.DisplayMsg(.DBError)
                Else

                    ' The results go through the binding source, so the grid edits the same table
                    ' that Send and the select buttons read.
                    Me._SearchBindingSource.DataSource = _SearchData.ResultsDatatable
                    Me.grdMain.DataSource = Me._SearchBindingSource
                End If

            End With
        Catch ex As Exception
            Call frmReport.DisplayMsg(ex.Message)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Also called from Load, so it acts on frmReport.POX705 as well as on Me.
    ''' </summary>
    Public Sub ClearField()
        Try
            frmReport.POX705._SearchData = Nothing
            Me.grdMain.DataSource = Nothing

            Call ClearConrolsOnForm(frmReport.POX705, False)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Requires exactly one of the two search boxes to be filled; both blank and both filled are
    ''' rejected before any server call.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' The wait cursor doubles as a busy flag, so a click during a running search is
            ' ignored.
            If Me.Cursor Is Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            If txtSearchBNum.Text.Trim = "" AndAlso txtSearchPONum.Text.Trim = "" Then
                MsgBox("You must enter a PO Number or Batch Number to search by.",, "")
                ' Leaving inside Try still runs Finally, so the cursor returns to normal after a
                ' rejected search too.
                Exit Sub
            ElseIf txtSearchBNum.Text.Trim <> "" AndAlso txtSearchPONum.Text.Trim <> "" Then
                MsgBox("You can only enter a PO Number or Batch Number to search by.",, "")
                Exit Sub
            End If
            SearchData()
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Ticks every result row by writing to the table rather than the grid cells; with no search
    ''' loaded the error is ignored and nothing changes.
    ''' </summary>
    Private Sub tsbSelectAll_Click(sender As Object, e As EventArgs) Handles tsbSelectAll.Click
        If Me.Cursor Is Cursors.WaitCursor Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            grdMain.EndEdit()
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)
            ' Select() with no filter returns all rows in the table.
            For Each drRow As DataRow In _SearchData.ResultsDatatable.Select()
                drRow.Item("Checked") = True
            Next
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of tsbSelectAll_Click: commits any pending edit, then clears Checked on every result
    ''' row.
    ''' </summary>
    Private Sub tsbUnselectAll_Click(sender As Object, e As EventArgs) Handles tsbUnselectAll.Click
        If Me.Cursor Is Cursors.WaitCursor Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            grdMain.EndEdit()
            DataTableForceChangedRowsToUpdate(_SearchData.ResultsDatatable)
            For Each drRow As DataRow In _SearchData.ResultsDatatable.Select()
                drRow.Item("Checked") = False
            Next
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class

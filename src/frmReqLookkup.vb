' Lets the user search for purchase-order requisitions and send one requisition number back to
' ucRFQ300. Pressing Search (or calling PerformSearch) asks TeltanorPurchaseOrderLayout1 for
' records in accounting lookup mode. When that control raises NotifyComplete, the results are read
' from POReqLookup.QSSPOReqLookup into _POSearchResults, and LoadGrid copies them into grdMain. A
' double-click, the Return button, or a search that finds exactly one record calls
' ReturnRequisition, which stores the selected Req# in ucRFQ300._ReqNumber and closes the form.
' Most handlers share one wait-cursor guard, so a second action is ignored while the first is
' still running.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Libraries
Imports TELTANORSystem.GUI.Libraries.POReqLookup.Enumerations
Imports TELTANORSystem.GUI.Libraries.POReqLookup.Structures
Imports TELTANORSystem.TELTANORHelper

Public Class frmReqLookkup

    ''' <summary>
    ''' Created in the constructor with this form as its owner, so the status strips exist before
    ''' Load runs.
    ''' </summary>
    Private _SSManager As TELTANORStatusStripManager
    Private _LoadingGrid As Boolean = False
    ''' <summary>
    ''' Stays True until the Load handler has built the grid columns and cleared the screen.
    ''' </summary>
    Private _InitialLoad As Boolean = True
    Private _Inspecting As Boolean = False
    ''' <summary>
    ''' Holds the records of the latest search and is replaced each time NotifyComplete fires.
    ''' LoadGrid and the record count both read it, and Nothing means the search returned no data.
    ''' </summary>
    Private _POSearchResults() As SearchLayout


    ''' <summary>
    ''' Column numbers for the PO grid
    ''' </summary>
    ''' <remarks></remarks>
    Private Const POGPONumber = 0
    ''' <summary>
    ''' Each index must match the position of the matching Columns.Add call in FormatMainGrid,
    ''' because cells are read and written by number, not by name. If a column is reordered or
    ''' inserted there, every constant from that point on must change with it.
    ''' </summary>
    Private Const POGReqNumber = 1
    Private Const POGDate = 2
    Private Const POGDateEntered = 3
    Private Const POGVendor = 4
    Private Const POGVendorName = 5
    Private Const POGAmount = 6
    Private Const POGDatePrinted = 7
    Private Const POGSiteNo = 8
    Private Const POGNoOfLines = 9
    ''' <summary>
    ''' Index 10 is the column headed "Remote Status". LoadGrid writes either "(cancelled)" or a
    ''' "W:" queue code here.
    ''' </summary>
    Private Const POGCancelled = 10
    ''' <summary>
    ''' The District and FY columns are hidden in FormatMainGrid, but their values can still be read
    ''' through SelectedDistrict and SelectedFY.
    ''' </summary>
    Private Const POGDistrict = 11
    Private Const POGFY = 12
    Private Const POGNotes = 13

    ''' <summary>
    ''' Returns the District value of the selected row
    ''' </summary>
    ''' <remarks></remarks>
    ReadOnly Property SelectedDistrict() As String
        Get
            ' Reads the hidden District cell on the grid's current row. Any failure, such as no
            ' current row, gives an empty string instead of an error.
            Try
                Return grdMain(POGDistrict, grdMain.RowIndex).Value
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the hidden fiscal-year cell of the current row, or an empty string if the read
    ''' fails.
    ''' </summary>
    ReadOnly Property SelectedFY() As String
        Get
            Try
                Return grdMain(POGFY, grdMain.RowIndex).Value
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Returns the PO# cell of the current row, or an empty string if the read fails.
    ''' </summary>
    ReadOnly Property SelectedPONumber() As String
        Get
            Try
                Return grdMain(POGPONumber, grdMain.RowIndex).Value
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Returns the Req# cell of the current row. ReturnRequisition uses this value, so an empty
    ''' string is what gets passed on when no row can be read.
    ''' </summary>
    ReadOnly Property SelectedReqNumber() As String
        Get
            Try
                Return grdMain(POGReqNumber, grdMain.RowIndex).Value
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns TRUE if the grid has at least one line entered. FALSE otherwise.
    ''' </summary>
    ''' <remarks></remarks>
    ReadOnly Property GridHasEntry() As Boolean
        Get
            ' True only when grdMain reports more than zero rows. An exception while reading the
            ' count is treated as an empty grid.
            Try
                If grdMain.RowCount > 0 Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        ' Must run after InitializeComponent, because the manager is handed this form and its
        ' controls.
        SetUpStatusStrips()
    End Sub


    Private Sub frmReqLookkup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Builds the columns before anything else touches the grid. The POG* indexes only become
        ' valid once this has run.
        FormatMainGrid()
        ' Starts with an empty search control and an empty grid.
        ClearScreen()
        _InitialLoad = False
        EnableDisableFields()

        Text = "Requisition Lookup"
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24")

        ' The shortcut keys in these tooltips are display text only. Nothing in this form reads
        ' the keys.
        tsbReturn.Image = TELTANORGlobal.GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
        tsbReturn.ToolTipText = "Return [F4]"

        tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        tsbClose.ToolTipText = "Cancel [F12]"

        tsbClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        tsbClear.ToolTipText = "Clear Screen [Shift+F1]"

        tsbPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsbPrtScreen.ToolTipText = "Print Screen [F11]"

        mnuSearch.Image = TELTANORGlobal.GetTELTANORIcon("search").ToBitmap
        tsbSearch.Image = TELTANORGlobal.GetTELTANORIcon("search").ToBitmap
        tsbSearch.ToolTipText = "Search [F3]"
    End Sub

    Private Sub tsbSearch_Click(sender As Object, e As EventArgs) Handles tsbSearch.Click, mnuSearch.Click
        Try
            ' A wait cursor means another action is still running, so this click is ignored. The
            ' Finally block always puts the default cursor back, even when an exception is
            ' discarded.
            If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' Only starts the search. The results arrive later through the NotifyComplete handler
            ' below.
            TeltanorPurchaseOrderLayout1.CallThisToGetRecords(TeltanorPurchaseOrderLayout1, LOOKUP_MODE.ACCOUNTING_LOOKUP)
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub mnuClose_Click(sender As Object, e As EventArgs) Handles mnuClose.Click, tsbClose.Click
        Try
            If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Close()
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub grdMain_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdMain.CellDoubleClick
        Try
            ' Double-clicking any cell returns the Req# of the grid's current row and closes the
            ' form.
            If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ReturnRequisition()
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub mnuClear_Click(sender As Object, e As EventArgs) Handles mnuClear.Click, tsbClear.Click
        Try
            If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ClearScreen()
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub mnuPrtScreen_Click(sender As Object, e As EventArgs) Handles mnuPrtScreen.Click, tsbPrtScreen.Click
        ' Unlike the other handlers, the wait-cursor check is made before the Try block. The
        ' Finally reset only runs once printing has actually started.
        If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The two True arguments are passed unchanged to TELTANORFormPrinter.PrintForm.
            TELTANORFormPrinter.PrintForm(Me, True, True) 'Prints the form
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub mnuReturn_Click(sender As Object, e As EventArgs) Handles mnuReturn.Click, tsbReturn.Click
        Try
            ' Does the same as a double-click: it returns the current row's Req# and closes the
            ' form.
            If Cursor = Windows.Forms.Cursors.WaitCursor Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ReturnRequisition()
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        ' The arguments are positional and are passed unchanged to TELTANORStatusStripManager. The
        ' last two choose information mode and the new-record display mode.
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, ConstantsAndStructures.TELTANOREnumerations.TELTANORStatusStripMode.INFORMATION_MODE, ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.FORM_DISPLAY_NEW)
    End Sub

    Private Sub EnableDisableFields()

    End Sub

    Private Sub FormatMainGrid()
        With grdMain
            ' Fixes the row-header width at 25 pixels, and the user cannot resize it.
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            ' Each block adds one column and sets its header, width, read-only flag, visibility
            ' and alignment. Columns are added in the order of the POG* constants, so the 14
            ' columns take indexes 0 to 13. Later lines look columns up by name, so each name must
            ' match its Columns.Add call exactly.
            .Columns.Add("PO#", "PO#")
            .Columns("PO#").HeaderText = "PO#"
            .Columns("PO#").Width = 50
            .Columns("PO#").ReadOnly = True
            .Columns("PO#").Visible = True
            .Columns("PO#").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("PO#").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Req#", "Req#")
            .Columns("Req#").HeaderText = "Req#"
            .Columns("Req#").Width = 50
            .Columns("Req#").ReadOnly = True
            .Columns("Req#").Visible = True
            .Columns("Req#").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Req#").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Date", "Date")
            .Columns("Date").HeaderText = "Date"
            .Columns("Date").Width = 70
            .Columns("Date").ReadOnly = True
            .Columns("Date").Visible = True
            .Columns("Date").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Date").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Date Entered", "Date Entered")
            .Columns("Date Entered").HeaderText = "Date Entered"
            .Columns("Date Entered").Width = 70
            .Columns("Date Entered").ReadOnly = True
            .Columns("Date Entered").Visible = True
            .Columns("Date Entered").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Date Entered").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Vendor", "Vendor")
            .Columns("Vendor").HeaderText = "Vendor"
            .Columns("Vendor").Width = 50
            .Columns("Vendor").ReadOnly = True
            .Columns("Vendor").Visible = True
            .Columns("Vendor").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Vendor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Vendor Name", "Vendor Name")
            .Columns("Vendor Name").HeaderText = "Vendor Name"
            .Columns("Vendor Name").Width = 175
            .Columns("Vendor Name").ReadOnly = True
            .Columns("Vendor Name").Visible = True
            .Columns("Vendor Name").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Vendor Name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Amount", "Amount")
            .Columns("Amount").HeaderText = "Amount"
            .Columns("Amount").Width = 70
            .Columns("Amount").ReadOnly = True
            .Columns("Amount").Visible = True
            .Columns("Amount").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Amount").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Date Printed", "Date Printed")
            .Columns("Date Printed").HeaderText = "Date Printed"
            .Columns("Date Printed").Width = 70
            .Columns("Date Printed").ReadOnly = True
            .Columns("Date Printed").Visible = True
            .Columns("Date Printed").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Date Printed").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Site", "Site")
            .Columns("Site").HeaderText = "Site"
            .Columns("Site").Width = 225
            .Columns("Site").ReadOnly = True
            .Columns("Site").Visible = True
            .Columns("Site").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Site").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("#I", "#I")
            .Columns("#I").HeaderText = "#I"
            .Columns("#I").Width = 40
            .Columns("#I").ReadOnly = True
            .Columns("#I").Visible = True
            .Columns("#I").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("#I").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Remote Status", "Remote Status")
            .Columns("Remote Status").HeaderText = "Remote Status"
            .Columns("Remote Status").Width = 100
            .Columns("Remote Status").ReadOnly = True
            .Columns("Remote Status").Visible = True
            .Columns("Remote Status").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Remote Status").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("District", "District")
            .Columns("District").HeaderText = "District"
            .Columns("District").Width = 100
            .Columns("District").ReadOnly = True
            ' District and FY are hidden but kept so the Selected* properties can still read them.
            .Columns("District").Visible = False
            .Columns("District").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("District").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("FY", "FY")
            .Columns("FY").HeaderText = "FY"
            .Columns("FY").Width = 100
            .Columns("FY").ReadOnly = True
            .Columns("FY").Visible = False
            .Columns("FY").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("FY").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Notes", "Notes")
            .Columns("Notes").HeaderText = "Notes"
            .Columns("Notes").Width = 70
            .Columns("Notes").ReadOnly = True
            .Columns("Notes").Visible = True
            .Columns("Notes").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Notes").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
    End Sub

    Private Sub TeltanorPurchaseOrderLayout1_NotifyComplete(sender As Object, e As EventArgs) Handles TeltanorPurchaseOrderLayout1.NotifyComplete
        Try
            Me.Cursor = Cursors.WaitCursor

            Try
                ' The grid is emptied before loading. LoadGrid writes each record to the row with
                ' the same index, which only lines up when the grid starts with no rows.
                grdMain.ClearGrid()
                _POSearchResults = POReqLookup.QSSPOReqLookup.ReturnDataAsArray
                ' The form is brought to the front after loading, because the search control may
                ' have shown its own window.
                If _POSearchResults IsNot Nothing Then LoadGrid(False)
                Me.BringToFront()
            Catch ex As Exception
            End Try

            EnableDisableFields()

            ' A separate Try block means that a failure while loading still lets the status
            ' message be shown.
            Try
                grdMain.Focus()
                If _POSearchResults IsNot Nothing Then
                    ' UBound is the highest index, so 0 means exactly one record. In that case the
                    ' form returns that record at once and closes without waiting for the user.
                    If UBound(_POSearchResults) = 0 Then
                        DisplayStatus("1 record found.")
                        ReturnRequisition()
                    Else
                        ' For example, an array with UBound 4 holds five records and shows "5
                        ' records found.". An empty array has UBound -1 and shows "0 records
                        ' found.".
                        DisplayStatus(UBound(_POSearchResults) + 1 & " records found.")
                    End If
                Else
                    DisplayStatus("No records found.")
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes the message to StatusStrip1's Text. If that throws, the code stops in an attached
    ''' debugger.
    ''' </summary>
    Private Sub DisplayStatus(message As String)
        Try
            StatusStrip1.Text = message
        Catch ex As Exception
            Debugger.Break()
        End Try
    End Sub

    ''' <summary>
    ''' Copies _POSearchResults into grdMain, one grid row per array element in array order. Each
    ''' text field is trimmed before it is written. The booInitialLoad argument is not read.
    ''' </summary>
    Private Sub LoadGrid(booInitialLoad As Boolean)
        Dim intRow As Integer = -1
        Try
            If IsNothing(_POSearchResults) = False Then
                For intRow = 0 To UBound(_POSearchResults)
                    ' The per-row Try means an error on one record leaves that row partly filled,
                    ' and the loop goes on to the next record.
                    Try
                        grdMain.AddRow()
                        grdMain.SetCellValue(POGPONumber, intRow, _POSearchResults(intRow).PONumber.Trim)
                        grdMain.SetCellValue(POGReqNumber, intRow, _POSearchResults(intRow).ReqNumber.Trim)
                        ' A date equal to "00/00/0000" leaves the cell blank. The same check is
                        ' applied to the PO date, the entry date and the printed date.
                        If _POSearchResults(intRow).PODate.Trim <> "00/00/0000" Then
                            grdMain.SetCellValue(POGDate, intRow, _POSearchResults(intRow).PODate.Trim)
                        End If
                        If _POSearchResults(intRow).DateEntered.Trim <> "00/00/0000" Then
                            grdMain.SetCellValue(POGDateEntered, intRow, _POSearchResults(intRow).DateEntered.Trim)
                        End If
                        grdMain.SetCellValue(POGVendor, intRow, _POSearchResults(intRow).VendorNo.Trim)
                        grdMain.SetCellValue(POGVendorName, intRow, _POSearchResults(intRow).VendorName.Trim)
                        grdMain.SetCellValue(POGAmount, intRow, _POSearchResults(intRow).Amount.Trim)
                        If _POSearchResults(intRow).DatePrinted.Trim <> "00/00/0000" Then
                            grdMain.SetCellValue(POGDatePrinted, intRow, _POSearchResults(intRow).DatePrinted.Trim)
                        End If
                        ' Site number and description are joined with a hyphen. For example,
                        ' SiteNo "12" and SiteDesc "Main" become "12-Main".
                        grdMain.SetCellValue(POGSiteNo, intRow, CStr(_POSearchResults(intRow).SiteNo.Trim) & "-" & _POSearchResults(intRow).SiteDesc.Trim)
                        grdMain.SetCellValue(POGNoOfLines, intRow, _POSearchResults(intRow).NoLines.Trim)

                        ' A RemoteReq of "X" marks the row as "(cancelled)" in the Remote Status
                        ' column.
                        If _POSearchResults(intRow).RemoteReq.Trim = "X" Then
                            grdMain.SetCellValue(POGCancelled, intRow, "(cancelled)")
                        End If

                        grdMain.SetCellValue(POGDistrict, intRow, _POSearchResults(intRow).District.Trim)
                        grdMain.SetCellValue(POGFY, intRow, _POSearchResults(intRow).FiscalYear.Trim)

                        ' Builds the list of note types in the fixed order RQ, PO, PM, separated
                        ' by ", ". For example, RQ absent with PO and PM present gives "PO, PM",
                        ' and no flags give an empty cell.
                        Dim strNotes As String = ""
                        If _POSearchResults(intRow).RQNotesPresent = True Then strNotes = "RQ"
                        If _POSearchResults(intRow).PONotesPresent = True Then
                            If strNotes.Trim = "" Then
                                strNotes = "PO"
                            Else
                                strNotes = strNotes & ", PO"
                            End If
                        End If
                        If _POSearchResults(intRow).PMNotesPresent = True Then
                            If strNotes.Trim = "" Then
                                strNotes = "PM"
                            Else
                                strNotes = strNotes & ", PM"
                            End If
                        End If
                        grdMain.SetCellValue(POGNotes, intRow, strNotes)
                        ' A non-blank queue code is written to the same column as "(cancelled)",
                        ' so "W:" followed by the code replaces that text when a row has both.
                        If _POSearchResults(intRow).ReqQueueCode.Trim <> "" Then grdMain.SetCellValue(POGCancelled, intRow, "W:" & _POSearchResults(intRow).ReqQueueCode.Trim)
                    Catch ex As Exception
                    End Try
                Next intRow

                Try
                    ' The grid is sorted on the PO# column with SortOrder.None, and then row 0
                    ' becomes the current row. That is the row the Selected* properties read
                    ' first, and the one the single-record case returns.
                    grdMain.SortByColumn(POGPONumber, SortOrder.None)
                    grdMain.GoToRow(0)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ReturnRequisition()
        Try
            ' Hands the current row's Req# to ucRFQ300 before closing. If the cell cannot be read,
            ' an empty string is passed.
            ucRFQ300._ReqNumber = SelectedReqNumber
            Close()
        Catch Ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears the screen
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ClearScreen()
        Try
            ' Resets the search control and the result grid. _POSearchResults keeps the last
            ' search until the next NotifyComplete replaces it.
            TeltanorPurchaseOrderLayout1.ClearControl()
            grdMain.ClearGrid()
            EnableDisableFields()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Outputs the grid lines used to create the popup
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GridOutput()
        ' Delegates to grdMain.OutputGrid.
        grdMain.OutputGrid()
    End Sub

    ''' <summary>
    ''' Starts the same lookup as the Search button, but without the wait-cursor guard, and always
    ''' returns an empty string. The results still arrive through NotifyComplete.
    ''' </summary>
    Friend Function PerformSearch() As String
        TeltanorPurchaseOrderLayout1.CallThisToGetRecords(TeltanorPurchaseOrderLayout1, LOOKUP_MODE.ACCOUNTING_LOOKUP)
        Return ""
    End Function


End Class

' Maintains a table of preset categories, each a code of up to 4 characters with a name of up to
' 30, shown in an editable grid bound to dtPresetCategory. A hidden "Record Changed" column tracks
' each row's edits: "A" marks rows added here, "U" marks edited loaded rows, "D" marks rows marked
' for deletion, and blank marks untouched rows. Saving validates the table and packs every flagged
' row into a fixed 35-character record. It sends a start command, one data command per block of up
' to 100 records and an end command, then pumps the message loop until the socket callbacks report
' completion or a timeout through the shared _IsProcessing and _UpdateFailed flags. On success the
' table is reloaded and the grid rebuilt; closing asks to save when _IsDirty is set and stores the
' form and grid layout.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures

Partial Public Class frmPREMNT
    Inherits System.Windows.Forms.Form


    Dim intTotalRowsSent As Integer
    ''' <summary>
    ''' Socket used for the data blocks, copied from the argument UpdatePreset receives.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSocketProxy
    ''' <summary>
    ''' Set while a save is running; the wait loop in UpdatePreset spins until ProcessDatabaseReturn
    ''' or HandleTimeout clears it. Being Shared, it is one flag for every open instance of this
    ''' form.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' Set only by HandleTimeout and cleared at the start of a save and by each server return;
    ''' UpdatePreset reads it after the wait loop to choose between failure and success.
    ''' </summary>
    Private Shared _UpdateFailed As Boolean
    Private Shared _DeleteFailedReason As String

    ''' <summary>
    ''' Becomes True when a row is added, deleted or edited; it drives the save prompt on close and
    ''' is cleared after a save or when the user declines to save.
    ''' </summary>
    Private _IsDirty As Boolean
    Private _SSManager As TELTANORStatusStripManager

    Public Event RowChanged As DataRowChangeEventHandler

    ''' <summary>
    '''  Load all neccessary data for screen layout.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmPREMNT_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        '*  Exit if user not allowed based on permission settings
        If PREMNT.Allow_Access = False Then
            ' The permission check comes before any setup, and Exit Sub after Close keeps the rest
            ' of the load from running on a form that is closing.
            MessageBox.Show("You are not authorized to use this program!", "Preset Category Maintenance",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Close()
            Exit Sub
        End If
        SetupGridSettings()
        '  Load Icons
        Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()
        tlStrpBttnSave.ToolTipText = "Save [F9]"
        tlStrpBttnAdd.Image = TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap()
        tlStrpBttnAdd.ToolTipText = "Add Row [F6]"

        tsbDeleteRow.ToolTipText = "Delete Row  [F7]"
        tsbDeleteRow.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap()
        tlsbReport.Image = TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap()
        tlsbReport.ToolTipText = "Create Report"

        tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        tsbGridoutput.Image = TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap()

        '  Load Form and Grid dimensions
        LoadFormDimensions()
        ' Cleared last so the form opens as unchanged whatever the setup steps above did to the
        ' grid.
        _IsDirty = False
    End Sub

    ''' <summary>
    ''' Restores the saved size and position under the key "frmPREMNT", with 800 by 600 as the
    ''' fallback, then passes the same 800 by 600 to the sizing check.
    ''' </summary>
    Private Sub LoadFormDimensions()
        '  Load Form Dimensions
        SaveCustomSettings.LoadFormSettings(CType(Me, Form), "frmPREMNT", 800, 600)
        CoreRoutines.ValidateFormSizing(CType(Me, Form), 800, 600, 0, 0, -1, -1, -1, -1)
    End Sub

    ''' <summary>
    '''  Sets up the preset grid control for displaying.
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetupGridSettings() As String
        Dim idx As Integer

        ' Rebuilds all three columns from scratch on every call, so it can run again after a save
        ' to rebind the reloaded table; the return value is always an empty string.
        With qgrdPreset
            .Columns.Clear()
            .AutoGenerateColumns = False

            '  Add the display columns
            Dim tbNewColumn As DataGridViewTextBoxColumn
            tbNewColumn = New DataGridViewTextBoxColumn()
            ' Limits typed codes to 4 characters and names to 30, the same widths UpdatePreset
            ' pads to, so each packed record stays at 35 characters.
            tbNewColumn.MaxInputLength = 4
            .Columns.Add(tbNewColumn)
            .Columns(0).Name = "Preset Category"
            .Columns(0).HeaderText = "Preset Category"

            Dim tbNewColumn1 As DataGridViewTextBoxColumn
            tbNewColumn1 = New DataGridViewTextBoxColumn()
            tbNewColumn1.MaxInputLength = 30
            .Columns.Add(tbNewColumn1)
            .Columns(1).Name = "Name"
            .Columns(1).HeaderText = "Name"
            .Columns(1).Width = 250

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(2).Name = "Record Changed"
            .Columns(2).HeaderText = "Record Changed"
            ' The change flag is bound but hidden; only code reads and writes it.
            .Columns(2).Visible = False

            '  Load Grid Display Settings
            SaveCustomSettings.LoadGridSettings(qgrdPreset, True, True, True, "frmPREMNTGrid")

            '  Bind datasource
            Try
                ' Saved column layout is applied just before binding, under the same key
                ' SaveSettings writes. Any binding error is ignored, so the form still opens.
                .DataSource = dtPresetCategory
                .Columns("Preset Category").DataPropertyName = "Preset Category"
                .Columns("Name").DataPropertyName = "Name"
                .Columns("Record Changed").DataPropertyName = "Record Changed"
            Catch ex As Exception
            End Try

            ' Rows with a blank flag came from the server unchanged, so their code cell is locked.
            ' Codes can then be typed only in rows added here, which carry "A", while names stay
            ' editable everywhere.
            For idx = 0 To .RowCount - 1
                If .GetCellValue(2, idx).ToString = "" Then
                    .Item(0, idx).ReadOnly = True
                End If
            Next
        End With
        Return ""
    End Function

    Private Sub tlStrpBttnClose_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnClose.Click, CancelCloseF12ToolStripMenuItem.Click
        ' ValidateChildren commits any cell still in edit, so its CellValueChanged can set
        ' _IsDirty before the check.
        ValidateChildren()
        If _IsDirty Then
            Select Case MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                             "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' Nothing means the save was refused or failed, so the form stays open with
                    ' the edits intact.
                    If UpdatePreset(_MySocketProxy) Is Nothing Then Exit Sub
                    DisplayMsg("Record update complete")
                    _IsDirty = False
                Case DialogResult.No
                    _IsDirty = False
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If
        ' Close raises FormClosing, which finds _IsDirty cleared after a Yes or No and so skips
        ' its own prompt.
        Close()
    End Sub

    Private Function ValidatePresets() As Boolean
        Dim drDetail As DataRow
        ' Commits any pending cell edit so the checks see the values on screen.
        ValidateChildren()

        ' Rows flagged "D" and rows with a blank code are skipped. Any code repeated among the
        ' remaining rows is a duplicate.
        Dim colSeen As New System.Collections.Generic.HashSet(Of String)
        For Each drDetail In dtPresetCategory.Rows
            If drDetail("Record Changed").ToString = "D" OrElse drDetail("Preset Category").ToString.Trim = "" Then Continue For
            If Not colSeen.Add(drDetail("Preset Category").ToString.Trim) Then
                DisplayMsg("Duplicate Preset Categories are not allowed")
                Return False
            End If
        Next

        ' This check runs over every row, including those flagged "D": a row with a code needs a
        ' non-blank name. For example, code "AB" with name "  " fails after Trim.
        For Each drDetail In dtPresetCategory.Rows
            If drDetail("Preset Category").ToString.Trim <> "" Then
                If drDetail("Name").ToString.Trim = "" Then
                    DisplayMsg("Name is required when Preset Category is entered.")
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing when busy, when validation fails or when the server times out. It returns an
    ''' empty string when the save finished or there was nothing to send; callers test only for
    ''' Nothing.
    ''' </summary>
    Private Function UpdatePreset(ByRef SearchSocket As TELTANORSocketProxy) As String
        ' The wait cursor acts as a busy flag. The DoEvents loop below lets clicks through, and a
        ' second save started during one returns Nothing at once.
        If Me.Cursor = Cursors.WaitCursor Then Return Nothing
        Me.Cursor = Cursors.WaitCursor

        If Not ValidatePresets() Then
            Me.Cursor = Cursors.Default
            Return Nothing
        End If

        Dim drPresetCategory As DataRow
        Dim strSearchCriteria As String
        Dim CurrentRecordCount As Integer

        strSearchCriteria = ""
        CurrentRecordCount = 0

        ' Packs each row that has both a code and a flag into one record: the flag character, the
        ' code padded to 4 and the name padded to 30. For example, flag "U", code "AB" and name
        ' "Bulk" give "U", "AB  ", "Bulk" and 26 spaces, 35 characters in all.
        For Each drPresetCategory In dtPresetCategory.Rows
            If drPresetCategory("Preset Category").ToString.Trim <> "" Then
                If drPresetCategory("Record Changed").ToString <> "" Then
                    strSearchCriteria = strSearchCriteria _
                                    & drPresetCategory("Record Changed").ToString _
                                    & drPresetCategory("Preset Category").ToString.PadRight(4, " "c) _
                                    & drPresetCategory("Name").ToString.PadRight(30, " "c)
                    CurrentRecordCount = CurrentRecordCount + 1
                End If
            End If
        Next

        ' Nothing is flagged, so the save counts as done without contacting the server.
        If CurrentRecordCount = 0 Then
            Me.Cursor = Cursors.Default
            Return ""
        End If

        Dim strIndvSearch As String
        Dim intMaxRecPerBlock As Integer
        Dim intLoopCount As Integer

        Dim CurrentServerCommand As TELTANORDataStructures.ServerCommandInfo

        '  Set the caching mode to none
        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SocketCallBack.ResetRecords()
        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
        ' The opening command uses option "01" and carries no data. It announces the total record
        ' count and the 35-character record size on the main proxy before any block goes out.
        CurrentServerCommand = New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, "63", "02", "01", "N", "")
        CurrentServerCommand.NumberOfRecords = CurrentRecordCount.ToString
        CurrentServerCommand.RecordSize = "35"
        ' Both flags are reset before the first send so a result left from an earlier save cannot
        ' affect this one.
        _UpdateFailed = False
        _IsProcessing = True
        With _MySocketProxy
            .CommandInfo = CurrentServerCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        intMaxRecPerBlock = 100
        ' Blocks hold at most 100 records. The count is Ceiling(n / 100), so 250 changed
        ' rows give 3 blocks of 100, 100 and 50.
        intLoopCount = CInt(Math.Ceiling(CurrentRecordCount / intMaxRecPerBlock))

        For intCounter As Integer = 1 To intLoopCount

            If intCounter = intLoopCount Then
                ' The last block takes whatever remains. With 250 records the string is 8750
                ' characters long; block 3 starts at 2*35*100+1 = 7001 and takes 8750-7000 = 1750
                ' characters, which is 50 records. Earlier blocks take 3500 characters each.
                strIndvSearch = Mid(strSearchCriteria, (intCounter - 1) * 35 * intMaxRecPerBlock + 1, (strSearchCriteria.Length) - (35 * intMaxRecPerBlock * (intLoopCount - 1)))
            Else
                strIndvSearch = Mid(strSearchCriteria, (intCounter - 1) * 35 * intMaxRecPerBlock + 1, 35 * intMaxRecPerBlock)
            End If

            '  Setup caching information
            _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
            ' Each data block is sent with caching on and the callbacks hooked, so server replies
            ' reach ProcessDatabaseReturn and a timeout reaches HandleTimeout.
            _SocketCallBack.ResetRecords()
            DisplayMsg("Registering Callback Delegate..")
            AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
            AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
            DisplayMsg("Sending query to server..")

            '*  Do calls that need to be routed through the Socket call back procedures
            _SearchSocket = SearchSocket
            _SearchSocket.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
            ' Data blocks use option "02" and carry the packed records; NumberOfRecords is still
            ' set to the total count, not the block's count.
            CurrentServerCommand = New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "63", "02", "02", "N", strIndvSearch)
            CurrentServerCommand.NumberOfRecords = CurrentRecordCount.ToString
            CurrentServerCommand.RecordSize = "35"
            _IsProcessing = True
            With _SearchSocket
                .CommandInfo = CurrentServerCommand
                .SendCommand(.TaskInfo, .CommandInfo)
            End With
            DisplayMsg("Query sent waiting for server..")

        Next

        '  Send the end command

        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        ' The closing command, option "03", follows the last block and carries no data.
        _SocketCallBack.ResetRecords()
        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
        CurrentServerCommand = New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, "63", "02", "03", "N", "")
        CurrentServerCommand.NumberOfRecords = CurrentRecordCount.ToString
        CurrentServerCommand.RecordSize = "35"
        With _MySocketProxy
            .CommandInfo = CurrentServerCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        '*  Wait for processing to finish before allowing the socket to close
        While _IsProcessing = True
            ' Pumps the message loop so socket callbacks and UI events run on this thread. The
            ' loop ends only when ProcessDatabaseReturn sees status 3 or 4, or when HandleTimeout
            ' fires.
            System.Windows.Forms.Application.DoEvents()
        End While
        ' If a timeout is not followed by any server return, _UpdateFailed stays set. The table is
        ' then kept as it is, flags included, so the user can save again.
        If _UpdateFailed Then
            Me.Cursor = Cursors.Default
            Return Nothing
        End If
        ' On success the table is reloaded, which drops the "A", "U" and "D" flags, and the grid
        ' is rebuilt so that the code cells of existing rows are locked again.
        GetPresetRecords()
        ' Under Mono a grid whose columns are cleared while it has a current cell looks for that cell in
        ' rows it no longer has, so the grid lets go of its current cell first.
        qgrdPreset.CurrentCell = Nothing
        SetupGridSettings()

        _IsDirty = False

        Me.Cursor = Cursors.Default
        Return ""
    End Function

    Public Sub ClearField()

    End Sub

    Private Sub frmPREMNT_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Same prompt as the close button. Here a refused or failed save and Cancel both set
        ' e.Cancel, so the form stays open.
        ValidateChildren()
        If _IsDirty Then
            Select Case MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?",
                                             "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    If UpdatePreset(_MySocketProxy) Is Nothing Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    DisplayMsg("Record update complete")
                    _IsDirty = False
                Case DialogResult.No
                    _IsDirty = False
                Case DialogResult.Cancel
                    e.Cancel = True
                    Exit Sub
            End Select
        End If
        '  Save Form and Grid dimensions
        Try
            ' Layout is stored only when the close goes ahead, and any error is ignored so it
            ' cannot block closing.
            SaveSettings()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SaveSettings()
        SaveCustomSettings.SaveGridSettings(qgrdPreset, True, True, True, "frmPREMNTGrid")
        SaveCustomSettings.SaveFormSettings(CType(Me, Form), "frmPREMNT")
    End Sub

    ''' <summary>
    ''' Processes returns that are not handled by the socket proxy directly back to the calling program.  Allows bypass of socket call backs.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="MH"></param>
    ''' <param name="strInfo"></param>
    ''' <param name="ServerReqStatus"></param>
    ''' <remarks></remarks>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, _
                                      ByRef MH As TELTANORSocketProxy.MessageHeaderNET, _
                                      ByVal strInfo As String, _
                                      ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim intRecordSize As Integer
        Dim intNumberOfRecords As Integer

        intRecordSize = CInt(MH.strRec_Size)
        intNumberOfRecords = CInt(MH.strNum_Recs)
        ' Every return clears _UpdateFailed, so a later reply overrides an earlier timeout.
        _UpdateFailed = False

        ' Only command 63, option 2 is acted on. Statuses 1 and 2 keep the wait loop running.
        ' Status 3 ends it after unhooking the handlers and clearing the status message, and
        ' status 4 also ends it, with a not-found message.
        Select Case CLng(MH.strCmd)
            Case 63
                Select Case CInt(MH.strOption)
                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                _IsProcessing = False
                                remDatabaseEventHandles()

                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case 4
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No " & "Rules" & " found")
                        End Select
                End Select
        End Select
    End Sub

    Private Sub HandleTimeout(ByVal sender As Object)
        ' Each RemoveHandler has its own Try so one failure does not leave the others hooked.
        ' Afterwards the save is marked failed and the wait loop is released.
        Try
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        _UpdateFailed = True
        _IsProcessing = False
        DisplayMsg("Server timed out")
    End Sub

    Private Sub remDatabaseEventHandles()
        ' Unhooks the same three handlers that UpdatePreset hooks before each data block, each one
        ' guarded separately.
        Try
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the status message.
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <remarks></remarks>
    Friend Sub DisplayMsg(ByVal msg As String)
        ' _SSManager is created in New, so status messages work from Load onward.
        _SSManager.setStatusMessage(msg)
    End Sub

    Private Sub tlStrpBttnPrtScreen_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click,
        tsmPrintScreen.Click

        TELTANORFormPrinter.PrintForm(CType(Me, Form), True, True)
    End Sub


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The status strips are built right after the designer controls because DisplayMsg depends
        ' on _SSManager.
        SetUpStatusStrips()
    End Sub
    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANOREnumerations.TELTANORStatusStripMode.WITH_DATA,
                                     TELTANOREnumerations.DATA_FORM_MODE.DATA_SEARCH)
    End Sub

    Private Sub tlStrpBttnSave_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnSave.Click,
        tsmSave.Click
        ' The result is not checked here. UpdatePreset shows its own messages and leaves _IsDirty
        ' set when it fails.
        UpdatePreset(_MySocketProxy)
    End Sub

    '*****************************************************************************
    '*  Procedure: tlStrpBttnAdd_Click
    '*      Args : sender- Object
    '*             e- System.EventArgs
    '* Purpose : Button handler, adds row in Preset grid.
    '*
    '*****************************************************************************
    Private Sub tlStrpBttnAdd_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnAdd.Click,
        tsmAddRow.Click

        ' Commits the pending edit and accepts all row changes in the table; the flag column keeps
        ' its values. Any exception here is reported as a duplicate code, and no row is added.
        Try
            ValidateChildren()
            dtPresetCategory.AcceptChanges()
        Catch ex As Exception
            DisplayMsg("Duplicate Preset Categories are not allowed.")
            Exit Sub
        End Try

        Dim drNewRow As DataRow
        Try
            ' A new row starts blank with flag "A", which keeps its code cell editable and lets
            ' Delete remove it outright. The cursor then moves to its code cell.
            drNewRow = dtPresetCategory.NewRow
            drNewRow(0) = ""
            drNewRow(1) = ""
            drNewRow(2) = "A"
            dtPresetCategory.Rows.Add(drNewRow)

            qgrdPreset.GotoCell(qgrdPreset.RowCount - 1, 0, True)
        Catch ex As Exception
        End Try
        _IsDirty = True
    End Sub

    '*****************************************************************************
    '*  Procedure: tsbDeleteRow_Click
    '*      Args : sender- Object
    '*             e- System.EventArgs
    '* Purpose : Button handler, Deletes row in Preset grid.
    '*
    '*****************************************************************************
    Private Sub tsbDeleteRow_Click(sender As Object, e As System.EventArgs) Handles tsbDeleteRow.Click, tsmDeleteRow.Click
        ' Any exception, such as there being no current row, is ignored and leaves _IsDirty
        ' unchanged.
        Try
            ' A row flagged "A" has never reached the server, so it is simply removed. Any other
            ' row is flagged "D" and hidden; it stays in the table so that UpdatePreset sends the
            ' deletion.
            If qgrdPreset.CurrentRow.Cells("Record Changed").Value.ToString = "A" Then
                qgrdPreset.RemoveRow(qgrdPreset.CurrentRow)
                qgrdPreset.CurrentCell = qgrdPreset.FirstDisplayedCell

            Else
                qgrdPreset.CurrentRow.Cells("Record Changed").Value = "D"
                Dim rowIndex As Integer = qgrdPreset.RowIndex
                ' The grid will not hide its current row, so the current cell is released before
                ' the row is hidden.
                qgrdPreset.CurrentCell = Nothing
                ' Mono also refuses the row at the currency manager's position, so another shown row is made
                ' current first.
                Dim otherRow As DataGridViewRow = qgrdPreset.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) r.Visible AndAlso r.Index <> rowIndex)
                If otherRow IsNot Nothing Then qgrdPreset.CurrentCell = otherRow.Cells(0)
                qgrdPreset.Rows(rowIndex).Visible = False
                qgrdPreset.CurrentCell = qgrdPreset.FirstDisplayedCell
            End If
            _IsDirty = True
        Catch ex As Exception
            'Do nothing
        End Try
    End Sub
    ''' <summary>
    ''' This function updates the Record Changed Field
    ''' The Record Changed field will keep what the user changed it too
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub qgrdPreset_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles qgrdPreset.CellValueChanged
        ' Header cells give row -1 and are ignored. Flags "A" and "D" are kept, so an edit neither
        ' turns a new row into an update nor brings back a deleted one; any other row, blank or
        ' "U", becomes "U".
        If e.RowIndex = -1 Then Exit Sub
        If qgrdPreset.GetCellValue(2, e.RowIndex).ToString = "A" OrElse qgrdPreset.GetCellValue(2, e.RowIndex).ToString = "D" Then Exit Sub
        qgrdPreset.SetCellValue(2, e.RowIndex, "U")
        _IsDirty = True
    End Sub

    Private Sub tlsbReport_Click(sender As Object, e As System.EventArgs) Handles tlsbReport.Click
        ' Each step has its own Try so that a failure in one still lets the next run.
        Try
            ' Loads the report selection under "prd100" before the report form is shown.
            frmReport.LoadSelection("prd100")

        Catch ex As Exception
            MsgBox("problem setting up frmreport")
        End Try

        Try
            TELTANORGlobal.CloseProgress()
        Catch ex As Exception
            MsgBox("problem closing progress")
        End Try

        Try
            frmReport.Show()
        Catch ex As Exception
            MsgBox("problem doing application.run frmreport")
        End Try
    End Sub

    Private Sub Form_Keypreview(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Clears the status message on each key press that reaches the form.
        DisplayMsg("")
    End Sub

    Private Sub mnuClearSettings_Click(sender As Object, e As System.EventArgs) Handles mnuClearSettings.Click
        Dim sb As New Text.StringBuilder
        sb.AppendLine("This action will delete all your custom settings for this application.")
        sb.AppendLine("Are you sure you want to proceed?")
        ' booClearSettingsOnExit becomes True only on Yes; DefaultButton2 makes No the default
        ' answer.
        booClearSettingsOnExit = (MsgBox(sb.ToString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes)
    End Sub

    Private Sub tsbGridoutput_Click(sender As Object, e As EventArgs) Handles tsbGridoutput.Click, tsmPrintGrid.Click
        ' Hands the grid to its own output routine.
        qgrdPreset.OutputGrid()
    End Sub
End Class

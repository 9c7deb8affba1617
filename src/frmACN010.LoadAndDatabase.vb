' Drives the account code conversion form from startup to shutdown. Load first checks the header
' and detail access levels and drops tabs the user may not see. It then builds the in-memory
' tables, grids and combo boxes, and pulls the detail records for the first header. Detail records
' arrive asynchronously through socket callbacks in ProcessDatabaseReturn, which fills dtDetails;
' the shared booSaveDetails flag tells that handler whether a completed FILE_FIND answers a save
' or a read. Save and Close pick their validate-and-save path from the name of the selected tab,
' and FormClosing persists the form and grid layouts.
Option Strict Off
Option Explicit On

Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.Databases.ModDefaults
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.NETBase
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy

Partial Public Class frmACN010
    Inherits System.Windows.Forms.Form

    Private internalAcctControl As New TELTANORAccountClass

    Private _LookupCol As New System.Windows.Forms.DataGridViewButtonColumn
    Private _AcctCol As New TELTANORAccountClassColumn
    Private _LookupCol2 As New System.Windows.Forms.DataGridViewButtonColumn
    Private _AcctCol2 As New TELTANORAccountClassColumn
    Private _PercentCol As New TELTANORMoneyTextBoxColumn
    ''' <summary>
    ''' Six destination account columns, the same count as the Account To1..To6 slots built in
    ''' SetupDataTables.
    ''' </summary>
    Private _AcctColTo1 As New TELTANORAccountClassColumn
    Private _AcctColTo2 As New TELTANORAccountClassColumn
    Private _AcctColTo3 As New TELTANORAccountClassColumn
    Private _AcctColTo4 As New TELTANORAccountClassColumn
    Private _AcctColTo5 As New TELTANORAccountClassColumn
    Private _AcctColTo6 As New TELTANORAccountClassColumn

    ''' <summary>
    ''' _dtAction and _dtRule back the action and rule combo boxes, dtDetails gets one row per
    ''' conversion detail record returned by the server, and dtHeaderDD is the sorted header list
    ''' for qcmbHeader.
    ''' </summary>
    Private _dtAction As New DataTable("_dtAction")
    Private _dtRule As New DataTable("_dtRule")
    Private dtDetails As New DataTable("dtDetails")
    Private dtHeaderDD As New DataTable("dtHeaderDD")

    Private _CheckCol As New DataGridViewCheckBoxColumn
    Private booRecordRead As Boolean = False
    Private booRecordExists As Boolean = False
    Private booIsLoaded As Boolean = False
    Private booLoadDetail As Boolean = False
    Private booDeleteDetail As Boolean = False
    ''' <summary>
    ''' -1 means no detail row is current; this index is passed to UpdateDetailLines before a
    ''' details save.
    ''' </summary>
    Private intRowIndex As Integer = -1

    ''' <summary>
    ''' Exposes the selected tab index as a string; the setter uses CInt, so a non-numeric value
    ''' throws.
    ''' </summary>
    Public Property RecordTabSelected As String
        Get
            Return qtbTabControl.SelectedIndex.ToString
        End Get
        Set(ByVal value As String)
            qtbTabControl.SelectedIndex = CInt(value)
        End Set
    End Property

    Private Sub frmACN010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A user without base access is told so and the form closes before any setup runs.
        If Not ACN010.Allow_Access Then
            MessageBox.Show("You are not authorized to use this program!", "Account Code Conversion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Exit Sub
        End If

        ' The form closes only when both levels fail the 1..4 check, e.g. header "0" and detail
        ' "2" lets the user in with only the details tab. OrElse short-circuits, so CInt never
        ' sees a non-numeric value.
        If Not IsNumeric(ACN010.Allow_Access_Header) OrElse
            CInt(ACN010.Allow_Access_Header) < 1 OrElse
            CInt(ACN010.Allow_Access_Header) > 4 Then

            If Not IsNumeric(ACN010.Allow_Access_Detail) OrElse
                    CInt(ACN010.Allow_Access_Detail) < 1 OrElse
                    CInt(ACN010.Allow_Access_Detail) > 4 Then
                MessageBox.Show("You are not authorized to use this program!", "Account Code Conversion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            End If
        End If

        ' strCurrentYear is seeded from the user's working year shown in the year box.
        qtxtBxYr.Text = TELTANORClass.UserYear
        strCurrentYear = qtxtBxYr.Text

        ' Order matters: the tables need their columns before LoadHardCodedDropDowns adds rows,
        ' and the grids must exist before the header combo triggers GetDetailRecords and
        ' LoadDetailLines.
        SetupDataTables()
        FormatMainGrid()
        SetupGridAcct(grdAccountFrom)
        SetupGridAcct(grdAccountTo)
        LoadGrid()
        SetupGridSettings()
        LoadHardCodedDropDowns()
        CheckButtonSecurity()

        ' The Selecting handler is detached while tabs are removed so that removing pages does not
        ' run the tab-change logic; it is reattached afterwards.
        RemoveHandler qtbACN010.Selecting, AddressOf qtbACN010_Selecting
        If Not IsNumeric(ACN010.Allow_Access_Header) OrElse
            CInt(ACN010.Allow_Access_Header) < 1 OrElse
            CInt(ACN010.Allow_Access_Header) > 4 Then
            qtbACN010.TabPages.Remove(TabPage1)
        End If

        If Not IsNumeric(ACN010.Allow_Access_Detail) OrElse
            CInt(ACN010.Allow_Access_Detail) < 1 OrElse
            CInt(ACN010.Allow_Access_Detail) > 4 Then
            qtbACN010.TabPages.Remove(tbDetails)
        End If
        AddHandler qtbACN010.Selecting, AddressOf qtbACN010_Selecting

        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()
        tlStrpBttnSave.ToolTipText = "Save [F9]"
        tlStrpBttnAdd.Image = TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap()
        tlStrpBttnAdd.ToolTipText = "Add Row"
        tsbDeleteRow.ToolTipText = "Delete Row"
        tsbDeleteRow.Image = TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap()
        tlStrpBttnGetRules.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap()
        tlStrpBttnGetRules.ToolTipText = "Retrieve Data  [F2]"

        tlsbReport.Image = TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap()
        tlsbReport.ToolTipText = "Create Report"

        tsbConversion.Image = TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap()
        tsbConversion.ToolTipText = "Run Conversion"

        tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        tsbGridoutput.Image = TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap()

        ' Each grid layout restore is wrapped in its own empty Try, so a failed restore leaves
        ' that grid with its designer layout and does not stop the load.
        SaveCustomSettings.LoadFormSettings(Me, 1041, 676, "")
        Try
            SaveCustomSettings.LoadGridSettings(grdAccountFrom, True, False, False, "frmACN010AcctFrom")
        Catch ex As Exception

        End Try
        Try
            SaveCustomSettings.LoadGridSettings(grdAccountTo, True, False, False, "frmACN010AcctTo")
        Catch ex As Exception

        End Try

        ' Opens on the header tab when the header level is valid, otherwise on the details tab;
        ' one of the two is valid here, or the earlier check would have closed the form.
        If IsNumeric(ACN010.Allow_Access_Header) AndAlso
            CInt(ACN010.Allow_Access_Header) > 0 AndAlso
            CInt(ACN010.Allow_Access_Header) < 5 Then
            qtbACN010.SelectedTab = TabPage1
        ElseIf IsNumeric(ACN010.Allow_Access_Detail) AndAlso
            CInt(ACN010.Allow_Access_Detail) > 0 AndAlso
            CInt(ACN010.Allow_Access_Detail) < 5 Then
            qtbACN010.SelectedIndex = -1
            qtbACN010.SelectedTab = tbDetails
        End If

        ' booIsLoaded is set only after all setup, and _IsDirty is cleared so the form starts with
        ' no pending changes whatever the setup steps set.
        booIsLoaded = True
        _IsDirty = False
    End Sub

    ''' <summary>
    ''' Defines the table schemas only. Every detail column is text except AuditTime and AuditDate.
    ''' The numbered Account ToN and PercentN names must stay 1..6, because ProcessDatabaseReturn
    ''' builds them as "Account To" &amp; i + 1 for i = 0 to 5.
    ''' </summary>
    Private Function SetupDataTables() As String
        With dtDetails
            .Columns.Add("Account", Type.GetType("System.String"))
            .Columns.Add("Action", Type.GetType("System.String"))
            .Columns.Add("Rule", Type.GetType("System.String"))
            .Columns.Add("Account To1", Type.GetType("System.String"))
            .Columns.Add("Account To2", Type.GetType("System.String"))
            .Columns.Add("Account To3", Type.GetType("System.String"))
            .Columns.Add("Account To4", Type.GetType("System.String"))
            .Columns.Add("Account To5", Type.GetType("System.String"))
            .Columns.Add("Account To6", Type.GetType("System.String"))
            .Columns.Add("Percent1", Type.GetType("System.String"))
            .Columns.Add("Percent2", Type.GetType("System.String"))
            .Columns.Add("Percent3", Type.GetType("System.String"))
            .Columns.Add("Percent4", Type.GetType("System.String"))
            .Columns.Add("Percent5", Type.GetType("System.String"))
            .Columns.Add("Percent6", Type.GetType("System.String"))
            .Columns.Add("AuditID", Type.GetType("System.String"))
            .Columns.Add("AuditTime", Type.GetType("System.DateTime"))
            .Columns.Add("AuditDate", Type.GetType("System.DateTime"))
            .Columns.Add("Record Changed", Type.GetType("System.String"))
        End With


        ' Value and Description pairs line up with the ValueMember and DisplayMember set on the
        ' combo boxes.
        With _dtAction
            .Columns.Add("Value", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With

        With _dtRule
            .Columns.Add("Value", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Fills the fixed action and rule lists and binds the header combo. Selecting the first header
    ''' loads its details, so this has to run after the grids are set up.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        Dim newRow As DataRow

        ' The blank first row lets SelectedValue = "" show an empty choice instead of defaulting
        ' to Delete.
        With _dtAction
            'Add blank row for init
            newRow = .NewRow()
            newRow.Item("Value") = ""
            newRow.Item("Description") = ""
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "D"
            newRow.Item("Description") = "Delete"
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "K"
            newRow.Item("Description") = "Keep"
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "R"
            newRow.Item("Description") = "Replace"
            .Rows.Add(newRow)
        End With

        With qcmbAction
            .DataSource = _dtAction
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = ""
        End With

        ' Rule "P" is the code ProcessDatabaseReturn checks before it copies the percentages into
        ' a detail row.
        With _dtRule
            'Add blank row for init
            newRow = .NewRow()
            newRow.Item("Value") = ""
            newRow.Item("Description") = ""
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "F"
            newRow.Item("Description") = "First"
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "K"
            newRow.Item("Description") = "Keep"
            .Rows.Add(newRow)

            newRow = .NewRow()
            newRow.Item("Value") = "P"
            newRow.Item("Description") = "Percent"
            .Rows.Add(newRow)
        End With

        With qcmbRule
            .DataSource = _dtRule
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = ""
        End With

        ' Copying dtHeader and taking ToTable from a sorted DataView gives the combo its own table
        ' in Header order and leaves dtHeader's row order untouched.
        dtHeaderDD = dtHeader.Copy
        Dim dv As New DataView(dtHeaderDD)
        'Sort ASC or DESC
        dv.Sort = "Header ASC"
        dtHeaderDD = dv.ToTable()


        'Add Dynamic Source to Controls
        With qcmbHeader
            .DataSource = dtHeaderDD
            .DisplayMember = "HeaderDesc"
            .ValueMember = "Header"
            ' With no headers the index is not set, SelectedValue stays Nothing, and the detail
            ' load below is skipped.
            If dtHeaderDD.Rows.Count > 0 Then
                .SelectedIndex = 0
            End If

            If Not .SelectedValue Is Nothing Then
                ' Reads the detail records for the selected header, then shows the first row's
                ' details when the grid has any rows.
                GetDetailRecords()

                If grdAccountFrom.RowCount > 0 Then
                    LoadDetailLines(0)
                End If
                strCurrentHeader = qcmbHeader.SelectedValue.ToString()
            End If
        End With

        Return ""
    End Function

    Private Function SetupGridSettings() As String
        Return ""
    End Function

    ''' <summary>
    ''' With unsaved changes the user picks Yes, No or Cancel. Cancel keeps the form open, No closes
    ''' without saving, and Yes saves for the current tab; a failed validation also keeps the form
    ''' open.
    ''' </summary>
    Private Sub tlStrpBttnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnClose.Click, CancelCloseF12ToolStripMenuItem.Click
        Dim answer As DialogResult

        If _IsDirty Then
            answer = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If answer = Windows.Forms.DialogResult.Cancel Then Exit Sub

            If answer = Windows.Forms.DialogResult.Yes Then
                Select Case qtbACN010.SelectedTab.Name
                    Case "tbHeaders"
                        If Not ValidateHeaders() Then Exit Sub

                        SaveDataHeaders()
                    Case "tbDetails"
                        ' The edit fields are pushed into the current grid row first, so
                        ' ValidateDetails and the save see the latest values.
                        UpdateDetailLines(intRowIndex)
                        If Not ValidateDetails() Then Exit Sub
                        ' booSaveDetails is raised around SaveDataDetails so that a FILE_FIND
                        ' completion is reported as an update result instead of being parsed as
                        ' detail records.
                        booSaveDetails = True
                        SaveDataDetails()
                        booSaveDetails = False
                End Select
            End If
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Errors while saving settings are swallowed so they can never stop the form from closing.
    ''' </summary>
    Private Sub frmACN010_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            SaveSettings()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SaveSettings()
        ' When clearing is requested, the stored settings are removed and the current layout is
        ' not saved.
        If booClearSettingsOnExit Then
            'delete user's saved settings for this form
            teltanorXDSProxy.AddSettingsUpdate("", "", "", CStr(True), False)
            teltanorXDSProxy.UpdateSettings()
            Exit Sub
        End If

        ' The grid keys match those read in Load, so the next open restores the same layouts.
        SaveCustomSettings.SaveFormSettings(Me, "")
        SaveCustomSettings.SaveGridSettings(grdHeader, True, False, False, "frmACN010Header")
        SaveCustomSettings.SaveGridSettings(grdAccountFrom, True, False, False, "frmACN010AcctFrom")
        SaveCustomSettings.SaveGridSettings(grdAccountTo, True, False, False, "frmACN010AcctTo")

        teltanorXDSProxy.UpdateSettings()
    End Sub

#Region "Database Sockets"
    ''' <summary>
    ''' Handles only command 60 replies. Statuses 1 and 2 mean in progress, 3 means done and 4 means
    ''' failed. For FILE_FIND, status 3 either reports a finished save or turns the returned records
    ''' into dtDetails rows. Every status 3 or 4 path detaches the callbacks and clears
    ''' _IsProcessing.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim lngData As Integer
        Dim lngItems As Integer
        Dim intCnt As Integer
        Dim strArrayRec() As String = Nothing
        Dim DR As DataRow

        lngData = CInt(MH.strRec_Size)
        lngItems = CInt(MH.strNum_Recs)

        ' The failure flag is reset on every callback.
        _UpdateFailed = False

        Select Case CLng(MH.strCmd)
            'Open D_CONVERSION DB 060
            Case 60
                Select Case CInt(MH.strOption)
                    Case DBOpenType.FILE_READ_FORWARD
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                DisplayMsg("Update complete")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case 4
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Update failed")
                        End Select
                    Case DBOpenType.FILE_FIND
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                If booSaveDetails Then
                                    DisplayMsg("Update complete")
                                    _IsProcessing = False
                                    remDatabaseEventHandles()
                                Else
                                    ' Cuts the received buffer into fixed-size records of
                                    ' strRec_Size; a Nothing result ends the read with no rows
                                    ' added.
                                    strArrayRec = SplitRecords(_SocketCallBack.Records, CInt(MH.strRec_Size))
                                    If strArrayRec Is Nothing Then
                                        _IsProcessing = False
                                        remDatabaseEventHandles()
                                        Return
                                    End If

                                    Dim DBComplete As D_CONVERSION_DET
                                    For intCnt = 0 To strArrayRec.Length - 1
                                        DBComplete = New D_CONVERSION_DET
                                        DBComplete = DBComplete.FromString(strArrayRec(intCnt), _MySocketProxy.ServerDataType)
                                        DR = dtDetails.NewRow()

                                        ' Each raw account code is run through internalAcctControl
                                        ' so the row holds the formatted text.
                                        internalAcctControl.ClipText = DBComplete.DcdAcctclass
                                        DR.Item("Account") = internalAcctControl.FormattedText
                                        DR.Item("Action") = DBComplete.DcdAction
                                        DR.Item("Rule") = DBComplete.DcdAmtRule
                                        For i As Integer = 0 To 5
                                            ' A blank destination is stored as the formatted
                                            ' default spaces, so the cell shows an empty account
                                            ' mask. A percentage is copied only when the rule is
                                            ' "P", so with other rules PercentN stays null.
                                            If DBComplete.DcdToAcctclass(i).Trim() <> "" Then
                                                internalAcctControl.ClipText = DBComplete.DcdToAcctclass(i)
                                                DR.Item("Account To" & i + 1) = internalAcctControl.FormattedText
                                                If DBComplete.DcdAmtRule = "P" Then
                                                    DR.Item("Percent" & i + 1) = DBComplete.DcdToPercent(i)
                                                End If
                                            Else
                                                internalAcctControl.ClipText = _strDefaultAcctSpaces
                                                DR.Item("Account To" & i + 1) = internalAcctControl.FormattedText
                                            End If
                                        Next

                                        DR.Item("AuditID") = DBComplete.DcdAuditId
                                        ' AuditTime is converted from the record's time format by
                                        ' HPTimetoStr; AuditDate is copied unchanged.
                                        DR.Item("AuditTime") = CoreRoutines.HPTimetoStr(DBComplete.DcdAuditTime, True)
                                        DR.Item("AuditDate") = DBComplete.DcdAuditDate
                                        ' An empty Record Changed marks a row as freshly read and
                                        ' unedited.
                                        DR.Item("Record Changed") = ""
                                        dtDetails.Rows.Add(DR)

                                    Next intCnt

                                    _IsProcessing = False
                                    remDatabaseEventHandles()
                                End If
                            Case 4
                                If booSaveDetails Then
                                    DisplayMsg("Update failed")
                                    _IsProcessing = False
                                    remDatabaseEventHandles()
                                Else
                                    remDatabaseEventHandles()
                                    _IsProcessing = False
                                    DisplayMsg("No details found")
                                End If
                        End Select
                End Select
        End Select
        Return
    End Sub

    ''' <summary>
    ''' Does the same detaching as remDatabaseEventHandles, then clears _IsProcessing and shows the
    ''' timeout in the status strip.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)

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

        _IsProcessing = False
        DisplayMsg("Server timed out")

    End Sub

    ''' <summary>
    ''' Detaches all three socket callbacks so that later server messages no longer reach this form.
    ''' Each RemoveHandler has its own Try, so one failure does not skip the others.
    ''' </summary>
    Private Sub remDatabaseEventHandles()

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
#End Region

    ''' <summary>
    ''' Writes to the message strip set up by SetUpStatusStrips, so it needs _SSManager to exist.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        clearfield()
    End Sub

    Private Sub clearfield()

    End Sub

    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click, tsmPrintScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because the status strip manager works on the form's
    ''' controls.
    ''' </summary>
    Public Sub New()
        'This is a required call to initialize components.
        InitializeComponent()

        'You need to set up the statusstrips in the initializations part
        SetUpStatusStrips()

    End Sub

    'Sub SetUpStatusStrips
    'Purpose:   Every form needs at least 1 statusstrip
    '           Every statusstrip is different in some way
    '           You can have a unique statusstrip per form if you wish
    '           You can also create one statusstrip and carry it thru
    '               every form via one of the shared global variables
    '           ALL of that is handled by the manager (TELTANORStatausStripManager_CLS)
    '           When you are working with Datasets, DatarowViews, or
    '               Databinded ComboBoxes you should show the RowPosition (on the DatasetStatusstrip)
    '           You can also display a Message (on the MessageStatusstrip)
    Private Sub SetUpStatusStrips()

        ' _SSManager is created here and used later by DisplayMsg.
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORStatusStripMode.NUMERIC, DATA_FORM_MODE.AD_HOC_MODE)

    End Sub

    ''' <summary>
    ''' On the header tab this validates, saves and reloads the headers. On the details tab,
    ''' ValidateChildren first commits any pending control edit, then the current row is updated,
    ''' validated, saved and reloaded, and the first row is shown again.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSave.Click, tsmSave.Click
        Select Case qtbTabControl.SelectedTab.Name
            Case "tbHeaders"
                If Not ValidateHeaders() Then Exit Sub
                SaveDataHeaders()
                GetHeaders()
            Case "tbDetails"
                ValidateChildren()
                UpdateDetailLines(intRowIndex)

                If Not ValidateDetails() Then Exit Sub
                booSaveDetails = True
                SaveDataDetails()
                booSaveDetails = False
                GetDetailRecords()

                If grdAccountFrom.RowCount > 0 Then
                    LoadDetailLines(0)
                End If
        End Select

        ' _IsDirty is cleared only when no validation failed, since each failed check leaves
        ' through Exit Sub before this line.
        _IsDirty = False
    End Sub
End Class

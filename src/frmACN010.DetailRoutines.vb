' Loads and edits header records and their detail rows from the server. The year box and the Get
' Rules action reload the headers. The header combo reloads the detail rows. Two routines copy one
' detail row between the left grid and the six-line right grid. Every reload sends one socket
' command and pumps messages until _IsProcessing is cleared. Shared flags set the order:
' booIsLoaded is false while GetHeaders rebinds the combo, booBtnPressed blocks the year box's
' reload while Get Rules runs, and _IsDirty triggers a save prompt before a reload discards edits.
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Extensions

Partial Public Class frmACN010
    Inherits Form

#Region " Variables "

#End Region

#Region " Detail Routines "


    'Update Details routines is used to take the data from the actual controls, and update the 
    'datatable so that it is current with the rest of the data on the screen
    Private Sub UpdateDetailLines(ByVal introwindex As Integer)


        ' Marks that a copy from the controls into a row has happened; only LoadDetailLines clears
        ' it, after it fills the controls back from a row.
        booUpdateDetail = True

        grdAccountFrom("Action", introwindex).Value = qcmbAction.SelectedValue.ToString
        grdAccountFrom("Rule", introwindex).Value = qcmbRule.SelectedValue.ToString

        'This will go into the datagridview on the right hand side
        With grdAccountTo
            ' Row r of grdAccountTo (column 1 account, column 2 percent) maps to AccountTo(r+1)
            ' and Percent(r+1), so row 2 fills AccountTo3 and Percent3. Only the percent cell is
            ' checked for Nothing and stored as an empty string; the account cell is converted
            ' without that check.
            grdAccountFrom("AccountTo1", introwindex).Value = (.Item(1, 0).Value).ToString
            If .Item(2, 0).Value Is Nothing Then
                grdAccountFrom("Percent1", introwindex).Value = ""
            Else
                grdAccountFrom("Percent1", introwindex).Value = (.Item(2, 0).Value).ToString
            End If

            grdAccountFrom("AccountTo2", introwindex).Value = (.Item(1, 1).Value).ToString
            If .Item(2, 1).Value Is Nothing Then
                grdAccountFrom("Percent2", introwindex).Value = ""
            Else
                grdAccountFrom("Percent2", introwindex).Value = (.Item(2, 1).Value).ToString
            End If


            grdAccountFrom("AccountTo3", introwindex).Value = (.Item(1, 2).Value).ToString
            If .Item(2, 2).Value Is Nothing Then
                grdAccountFrom("Percent3", introwindex).Value = ""
            Else
                grdAccountFrom("Percent3", introwindex).Value = (.Item(2, 2).Value).ToString
            End If


            grdAccountFrom("AccountTo4", introwindex).Value = (.Item(1, 3).Value).ToString
            If .Item(2, 3).Value Is Nothing Then
                grdAccountFrom("Percent4", introwindex).Value = ""
            Else
                grdAccountFrom("Percent4", introwindex).Value = (.Item(2, 3).Value).ToString
            End If

            grdAccountFrom("AccountTo5", introwindex).Value = (.Item(1, 4).Value).ToString
            If .Item(2, 4).Value Is Nothing Then
                grdAccountFrom("Percent5", introwindex).Value = ""
            Else
                grdAccountFrom("Percent5", introwindex).Value = (.Item(2, 4).Value).ToString
            End If

            grdAccountFrom("AccountTo6", introwindex).Value = (.Item(1, 5).Value).ToString
            If .Item(2, 5).Value Is Nothing Then
                grdAccountFrom("Percent6", introwindex).Value = ""
            Else
                grdAccountFrom("Percent6", introwindex).Value = (.Item(2, 5).Value).ToString
            End If

            'While we are doing this, set the dirty flag
            _IsDirty = True
            ' The right-hand grid's contents now sit in the row, so its changed flag is reset
            ' while the form as a whole is marked dirty.
            booToAccountsChanged = False
        End With

    End Sub
    ''' <summary>
    ''' The reverse of UpdateDetailLines: fills both combo boxes and the six account/percent lines
    ''' of grdAccountTo from one row of grdAccountFrom. An index of -1, which GetDetailRecords
    ''' leaves when no row is selected, does nothing.
    ''' </summary>
    Private Sub LoadDetailLines(ByVal introwindex As Integer)


        If introwindex <> -1 Then
            qcmbAction.SelectedValue = grdAccountFrom("Action", introwindex).Value.ToString
            qcmbRule.SelectedValue = grdAccountFrom("Rule", introwindex).Value.ToString

            With grdAccountTo
                .Item(1, 0).Value = grdAccountFrom("AccountTo1", introwindex).Value.ToString
                .Item(2, 0).Value = grdAccountFrom("Percent1", introwindex).Value
                .Item(1, 1).Value = grdAccountFrom("AccountTo2", introwindex).Value.ToString
                .Item(2, 1).Value = grdAccountFrom("Percent2", introwindex).Value.ToString
                .Item(1, 2).Value = grdAccountFrom("AccountTo3", introwindex).Value.ToString
                .Item(2, 2).Value = grdAccountFrom("Percent3", introwindex).Value.ToString
                .Item(1, 3).Value = grdAccountFrom("AccountTo4", introwindex).Value.ToString
                .Item(2, 3).Value = grdAccountFrom("Percent4", introwindex).Value.ToString
                .Item(1, 4).Value = grdAccountFrom("AccountTo5", introwindex).Value.ToString
                .Item(2, 4).Value = grdAccountFrom("Percent5", introwindex).Value.ToString
                .Item(1, 5).Value = grdAccountFrom("AccountTo6", introwindex).Value.ToString
                .Item(2, 5).Value = grdAccountFrom("Percent6", introwindex).Value.ToString
            End With

            ' Ends the copy flag set by UpdateDetailLines; it stays set when the index is -1.
            booUpdateDetail = False

        End If

    End Sub

    'Get Records
    Private Function GetDetailRecords() As String

        ' Stays Nothing on every path, so only the effects on dtDetails and the grid matter to
        ' callers.
        Dim strOutput As String = Nothing
        Dim intRowCount As Integer

        'Don't do anything if we are processing
        If _IsProcessing Then
            Return Nothing
        End If

        'Don't load any screens if a billing company code hasn't been specified
        If Not IsNumeric(UserDiNo) OrElse CInt(UserDiNo) = 0 OrElse qtxtBxYr.Text.Length = 0 Then
            ' No request is sent without a numeric, non-zero UserDiNo and a year; UserDiNo "0" or
            ' an empty year box returns before the old rows are cleared.
            Return strOutput
        End If


        ' The old rows are cleared and intRowIndex is reset to -1 (no row selected) before the
        ' request, so replies are added to an empty table.
        ' Under Mono a grid whose current cell is being edited loses rows when its table is cleared and
        ' filled again, so the grid lets go of its current cell first.
        grdAccountFrom.CurrentCell = Nothing
        dtDetails.Rows.Clear()
        LoadGrid()
        intRowIndex = -1

        ' Builds the request key: company padded to three digits, the two-digit year passed
        ' through getFullYear, and the header padded with spaces to six characters. For example
        ' UserDiNo "5", year "7" and header "AB" give "005" & getFullYear("07") & "AB    ".
        Dim strCommandData As String = UserDiNo.PadLeft(3, "0"c) _
                                     & getFullYear(qtxtBxYr.Text.PadLeft(2, "0"c)) _
                                     & qcmbHeader.SelectedValue.ToString.PadRight(6, " "c)


        ' The record cache is emptied before sending so replies to an earlier request are not
        ' mixed in, and both handlers are attached before the command goes out.
        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SocketCallBack.ResetRecords()
        AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout

        ' Raising the flag here also makes a re-entrant call return at once, which matters because
        ' the wait loop below pumps events.
        _IsProcessing = True
        _SearchSocket = _MySocketProxy
        _SearchSocket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")

        Dim cmdInfo As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(
                _SearchSocket.TaskInfo, "60", "02", "01", "N", strCommandData)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = cmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)

        End With

        ' Blocks the UI thread while pumping messages until _IsProcessing goes false; nothing in
        ' the loop clears it, so the receive or timeout handler wired above must do so.
        While _IsProcessing

            Application.DoEvents()
        End While


        ' Marks the received rows as unchanged, so only later edits show up as changes in the
        ' table.
        dtDetails.AcceptChanges()

        ' Account cells of the loaded rows are locked; rows added later are not locked here, and
        ' the editing handler below decides whether their account can be typed.
        For intRowCount = 0 To grdAccountFrom.RowCount - 1
            grdAccountFrom("Account", intRowCount).ReadOnly = True
        Next

        Return strOutput
    End Function
    ''' <summary>
    ''' Reloads the detail grid for a newly chosen header. It does nothing while booIsLoaded is
    ''' false, which GetHeaders relies on while it rebinds and selects the combo itself.
    ''' </summary>
    Private Sub qcmbHeader_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles qcmbHeader.SelectedValueChanged
        Dim result As DialogResult


        If booIsLoaded Then
            If qcmbHeader.SelectedValue IsNot Nothing Then

                'User decided to change the header, and wants to save the current items sthat they haven't done.  
                If _IsDirty Then
                    result = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before continuing?", "Save Dialog",
                                             MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If result = DialogResult.Cancel Then Exit Sub

                    If result = DialogResult.Yes Then
                        ' The row being edited is copied back from the controls first so the save
                        ' includes it; a failed validation stops before any reload.
                        UpdateDetailLines(intRowIndex)
                        If ValidateDetails() = False Then Exit Sub
                        ' booSaveDetails is set only for the duration of the save call.
                        booSaveDetails = True
                        SaveDataDetails()
                        booSaveDetails = False
                    End If
                End If

                GetDetailRecords()


                ''Load up the first row
                If grdAccountFrom.RowCount > 0 Then
                    LoadDetailLines(0)
                End If
                ' LoadDetailLines does not touch the dirty flag, so after the edits were saved or
                ' dropped it is reset here.
                _IsDirty = False


                strCurrentHeader = qcmbHeader.SelectedValue.ToString
            End If
        End If
    End Sub
    'Load Headers
    Private Sub qtxtBxYr_LostFocus(sender As System.Object, e As System.EventArgs) Handles qtxtBxYr.LostFocus
        Dim result As DialogResult

        ' The year text is zero-padded before comparing, so "7" and "07" count as the same year
        ' and cause no reload.
        If qtxtBxYr.Text.PadLeft(2, "0"c) <> strCurrentYear Then

            ' booBtnPressed is true only while the Get Rules handler runs its own reload, so a
            ' focus loss during that handler, such as when its message box opens, does not start a
            ' second one.
            If booBtnPressed = False Then
                If _IsDirty Then
                    result = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before continuing?", "Save Dialog",
                                                                MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If result = DialogResult.Cancel Then Exit Sub

                    If result = DialogResult.Yes Then
                        ' Only headers are validated and saved here, since a year change replaces
                        ' the header list.
                        If ValidateHeaders() = False Then Exit Sub
                        SaveDataHeaders()
                    End If
                End If

                _IsDirty = False
                GetHeaders()
                strCurrentYear = qtxtBxYr.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reloads the headers for the year in the box, then rebinds the header combo to a copy sorted
    ''' by Header and loads the details for its first entry. Always returns an empty string.
    ''' </summary>
    Private Function GetHeaders() As String


        GetHeaderRecords(qtxtBxYr.Text.PadLeft(2, "0"c))

        'After we wait for the header info we need to set the first column of the datagrid to read only
        For intRowCount As Integer = 0 To grdHeader.RowCount - 1
            grdHeader(0, intRowCount).ReadOnly = True
        Next
        ValidateChildren()

        ' Cleared while the combo is rebound so qcmbHeader_SelectedValueChanged ignores the
        ' selection changes below; details are loaded explicitly instead.
        booIsLoaded = False

        'As soon as we get the new stuff in, load it into the ACN010 combo box.
        dtHeaderDD = dtHeader.Copy

        Dim dtv As DataView = New DataView(dtHeaderDD)
        dtv.Sort = "Header ASC"
        ' The combo is bound to a new sorted table built from a copy, so sorting and rebinding
        ' leave dtHeader untouched.
        dtHeaderDD = dtv.ToTable

        With qcmbHeader
            Try
                ' Unbinding first, with any error ignored, drops the old list before the new table
                ' and members are set.
                .DataSource = Nothing
            Catch ex As Exception
            End Try
            .DataSource = dtHeaderDD
            .DisplayMember = "HeaderDesc"
            .ValueMember = "Header"
            Try
                ' With no header rows the index is left alone, SelectedValue stays Nothing, and no
                ' detail request is made.
                If dtHeaderDD.Rows.Count > 0 Then
                    .SelectedIndex = 0
                End If
            Catch ex As Exception
            End Try

            If .SelectedValue IsNot Nothing Then

                'This changes the header loaded to populate the top right hand grid
                GetDetailRecords()

                'Load up the first row
                If grdAccountFrom.RowCount > 0 Then
                    LoadDetailLines(0)
                End If

                strCurrentHeader = qcmbHeader.SelectedValue.ToString    'Set the new ID
            End If
        End With

        booIsLoaded = True
        ' Loading clears the dirty flag, so a fresh load does not lead to a save prompt.
        _IsDirty = False

        Return ""
    End Function
    'Conversion Worksheet button event
    Private Sub tsbConversion_Click(sender As System.Object, e As System.EventArgs) Handles tsbConversion.Click
        ' Each step is wrapped on its own, so a failure shows a message and the next step still
        ' runs; the report form is shown even if setting its selection failed.
        Try
            frmReport.LoadSelection("acn200")
        Catch ex As Exception
            MsgBox("problem setting up frmreport")
        End Try

        Try
            CloseProgress()
        Catch ex As Exception
            MsgBox("problem closing progress")
        End Try

        Try
            frmReport.Show()
        Catch ex As Exception
            MsgBox("problem doing application.run frmreport")
        End Try


    End Sub


    Private Sub grdAccountFrom_EditingControlShowing(sender As System.Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdAccountFrom.EditingControlShowing
        Dim c As Integer
        Dim ccontrol As Control
        Dim acctcontrol As TELTANORSystem.GUI.Controls.TELTANORAccountClass

        ' Only column index 1 gets this handling; its editor is cast directly to the account
        ' control, so that column's editing control must be of that type.
        c = grdAccountFrom.CurrentCellAddress.X
        If c = 1 Then
            ccontrol = e.Control
            acctcontrol = DirectCast(ccontrol, TELTANORSystem.GUI.Controls.TELTANORAccountClass)
            ' The account can be typed only on rows whose Record Changed value is "Add", so
            ' existing rows keep their account.
            If (grdAccountFrom("Record Changed", grdAccountFrom.RowIndex).Value.ToString = "Add") Then
                acctcontrol.Editable = True
            Else
                acctcontrol.Editable = False
            End If
        End If


    End Sub

    'Get Rules button event
    Private Sub tlStrpBttnGetRules_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnGetRules.Click, tsmGetRules.Click
        ' Handles both the toolbar button and the menu item, and reloads only when the padded year
        ' differs from the last loaded one. booBtnPressed is reset on every exit, including Cancel
        ' and failed validation, so the year box's focus handler is not left disabled.
        Dim result As DialogResult

        If qtxtBxYr.Text.PadLeft(2, "0"c) <> strCurrentYear Then
            booBtnPressed = True
            If _IsDirty Then
                result = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before continuing?", "Save Dialog",
                                         MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If result = DialogResult.Cancel Then
                    booBtnPressed = False
                    Exit Sub
                End If

                If result = DialogResult.Yes Then
                    If ValidateHeaders() = False Then
                        booBtnPressed = False
                        Exit Sub
                    End If
                    SaveDataHeaders()
                End If
            End If

            _IsDirty = False
            GetHeaders()
            strCurrentYear = qtxtBxYr.Text.PadLeft(2, "0"c)
            booBtnPressed = False
        End If
    End Sub

    Private Sub frmACN010_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, grdHeader.MouseClick, qtxtBxYr.MouseClick, qtbTabControl.MouseClick, grdAccountFrom.MouseClick, grdAccountTo.MouseClick, tbDetails.MouseClick, tbHeaders.MouseClick
        ' A click on the form, either tab, any of the three grids or the year box clears the
        ' message area.
        DisplayMsg("")
    End Sub

#End Region

#Region " Delegates "

    'Address error handling delegate since this method is invoked from a different thread
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)


#End Region

End Class

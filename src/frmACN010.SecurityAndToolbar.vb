' Gates the toolbar and menu buttons by access level and by the selected tab, marks edited grid
' rows, opens a report, reloads headers when the year changes, and runs an account lookup whose
' result is written back into one of two account grids. A click or Enter on column 0 of
' grdAccountFrom or grdAccountTo sets booUpdateFromAcct and calls LaunchAccountLookup, which
' configures and shows GLLookupWrapper and starts BackgroundWorker2. The worker polls for a
' returned account, then hands it to the UI thread through BeginInvoke, where UpdateClipText
' formats it and writes column 1 of the current row. booUpdateFromAcct, _IsDirty and
' strCurrentYear are shared between these handlers.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.Databases.GLDSYS
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports System.Threading

Partial Public Class frmACN010
    Inherits System.Windows.Forms.Form

    Private Const CDetailPercent4 As Integer = 13

#Region "Security Methods"
    ''' <summary>
    ''' Every edit button is first switched on and then switched off by the rules for the current
    ''' tab, so each call rebuilds the state from scratch. Access "1" removes save, add and delete;
    ''' "2" and "3" remove only delete; any other value leaves them all on. On tabs other than
    ''' tbHeaders and tbDetails, nothing is switched off except the report button.
    ''' </summary>
    Private Sub CheckButtonSecurity()
        tlStrpBttnSave.Enabled = True
        tsmSave.Enabled = True
        tlStrpBttnAdd.Enabled = True
        tsmAddRow.Enabled = True
        tsbDeleteRow.Enabled = True
        tsbDeleteRow.Enabled = True
        tsmDeleteRow.Enabled = True
        tsmGetRules.Enabled = True
        tlStrpBttnGetRules.Enabled = True
        ' The details page is re-enabled on every call, so the disable further down holds only
        ' while no header is selected.
        qtbTabControl.TabPages(1).Enabled = True
        ' tlsbReport is never turned back on here, so once it is disabled it stays disabled.
        If Not ACN010.Allow_Access_Report Then tlsbReport.Enabled = False
        Select Case qtbTabControl.SelectedTab.Name
            Case "tbHeaders"
                tsmGetRules.Enabled = False
                Select Case ACN010.Allow_Access_Header
                    Case "1"
                        qgrdID.Editable = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tlStrpBttnAdd.Enabled = False
                        tsmAddRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                        tsmDeleteRow.Enabled = False
                    Case "2"
                        tsmDeleteRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case "3"
                        tsmDeleteRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                End Select
            Case "tbDetails"
                tlStrpBttnGetRules.Enabled = False
                Select Case ACN010.Allow_Access_Detail
                    Case "1"
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tlStrpBttnAdd.Enabled = False
                        tsmAddRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                        tsmDeleteRow.Enabled = False
                        tsmDeleteRow.Enabled = False
                    Case "2"
                        tsmDeleteRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case "3"
                        tsmDeleteRow.Enabled = False
                        tsbDeleteRow.Enabled = False
                End Select
                ' With no header chosen, the details page and all edit buttons are disabled
                ' whatever the detail access level allows.
                If qcmbHeader.SelectedValue Is Nothing Then
                    qtbTabControl.TabPages(1).Enabled = False
                    tlStrpBttnSave.Enabled = False
                    tsmSave.Enabled = False
                    tlStrpBttnAdd.Enabled = False
                    tsmAddRow.Enabled = False
                    tsbDeleteRow.Enabled = False
                    tsmDeleteRow.Enabled = False
                    tsmDeleteRow.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Changes made before booIsLoaded is set are ignored, so filling the grid does not mark it
    ''' dirty.
    ''' </summary>
    Private Sub qgrdID_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdID.CellValueChanged
        'Mark as written to
        If booIsLoaded Then
            ' Row -1 is the header row and is skipped.
            If e.RowIndex <> -1 Then
                ' Column 4 set to "yes" flags the row as written to, and the form is marked dirty.
                qgrdID.SetCellValue(4, e.RowIndex, "yes")
                _GroupWarningGiven = False
                _IsDirty = True
            End If
        End If
    End Sub
#End Region

#Region "Toolbar Methods"
    ''' <summary>
    ''' Each step has its own Try, so a failure in one step still lets the later steps run. For
    ''' example, the progress window is still closed and the report still shown even if
    ''' LoadSelection fails.
    ''' </summary>
    Private Sub tlsbReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbReport.Click
        Try
            frmReport.LoadSelection("acn100")
        Catch exD As Exception
            MsgBox("problem setting up frmreport")
        End Try
        Try
            TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
        Catch exD As Exception
            MsgBox("problem closing progress")
        End Try
        Try
            frmReport.Show()
        Catch exD As Exception
            MsgBox("problem doing application.run frmreport")
        End Try
    End Sub

    Private Sub Form_Keypreview(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Any key press on the form clears the status message.
        DisplayMsg("")
    End Sub

    Private Sub mnuClearSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearSettings.Click
        Dim sbMsg As New System.Text.StringBuilder
        sbMsg.AppendLine("This action will delete all your custom settings for this application.")
        sbMsg.AppendLine("Are you sure you want to proceed?")
        ' DefaultButton2 makes No the default answer. No settings are deleted here; only
        ' booClearSettingsOnExit is recorded.
        If MsgBox(sbMsg.ToString(), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes Then
            booClearSettingsOnExit = True
        Else
            booClearSettingsOnExit = False
        End If
    End Sub

    ''' <summary>
    ''' Always returns an empty string. For example, with value False all six edit controls end up
    ''' disabled; with True they keep whatever CheckButtonSecurity gave them.
    ''' </summary>
    Private Function DisableEnableRuleButtons(ByVal value As Boolean) As String
        ' CheckButtonSecurity runs first and sets every button, then value can only turn buttons
        ' off, so its rules still limit the final state.
        CheckButtonSecurity()
        tsmAddRow.Enabled = tsmAddRow.Enabled AndAlso value
        tlStrpBttnAdd.Enabled = tlStrpBttnAdd.Enabled AndAlso value
        tsbDeleteRow.Enabled = tsbDeleteRow.Enabled AndAlso value
        tsmDeleteRow.Enabled = tsmDeleteRow.Enabled AndAlso value
        tlStrpBttnSave.Enabled = tlStrpBttnSave.Enabled AndAlso value
        tsmSave.Enabled = tsmSave.Enabled AndAlso value
        Return ""
    End Function

    Private Sub tsbGridoutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPrintGrid.Click, tsbGridoutput.Click
        'Printout for a grid is done here.
        Select Case qtbACN010.SelectedTab.Name
            Case "tbSystemID"
                Call qgrdID.OutputGrid()
        End Select
    End Sub

    Private Sub grdAccountTo_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdAccountTo.CellMouseClick
        Try
            ' The column is taken from grdAccountTo.ColIndex, not from e. booUpdateFromAcct =
            ' False sends the lookup result to the To grid. Any exception is discarded.
            If grdAccountTo.ColIndex = grdAccountTo.Columns(0).Index Then
                booUpdateFromAcct = False
                Call LaunchAccountLookup()
            End If
        Catch exEd As Exception

        End Try
        Exit Sub

    End Sub

    Private Sub grdAccountTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdAccountTo.KeyDown
        ' Enter on column 0 does the same as a click on it.
        If e.KeyValue = Keys.Enter AndAlso grdAccountTo.ColIndex = grdAccountTo.Columns(0).Index Then
            Try
                booUpdateFromAcct = False
                Call LaunchAccountLookup()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub grdAccountFrom_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdAccountFrom.CellMouseClick
        Try
            ' booUpdateFromAcct = True sends the lookup result to the From grid.
            If grdAccountFrom.ColIndex = grdAccountFrom.Columns(0).Index Then
                booUpdateFromAcct = True
                Call LaunchAccountLookup()
            End If
        Catch exEd As Exception

        End Try
        Exit Sub

    End Sub

    Private Sub grdAccountFrom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdAccountFrom.KeyDown
        If e.KeyValue = Keys.Enter AndAlso grdAccountFrom.ColIndex = grdAccountFrom.Columns(0).Index Then
            Try
                booUpdateFromAcct = True
                Call LaunchAccountLookup()
            Catch ex As Exception

            End Try
        End If
    End Sub
#End Region

#Region "Form Methods"
#End Region

#Region "Account Lookup"

    Private Sub qtxtBxYr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtxtBxYr.KeyDown
        If e.KeyValue = Keys.Enter Then

            ' The typed year is padded to two digits before comparing, so "5" becomes "05". If it
            ' matches strCurrentYear, nothing happens.
            If qtxtBxYr.Text.PadLeft(2, "0"c) <> strCurrentYear Then
                If _IsDirty Then
                    ' Cancel keeps the current year. Yes validates and saves, and a failed
                    ' validation also aborts. No drops the unsaved changes.
                    Select Case MessageBox.Show("You have unsaved changes in this form. Do you want to save them before continuing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                        Case Windows.Forms.DialogResult.Cancel
                            Exit Sub
                        Case Windows.Forms.DialogResult.Yes
                            If Not ValidateHeaders() Then Exit Sub
                            ''check for year change.... if changing save first
                            SaveDataHeaders()
                    End Select
                End If
                ' strCurrentYear is updated only after GetHeaders, so an abort above leaves the
                ' old year in place.
                _IsDirty = False
                GetHeaders()
                strCurrentYear = qtxtBxYr.Text.PadLeft(2, "0"c)
            End If
        End If
    End Sub
#End Region

#Region "Grid General"

#End Region

    Private Sub UpdateAccountClass(ByVal clipText As String)
        ' Called from BackgroundWorker2's thread, so the grid update is queued onto the UI thread
        ' through BeginInvoke instead of running here.
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), clipText)
        Application.DoEvents()
    End Sub
    Private Sub UpdateClipText(ByVal clipText As String)
        SetUpAccountDataEntry(internalAcctControl, objDistrict)
        ' The account text is read again from GLLookupWrapper.AccountReturned rather than taken
        ' from the clipText argument.
        internalAcctControl.ClipText = TELTANORSystem.TELTANORNetBase.GLLookupWrapper.AccountReturned
        If booUpdateFromAcct Then
            ' The formatted account goes to column 1 of the current row of whichever grid launched
            ' the lookup.
            grdAccountFrom.SetCellValue(1, grdAccountFrom.GetCurrentRow, internalAcctControl.FormattedText)
        Else
            grdAccountTo.SetCellValue(1, grdAccountTo.GetCurrentRow, internalAcctControl.FormattedText)

        End If
    End Sub
    Friend Sub SetUpAccountDataEntry(ByRef actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass, ByVal Districtin As TELTANORSystem.Databases.GLDSYS.DISTRICT)
        ' With On Error Resume Next, any step that fails is skipped and the rest still runs, so
        ' the control may be set up only in part.
        On Error Resume Next
        Dim i As Integer
        actin.FldCount = Districtin.AcNoFields
        For i = 0 To Districtin.AcNoFields - 1
            actin.FldLen(i) = Districtin.AcFieldLen(i)
            actin.FldDelimiter(i) = CChar(Districtin.AcFieldDelim(i))
            ' A field is numeric only when its type code is "N".
            actin.FldNumeric(i) = IIf(Districtin.AcFieldType(i) = "N", True, False)
        Next

        'now set up the formatting
        actin.AcctTitle = Districtin.AcctTitle
        'now set some properties
        actin.AllowLookUp = False

        ' The district and year are each formatted to two digits, so district 3 and year 24 give
        ' "AccountEntryList0324".
        actin.DataName = "AccountEntryList" & String.Format("{0:00}", CInt(Districtin.No)) & String.Format("{0:00}", CInt(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear))
        actin.Setup()
    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            'Wait for an account to be returned from the lookup
            Dim tmpClipText As String = ""
            ' The loop waits until the wrapper returns a non-blank account. It has no timeout, so
            ' the worker stays busy until a value appears. Any exception ends the wait silently.
            While tmpClipText.Trim.Length <= 0
                tmpClipText = TELTANORSystem.TELTANORNetBase.GLLookupWrapper.AccountReturned
                Threading.Thread.Sleep(100)
            End While
            UpdateAccountClass(tmpClipText)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LaunchAccountLookup()
        Cursor.Current = Cursors.WaitCursor
        frmMain.DisplayStatus("Loading account lookup")
        Application.DoEvents()

        ' The wrapper's session, user, site and data name are set before InitLookup. The data name
        ' here joins UserDiNo and UserYear without the two-digit padding used in
        ' SetUpAccountDataEntry.
        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.DontReturnAcct = False

        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.SessionID = TELTANORSystem.TELTANORNetBase.TELTANORClass.SessionID
        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.UserDI = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.UserYR = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.UserSite = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite

        TELTANORSystem.TELTANORNetBase.GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & _
            TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear

        ' A non-zero result from InitLookup means the lookup is already in use, so only a message
        ' is shown.
        If TELTANORSystem.TELTANORNetBase.GLLookupWrapper.InitLookup() <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
        Else
            Try
                frmMain.DisplayStatus("")

                TELTANORSystem.TELTANORNetBase.GLLookupWrapper.ShowLookUp(Nothing)
                ' If the worker is already polling from an earlier launch, no second worker is
                ' started and that one picks up the result.
                If Not BackgroundWorker2.IsBusy Then
                    BackgroundWorker2.RunWorkerAsync()
                End If


            Catch ex As Exception

            End Try
        End If

        ' The status text and the cursor are reset on both the success path and the in-use path.
        frmMain.DisplayStatus("")
        Cursor.Current = Cursors.Default

    End Sub

End Class

Imports System.IO
Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

''' <summary>
''' The maintenance forms started by their own input-file codes: account code conversion (acn010), preset
''' categories (premnt) and mass account close / open (clsacct, openacct).
''' </summary>
Public Class MaintenanceFormTests

#Region "Helpers"

    ''' <summary>The lines of a server table: the stand-in server's changed copy, else its data file.</summary>
    Private Shared Function ServerTable(ByVal fileName As String) As String()
        ' Once a save has written the server's changed copy under the work folder, that copy is
        ' read in place of the shipped data file. A before-and-after comparison therefore reads
        ' the shipped file first and the copy after a save, and the two still match when a refused
        ' save writes nothing.
        Dim changed As String = Path.Combine(ProgramRun.WorkFolder, "server", fileName)
        If File.Exists(changed) Then Return File.ReadAllLines(changed)
        Return File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "server", fileName))
    End Function

    ''' <summary>The trimmed values of a column in the rows shown.</summary>
    Private Shared Function ColumnValues(ByVal grid As DataGridView, ByVal column As String) As List(Of String)
        ' Hidden rows are skipped, so a row the grid hides drops out of the list just as a removed
        ' one does. Convert.ToString turns a Nothing or DBNull cell into an empty string instead
        ' of failing, and Trim drops the padding that fixed-width data leaves.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) Convert.ToString(r.Cells(column).Value).Trim).ToList()
    End Function

    ''' <summary>
    ''' Returns the index of the first row whose trimmed cell matches exactly. Unlike ColumnValues
    ''' it also looks at hidden rows. First throws InvalidOperationException when no row matches, so
    ''' the test fails at the step that expected the row.
    ''' </summary>
    Private Shared Function RowWith(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(column).Value).Trim = value).Index
    End Function

    ''' <summary>
    ''' Types a value into a cell as the user does: the cell is made current, the value goes into its
    ''' editing control and the edit is ended. (A value set on a cell in edit mode is put back by the
    ''' edit when the cell is left.)
    ''' </summary>
    Private Shared Sub EnterCell(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal value As String)
        ' The cell is made current first because BeginEdit, EditingControl and EndEdit all act
        ' only on the current cell.
        grid.CurrentCell = grid(column, row)
        ' The grid may already be editing the cell once it becomes current, so BeginEdit is called
        ' only when it is not. Its result is asserted because a read-only cell refuses the edit,
        ' and the typed value would otherwise be lost without any sign.
        If Not grid.IsCurrentCellInEditMode Then Assert.True(grid.BeginEdit(True))
        ' The text goes into the editing control and not into Cell.Value, so the grid's own
        ' parsing and the form's edit events run as they do for typing.
        grid.EditingControl.Text = value
        ' Marking the cell dirty tells the grid that the editing control holds a change, so
        ' EndEdit commits the text into the cell value.
        grid.NotifyCurrentCellDirty(True)
        ' EndEdit returns False when a validation handler cancels the edit. Asserting it makes a
        ' rejected value fail here and not at a later step.
        Assert.True(grid.EndEdit())
    End Sub

#End Region

#Region "acn010 - account code conversion"

    ''' <summary>
    ''' The add, change, delete and save steps form one test because each step checks the grid and
    ''' the server table that the step before it left.
    ''' </summary>
    <Fact>
    Public Sub ConversionHeadersOfAYearAreRetrievedAddedChangedDeletedAndSaved()
        ProgramRun.Run(Of frmACN010)("input-file=acn010", AddressOf MaintainHeaders)
    End Sub

    Private Shared Sub MaintainHeaders(ByVal screen As frmACN010)
        ' Year 25 decides which headers Get Rules loads. With the shipped data only SUPPL belongs
        ' to it, which the next assertion pins down.
        screen.qtxtBxYr.Text = "25"
        screen.tlStrpBttnGetRules.PerformClick()
        Assert.Equal({"SUPPL"}, ColumnValues(screen.grdHeader, "Conversion ID"))

        ' The new header and the rename wait in the grid, and one Save sends both to the server.
        AddHeader(screen, "ADD25", "ADDED IN TEST")
        ' The row is found by its ID because SUPPL's row index is not fixed once a new row has
        ' been added.
        EnterCell(screen.grdHeader, "Name", RowWith(screen.grdHeader, "Conversion ID", "SUPPL"), "SUPPLIES RENAMED")
        screen.tlStrpBttnSave.PerformClick()
        ' After the save ADD25 is listed ahead of SUPPL, although it was added after it.
        Assert.Equal({"ADD25", "SUPPL"}, ColumnValues(screen.grdHeader, "Conversion ID"))
        Assert.Equal({"ADDED IN TEST", "SUPPLIES RENAMED"}, ColumnValues(screen.grdHeader, "Name"))
        Dim table As String() = ServerTable("conversion_hdr.txt")
        ' Each header line repeats the same four-character prefix before the ID and before the
        ' name. The ID field is blank-padded, so the five-letter ADD25 and SUPPL are each followed
        ' by one space.
        Assert.Contains(table, Function(l) l.StartsWith("0525ADD25 0525ADDED IN TEST"))
        ' The space after the new name shows that the name field is padded with blanks. StartsWith
        ' therefore checks the whole name and not just the start of a longer one.
        Assert.Contains(table, Function(l) l.StartsWith("0525SUPPL 0525SUPPLIES RENAMED "))

        ' Delete acts on the current row, so the ADD25 row is made current by placing the current
        ' cell in its Name column.
        screen.grdHeader.CurrentCell = screen.grdHeader("Name", RowWith(screen.grdHeader, "Conversion ID", "ADD25"))
        screen.tsbDeleteRow.PerformClick()
        ' The deleted row leaves the visible list at once, before any save. The save that follows
        ' must also remove it from the server table.
        Assert.Equal({"SUPPL"}, ColumnValues(screen.grdHeader, "Conversion ID"))
        screen.tlStrpBttnSave.PerformClick()
        Assert.Equal({"SUPPL"}, ColumnValues(screen.grdHeader, "Conversion ID"))
        Assert.DoesNotContain(ServerTable("conversion_hdr.txt"), Function(l) l.StartsWith("0525ADD25"))
    End Sub

    ''' <summary>Add Row, then the ID and the name typed into the new row.</summary>
    Private Shared Sub AddHeader(ByVal screen As frmACN010, ByVal id As String, ByVal name As String)
        ' Add Row marks the new row with Add in the Record Changed column, and that marker is how
        ' the helper finds the row.
        screen.tlStrpBttnAdd.PerformClick()
        Dim added As Integer = RowWith(screen.grdHeader, "Record Changed", "Add")
        ' An empty ID or name is skipped and not typed, so the refused-header cases can leave
        ' either one blank.
        If id <> "" Then EnterCell(screen.grdHeader, "Conversion ID", added, id)
        If name <> "" Then EnterCell(screen.grdHeader, "Name", added, name)
    End Sub

    <Theory>
    <InlineData("NONAME", "", "Name is required")>
    <InlineData("", "NO ID GIVEN", "Conversion ID is required")>
    <InlineData("TRANSP", "SAME ID TWICE", "Duplicate Conversion IDs are not allowed")>
    Public Sub HeaderWithoutIdOrNameOrWithATakenIdIsNotSaved(ByVal id As String, ByVal name As String, ByVal message As String)
        ' The ID, the name and the message after the callback reach SaveWrongHeader as values(0),
        ' values(1) and values(2). The duplicate case relies on TRANSP already being a header ID.
        ProgramRun.Run(Of frmACN010)("input-file=acn010", AddressOf SaveWrongHeader, id, name, message)
    End Sub

    Private Shared Sub SaveWrongHeader(ByVal screen As frmACN010, ByVal values As String())
        ' The table is read before anything is touched, so the last assertion proves that the
        ' refused save left the server file unchanged line for line.
        Dim before As String() = ServerTable("conversion_hdr.txt")
        AddHeader(screen, values(0), values(1))
        screen.tlStrpBttnSave.PerformClick()
        ' The status bar message is the only sign of which check refused the save.
        Assert.Equal(values(2), ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ServerTable("conversion_hdr.txt"))
    End Sub

    <Fact>
    Public Sub ConversionDetailsAreAddedChangedDeletedAndSaved()
        ProgramRun.Run(Of frmACN010)("input-file=acn010", AddressOf MaintainDetails)
    End Sub

    Private Shared Sub MaintainDetails(ByVal screen As frmACN010)
        ' The returned list collects the text of the next message box, which is answered
        ' automatically. It stays empty if the Details tab opens without asking anything.
        Dim prompts As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.qtbTabControl.SelectedTab = screen.tbDetails
        ' Pump lets the events queued by the tab change run before the prompt list is checked.
        ProgramRun.Pump(200)
        Assert.Empty(prompts)
        ' Choosing TRANSP in the header combo loads its From accounts into grdAccountFrom. The
        ' shipped data gives it exactly the two accounts asserted next.
        screen.qcmbHeader.SelectedValue = "TRANSP"
        Assert.Equal({"01-0000-0-1110-3600-5800-000-000", "01-0000-0-1110-3600-5900-000-000"}, ColumnValues(screen.grdAccountFrom, "Account"))

        ' add: 6000 replaced by 6010, first rule
        AddDetail(screen, "01-0000-0-1110-3600-6000-000-000", "R", "F", "01-0000-0-1110-3600-6010-000-000", "", "", "")
        ' change: 5800 split 70 / 30 instead of 60 / 40
        screen.grdAccountFrom.CurrentCell = screen.grdAccountFrom("Account", RowWith(screen.grdAccountFrom, "Account", "01-0000-0-1110-3600-5800-000-000"))
        ' With the 5800 row current, grdAccountTo shows that row's targets, so rows 0 and 1 are
        ' its first and second split. 70 plus 30 keeps the total at the 100 the percent check
        ' requires.
        EnterCell(screen.grdAccountTo, "Percent", 0, "70")
        EnterCell(screen.grdAccountTo, "Percent", 1, "30")
        ' delete: 5900
        screen.grdAccountFrom.CurrentCell = screen.grdAccountFrom("Account", RowWith(screen.grdAccountFrom, "Account", "01-0000-0-1110-3600-5900-000-000"))
        ' The 5900 From row was just made current, and Delete removes that row.
        screen.tsbDeleteRow.PerformClick()
        ' One save writes the add, the change and the delete together.
        screen.tlStrpBttnSave.PerformClick()

        Assert.Equal("Update complete", ProgramRun.StatusMessage(screen))
        ' 5900 is gone and 6000 now follows 5800.
        Assert.Equal({"01-0000-0-1110-3600-5800-000-000", "01-0000-0-1110-3600-6000-000-000"}, ColumnValues(screen.grdAccountFrom, "Account"))
        Dim table As String() = ServerTable("conversion_det.txt")
        ' The account is written without dashes: 01-0000-0-1110-3600-6000-000-000 becomes
        ' 0100000111036006000000000 followed by five blanks. After that come the header prefix,
        ' the TRANSP ID, the letters R and F chosen in AddDetail, and the target account.
        Assert.Contains(table, Function(l) l.StartsWith("0526TRANSP0100000111036006000000000     0526TRANSPRF0100000111036006010000000 "))
        ' Percents are written as six characters with two decimals. The 70 typed becomes 070.00
        ' and the 30 becomes 030.00, each placed after its target account, and the rule letter in
        ' this line is P.
        Assert.Contains(table, Function(l) l.StartsWith("0526TRANSP0100000111036005800000000     0526TRANSPRP0100000111036005810000000     070.00 0100000111036005820000000     030.00 "))
        ' No line for the deleted 5900 From account may remain.
        Assert.DoesNotContain(table, Function(l) l.StartsWith("0526TRANSP0100000111036005900000000"))
    End Sub

    ''' <summary>Add Row, the from account typed in, action and rule chosen and up to two target accounts typed in.</summary>
    Private Shared Sub AddDetail(ByVal screen As frmACN010, ByVal account As String, ByVal action As String, ByVal rule As String, ByVal target1 As String, ByVal percent1 As String, ByVal target2 As String, ByVal percent2 As String)
        screen.tlStrpBttnAdd.PerformClick()
        ' The account goes into the new From row first. The Action and Rule combos and
        ' grdAccountTo are set after it, while that row is still current.
        EnterCell(screen.grdAccountFrom, "Account", RowWith(screen.grdAccountFrom, "Record Changed", "Add"), account)
        screen.qcmbAction.SelectedValue = action
        screen.qcmbRule.SelectedValue = rule
        ' Empty targets and percents are left untyped, so a case can leave the second target, a
        ' percent or every target blank.
        If target1 <> "" Then EnterCell(screen.grdAccountTo, "Account", 0, target1)
        If percent1 <> "" Then EnterCell(screen.grdAccountTo, "Percent", 0, percent1)
        If target2 <> "" Then EnterCell(screen.grdAccountTo, "Account", 1, target2)
        If percent2 <> "" Then EnterCell(screen.grdAccountTo, "Percent", 1, percent2)
    End Sub

    <Theory>
    <InlineData("R", "P", "01-0000-0-1110-1000-6110-010-000", "60", "01-0000-0-1110-1000-6120-010-000", "30", "Total percent must equal 100.")>
    <InlineData("R", "K", "01-0000-0-1110-1000-6110-010-000", "", "", "", "Cannot keep amounts in replaced From Account")>
    <InlineData("R", "F", "", "", "", "", "At least one Account To must be entered.")>
    <InlineData("R", "F", "01-0000-0-1110-1000-6100-010-000", "", "", "", "To account must be different than from account")>
    <InlineData("R", "F", "01-0000-0-1110-1000-61A0-010-000", "", "", "", "Account field 6 (61A0) must be numeric")>
    Public Sub DetailBreakingAConversionRuleIsNotSaved(ByVal action As String, ByVal rule As String, ByVal target1 As String, ByVal percent1 As String, ByVal target2 As String, ByVal percent2 As String, ByVal message As String)
        ' Each case breaks exactly one rule. 60 and 30 total 90, not 100. K keeps amounts although
        ' action R replaces the account. No target is given at all. The target equals the From
        ' account ending in 6100. The sixth field of the target contains a letter.
        ProgramRun.Run(Of frmACN010)("input-file=acn010", AddressOf SaveWrongDetail, action, rule, target1, percent1, target2, percent2, message)
    End Sub

    Private Shared Sub SaveWrongDetail(ByVal screen As frmACN010, ByVal values As String())
        ' The detail table is read before anything changes, so the final assertion proves the
        ' refusal wrote nothing.
        Dim before As String() = ServerTable("conversion_det.txt")
        Dim prompts As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.qtbTabControl.SelectedTab = screen.tbDetails
        ' The list is empty here, which proves that switching to the Details tab asked nothing
        ' before the detail is added.
        Assert.Empty(prompts)
        ' Every case uses the same From account, which the different-account case also uses as its
        ' target.
        AddDetail(screen, "01-0000-0-1110-1000-6100-010-000", values(0), values(1), values(2), values(3), values(4), values(5))
        screen.tlStrpBttnSave.PerformClick()
        Assert.Equal(values(6), ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ServerTable("conversion_det.txt"))
    End Sub

    <Theory>
    <InlineData("tlsbReport", "ACN100")>
    <InlineData("tsbConversion", "ACN200")>
    Public Sub ReportAndConversionButtonsOpenTheirReportPrograms(ByVal button As String, ByVal code As String)
        ' The button's item name and the expected program code reach OpenReportProgram as
        ' values(0) and values(1).
        ProgramRun.Run(Of frmACN010)("input-file=acn010", AddressOf OpenReportProgram, button, code)
    End Sub

    Private Shared Sub OpenReportProgram(ByVal screen As frmACN010, ByVal values As String())
        ' Toolstrip items are looked up by their Name, so the InlineData names must match the
        ' control names exactly.
        screen.tlStrpAc.Items(values(0)).PerformClick()
        ' Pump gives the report window time to open and show its panel before the test looks for
        ' it.
        ProgramRun.Pump(200)
        Dim report As frmReport = Application.OpenForms.OfType(Of frmReport)().FirstOrDefault(Function(f) f.Visible)
        Assert.NotNull(report)
        ' selTree is read on the frmReport type, not on the window that was found, and it holds
        ' the code of the program shown. ToUpper makes the comparison independent of the letter
        ' case it is stored in.
        Assert.Equal(values(1), frmReport.selTree.ToUpper)
        Assert.Contains("(" & values(1) & ")", report.Text)
        ' The panel's type name is uc followed by the code, for example ucACN100, and the panel
        ' must be visible, not just present.
        Assert.Contains(report.Controls.OfType(Of UserControl)(), Function(p) p.GetType().Name = "uc" & values(1) AndAlso p.Visible)
    End Sub

#End Region

#Region "premnt - preset categories"

    <Fact>
    Public Sub PresetCategoriesAreAddedChangedDeletedAndSaved()
        ProgramRun.Run(Of frmPREMNT)("input-file=premnt", AddressOf MaintainPresetCategories)
    End Sub

    Private Shared Sub MaintainPresetCategories(ByVal screen As frmPREMNT)
        Dim grid As DataGridView = screen.qgrdPreset
        ' The shipped table holds exactly these four categories, listed in this order when the
        ' screen opens.
        Assert.Equal({"AP", "GL", "PO", "PY"}, ColumnValues(grid, "Preset Category"))

        screen.tlStrpBttnAdd.PerformClick()
        ' This screen marks a new row with A in Record Changed, not with Add as the conversion
        ' screen does.
        Dim added As Integer = RowWith(grid, "Record Changed", "A")
        EnterCell(grid, "Preset Category", added, "TS")
        EnterCell(grid, "Name", added, "TEST CATEGORY")
        ' The PY row is found by its code because its row index is not fixed once a row has been
        ' added.
        EnterCell(grid, "Name", RowWith(grid, "Preset Category", "PY"), "PAYROLL AND BENEFITS")
        grid.CurrentCell = grid("Name", RowWith(grid, "Preset Category", "PO"))
        screen.tsbDeleteRow.PerformClick()
        ' Before the save, PO is already out of the visible rows and TS sits last, after PY.
        Assert.Equal({"AP", "GL", "PY", "TS"}, ColumnValues(grid, "Preset Category"))
        screen.tlStrpBttnSave.PerformClick()

        ' After the save only the set of codes is compared, sorted here, so the order in which the
        ' screen reloads its rows does not matter.
        Assert.Equal({"AP", "GL", "PY", "TS"}, ColumnValues(grid, "Preset Category").OrderBy(Function(s) s))
        Assert.Equal("PAYROLL AND BENEFITS", Convert.ToString(grid("Name", RowWith(grid, "Preset Category", "PY")).Value).Trim)
        Dim table As String() = ServerTable("presetcategories.txt")
        ' The code field is four characters wide, so TS is followed by two blanks before its name.
        ' TrimEnd drops the padding after the name.
        Assert.Contains("TS  TEST CATEGORY", table.Select(Function(l) l.TrimEnd()))
        Assert.Contains("PY  PAYROLL AND BENEFITS", table.Select(Function(l) l.TrimEnd()))
        ' PO followed by two blanks matches only the deleted category's line.
        Assert.DoesNotContain(table, Function(l) l.StartsWith("PO  "))
    End Sub

    <Theory>
    <InlineData("GL", "SECOND GENERAL LEDGER", "Duplicate Preset Categories are not allowed")>
    <InlineData("NN", "", "Name is required when Preset Category is entered.")>
    Public Sub PresetCategoryTakenOrWithoutNameIsNotSaved(ByVal code As String, ByVal name As String, ByVal message As String)
        ' GL is one of the shipped codes, which makes the first case a duplicate.
        ProgramRun.Run(Of frmPREMNT)("input-file=premnt", AddressOf SaveWrongPresetCategory, code, name, message)
    End Sub

    Private Shared Sub SaveWrongPresetCategory(ByVal screen As frmPREMNT, ByVal values As String())
        Dim before As String() = ServerTable("presetcategories.txt")
        screen.tlStrpBttnAdd.PerformClick()
        Dim added As Integer = RowWith(screen.qgrdPreset, "Record Changed", "A")
        EnterCell(screen.qgrdPreset, "Preset Category", added, values(0))
        ' An empty name is not typed, which leaves the Name cell blank for the name-required case.
        If values(1) <> "" Then EnterCell(screen.qgrdPreset, "Name", added, values(1))
        screen.tlStrpBttnSave.PerformClick()
        Assert.Equal(values(2), ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ServerTable("presetcategories.txt"))
    End Sub

    ''' <summary>Close answered Yes (save first) while a row fails the checks keeps the form open with the message.</summary>
    <Fact>
    Public Sub CloseSavingAPresetCategoryWithoutNameKeepsTheFormOpen()
        ProgramRun.Run(Of frmPREMNT)("input-file=premnt", AddressOf CloseWithPresetCategoryWithoutName)
    End Sub

    Private Shared Sub CloseWithPresetCategoryWithoutName(ByVal screen As frmPREMNT)
        screen.tlStrpBttnAdd.PerformClick()
        ' Only the category is typed, so the new row has no name and fails the check when Close
        ' tries to save.
        EnterCell(screen.qgrdPreset, "Preset Category", RowWith(screen.qgrdPreset, "Record Changed", "A"), "NN")
        ' The list is taken before Close so it catches the save-first question, which is answered
        ' for the test.
        Dim prompts As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.tlStrpBttnClose.PerformClick()
        ' Exactly one box appears, the save question. The failed check reports in the status bar,
        ' not in a second box.
        Assert.Single(prompts)
        ' The form is still visible because the failed save stopped the close.
        Assert.True(screen.Visible)
        Assert.Equal("Name is required when Preset Category is entered.", ProgramRun.StatusMessage(screen))
    End Sub

#End Region

#Region "clsacct / openacct - mass account close and open"

    <Theory>
    <InlineData("clsacct", "CLOSED", "Close complete. Updated accounts: 2")>
    <InlineData("openacct", "OPEN", "Open complete. Updated accounts: 2")>
    Public Sub VerifiedAccountsAreClosedOrOpened(ByVal code As String, ByVal status As String, ByVal message As String)
        ' The input-file code chooses close or open. The expected status and the completion
        ' message reach VerifyAndChange as values(0) and values(1).
        ProgramRun.Run(Of frmAcctClose)("input-file=" & code, AddressOf VerifyAndChange, status, message)
    End Sub

    Private Shared Sub VerifyAndChange(ByVal screen As frmAcctClose, ByVal values As String())
        Dim shown As New List(Of String)
        Dim statuses As New List(Of String)
        Dim answer As String = Nothing
        ' Verify does not return while the resolved-accounts window is open, so the test cannot
        ' act on that window after the click. This timer is started before Verify, polls every 100
        ' ms on the UI thread, and does the work while the window is showing.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim resolved As frmAcctCloseResolved = Application.OpenForms.OfType(Of frmAcctCloseResolved)().FirstOrDefault(Function(f) f.Visible)
                ' Ticks that come before the window is visible do nothing and wait for the next
                ' tick.
                If resolved Is Nothing Then Return
                ' The timer stops first so that a later tick cannot press Save or Close a second
                ' time.
                timer.Stop()
                ' The accounts are read before Save, so the list shows what Verify passed on.
                shown.AddRange(ColumnValues(resolved.grdMain, "Account"))
                resolved.tsbSave.PerformClick()
                ' The completion message counts the accounts updated: the two typed accounts give
                ' "Updated accounts: 2".
                answer = ProgramRun.StatusMessage(resolved)
                ' Statuses are read after Save, so they show each row's new CLOSED or OPEN value.
                statuses.AddRange(ColumnValues(resolved.grdMain, "AcctStatusStr"))
                ' Closing the window lets Verify's click return so that the assertions below can
                ' run.
                resolved.tsbClose.PerformClick()
            End Sub
        timer.Start()

        ' The two-digit year is entered before the accounts and before Verify.
        screen.qtxtYear.Text = "26"
        ' Accounts go straight into new grid rows with only the account cell filled.
        screen.grdAccounts.Rows.Add("01-0000-0-1110-1000-4300-001-000")
        screen.grdAccounts.Rows.Add("01-0000-0-1110-1000-5800-001-000")
        screen.tsbVerify.PerformClick()

        Assert.Equal({"01-0000-0-1110-1000-4300-001-000", "01-0000-0-1110-1000-5800-001-000"}, shown)
        Assert.Equal(values(1), answer)
        Assert.Equal({values(0), values(0)}, statuses)
    End Sub

    <Fact>
    Public Sub AccountNotInTheDistrictIsRefusedWithAMessage()
        ProgramRun.Run(Of frmAcctClose)("input-file=clsacct", AddressOf VerifyWrongAccount)
    End Sub

    Private Shared Sub VerifyWrongAccount(ByVal screen As frmAcctClose)
        screen.qtxtYear.Text = "26"
        screen.grdAccounts.Rows.Add("01-0000-0-1110-1000-4300-001-000")
        ' The 99 district account is the wrong one. The valid 01 account next to it shows that
        ' only the wrong one is named in the refusal.
        screen.grdAccounts.Rows.Add("99-0000-0-1110-1000-4300-001-000")
        ' The list is taken before Verify so it catches the refusal box.
        Dim boxes As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.tsbVerify.PerformClick()
        Assert.Single(boxes)
        Assert.Contains("99-0000-0-1110-1000-4300-001-000", boxes(0))
        Assert.DoesNotContain("01-0000-0-1110-1000-4300-001-000", boxes(0))
        ' A refused Verify opens no resolved-accounts window.
        Assert.Empty(Application.OpenForms.OfType(Of frmAcctCloseResolved)())
    End Sub

#End Region

End Class

Imports System.IO
Imports System.IO.Compression
Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

''' <summary>
''' The dialogs that report panels open: the code picker frmMFSelect (PO types, conversion IDs; VE0322's
''' bank code picker button is hidden by its designer, so no user reaches it), the requisition lookup
''' frmReqLookkup, and the UTRCOA chart-of-accounts file upload.
''' </summary>
Public Class PickerAndUploadTests

#Region "frmMFSelect - code picker"

    ''' <summary>
    ''' Once the picker shows: notes the slots it came with, adds the codes (From list items starting
    ''' with them, in that order) and presses Return.
    ''' </summary>
    Private Shared Function PickWhenShown(ByVal codes As String()) As List(Of String)
        ' slotsAtOpen is returned while still empty and is filled only when the tick handler finds
        ' the picker, so callers may read it only after the button that opens the picker has been
        ' clicked and the picker has closed.
        Dim slotsAtOpen As New List(Of String)
        ' Polling every 100 ms lets the handler run while the picker is up, because the later
        ' PerformClick that opens it may not return until the picker closes, and the timer's ticks
        ' still arrive through the picker's message loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' A picker that exists but is not yet visible is skipped, and the next tick tries
                ' again.
                Dim picker As frmMFSelect = Application.OpenForms.OfType(Of frmMFSelect)().FirstOrDefault(Function(f) f.Visible)
                If picker Is Nothing Then Return
                ' Stopping first makes the handler act once; otherwise a later tick could find the
                ' picker still open and add the codes a second time.
                timer.Stop()
                ' TrimEnd drops trailing padding, so a slot reads as "03 - CONFIRMING ORDER" in
                ' the assertions.
                slotsAtOpen.AddRange(picker.qlstbx0.Items.Cast(Of Object)().Select(Function(i) i.ToString().TrimEnd()))
                For Each code As String In codes
                    Dim items As ListBox.ObjectCollection = picker.qlstBxFrom.Items
                    ' The first From item in list order whose text starts with the code is taken;
                    ' with no such item, First throws inside the tick handler.
                    Dim index As Integer = Enumerable.Range(0, items.Count).First(Function(i) picker.qlstBxFrom.GetItemText(items(i)).StartsWith(code))
                    ' Clearing first leaves only this one item selected, so each Add moves exactly
                    ' one code.
                    picker.qlstBxFrom.ClearSelected()
                    picker.qlstBxFrom.SetSelected(index, True)
                    picker.qbttnAdd.PerformClick()
                Next
                picker.tlStrpBttnReturn.PerformClick()
            End Sub
        timer.Start()
        Return slotsAtOpen
    End Function

    ''' <summary>Pumps until no picker is open (the modeless ones close on Return).</summary>
    Private Shared Sub WaitForPickerToClose()
        ' After the first 300 ms, up to 30 more 100 ms pumps run (about 3.3 s in all); a picker
        ' still open then is not reported here but by the assertions that follow.
        ProgramRun.Pump(300)
        For i As Integer = 1 To 30
            If Not Application.OpenForms.OfType(Of frmMFSelect)().Any() Then Exit For
            ProgramRun.Pump(100)
        Next
    End Sub

    <Fact>
    Public Sub PoTypesPickedForPobordscKeepTheTypedOneAndAddTheChosenOnes()
        ProgramRun.Run(Of frmReport)("input-file=pobordsc", AddressOf PickPoTypes)
    End Sub

    Private Shared Sub PickPoTypes(ByVal screen As frmReport)
        Dim types As ucMFPOType = screen.POBORDSC.UcMFPOType1
        ' The typed code sits in the first slot before the picker opens, which is why the picker
        ' starts with "03 - CONFIRMING ORDER" already chosen.
        types.qtbCode1.Text = "03"
        ' The watcher is armed before the click, since the click opens the picker.
        Dim slotsAtOpen As List(Of String) = PickWhenShown({"01"})
        types.btnPOTypeSelections.PerformClick()
        WaitForPickerToClose()
        Assert.Equal({"03 - CONFIRMING ORDER"}, slotsAtOpen)
        ' The typed "03" stays first, the picked "01" takes the next free slot, and the third slot
        ' stays blank as two spaces; only the first three slots are checked.
        Assert.Equal({"03", "01", "  "}, types.GetValues().Take(3))
    End Sub

    <Fact>
    Public Sub ConversionIdsPickedForAcn100KeepTheTypedOneAndAddTheChosenOnes()
        ProgramRun.Run(Of frmReport)("input-file=acn100", AddressOf PickConversionIds)
    End Sub

    Private Shared Sub PickConversionIds(ByVal screen As frmReport)
        Dim ids As ucMFConversionID = screen.ACN100.UcMFConversionID1
        ' "SUPPL" is five characters, so in the picker's slot text it is padded to six before " -
        ' ", giving "SUPPL  - SUPPLIES RECLASSIFICATION"; the values are trimmed before the final
        ' comparison for the same reason.
        ids.qtbCode1.Text = "SUPPL"
        Dim slotsAtOpen As List(Of String) = PickWhenShown({"TRANSP"})
        ids.btnPayCodeSelections.PerformClick()
        WaitForPickerToClose()
        Assert.Equal({"SUPPL  - SUPPLIES RECLASSIFICATION"}, slotsAtOpen)
        Assert.Equal({"SUPPL", "TRANSP", ""}, ids.GetValues().Take(3).Select(Function(v) v.Trim))
    End Sub

#End Region

#Region "frmReqLookkup - requisition lookup"

    ''' <summary>
    ''' A search that finds one requisition returns it at once; one that finds several lists them and
    ''' the chosen row is returned.
    ''' </summary>
    <Theory>
    <InlineData("qtxtReqNo", "4570", "", "004570")>
    <InlineData("qtxtVendorNo", "1200", "1", "004602")>
    Public Sub RequisitionFoundByTheLookupGoesToRfq300(ByVal field As String, ByVal value As String, ByVal row As String, ByVal requisition As String)
        ' The extra arguments arrive in order as values(0) to values(3): the search box name, its
        ' text, the grid row to choose (empty when one hit is expected) and the requisition RFQ300
        ' should end up with.
        ProgramRun.Run(Of frmReport)("input-file=rfq300", AddressOf LookUpRequisition, field, value, row, requisition)
    End Sub

    Private Shared Sub LookUpRequisition(ByVal screen As frmReport, ByVal values As String())
        Dim found As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim lookup As frmReqLookkup = Application.OpenForms.OfType(Of frmReqLookkup)().FirstOrDefault(Function(f) f.Visible)
                If lookup Is Nothing Then Return
                timer.Stop()
                ' The search box is looked up by its control name among the layout's own controls.
                lookup.TeltanorPurchaseOrderLayout1.Controls(values(0)).Text = values(1)
                lookup.tsbSearch.PerformClick()
                ' The pump gives the search time to fill the grid or, on a single hit, to return
                ' and close the lookup.
                ProgramRun.Pump(300)
                ' With no row to choose, the single hit has already been returned, so nothing is
                ' left to do.
                If values(2) = "" Then Return
                ' Column 1 holds the requisition numbers, collected in grid order before a row is
                ' chosen.
                found.AddRange(lookup.grdMain.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(1).Value)))
                ' The grid indexer takes column then row, so row "1" picks the second hit,
                ' "004602".
                lookup.grdMain.CurrentCell = lookup.grdMain(1, CInt(values(2)))
                lookup.tsbReturn.PerformClick()
            End Sub
        timer.Start()
        screen.RFQ300.btnReqLookup.PerformClick()

        ' found is filled only on the path where several requisitions are listed.
        If values(2) <> "" Then Assert.Equal({"004567", "004602"}, found)
        Assert.Equal(values(3), screen.RFQ300.qtxtReqMain.Text)
        ' The lookup must be closed in both cases, whether it returned at once or on tsbReturn.
        Assert.Empty(Application.OpenForms.OfType(Of frmReqLookkup)())
    End Sub

#End Region

#Region "ucUTRCOA - chart of accounts upload"

    ''' <summary>
    ''' Writes a small chart-of-accounts workbook (.xlsx): an instruction sheet and the six code sheets
    ''' ucUTRCOA reads, codes from row 6, column C on (value, description, cross-reference value).
    ''' </summary>
    Private Shared Function ChartOfAccountsWorkbook() As String
        ' Position in this array gives each sheet its part name, sheetId and rId, so "Fund" is
        ' sheet2.xml with rId2.
        Dim sheets As String() = {"Instructions", "Fund", "Location", "Program", "Function", "Object", "Revenue Classification"}
        ' Only Fund and Object get codes; the other sheets hold just the title and headers, and an
        ' empty string writes no cell, so the TRANSPORTATION row has no column E.
        Dim rows As New Dictionary(Of String, String()()) From {
            {"Fund", {New String() {"1", "GENERAL FUND", "10"}}},
            {"Object", {New String() {"4300", "MATERIALS AND SUPPLIES", "430"}, New String() {"5800", "TRANSPORTATION", ""}}}}
        ' A new GUID folder per call keeps runs from sharing or overwriting a workbook.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "utrcoa-" & Guid.NewGuid().ToString("N"))
        ' The package parts go in a subfolder so that coa.xlsx, written one level up, stays
        ' outside the folder being zipped.
        Dim parts As String = Path.Combine(folder, "parts")
        Directory.CreateDirectory(Path.Combine(parts, "_rels"))
        Directory.CreateDirectory(Path.Combine(parts, "xl", "_rels"))
        Directory.CreateDirectory(Path.Combine(parts, "xl", "worksheets"))

        Dim typeOverrides As New Text.StringBuilder
        Dim sheetList As New Text.StringBuilder
        Dim sheetRels As New Text.StringBuilder
        ' The loop is 1-based because part names, sheet IDs and relationship IDs all use the same
        ' number.
        For i As Integer = 1 To sheets.Length
            typeOverrides.Append("<Override PartName=""/xl/worksheets/sheet" & i & ".xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/>")
            sheetList.Append("<sheet name=""" & sheets(i - 1) & """ sheetId=""" & i & """ r:id=""rId" & i & """/>")
            sheetRels.Append("<Relationship Id=""rId" & i & """ Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet" & i & ".xml""/>")
            ' As in the real workbook the sheet starts with a title in A1 and column headers in row 5, so its
            ' used range starts at A1.
            Dim data As New Text.StringBuilder("<row r=""1""><c r=""A1"" t=""inlineStr""><is><t>" & sheets(i - 1) & "</t></is></c></row><row r=""5"">")
            ' Each header cell holds its own cell reference as text.
            For Each header As String In {"A5", "B5", "C5", "D5", "E5"}
                data.Append("<c r=""" & header & """ t=""inlineStr""><is><t>" & header & "</t></is></c>")
            Next
            data.Append("</row>")
            If rows.ContainsKey(sheets(i - 1)) Then
                Dim rowNumber As Integer = 6
                For Each values As String() In rows(sheets(i - 1))
                    data.Append("<row r=""" & rowNumber & """>")
                    For c As Integer = 0 To values.Length - 1
                        ' The column letter is counted from C: index 0 gives C, 1 gives D and 2
                        ' gives E, so a row such as "4300" lands in C6, its description in D6 and
                        ' "430" in E6.
                        If values(c) <> "" Then data.Append("<c r=""" & Chr(Asc("C") + c) & rowNumber & """ t=""inlineStr""><is><t>" & values(c) & "</t></is></c>")
                    Next
                    data.Append("</row>")
                    rowNumber += 1
                Next
            End If
            ' Every cell is an inline string, so the package needs no shared strings part.
            File.WriteAllText(Path.Combine(parts, "xl", "worksheets", "sheet" & i & ".xml"),
                "<?xml version=""1.0"" encoding=""UTF-8""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>" & data.ToString & "</sheetData></worksheet>")
        Next
        ' Default content types cover every .rels and .xml part; the overrides mark the workbook
        ' and each sheet.
        File.WriteAllText(Path.Combine(parts, "[Content_Types].xml"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/>" & typeOverrides.ToString & "</Types>")
        File.WriteAllText(Path.Combine(parts, "_rels", ".rels"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
        File.WriteAllText(Path.Combine(parts, "xl", "workbook.xml"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets>" & sheetList.ToString & "</sheets></workbook>")
        File.WriteAllText(Path.Combine(parts, "xl", "_rels", "workbook.xml.rels"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" & sheetRels.ToString & "</Relationships>")
        Dim workbook As String = Path.Combine(folder, "coa.xlsx")
        ' The contents of parts become the root of the archive, as the package layout needs.
        ZipFile.CreateFromDirectory(parts, workbook)
        Return workbook
    End Function

    <Fact>
    Public Sub ChartOfAccountsWorkbookIsConvertedAndUploadedForTheYear()
        ' The workbook is built first and its path reaches UploadWorkbook as values(0).
        ProgramRun.Run(Of frmReport)("input-file=utrcoa", AddressOf UploadWorkbook, ChartOfAccountsWorkbook())
    End Sub

    Private Shared Sub UploadWorkbook(ByVal screen As frmReport, ByVal values As String())
        Dim workbook As String = values(0)
        Dim dialog As OpenFileDialog = screen.UTRCOA.OpenFileDialog1
        ' The user goes to the workbook's folder (Mono's dialog refuses a typed path while its own folder is missing).
        dialog.InitialDirectory = Path.GetDirectoryName(workbook)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                ' The handler waits until the dialog's file name box exists and is visible, and
                ' only then fills it in.
                Dim nameBox As ComboBox = CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox)
                If nameBox Is Nothing OrElse Not nameBox.Visible Then Return
                timer.Stop()
                ' The answer is armed before Open is clicked, because a message box shown after
                ' the click would otherwise block the test.
                ProgramRun.AnswerNextMessageBox()
                nameBox.Text = Path.GetFileName(workbook)
                CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
            End Sub
        timer.Start()
        screen.UTRCOA.btnUpload.PerformClick()
        ' The upload is given up to 100 pumps of 100 ms, about ten seconds, to report success in
        ' the status bar.
        For i As Integer = 1 To 100
            If ProgramRun.StatusMessage(screen).StartsWith("File uploaded") Then Exit For
            ProgramRun.Pump(100)
        Next

        Assert.StartsWith("File uploaded successfully - ", ProgramRun.StatusMessage(screen))
        ' Four records is the number of lines the uploaded file is expected to hold below.
        Assert.EndsWith("by CLERK1 (4 records)", screen.UTRCOA.lblFileInfo.Text)
        ' The year part of the file name follows the fiscal year's last two digits, as the
        ' refused-year test checks with "_30" for 2030.
        Dim uploaded As String() = File.ReadAllLines(Path.Combine(ProgramRun.WorkFolder, "server", "utrcoa_05_26.txt"))
        ' After the FILEUSED line, each record is the first four letters of the sheet name, the
        ' code to four characters ("1" becomes "01  "), the description padded to 30 and the cross
        ' reference in four characters: "10" is padded with spaces, "430" with a leading zero, and
        ' an empty one gives four spaces.
        Assert.Equal({"FILEUSED" & workbook,
                      "FUND01  " & "GENERAL FUND".PadRight(30) & "10  ",
                      "OBJE4300" & "MATERIALS AND SUPPLIES".PadRight(30) & "0430",
                      "OBJE5800" & "TRANSPORTATION".PadRight(30) & "    "}, uploaded)
    End Sub

    <Fact>
    Public Sub UploadForAYearOutsideTheUsersRangeIsRefusedWithAMessage()
        ProgramRun.Run(Of frmReport)("input-file=utrcoa", AddressOf UploadForWrongYear)
    End Sub

    Private Shared Sub UploadForWrongYear(ByVal screen As frmReport)
        ' 2030 lies outside the 2025 to 2027 range the message reports for this user.
        screen.UTRCOA.qtxtBxYr.Text = "2030"
        screen.UTRCOA.btnUpload.PerformClick()
        Assert.Equal("FY must be between 2025 and 2027", ProgramRun.StatusMessage(screen))
        ' The refused upload must write no file for that year.
        Assert.False(File.Exists(Path.Combine(ProgramRun.WorkFolder, "server", "utrcoa_05_30.txt")))
    End Sub

#End Region

End Class

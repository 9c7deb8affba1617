Imports System.Globalization
Imports System.Windows.Forms
Imports TalnoLio
Imports TELTANORSystem.GUI.Controls
Imports Xunit

''' <summary>
''' The report programs R51-R73 of jobs.md §1.4 (ledger, AP board, warrant, DE 542, import and PO board
''' reports), each started from its input-file code as the program itself starts it: the job is
''' submitted to the stand-in job server, wrong or empty input is stopped by the check, and a few
''' panels' presets come back after save, clear and retrieve.
''' </summary>
Public Class LedgerAndBoardJobTests

#Region "Jobs: good input is queued with the panel's program field and the values entered"

    <Fact>
    Public Sub Farsbl_SubmitsTitleDatesAndChosenControlFile()
        ' ProgramRun.Run opens frmReport with the given input-file code and hands the opened
        ' screen to the callback, which sets fields, submits and checks the queued request. Any
        ' further strings passed after the callback reach it as its values array, as the theory
        ' tests below use.
        ProgramRun.Run(Of frmReport)("input-file=farsbl", AddressOf SubmitFarsbl)
    End Sub

    Private Shared Sub SubmitFarsbl(ByVal screen As frmReport)
        With screen.FARSBL
            .qtxtReptTitle.Text = "BUDGET REVISIONS"
            .qdatFromDate.DateOnScreen = #9/1/2025#
            .qdatToDate.DateOnScreen = #9/30/2025#
            .qchkApplyChart.Checked = True
            ' Putting the current cell on row 1, column 0 chooses the grid's second control file.
            ' The body assertion below only checks that this file's padded description appears
            ' somewhere in the data, so its offset is not pinned.
            .qgrdControlFiles.CurrentCell = .qgrdControlFiles(0, 1)
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("FAR350ST.!PJSCH.!PACT ", request)
        ' The common layout starts with the 30-character title at 0–29 and the 99 district flags
        ' at 30–128. Next come both dates as yyyyMMdd at 129–144: 20250901 followed by 20250930
        ' gives the 16 characters checked.
        Dim data As String = Body(request)
        Assert.Equal(Pad("BUDGET REVISIONS", 30), data.Substring(0, 30))
        Assert.Equal(LoggedOnDistrictFlags(), data.Substring(30, 99))
        Assert.Equal("2025090120250930", data.Substring(129, 16))
        Assert.Contains(Pad("FIXED ASSETS BY CATEGORY", 30), data)
    End Sub

    <Fact>
    Public Sub Ve0900_SubmitsTitleVendorTypeChoicesAndFlags()
        ProgramRun.Run(Of frmReport)("input-file=ve0900", AddressOf SubmitVe0900)
    End Sub

    Private Shared Sub SubmitVe0900(ByVal screen As frmReport)
        With screen.VE0900
            .qtxtReportTitle.Text = "EMPLOYEE VENDOR SYNC"
            .qtxtVendorType.Text = "EV"
            .qcboMode.SelectedIndex = 1
            .qcboData.SelectedIndex = 2
            .qcboElement.SelectedIndex = 1
            .chkInactive.Checked = True
            .radEmpOnly.Checked = True
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("VE0900ST.!PJSCH.!PACT ", request)
        ' The three digits 2, 3, 2 are each one more than the selected indices 1, 2, 1 of Mode,
        ' Data and Element. The first flag, Y, goes with the checked inactive box, and the body
        ' ends with 2 while the employee-only radio is chosen.
        Assert.Equal(Pad("EMPLOYEE VENDOR SYNC", 30) & "EV" & "232" & "YNN" & "2", Body(request))
    End Sub

    <Fact>
    Public Sub Glic55_SubmitsTitleAndTheRulePickedFromTheList()
        ProgramRun.Run(Of frmReport)("input-file=glic55", AddressOf SubmitGlic55)
    End Sub

    Private Shared Sub SubmitGlic55(ByVal screen As frmReport)
        With screen.GLIC55
            .qtxtReportTitle.Text = "INDIRECT COST RULES"
            ' FindString returns the index of the first list item that starts with R002, so the
            ' rule text must not depend on an exact match. qbtnAdd then copies the selected rule
            ' into the first rule box.
            .lstRules.SelectedIndex = .lstRules.FindString("R002")
            .qbtnAdd.PerformClick()
            Assert.StartsWith("R002 ", .qtxtRule1.Text)
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("GLIC55ST.!PJSCH.!PACT ", request)
        ' The single rule is padded to 8, and the 32 blanks after it fill the rest of the rule
        ' area with no rule entered.
        Assert.Equal(Pad("INDIRECT COST RULES", 30) & Pad("R002", 8) & Space(32), Body(request))
    End Sub

    <Fact>
    Public Sub Glic00_SubmitsTitleFiscalYearDatesRuleAndUpdateMode()
        ProgramRun.Run(Of frmReport)("input-file=glic00", AddressOf SubmitGlic00)
    End Sub

    Private Shared Sub SubmitGlic00(ByVal screen As frmReport)
        With screen.GLIC00
            .qtxtReportTitle.Text = "INDIRECT COSTS"
            .lstRules.SelectedIndex = .lstRules.FindString("R003")
            .qbtnAdd.PerformClick()
            ' FindStringExact needs the whole item text to be Y. A partial match such as
            ' FindString would also accept longer items starting with Y.
            .qcboUpdateMode.SelectedIndex = .qcboUpdateMode.FindStringExact("Y")
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("GLIC00ST.!PJSCH.!PACT ", request)
        Dim data As String = Body(request)
        Assert.Equal(Pad("INDIRECT COSTS", 30), data.Substring(0, 30))
        Assert.Equal(LoggedOnDistrictFlags(), data.Substring(30, 99))
        ' The test enters neither date, so this fiscal-year range comes from the panel's own
        ' prefill.
        Assert.Equal("2025070120260630", data.Substring(129, 16))
        ' Substring(145) takes everything after the dates: the rule padded to 8, 32 blanks, update
        ' mode Y, and then an 8-digit value the test never enters.
        Assert.Equal(Pad("R003", 8) & Space(32) & "Y" & "20260115", data.Substring(145))
    End Sub

    <Fact>
    Public Sub Gldsb45n_BoardStatementChoiceSubmitsGld510WithTitleAndDates()
        ProgramRun.Run(Of frmReport)("input-file=gldsb45n", AddressOf SubmitGldsb45n)
    End Sub

    Private Shared Sub SubmitGldsb45n(ByVal screen As frmReport)
        With screen.GLDSB45
            ' The GLD500 radio is chosen, yet the program field asserted below is GLD510ST. The
            ' test pins that mapping from choice to program.
            .radGLD500.Checked = True
            .qtxtReportName.Text = "BOARD FINANCIAL STATEMENT"
            .qdatFromDate.DateOnScreen = #10/1/2025#
            .qdatToDate.DateOnScreen = #12/31/2025#
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("GLD510ST.!PJSCH.!PACT ", request)
        Dim data As String = Body(request)
        Assert.Equal(Pad("BOARD FINANCIAL STATEMENT", 30), data.Substring(0, 30))
        Assert.Equal(LoggedOnDistrictFlags(), data.Substring(30, 99))
        Assert.Equal("2025100120251231", data.Substring(129, 16))
    End Sub

    <Fact>
    Public Sub Apybrp_SubmitsTitleStatusAndBatchRange()
        ProgramRun.Run(Of frmReport)("input-file=apybrp", AddressOf SubmitApybrp)
    End Sub

    Private Shared Sub SubmitApybrp(ByVal screen As frmReport)
        With screen.APYBRP
            .qtxtReportTitle.Text = "AP BOARD REPORT"
            ' Status is set through SelectedValue, so the combo must be bound with a value member
            ' that holds O.
            .qcboStatus.SelectedValue = "O"
            .qtxtFrom.Text = "12"
            .qtxtTo.Text = "20"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("APYBRPST.!PJSCH.!PACT ", request)
        ' The last character is position 10 of the APYPRE defaults.
        Assert.Equal(Space(2) & Pad("AP BOARD REPORT", 30) & "O" & "0012" & "0020" & "Y", Body(request))
    End Sub

    <Fact>
    Public Sub Apybrplo_SubmitsTitleStatusBatchRangeAndSortByObject()
        ProgramRun.Run(Of frmReport)("input-file=apybrplo", AddressOf SubmitApybrplo)
    End Sub

    Private Shared Sub SubmitApybrplo(ByVal screen As frmReport)
        With screen.APYBRPLO
            .qtxtReportTitle.Text = "BILLS APPROVAL LISTING"
            .qcboStatus.SelectedValue = "R"
            .qtxtFrom.Text = "15"
            .qtxtTo.Text = "44"
            .qchkSortByObject.Checked = True
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("APYBRPLO.!PJSCH.!PACT ", request)
        ' This body is the same 42 characters as APYBRP (2 + 30 + 1 + 4 + 4 + 1). The checked
        ' sort-by-object box adds no character of its own here.
        Assert.Equal(Space(2) & Pad("BILLS APPROVAL LISTING", 30) & "R" & "0015" & "0044" & "Y", Body(request))
    End Sub

    <Fact>
    Public Sub Warbrdsc_SubmitsTitleDetailDatesWarrantRangeAndSort()
        ProgramRun.Run(Of frmReport)("input-file=warbrdsc", AddressOf SubmitWarbrdsc)
    End Sub

    Private Shared Sub SubmitWarbrdsc(ByVal screen As frmReport)
        With screen.WARBRDSC
            .qtxtReptTitle.Text = "WARRANT REGISTER"
            .qchkIncAccountDetail.Checked = True
            .qdatFrom.DateOnScreen = #9/1/2025#
            .qdatTo.DateOnScreen = #9/30/2025#
            .qtxtFrom.Text = "1000"
            .qtxtTo.Text = "2000"
            .qcboSort.SelectedValue = "2"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        ' WARBRDSC and WARBRDOU both submit under the same WARBRDST program field. They differ
        ' only in the body layout.
        Assert.StartsWith("WARBRDST.!PJSCH.!PACT ", request)
        ' Dates go out as MMddyyyy plus two blanks, 10 wide each, and warrant numbers are
        ' zero-padded to 8: 1000 becomes 00001000. The final 2 is the sort value chosen.
        Assert.Equal(Pad("WARRANT REGISTER", 30) & "Y" & "09012025  " & "09302025  " & "00001000" & "00002000" & "2", Body(request))
    End Sub

    <Fact>
    Public Sub Warbrdou_SubmitsTitleTextsWarrantRangeDatesSortAndFlags()
        ProgramRun.Run(Of frmReport)("input-file=warbrdou", AddressOf SubmitWarbrdou)
    End Sub

    Private Shared Sub SubmitWarbrdou(ByVal screen As frmReport)
        With screen.WARBRDOU
            .qtxtReptTitle.Text = "WARRANT REGISTER OU"
            .qtbBoardMeetingDateText.Text = "OCTOBER 14, 2025"
            .qtbHeaderTextFileName.Text = "BOARDHDR.TXT"
            .qtxtFrom.Text = "1000"
            .qtxtTo.Text = "2000"
            .qdatFrom.DateOnScreen = #9/1/2025#
            .qdatTo.DateOnScreen = #9/30/2025#
            .qcboSort.SelectedValue = "4"
            .qchkIncVoided.Checked = True
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("WARBRDST.!PJSCH.!PACT ", request)
        ' This body is wider: title 30, meeting-date text 20 and header file name 30, then the
        ' warrant range before the dates. The sort value 4 and the checked voided box Y come after
        ' them, and a final N that the test never sets ends it.
        Assert.Equal(Pad("WARRANT REGISTER OU", 30) & Pad("OCTOBER 14, 2025", 20) & Pad("BOARDHDR.TXT", 30) &
                     "00001000" & "00002000" & "09012025  " & "09302025  " & "4" & "Y" & "N", Body(request))
    End Sub

    <Fact>
    Public Sub E542rs_SubmitsTheResetWithItsOneSpaceBody()
        ProgramRun.Run(Of frmReport)("input-file=e542rs", AddressOf SubmitE542rs)
    End Sub

    Private Shared Sub SubmitE542rs(ByVal screen As frmReport)
        ' No field is set. The body is a single blank, so the length field in the header must read
        ' 0001.
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("E542RSST.!PJSCH.!PACT ", request)
        Assert.Equal(" ", Body(request))
    End Sub

    <Fact>
    Public Sub E542kl_SubmitsTitleDatesAndTheThreeSelectionCodes()
        ProgramRun.Run(Of frmReport)("input-file=e542kl", AddressOf SubmitE542kl)
    End Sub

    Private Shared Sub SubmitE542kl(ByVal screen As frmReport)
        With screen.E542KL
            .qtxtReportName.Text = "DE 542 LOAD"
            .qdtFrom.DateOnScreen = #1/1/2025#
            .qdtTo.DateOnScreen = #12/31/2025#
            .qcbSelectVendorsBy1099Flag.SelectedIndex = 0
            .qcbSelectPaymentsBy1099Flag.SelectedIndex = 1
            .qcbSelectVendorsBy1099Name.SelectedIndex = 1
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("E542KLST.!PJSCH.!PACT ", request)
        ' The selected indices 0, 1, 1 give the codes 0, R and Y. These are the values behind the
        ' items, not their positions.
        Assert.Equal(Pad("DE 542 LOAD", 30) & "01012025  " & "12312025  " & "0RY", Body(request))
    End Sub

    <Fact>
    Public Sub E542rp_SubmitsTitleStatusFlagAndRunMode()
        ProgramRun.Run(Of frmReport)("input-file=e542rp", AddressOf SubmitE542rp)
    End Sub

    Private Shared Sub SubmitE542rp(ByVal screen As frmReport)
        With screen.E542RP
            .qtxtReportName.Text = "DE 542 REPORT"
            .qcbSelectReportedStatus.SelectedIndex = 2
            .qcbSelectBy542Flag.SelectedIndex = 0
            .qcbRunMode.SelectedIndex = 1
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("E542RPST.!PJSCH.!PACT ", request)
        ' Indices 2, 0, 1 give the codes 2, 0 and U for reported status, 542 flag and run mode.
        Assert.Equal(Pad("DE 542 REPORT", 30) & "20U", Body(request))
    End Sub

    ''' <summary>APY330 and APY331 share the panel; the program field comes from the code started.</summary>
    <Theory>
    <InlineData("apy330", "APY330ST.!PJSCH.!PACT ")>
    <InlineData("apy331", "APY331ST.!PJSCH.!PACT ")>
    Public Sub Apy330And331_SubmitTitlePostingDateRunModeAndReconFile(ByVal code As String, ByVal program As String)
        ' The expected program field is passed on so the same callback can serve both codes,
        ' because APY330 and APY331 open one panel.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitApy330, program)
    End Sub

    Private Shared Sub SubmitApy330(ByVal screen As frmReport, ByVal values As String())
        With screen.APY330
            .qtxtBxTitle.Text = "EPAYABLES RECON"
            .qdatePostingDate.DateOnScreen = #10/15/2025#
            .qcmbBxRunMode.SelectedValue = "2"
            .qtxtBxFile.Text = "RECON1015.CSV"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        ' values(0) is the program field from the InlineData row, so each code must be queued
        ' under its own program.
        Assert.StartsWith(values(0), request)
        ' Here the posting date is MMddyyyy with no trailing blanks, only 8 wide unlike other
        ' panels. It is followed by run mode 2 and the file name padded to 17.
        Assert.Equal(Pad("EPAYABLES RECON", 30) & "10152025" & "2" & Pad("RECON1015.CSV", 17), Body(request))
    End Sub

    <Fact>
    Public Sub Appv15_SubmitsDefaultImportFileModesTitleAndChosenBatch()
        ProgramRun.Run(Of frmReport)("input-file=appv15", AddressOf SubmitAppv15)
    End Sub

    Private Shared Sub SubmitAppv15(ByVal screen As frmReport)
        With screen.APPV15
            ' The import path is checked before anything is typed, so this assertion proves the
            ' panel fills in a default file.
            Assert.Equal("$TELTANOR_DATA/data/TOAPPV15", .qtbImportFile.Text)
            .qtbReportTitle.Text = "KINDERTRACK PAYMENTS"
            .rdoSummary.Checked = True
            .qcbBatchNumber.SelectedIndex = .qcbBatchNumber.FindString("0012")
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("APPV15ST.!PJSCH.!PACT ", request)
        ' The first mode character, N, is not set by the test. The second follows the radio: S for
        ' summary here and D for detail in APCL00 below.
        Assert.Equal(Pad("$TELTANOR_DATA/data/TOAPPV15", 30) & "N" & "S" & Pad("KINDERTRACK PAYMENTS", 30) & "0012", Body(request))
    End Sub

    <Fact>
    Public Sub Apcl00_SubmitsDefaultImportFileModesTitleAndChosenBatch()
        ProgramRun.Run(Of frmReport)("input-file=apcl00", AddressOf SubmitApcl00)
    End Sub

    Private Shared Sub SubmitApcl00(ByVal screen As frmReport)
        With screen.APCL00
            Assert.Equal("$TELTANOR_DATA/data/TOAPCL00", .qtbImportFile.Text)
            .qtbReportTitle.Text = "PAYMENTS AS LIABILITIES"
            .rdoDetail.Checked = True
            .qcbBatchNumber.SelectedIndex = .qcbBatchNumber.FindString("0015")
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("APCL00ST.!PJSCH.!PACT ", request)
        ' Same layout as APPV15: import file 30, two mode characters, title 30 and a 4-digit
        ' batch. Only the default file name and the batch differ.
        Assert.Equal(Pad("$TELTANOR_DATA/data/TOAPCL00", 30) & "N" & "D" & Pad("PAYMENTS AS LIABILITIES", 30) & "0015", Body(request))
    End Sub

    <Fact>
    Public Sub Aft100_SubmitsDistrictTitleRangeTypesUsersAndDates()
        ProgramRun.Run(Of frmReport)("input-file=aft100", AddressOf SubmitAft100)
    End Sub

    Private Shared Sub SubmitAft100(ByVal screen As frmReport)
        ' The aft100 code opens the panel named AFTSUBMD, so the panel name and the input code
        ' differ.
        With screen.AFTSUBMD
            .qtbReportTitle.Text = "AUDITOR TRANSFERS"
            .qtbRangeFrom.Text = "100"
            .qtbRangeTo.Text = "250"
            .qcbTransactionType1.SelectedValue = "JE"
            .qcbTransactionType2.SelectedValue = "TF"
            .qtbUserID1.Text = "CLERK1"
            .qdpPostedFrom.DateOnScreen = #9/1/2025#
            .qdpPostedTo.DateOnScreen = #9/30/2025#
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("AFT100ST.!PJSCH.!PACT ", request)
        ' Unlike the other panels, the district flags lead the body. Ranges are zero-padded to 6
        ' plus two blanks (100 becomes "000100  "). The transaction types fill four 2-character
        ' slots ("JETF    "), and the user ID area is 32 wide. The posted dates are yyyyMMdd plus
        ' two blanks, and the four date pickers left unset are each sent as 00000000 plus two
        ' blanks.
        Assert.Equal(LoggedOnDistrictFlags() & Pad("AUDITOR TRANSFERS", 30) & "N" & "S" & Space(30) &
                     "000100  000250  " & "JETF    " & Pad("CLERK1", 32) &
                     "20250901  20250930  " & "00000000  00000000  00000000  00000000  ", Body(request))
    End Sub

    ''' <summary>The three graphics AR imports: file, report-and-update mode and title.</summary>
    <Theory>
    <InlineData("arrise", "ARRISEIN")>
    <InlineData("tfimse", "TFIMSEIN")>
    <InlineData("tgimse", "TGIMSEIN")>
    Public Sub GraphicsArImports_SubmitFileUpdateModeAndTitle(ByVal code As String, ByVal importFile As String)
        ' Passing code.ToUpper makes values(0) match the Select Case labels and the program field.
        ' The importFile value is typed into the panel as values(1).
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitGraphicsImport, code.ToUpper, importFile)
    End Sub

    Private Shared Sub SubmitGraphicsImport(ByVal screen As frmReport, ByVal values As String())
        Dim importBox, titleBox As TextBox
        Dim updateChoice As RadioButton
        ' The three panels expose the same three controls under different parents, so the matching
        ' set is picked once and the rest of the test is shared. Case Else takes TGIMSE.
        Select Case values(0)
            Case "ARRISE" : importBox = screen.ARRISE.qtbImportFile : titleBox = screen.ARRISE.qtbReportTitle : updateChoice = screen.ARRISE.rdoReportAndUpdate
            Case "TFIMSE" : importBox = screen.TFIMSE.qtbImportFile : titleBox = screen.TFIMSE.qtbReportTitle : updateChoice = screen.TFIMSE.rdoReportAndUpdate
            Case Else : importBox = screen.TGIMSE.qtbImportFile : titleBox = screen.TGIMSE.qtbReportTitle : updateChoice = screen.TGIMSE.rdoReportAndUpdate
        End Select
        importBox.Text = values(1)
        titleBox.Text = "GRAPHICS IMPORT"
        updateChoice.Checked = True
        Dim request As String = SubmitAndGetRequest(screen)
        ' These imports submit under the bare upper-case code, with no ST suffix as most other
        ' programs have.
        Assert.StartsWith(values(0) & ".!PJSCH.!PACT ", request)
        ' U is the report-and-update mode. The file name is padded to 28, then 120 blanks come
        ' before the 30-character title, for 179 characters in all.
        Assert.Equal("U" & Pad(values(1), 28) & Space(120) & Pad("GRAPHICS IMPORT", 30), Body(request))
    End Sub

    ''' <summary>Each alias opens the panel of the program it stands for, under that program's code.</summary>
    <Theory>
    <InlineData("arxgtrse", "ucARRISE", "ARRISE")>
    <InlineData("arigtrse", "ucTFIMSE", "TFIMSE")>
    <InlineData("ardgtrse", "ucTGIMSE", "TGIMSE")>
    Public Sub AliasOpensTheProgramItStandsFor(ByVal aliasCode As String, ByVal panelType As String, ByVal program As String)
        ' The alias code and the program it stands for come from each InlineData row, together
        ' with the panel type name expected to be visible.
        ProgramRun.Run(Of frmReport)("input-file=" & aliasCode, AddressOf AliasOpensProgram, panelType, program)
    End Sub

    Private Shared Sub AliasOpensProgram(ByVal screen As frmReport, ByVal values As String())
        ' The match is by type name, and the panel must also be visible. A panel that exists but
        ' stays hidden does not pass.
        Assert.Contains(screen.Controls.Cast(Of Control)(), Function(c) c.GetType().Name = values(0) AndAlso c.Visible)
        ' selTree is read from the frmReport class, not the screen, so it is shared state that the
        ' start leaves holding the program's code rather than the alias.
        Assert.Equal(values(1), frmReport.selTree.ToUpper)
    End Sub

    <Fact>
    Public Sub Pobordsc_SubmitsTitleDatesSortAndPoTypes()
        ProgramRun.Run(Of frmReport)("input-file=pobordsc", AddressOf SubmitPobordsc)
    End Sub

    Private Shared Sub SubmitPobordsc(ByVal screen As frmReport)
        With screen.POBORDSC
            .qtxtReportTitle.Text = "PO BOARD REPORT"
            .dtpFrom.DateOnScreen = #9/1/2025#
            .dtpTo.DateOnScreen = #9/30/2025#
            .qcboSort.SelectedIndex = 1
            .UcMFPOType1.qtbCode1.Text = "01"
            .UcMFPOType1.qtbCode2.Text = "03"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("POBORDSC.!PJSCH.!PACT ", request)
        ' Sort index 1 sends 2, and the dates are MMddyyyy plus two blanks. The two PO type codes
        ' 01 and 03 run together, and 16 blanks fill the PO type area not entered.
        Assert.Equal(Pad("PO BOARD REPORT", 30) & "09012025  " & "09302025  " & "2" & "0103" & Space(16), Body(request))
    End Sub

    <Fact>
    Public Sub Pobordou_SubmitsTitleTextsSortRangesAndDates()
        ProgramRun.Run(Of frmReport)("input-file=pobordou", AddressOf SubmitPobordou)
    End Sub

    Private Shared Sub SubmitPobordou(ByVal screen As frmReport)
        With screen.POBORDOU
            .qtxtReportTitle.Text = "PO BOARD REPORT OU"
            .qtbBoardMeetingDateText.Text = "OCTOBER 14, 2025"
            .qtbHeaderTextFileName.Text = "POBRDHDR.TXT"
            .qcboSort.SelectedIndex = 2
            .qtbPORangeFrom.Text = "100"
            .qtbPORangeTo.Text = "200"
            .qdpPODateEnteredRangeFrom.DateOnScreen = #9/1/2025#
            .qdpPODateEnteredRangeTo.DateOnScreen = #9/30/2025#
            .qtbVendorRangeFrom.Text = "10"
            .qtbVendorRangeTo.Text = "20"
            .qtbVendorNameRangeFrom.Text = "A"
            .qtbVendorNameRangeTo.Text = "M"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("POBORDST.!PJSCH.!PACT ", request)
        ' Sort index 2 sends 3. The PO and vendor ranges are zero-padded to 6 (100 becomes
        ' 000100). The entered dates use a 2-digit year, MMddyy plus four blanks, still 10 wide.
        ' The vendor names are padded to 15, and the trailing 70 blanks (5·8 + 5·4 + 5·2) cover
        ' fields the test leaves empty.
        Assert.Equal(Pad("PO BOARD REPORT OU", 30) & Pad("OCTOBER 14, 2025", 20) & Pad("POBRDHDR.TXT", 30) & "3" &
                     "000100000200" & "090125    093025    " & "000010000020" & Pad("A", 15) & Pad("M", 15) &
                     Space(5 * 8 + 5 * 4 + 5 * 2), Body(request))
    End Sub

    <Fact>
    Public Sub E542sb_SubmitsTitleLimitChoicesFlagsAndYear()
        ProgramRun.Run(Of frmReport)("input-file=e542sb", AddressOf SubmitE542sb)
    End Sub

    Private Shared Sub SubmitE542sb(ByVal screen As frmReport)
        With screen.E542SB
            .qtbReportName.Text = "1099 PAYMENTS"
            .qtbCalendarYear.Text = "25"
            .qtbDollarLimit.Text = "1000"
            .qckIgnoreVendorsBelowLimit.Checked = False
            .rbShowDescriptions.Checked = True
            .qcbSelectVendorsBy1099Flag.SelectedValue = "1"
            .qcbSelectPaymentsBy1099Flag.SelectedValue = "7"
        End With
        Dim request As String = SubmitAndGetRequest(screen)
        Assert.StartsWith("E542SBST.!PJSCH.!PACT ", request)
        ' The dollar limit is zero-padded to 6 (1000 becomes 001000). The unchecked ignore box
        ' gives N, the descriptions radio gives D, and the two flag values 1 and 7 follow. The
        ' blank, S!, six blanks and the final Y are not set by the test and come from the panel.
        ' The year 25 sits near the end.
        Assert.Equal(Pad("1099 PAYMENTS", 30) & "001000" & "N" & "D" & "1" & "7" & " " & "S!" & Space(6) & "25" & "Y", Body(request))
    End Sub

#End Region

#Region "Checks: wrong or empty input is stopped with a message and nothing is queued"

    ' Each case: the code, the message the check shows, and the fields to set as name=value pairs
    ' separated by ";" (see SetField).

    <Theory>
    <InlineData("ve0900", "You must select Mode.", "qcboMode=")>
    <InlineData("ve0900", "You must select Data.", "qcboData=")>
    <InlineData("ve0900", "You must select Element.", "qcboElement=")>
    <InlineData("apybrp", "You must select a Status.", "qcboStatus=")>
    <InlineData("apybrplo", "You must select a Status.", "qcboStatus=")>
    <InlineData("warbrdsc", "You must select Sort Option.", "qcboSort=")>
    <InlineData("warbrdou", "You must select Sort Option.", "qcboSort=")>
    <InlineData("e542kl", "You must select vendors by 1099 flag.", "qcbSelectVendorsBy1099Flag=")>
    <InlineData("e542kl", "You must select payments by 1099 flag.", "qcbSelectPaymentsBy1099Flag=")>
    <InlineData("e542kl", "You must select vendors by 1099 name.", "qcbSelectVendorsBy1099Name=")>
    <InlineData("e542rp", "You must select Reported Status.", "qcbSelectReportedStatus=")>
    <InlineData("e542rp", "You must select 542 Flag.", "qcbSelectBy542Flag=")>
    <InlineData("e542rp", "You must select Run Mode.", "qcbRunMode=")>
    <InlineData("apy330", "You must select Run Mode.", "qcmbBxRunMode=")>
    <InlineData("pobordsc", "You must select Sort Option.", "qcboSort=")>
    <InlineData("pobordou", "You must select Sort Option.", "qcboSort=")>
    <InlineData("e542sb", "You must select vendors by 1099 flag.", "qcbSelectVendorsBy1099Flag=")>
    <InlineData("e542sb", "You must select payments by 1099 flag.", "qcbSelectPaymentsBy1099Flag=")>
    <InlineData("gldsb45n", "You must select Include Transactions value.", "qcboInclTrans=")>
    <InlineData("gldsb45n", "You must select Restricted Field.", "qcboRestricted=")>
    <InlineData("farsbl", "You must select a Control File.", "qgrdControlFiles=")>
    Public Sub RequiredChoiceLeftEmptyIsStopped(ByVal code As String, ByVal message As String, ByVal settings As String)
        ' For a combo the value after = is ignored: SetField leaves it with nothing selected. For
        ' the grid an empty value clears the current cell.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitIsStopped, message, settings)
    End Sub

    ''' <summary>
    ''' Values such as 12A, 10-20, V10, 25O and 6OO contain non-digits, so they reach the numeric
    ''' check. Pairs with From above To reach the order check instead.
    ''' </summary>
    <Theory>
    <InlineData("apybrp", "'From' Batch must be before 'To' Batch", "qtxtFrom=9000;qtxtTo=1000")>
    <InlineData("apybrplo", "'To Batch' must be numeric", "qtxtTo=12A")>
    <InlineData("warbrdsc", "'From' Warrant must be before 'To' Warrant", "qtxtFrom=2000;qtxtTo=1000")>
    <InlineData("warbrdou", "'From Warrant' must be numeric", "qtxtFrom=10-20")>
    <InlineData("aft100", "'From' Reference must be before 'To' Reference", "qtbRangeFrom=300;qtbRangeTo=250")>
    <InlineData("aft100", "'To Reference' must be numeric", "qtbRangeTo=25O")>
    <InlineData("pobordou", "'From' PO must be before 'To' PO", "qtbPORangeFrom=500;qtbPORangeTo=100")>
    <InlineData("pobordou", "'From Vendor' must be numeric", "qtbVendorRangeFrom=V10")>
    <InlineData("pobordou", "From may not be greater than To", "qtbVendorNameRangeFrom=ZEBRA;qtbVendorNameRangeTo=ACME")>
    <InlineData("farsbl", "From date may not be greater than To date", "qdatFromDate=10/31/2025;qdatToDate=10/01/2025")>
    <InlineData("farsbl", "A field is required for range 1.", "qgrdControlFiles=0;txtRangeFrom01=0100")>
    <InlineData("warbrdsc", "To date is required when From date is entered", "qdatFrom=09/01/2025")>
    <InlineData("warbrdou", "From date may not be greater than To date", "qdatFrom=09/30/2025;qdatTo=09/01/2025")>
    <InlineData("e542kl", "From date may not be greater than To date", "qdtFrom=12/31/2025;qdtTo=01/01/2025")>
    <InlineData("aft100", "From date is required when To date is entered", "qdpEnteredTo=09/30/2025")>
    <InlineData("pobordsc", "From date may not be greater than To date", "dtpFrom=09/30/2025;dtpTo=09/01/2025")>
    Public Sub RangeOutOfOrderOrNotNumericIsStopped(ByVal code As String, ByVal message As String, ByVal settings As String)
        ' These cases share SubmitIsStopped with the required-choice cases. Only the settings and
        ' expected messages differ.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitIsStopped, message, settings)
    End Sub

    <Theory>
    <InlineData("e542sb", "Calendar Year can't be blank", "qtbCalendarYear=")>
    <InlineData("e542sb", "'Calendar Year' must be numeric", "qtbCalendarYear=2X")>
    <InlineData("e542sb", "'Dollar limit' must be numeric", "qtbCalendarYear=25;qtbDollarLimit=6OO")>
    <InlineData("aft100", "Custom stream file is required.", "rdoStreamCustom=Y;qtbCustom=")>
    Public Sub RequiredOrNumericFieldIsStopped(ByVal code As String, ByVal message As String, ByVal settings As String)
        ' The blank year case comes first. The dollar-limit case sets a valid year so the year
        ' check passes and the limit check is the one reached.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitIsStopped, message, settings)
    End Sub

    <Theory>
    <InlineData("appv15", "Import filename is required and must exist.", "qtbImportFile=")>
    <InlineData("appv15", "File not found.  Maybe you want to include a filename extension.", "qtbImportFile=TOAPPV99")>
    <InlineData("apcl00", "File not found.  Maybe you want to include a filename extension.", "qtbImportFile=TOAPCL99")>
    <InlineData("arrise", "Import filename is required and must exist.", "qtbImportFile=")>
    <InlineData("arrise", "File not found", "qtbImportFile=GE101525.IMPDAT")>
    <InlineData("tfimse", "File not found", "qtbImportFile=GI101525.IMPDATA")>
    <InlineData("tgimse", "File not found", "qtbImportFile=GD101525.IMPDATA")>
    Public Sub MissingImportFileIsStopped(ByVal code As String, ByVal message As String, ByVal settings As String)
        ' An empty name gives the required message, while a name that does not exist gives the
        ' not-found message. Each panel words these messages differently, so each is given in
        ' full.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitIsStopped, message, settings)
    End Sub

    Private Shared Sub SubmitIsStopped(ByVal screen As frmReport, ByVal values As String())
        ' Each pair is split only at its first =, so a value keeps any later = sign. A setting
        ' without any = leaves parts with one element, and parts(1) then throws.
        For Each setting As String In values(1).Split(";"c)
            Dim parts As String() = setting.Split({"="c}, 2)
            SetField(screen, parts(0), parts(1))
        Next
        ' The queue length is taken before the click, so the final assertion proves the click
        ' added nothing even if earlier tests left jobs behind.
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        ' The message is compared exactly, so a change to the check's wording or punctuation fails
        ' the test.
        Assert.Equal(values(0), ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

#End Region

#Region "Presets: save, clear and retrieve bring the values back"

    <Fact>
    Public Sub Warbrdsc_PresetBringsBackTitleDetailDatesRangeAndSort()
        ProgramRun.Run(Of frmReport)("input-file=warbrdsc", AddressOf WarbrdscPresetRoundTrip)
    End Sub

    Private Shared Sub WarbrdscPresetRoundTrip(ByVal screen As frmReport)
        With screen.WARBRDSC
            .qtxtReptTitle.Text = "SEPTEMBER WARRANTS"
            .qchkIncAccountDetail.Checked = True
            .qdatFrom.DateOnScreen = #9/1/2025#
            .qdatTo.DateOnScreen = #9/30/2025#
            .qtxtFrom.Text = "1000"
            .qtxtTo.Text = "2000"
            .qcboSort.SelectedValue = "2"
            ' SaveClearRetrieve runs inside the With block, so the assertions that follow read the
            ' same panel's controls after retrieve.
            SaveClearRetrieve(screen, .qtxtReptTitle)
            Assert.True(.qchkIncAccountDetail.Checked)
            Assert.Equal(#9/1/2025#, .qdatFrom.DateOnScreen)
            Assert.Equal(#9/30/2025#, .qdatTo.DateOnScreen)
            Assert.Equal("1000", .qtxtFrom.Text)
            Assert.Equal("2000", .qtxtTo.Text)
            Assert.Equal("2", .qcboSort.SelectedValue)
        End With
    End Sub

    <Fact>
    Public Sub Aft100_PresetBringsBackTitleRangeTypesUsersAndDates()
        ProgramRun.Run(Of frmReport)("input-file=aft100", AddressOf Aft100PresetRoundTrip)
    End Sub

    Private Shared Sub Aft100PresetRoundTrip(ByVal screen As frmReport)
        With screen.AFTSUBMD
            .qtbReportTitle.Text = "TRANSFERS Q1"
            .qtbRangeFrom.Text = "100"
            .qtbRangeTo.Text = "250"
            .qcbTransactionType3.SelectedValue = "RP"
            .qtbUserID2.Text = "APCLERK"
            .qdpApprovedFrom.DateOnScreen = #7/1/2025#
            .qdpApprovedTo.DateOnScreen = #9/30/2025#
            ' Only some fields are set here, so the later assertions also cover ones left at their
            ' defaults.
            SaveClearRetrieve(screen, .qtbReportTitle)
            Assert.Equal("100", .qtbRangeFrom.Text)
            Assert.Equal("250", .qtbRangeTo.Text)
            Assert.Equal("RP", .qcbTransactionType3.SelectedValue)
            Assert.Equal("APCLERK", .qtbUserID2.Text)
            Assert.Equal(#7/1/2025#, .qdpApprovedFrom.DateOnScreen)
            Assert.Equal(#9/30/2025#, .qdpApprovedTo.DateOnScreen)
            ' The posted-from date was never set, so after retrieve it must still hold the zero
            ' date. Retrieve must not fill it with another saved date.
            Assert.Equal(TELTANORDateTimePicker2.ZERO_DATE, .qdpPostedFrom.DateOnScreen)
        End With
    End Sub

    <Fact>
    Public Sub Pobordou_PresetBringsBackSortTextsRangesAndDates()
        ProgramRun.Run(Of frmReport)("input-file=pobordou", AddressOf PobordouPresetRoundTrip)
    End Sub

    Private Shared Sub PobordouPresetRoundTrip(ByVal screen As frmReport)
        With screen.POBORDOU
            .qtxtReportTitle.Text = "BOARD POS"
            .qcboSort.SelectedIndex = 3
            .qtbBoardMeetingDateText.Text = "NOVEMBER 4, 2025"
            .qtbPORangeFrom.Text = "000100"
            .qtbVendorNameRangeTo.Text = "MOUNTAIN"
            .qdpPODateEnteredRangeFrom.DateOnScreen = #10/1/2025#
            .qdpPODateEnteredRangeTo.DateOnScreen = #10/31/2025#
            SaveClearRetrieve(screen, .qtxtReportTitle)
            ' Index 3 is checked rather than a value, so the preset must restore the list
            ' position.
            Assert.Equal(3, .qcboSort.SelectedIndex)
            Assert.Equal("NOVEMBER 4, 2025", .qtbBoardMeetingDateText.Text)
            ' The text comes back exactly as typed, leading zeros included, so retrieve does not
            ' reformat range boxes.
            Assert.Equal("000100", .qtbPORangeFrom.Text)
            Assert.Equal("MOUNTAIN", .qtbVendorNameRangeTo.Text)
            Assert.Equal(#10/1/2025#, .qdpPODateEnteredRangeFrom.DateOnScreen)
            Assert.Equal(#10/31/2025#, .qdpPODateEnteredRangeTo.DateOnScreen)
        End With
    End Sub

    <Fact>
    Public Sub E542sb_PresetBringsBackFlagsYearLimitAndChoices()
        ProgramRun.Run(Of frmReport)("input-file=e542sb", AddressOf E542sbPresetRoundTrip)
    End Sub

    Private Shared Sub E542sbPresetRoundTrip(ByVal screen As frmReport)
        With screen.E542SB
            .qtbReportName.Text = "1099 REVIEW"
            .qtbCalendarYear.Text = "25"
            .qtbDollarLimit.Text = "750"
            .qcbSelectVendorsBy1099Flag.SelectedValue = "3"
            .qcbSelectPaymentsBy1099Flag.SelectedValue = "G"
            .qckIgnore542Reported.Checked = False
            .rbShowDescriptions.Checked = True
            SaveClearRetrieve(screen, .qtbReportName)
            Assert.Equal("25", .qtbCalendarYear.Text)
            Assert.Equal("750", .qtbDollarLimit.Text)
            Assert.Equal("3", .qcbSelectVendorsBy1099Flag.SelectedValue)
            Assert.Equal("G", .qcbSelectPaymentsBy1099Flag.SelectedValue)
            ' The unchecked box and the chosen radio must survive the round trip, not just fields
            ' holding text.
            Assert.False(.qckIgnore542Reported.Checked)
            Assert.True(.rbShowDescriptions.Checked)
        End With
    End Sub

    ''' <summary>Saves the preset, clears the screen (the title goes blank), then retrieves the preset (the title comes back).</summary>
    Private Shared Sub SaveClearRetrieve(ByVal screen As frmReport, ByVal titleBox As TextBox)
        ' The title is kept before saving so it can be compared after retrieve. The blank title
        ' after clear shows the screen really was reset.
        Dim title As String = titleBox.Text
        ' Save must come before clear, because clearing first would save a blank preset and
        ' retrieve would then bring back nothing to compare.
        screen.tlStrpBttnSave.PerformClick()
        screen.tlStrpBttnClear.PerformClick()
        Assert.Equal("", titleBox.Text)
        screen.tlStrpBttnRetrieve.PerformClick()
        Assert.Equal(title, titleBox.Text)
    End Sub

#End Region

#Region "Helpers"

    ''' <summary>Clicks Submit; asserts that exactly one request was queued and the job number is shown; returns the request.</summary>
    Private Shared Function SubmitAndGetRequest(ByVal screen As frmReport) As String
        ' The length is taken before the click, so the check counts only the job added by this
        ' submit.
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        ' If nothing was queued, the failure text includes the form's status message, which
        ' normally holds the check's reason.
        Assert.True(before + 1 = queue.Length, "nothing was queued; the form shows: " & ProgramRun.StatusMessage(screen))
        ' The status must read JOB, six digits and SUBMITTED, with nothing before or after.
        Assert.Matches("^JOB \d{6} SUBMITTED$", ProgramRun.StatusMessage(screen))
        ' The newest entry is the one just added, because JobQueue is read after the click and the
        ' count grew by exactly one.
        Return queue.Last()
    End Function

    ''' <summary>
    ''' The data part of a request: after the program field (30), 8 spaces, the signed-in district,
    ''' site and year (05 0010 26), the sign-on (26) and the data length (4), which must match it.
    ''' </summary>
    Private Shared Function Body(ByVal request As String) As String
        ' The program field (30) and 8 blanks come first, so the district, site and year start at
        ' offset 38 and run 8 characters.
        Assert.Equal("05001026", request.Substring(38, 8))
        ' The 26-character sign-on follows at 46–71 and the 4-digit length at 72–75, so data
        ' starts at 76. A request shorter than 76 characters makes Substring throw.
        Dim data As String = request.Substring(76)
        ' The length is written as four zero-padded digits. A one-blank body, as in E542RS, must
        ' show 0001 at 72–75.
        Assert.Equal(data.Length.ToString("0000"), request.Substring(72, 4))
        Return data
    End Function

    ''' <summary>The 99-flag district string with only the signed-in district 05 set.</summary>
    Private Shared Function LoggedOnDistrictFlags() As String
        ' 98 N's with Y inserted at index 4 give 99 characters with Y as the fifth. That position
        ' matches district 05 counted from 1.
        Return New String("N"c, 98).Insert(4, "Y")
    End Function

    Private Shared Function Pad(ByVal text As String, ByVal width As Integer) As String
        ' PadRight fills out shorter text with blanks, but longer text is returned whole. An
        ' over-long value would therefore not be cut to the field width.
        Return text.PadRight(width)
    End Function

    ''' <summary>
    ''' Sets a panel field found by name: a choice is left with none selected (the value is empty),
    ''' a date picker takes MM/dd/yyyy, a grid's current row its number (empty: none), a radio button
    ''' is chosen by Y, anything else takes the text.
    ''' </summary>
    Private Shared Sub SetField(ByVal screen As frmReport, ByVal name As String, ByVal value As String)
        ' Searching all children finds controls nested inside the panels, and the first match is
        ' used when more than one shares the name.
        Dim found As Control() = screen.Controls.Find(name, True)
        Assert.True(found.Length > 0, "no field " & name)
        Dim field As Control = found(0)
        If TypeOf field Is ComboBox Then
            ' A choice bound to a list takes -1 only at the second setting (the list position is reset first).
            CType(field, ComboBox).SelectedIndex = -1
            CType(field, ComboBox).SelectedIndex = -1
        ElseIf TypeOf field Is TELTANORDateTimePicker2 Then
            ' ParseExact with the invariant culture reads 09/01/2025 as September 1 whatever the
            ' machine's culture. A value not in MM/dd/yyyy throws.
            CType(field, TELTANORDateTimePicker2).DateOnScreen = Date.ParseExact(value, "MM/dd/yyyy", CultureInfo.InvariantCulture)
        ElseIf TypeOf field Is DataGridView Then
            ' A value of 0 makes column 0 of row 0 current, and an empty value leaves the grid
            ' with no current cell, which is what the required-control-file check looks at.
            CType(field, DataGridView).CurrentCell = If(value = "", Nothing, CType(field, DataGridView)(0, CInt(value)))
        ElseIf TypeOf field Is RadioButton Then
            ' Only Y checks the radio button. Any other value unchecks it.
            CType(field, RadioButton).Checked = (value = "Y")
        Else
            ' Text boxes and any other control take the value as their text unchanged, so an empty
            ' value clears them.
            field.Text = value
        End If
    End Sub

#End Region

End Class

Imports TalnoLio
Imports Xunit

''' <summary>
''' The report programs BO0100 … UTRPY (jobs R74-R96 of jobs.md §1.4): each started by its input-file
''' code, its panel filled with good input (FillPanel) and submitted; the stand-in job server must queue
''' the request under the panel's program field with the entered values at their place in the data part,
''' and the form shows the job number.
''' </summary>
Public Class ImportAndControlJobTests

    ''' <summary>Where the panel's data starts: program field 30, 8 spaces, district, site, year, sign-on 26, length 4.</summary>
    Private Const DataStart As Integer = 76

    ''' <summary>Clicks Submit; asserts one request queued for the program and the job number shown; gives the request's data part.</summary>
    Friend Shared Function SubmitQueues(ByVal screen As frmReport, ByVal program As String) As String
        ' The count is taken before the click so the check below can see exactly one new request,
        ' whatever earlier tests left in the queue.
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' PerformClick runs the Submit handler as though the user had clicked the toolbar button.
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        ' A check that stops the submit would leave the length unchanged, so this fails with the
        ' count rather than later with a missing request.
        Assert.Equal(before + 1, queue.Length)
        ' Only the start of the newest line is compared, so any padding after the program field is
        ' not checked here.
        Assert.StartsWith(program, queue.Last())
        ' The pattern is not anchored, so the status text may carry more around the job number,
        ' but the number must be exactly six digits.
        Assert.Matches("JOB \d{6} SUBMITTED", ProgramRun.StatusMessage(screen))
        ' The header before DataStart is dropped, so callers compare only the panel's values. For
        ' bo0100 that leaves "05251" followed by the title padded to 30.
        Return queue.Last().Substring(DataStart)
    End Function

    ''' <summary>
    ''' PadRight adds spaces up to the width and never cuts longer text. P("TOAPPV00", 30) gives the
    ''' 8 letters and 22 spaces.
    ''' </summary>
    Private Shared Function P(ByVal text As String, ByVal width As Integer) As String
        Return text.PadRight(width)
    End Function

    ''' <summary>Fills the panel of the report code with the good input its job test submits.</summary>
    Friend Shared Sub FillPanel(ByVal screen As frmReport, ByVal code As String)
        ' The codes are the lowercase input-file codes. A code not listed here leaves the panel as
        ' the form opened it.
        Select Case code
            Case "bo0100"
                screen.BO0100.qtbReportName.Text = "BUDGET STATUS"
                screen.BO0100.qtbFY.Text = "25"
                ' The report type is set by value, not by index, so the item whose value is "1" is
                ' chosen. It ends the "05251" prefix of the expected data.
                screen.BO0100.qcbReportType.SelectedValue = "1"
            Case "appv10"
                screen.APPV10.qtbImportFile.Text = "TOAPPV00"
                screen.APPV10.rdoSummary.Checked = True
                screen.APPV10.qtbReportTitle.Text = "PV IMPORT"
            Case "pqu010"
                ' VB date literals are month/day/year whatever the culture, so this is 5 January
                ' 2026, sent as "01/05/2026".
                screen.PQU010.qdateDateFrom.DateOnScreen = #1/5/2026#
                screen.PQU010.qdateDateTo.DateOnScreen = #1/20/2026#
                ' The sort value "2" is the last character of the pqu010 data, right after the two
                ' dates.
                screen.PQU010.qcmbSort.SelectedValue = "2"
            Case "pqu020"
                screen.PQU020.qdateDate.DateOnScreen = #12/31/2025#
                ' The checked box goes out as the "Y" that follows the date in the pqu020 data.
                screen.PQU020.qchkNotReady.Checked = True
            Case "pmtest"
                screen.PMTEST.qtxtReportTitle.Text = "TEST PRINT"
                screen.PMTEST.qcboType.SelectedValue = "07"
            Case "eomfinlu"
                With screen.EOMFINLU
                    ' The two-digit year "26" goes out as "2026" at the front of the eomfinlu
                    ' data.
                    .qtxtYear.Text = "26"
                    .qtxtMonth.Text = "01"
                    ' For this program the dates go out as yyyymmdd with no gaps: "20250701" then
                    ' "20260131".
                    .qdateDateFrom.DateOnScreen = #7/1/2025#
                    .qdateDateTo.DateOnScreen = #1/31/2026#
                End With
            Case "acn100"
                With screen.ACN100
                    .qtxtReportTitle.Text = "CONVERSION IDS"
                    .qcboSort.SelectedValue = "2"
                    ' Only the first box gets an ID. With five boxes of 6, "SUPPL" plus 25 spaces
                    ' fills the 30 characters that P("SUPPL", 30) builds.
                    .UcMFConversionID1.SetValues({"SUPPL"})
                    ' This date goes out as mmddyyyy, "10152025", and the checked detail box adds
                    ' the "Y" after it.
                    .qdateLastUsed.DateOnScreen = #10/15/2025#
                    .qchkInclDetail.Checked = True
                End With
            Case "acn200"
                With screen.ACN200
                    .qtxtReportTitle.Text = "RUN CONVERSION"
                    .qcboSort.SelectedValue = "2"
                    .qcmbRunMode.SelectedValue = "2"
                    .UcMFConversionID1.SetValues({"SUPPL"})
                    .qchkAccount.Checked = True
                    ' The one activity file name appears twice in the acn200 data, after "ACA" and
                    ' after "ACT", each padded to 14.
                    .qtxtActivityFile.Text = "FY26"
                End With
            Case "pobordcs"
                With screen.POBORDCS
                    .qtxtReportTitle.Text = "BOARD REPORT"
                    .qtbBoardMeetingDateText.Text = "JANUARY 12, 2026"
                    ' The second item in the sort list is chosen by index and shows up as "2"
                    ' after the header file name.
                    .qcboSort.SelectedIndex = 1
                    ' PO numbers go out zero-filled to six digits, so "100" becomes "000100" and
                    ' "200" becomes "000200".
                    .qtbPORangeFrom.Text = "100"
                    .qtbPORangeTo.Text = "200"
                    ' Vendor numbers are zero-filled the same way: "1" becomes "000001" and "999"
                    ' stays "000999".
                    .qtbVendorRangeFrom.Text = "1"
                    .qtbVendorRangeTo.Text = "999"
                    ' Vendor name bounds are padded to 15 each, so "A" and "M" take 30 characters
                    ' between them.
                    .qtbVendorNameRangeFrom.Text = "A"
                    .qtbVendorNameRangeTo.Text = "M"
                End With
            Case "poc100"
                With screen.POC100
                    .qtxtReportTitle.Text = "POCO AUDIT"
                    ' Here the dates go out as mmddyyyy with two spaces after each: "07012025
                    ' 12312025  ".
                    .dtpFrom.DateOnScreen = #7/1/2025#
                    .dtpTo.DateOnScreen = #12/31/2025#
                    .qcboSort.SelectedIndex = 1
                    ' The two PO types go out as "0102" followed by 16 spaces, a field 20
                    ' characters wide.
                    .UcMFPOType1.SetValues({"01", "02"})
                End With
            Case "sft100"
                With screen.SFT100
                    .qtxtBxRpTitle.Text = "JOURNAL VOUCHER"
                    .qdateDateFrom.DateOnScreen = #8/1/2025#
                    .qdateDateTo.DateOnScreen = #8/31/2025#
                    ' The STARS file name is padded to 30 and follows an "R" that this panel fill
                    ' does not set.
                    .qtxtSTARSFile.Text = "STARS0825"
                End With
            Case "cbt100"
                With screen.CBT100
                    .qtxtBxRpTitle.Text = "COLBI EXPORT"
                    .qdateDateFrom.DateOnScreen = #9/1/2025#
                    .qdateDateTo.DateOnScreen = #9/30/2025#
                    .qtxtFileName.Text = "COLBI0925"
                End With
            Case "apfloat"
                With screen.APFLOAT
                    .qtxtBxRpTitle.Text = "FLOAT INTEREST"
                    .qdateDateFrom.DateOnScreen = #7/1/2025#
                    .qdateDateTo.DateOnScreen = #7/31/2025#
                    ' The amount goes out 10 characters wide with two decimals and leading zeros:
                    ' "1234.5" becomes "0001234.50".
                    .qtxtAmount.Text = "1234.5"
                    ' Checking the transfer box is what makes the description and transfer date
                    ' below required, as the rule tests for apfloat show.
                    .qchkCreateTransfer.Checked = True
                    .qtxtDesc.Text = "JULY INTEREST"
                    ' The transfer date closes the apfloat data as yyyymmdd, "20250805".
                    .qdateTransferDate.DateOnScreen = #8/5/2025#
                End With
            Case "rqr930"
                screen.RQR930.qtxtBxRpTitle.Text = "ABSENCES"
                ' The print choice "Y" is followed in the data by an "N" that this fill does not
                ' set.
                screen.RQR930.qcmbPrintReport.SelectedValue = "Y"
            Case "ve0322"
                With screen.VE0322
                    .qtbReportTitle.Text = "VENDOR DOLLARS"
                    .qdpActivityFrom.DateOnScreen = #8/1/2025#
                    .qdpActivityTo.DateOnScreen = #12/31/2025#
                    .qtbMinimumDollarTotal.Text = "500"
                    ' Unchecked goes out as "N", the last character the ve0322 test compares.
                    .qchkTotalsOnly.Checked = False
                End With
            Case "dc0300"
                With screen.DCRMT
                    .qtxtReportName.Text = "DEPOSITS"
                    ' This program sends six-digit mmddyy dates, each followed by two spaces:
                    ' "080125  083125  ".
                    .qdatFromDate.DateOnScreen = #8/1/2025#
                    .qdatToDate.DateOnScreen = #8/31/2025#
                    ' References are zero-filled to six, each followed by two spaces: "000100
                    ' 000200  ".
                    .qtxtRefFrom.Text = "100"
                    .qtxtRefTo.Text = "200"
                    .radCR.Checked = True
                    .radUnApproved.Checked = True
                End With
            Case "poxext"
                With screen.POXEXT
                    .qdatPODateFrom.DateOnScreen = #9/1/2025#
                    .qdatPODateTo.DateOnScreen = #9/30/2025#
                    .qcboIncludePO.SelectedValue = "Y"
                    ' The control file name is padded to 20 and followed by "005". The rule test
                    ' blanks it to show that the district's name "POXEXT005" is used in its place.
                    .qtxtControlFile.Text = "POXSEPT"
                End With
            Case "apvsub"
                ' Both dates go out as mmddyy with nothing between them, giving "100125103125".
                screen.APVSUB.qdateDateFrom.DateOnScreen = #10/1/2025#
                screen.APVSUB.qdateDateTo.DateOnScreen = #10/31/2025#
            Case "apke00"
                With screen.APKE00
                    .qtbImportFile.Text = "TOAPKE00"
                    .rdoDetail.Checked = True
                    .rbBatch_Existing.Checked = True
                    ' Choosing batch "0015" goes with the existing-batch button checked above, and
                    ' "0015" is sent as given.
                    .SelectBatch("0015")
                    .rbPV_Create.Checked = True
                    ' The PV number is zero-filled to six: "345" becomes "000345".
                    .qtbPVNumber.Text = "345"
                End With
            Case "gldaftmn"
                With screen.GLDAFTMN
                    .qtxtBxRpTitle.Text = "AUDITOR CASH"
                    .qdateDateFrom.DateOnScreen = #7/1/2025#
                    .qdateDateTo.DateOnScreen = #12/31/2025#
                End With
            Case "utrcoa"
                ' The two-digit year "27" goes out as "2027", inside the 2025–2027 range the rule
                ' test checks.
                screen.UTRCOA.qtxtBxYr.Text = "27"
                screen.UTRCOA.qtxtReportTitle.Text = "COMPARE COA"
            Case "utrsp"
                With screen.UTRSP
                    .txtReportTitle.Text = "SPENDING"
                    .dtpPrelistFrom.DateOnScreen = #7/1/2025#
                    .dtpPrelistTo.DateOnScreen = #9/30/2025#
                    ' The run mode value "2" comes after the two pre-list dates and before a
                    ' fiscal year not entered on the panel.
                    .cboRunMode.SelectedValue = "2"
                End With
            Case "utrpy"
                screen.UTRPY.txtReportTitle.Text = "PAYROLL"
                screen.UTRPY.cboRunMode.SelectedValue = "2"
        End Select
    End Sub

    <Fact>
    Public Sub BudgetControlStatusReportIsQueued()
        ' Each fact opens frmReport with the input-file argument that picks the report panel, then
        ' hands the screen to the Submit routine named here.
        ProgramRun.Run(Of frmReport)("input-file=bo0100", AddressOf SubmitBO0100)
    End Sub

    Private Shared Sub SubmitBO0100(ByVal screen As frmReport)
        FillPanel(screen, "bo0100")
        ' P("BUDGET STATUS", 30) is the 13 letters and 17 spaces. The whole data part must equal
        ' the expected text, so extra trailing characters would fail.
        Assert.Equal("05251" & P("BUDGET STATUS", 30), SubmitQueues(screen, "BO0100ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub PVPaymentImportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=appv10", AddressOf SubmitAPPV10)
    End Sub

    Private Shared Sub SubmitAPPV10(ByVal screen As frmReport)
        FillPanel(screen, "appv10")
        ' The import file and the title are padded to 30 each around the two-letter "NS", 62
        ' characters in all.
        Assert.Equal(P("TOAPPV00", 30) & "NS" & P("PV IMPORT", 30), SubmitQueues(screen, "APPV10ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub PrintFilesListingIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=pqu010", AddressOf SubmitPQU010)
    End Sub

    Private Shared Sub SubmitPQU010(ByVal screen As frmReport)
        ' Unlike most programs here, the program field names the utility menu, as the comment
        ' below explains.
        FillPanel(screen, "pqu010")
        ' The stand-in server is a QDBI host, where the listing runs from the utility menu (!PJUTL).
        Assert.Equal("01/05/202601/20/20262", SubmitQueues(screen, "PQU010.!PJUTL.!PACT"))
    End Sub

    <Fact>
    Public Sub OldPrintFilesDeletionIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=pqu020", AddressOf SubmitPQU020)
    End Sub

    Private Shared Sub SubmitPQU020(ByVal screen As frmReport)
        FillPanel(screen, "pqu020")
        ' The date keeps its slashes and is followed by the "Y" of the checked box, 11 characters
        ' in all.
        Assert.Equal("12/31/2025Y", SubmitQueues(screen, "PQU020.!PJUTL.!PACT"))
    End Sub

    <Fact>
    Public Sub PrintManagerTestPrintIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=pmtest", AddressOf SubmitPMTEST)
    End Sub

    Private Shared Sub SubmitPMTEST(ByVal screen As frmReport)
        FillPanel(screen, "pmtest")
        ' The title is padded to 30, then the two-character type value "07".
        Assert.Equal(P("TEST PRINT", 30) & "07", SubmitQueues(screen, "PMTESTST.!PJUTL.!PACT"))
    End Sub

    <Fact>
    Public Sub EndOfMonthFinanceJobIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=eomfinlu", AddressOf SubmitEOMFINLU)
    End Sub

    Private Shared Sub SubmitEOMFINLU(ByVal screen As frmReport)
        ' The four parts are year, month code and name, then the two yyyymmdd dates.
        FillPanel(screen, "eomfinlu")
        ' Calendar month 01 is fiscal month 07 (JAN).
        Assert.Equal("2026" & "07JAN01" & "20250701" & "20260131", SubmitQueues(screen, "EOMFINLU.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub ConversionIdReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=acn100", AddressOf SubmitACN100)
    End Sub

    Private Shared Sub SubmitACN100(ByVal screen As frmReport)
        FillPanel(screen, "acn100")
        ' Five conversion ID boxes of 6 characters each.
        Assert.Equal(P("CONVERSION IDS", 30) & "262 " & P("SUPPL", 30) & "10152025Y", SubmitQueues(screen, "ACN100ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub AccountCodeConversionRunIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=acn200", AddressOf SubmitACN200)
    End Sub

    Private Shared Sub SubmitACN200(ByVal screen As frmReport)
        FillPanel(screen, "acn200")
        ' The expected data is 30 + 4 + 30 + 10 + 6 + 4 + 3 + 14 + 3 + 14 = 118 characters, and
        ' Assert.Equal checks its length too.
        Assert.Equal(P("RUN CONVERSION", 30) & "2622" & P("SUPPL", 30) & Space(10) & "YNNNNN" & Space(4) &
                     "ACA" & P("FY26", 14) & "ACT" & P("FY26", 14), SubmitQueues(screen, "ACN200ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub PurchaseOrderBoardReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=pobordcs", AddressOf SubmitPOBORDCS)
    End Sub

    Private Shared Sub SubmitPOBORDCS(ByVal screen As frmReport)
        FillPanel(screen, "pobordcs")
        ' The header file name is not set by FillPanel, so the test reads whatever the panel holds
        ' before submitting and expects that value padded to 30.
        Dim header As String = screen.POBORDCS.qtbHeaderTextFileName.Text
        Dim data As String = SubmitQueues(screen, "POBORDST.!PJSCH.!PACT")
        ' Only the start and a later stretch are pinned. Whatever lies between them and after them
        ' is not checked.
        Assert.StartsWith(P("BOARD REPORT", 30) & P("JANUARY 12, 2026", 20) & P(header, 30) & "2" & "000100" & "000200", data)
        ' Vendor numbers are zero-filled to six and vendor names padded to 15, matching what
        ' FillPanel entered.
        Assert.Contains("000001" & "000999" & P("A", 15) & P("M", 15), data)
    End Sub

    <Fact>
    Public Sub PocoDetailAuditReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=poc100", AddressOf SubmitPOC100)
    End Sub

    Private Shared Sub SubmitPOC100(ByVal screen As frmReport)
        FillPanel(screen, "poc100")
        ' The sort index 1 is sent as "2", and the data ends with the 20-character PO type field.
        Assert.Equal(P("POCO AUDIT", 30) & "07012025  12312025  2" & "0102" & Space(16), SubmitQueues(screen, "POC100ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub JournalVoucherIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=sft100", AddressOf SubmitSFT100)
    End Sub

    Private Shared Sub SubmitSFT100(ByVal screen As frmReport)
        FillPanel(screen, "sft100")
        ' The program field is expected in lowercase exactly as written, as it is for several
        ' programs below.
        Assert.Equal(P("JOURNAL VOUCHER", 30) & "20250801  20250831  R" & P("STARS0825", 30), SubmitQueues(screen, "sft100st.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub AccountAbilityExportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=cbt100", AddressOf SubmitCBT100)
    End Sub

    Private Shared Sub SubmitCBT100(ByVal screen As frmReport)
        FillPanel(screen, "cbt100")
        Assert.Equal(P("COLBI EXPORT", 30) & "20250901  20250930  R" & P("COLBI0925", 30), SubmitQueues(screen, "cbt100st.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub FloatInterestDistributionIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=apfloat", AddressOf SubmitAPFLOAT)
    End Sub

    Private Shared Sub SubmitAPFLOAT(ByVal screen As frmReport)
        FillPanel(screen, "apfloat")
        ' The amount traced from "1234.5" is "0001234.50", and the "Y" comes from the checked
        ' transfer box.
        Assert.Equal(P("FLOAT INTEREST", 30) & "2025070120250731" & "0001234.50" & "Y" & P("JULY INTEREST", 30) & "20250805",
                     SubmitQueues(screen, "apfloatst.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub UserAbsenceReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=rqr930", AddressOf SubmitRQR930)
    End Sub

    Private Shared Sub SubmitRQR930(ByVal screen As frmReport)
        FillPanel(screen, "rqr930")
        ' "05" comes before the title here, and the "N" after the print choice is not entered on
        ' the panel.
        Assert.Equal("05" & P("ABSENCES", 30) & "YN", SubmitQueues(screen, "RQR930ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub VendorListingWithDollarsSpentIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=ve0322", AddressOf SubmitVE0322)
    End Sub

    Private Shared Sub SubmitVE0322(ByVal screen As frmReport)
        FillPanel(screen, "ve0322")
        ' StartsWith leaves anything after the totals-only flag unchecked.
        Assert.StartsWith(P("VENDOR DOLLARS", 30) & "08012025" & "12312025" & "000500" & "N", SubmitQueues(screen, "VE0322ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub CashDepositRemittanceReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=dc0300", AddressOf SubmitDC0300)
    End Sub

    Private Shared Sub SubmitDC0300(ByVal screen As frmReport)
        FillPanel(screen, "dc0300")
        ' The program field starts "dc0300ST" even though the panel property is DCRMT, so the test
        ' pins the field the form sends.
        Dim data As String = SubmitQueues(screen, "dc0300ST.!PJSCH.!PACT")
        ' District 05 flagged, then title, dates, references, no entered dates, sort 2 and type 2.
        Assert.StartsWith("NNNNY", data)
        ' EndsWith pins the tail from the title onward; only the five-character flag prefix is
        ' checked before it.
        Assert.EndsWith(P("DEPOSITS", 30) & "080125  083125  " & "000100  000200  " & Space(6) & "999999" & "2 2", data)
    End Sub

    <Fact>
    Public Sub PurchaseOrderExtractIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=poxext", AddressOf SubmitPOXEXT)
    End Sub

    Private Shared Sub SubmitPOXEXT(ByVal screen As frmReport)
        FillPanel(screen, "poxext")
        ' The data is 8 + 8 + 1 + 20 + 3 = 40 characters: two mmddyyyy dates, the "Y" choice, the
        ' padded file name and "005".
        Assert.Equal("0901202509302025Y" & P("POXSEPT", 20) & "005", SubmitQueues(screen, "poxextst.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub PayVoucherBoardReportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=apvsub", AddressOf SubmitAPVSUB)
    End Sub

    Private Shared Sub SubmitAPVSUB(ByVal screen As frmReport)
        FillPanel(screen, "apvsub")
        ' The program field is "apv100st", not named after the apvsub input code.
        Assert.Equal("100125103125", SubmitQueues(screen, "apv100st.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub PayVoucherBoardRequestCarriesTheSignOnOfTheSettings()
        ProgramRun.Run(Of frmReport)("input-file=apvsub", AddressOf SubmitAPVSUBUnderAnotherSignOn)
    End Sub

    Private Shared Sub SubmitAPVSUBUnderAnotherSignOn(ByVal screen As frmReport)
        ' The sign-on setting is changed before the panel is filled, so the request is built under
        ' it. The Finally block puts the usual one back.
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("COMMS", "SIGNON", "OTHERUSROTHERPWDACCOUNT2PP", "", True)
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
        Try
            FillPanel(screen, "apvsub")
            SubmitQueues(screen, "apv100st.!pjsch.!pact")
            ' The sign-on starts at 46 because the 30-character program field, 8 spaces and 8
            ' characters of district, site and year come before it. At 26 wide it ends at 72,
            ' where the length field of 4 begins, which is why DataStart is 76.
            Assert.Equal("OTHERUSROTHERPWDACCOUNT2PP", ProgramRun.JobQueue().Last().Substring(46, 26))
        Finally
            ' Restoring in Finally means a failed assertion still leaves the usual sign-on for the
            ' tests that follow.
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("COMMS", "SIGNON", "USERNAMEPASSWORDACCOUNT1PP", "", True)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
        End Try
    End Sub

    <Fact>
    Public Sub FoodServiceTransactionImportIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=apke00", AddressOf SubmitAPKE00)
    End Sub

    Private Shared Sub SubmitAPKE00(ByVal screen As frmReport)
        ' The expected data follows from the detail, existing-batch and create-PV choices
        ' FillPanel made.
        FillPanel(screen, "apke00")
        ' File, report only, existing batch (no new batch number, batch 0015), new PV 000345, detail.
        Assert.Equal(P("TOAPKE00", 30) & "N32" & Space(4) & "0015" & "000345" & "D", SubmitQueues(screen, "APKE10ST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub AuditorCashFileIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=gldaftmn", AddressOf SubmitGLDAFTMN)
    End Sub

    Private Shared Sub SubmitGLDAFTMN(ByVal screen As frmReport)
        FillPanel(screen, "gldaftmn")
        ' The title and two yyyymmdd dates, each date followed by two spaces, make up the whole
        ' data part.
        Assert.Equal(P("AUDITOR CASH", 30) & "20250701  20251231  ", SubmitQueues(screen, "gldaftmn.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub ChartOfAccountsCompareIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=utrcoa", AddressOf SubmitUTRCOA)
    End Sub

    Private Shared Sub SubmitUTRCOA(ByVal screen As frmReport)
        FillPanel(screen, "utrcoa")
        ' The year comes first as four digits, then the title padded to 30.
        Assert.Equal("2027" & P("COMPARE COA", 30), SubmitQueues(screen, "utrcoast.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub TransparencySpendingIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=utrsp", AddressOf SubmitUTRSP)
    End Sub

    Private Shared Sub SubmitUTRSP(ByVal screen As frmReport)
        FillPanel(screen, "utrsp")
        ' The trailing "2026" is not entered on the panel, so it comes from the form or the
        ' server.
        Assert.Equal(P("SPENDING", 30) & "20250701" & "20250930" & "2" & "2026", SubmitQueues(screen, "utrspst.!pjsch.!pact"))
    End Sub

    <Fact>
    Public Sub TransparencyPayrollIsQueued()
        ProgramRun.Run(Of frmReport)("input-file=utrpy", AddressOf SubmitUTRPY)
    End Sub

    Private Shared Sub SubmitUTRPY(ByVal screen As frmReport)
        ' Only the title and run mode are entered. The three years in the expected data are
        ' produced without input.
        FillPanel(screen, "utrpy")
        ' FY 2026, then the server's last report FY 2026 and last file FY 2025, then run mode 2.
        Assert.Equal(P("PAYROLL", 30) & "2026" & "2026" & "2025" & "2", SubmitQueues(screen, "utrpyst.!pjsch.!pact"))
    End Sub
End Class

''' <summary>
''' The rules those jobs rest on: each panel's check stops wrong or missing input with its message and
''' queues nothing; a saved preset comes back after the screen is cleared.
''' </summary>
Public Class ImportAndControlRuleJobTests

    ''' <summary>Clicks Submit; asserts nothing was queued and the check's message shows.</summary>
    Private Shared Sub SubmitIsStopped(ByVal screen As frmReport, ByVal message As String)
        ' This has the same before-and-after count as SubmitQueues, but here the queue must not
        ' grow.
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        Assert.Equal(before, ProgramRun.JobQueue().Length)
        ' The message is compared exactly, so the trailing spaces in the apke00 messages must
        ' match too.
        Assert.Equal(message, ProgramRun.StatusMessage(screen))
    End Sub

    <Theory>
    <InlineData("bo0100", "blank fiscal year", "Fiscal Year can't be blank")>
    <InlineData("bo0100", "letter in fiscal year", "'Fiscal Year' must be numeric")>
    <InlineData("appv10", "blank import file", "Import filename is required and must exist.")>
    <InlineData("appv10", "import file not on the host", "File not found.  Maybe you want to include a filename extension.")>
    <InlineData("appv10", "update without the right", "You are not allowed to update.")>
    <InlineData("pqu010", "blank from date", "From date is required")>
    <InlineData("pqu010", "from date after to date", "From date may not be greater than To date")>
    <InlineData("pqu020", "blank date", "Date is required.")>
    <InlineData("pmtest", "no type", "You must select a Type.")>
    <InlineData("eomfinlu", "blank calendar month", "Calendar Month can't be blank")>
    <InlineData("eomfinlu", "calendar month 13", "Calendar Month must be between 1 and 12")>
    <InlineData("acn100", "blank year", "Year can't be blank")>
    <InlineData("acn100", "conversion id not on file", "Conversion ID not found.")>
    <InlineData("acn200", "no run mode", "You must select Run Mode.")>
    <InlineData("pobordcs", "po range reversed", "'From' PO must be before 'To' PO")>
    <InlineData("pobordcs", "letter in vendor number", "'From Vendor' must be numeric")>
    <InlineData("pobordcs", "vendor name to without from", "From is required when To is entered")>
    <InlineData("poc100", "from date after to date", "From date may not be greater than To date")>
    <InlineData("sft100", "to date without from date", "From date is required when To date is entered")>
    <InlineData("cbt100", "no run option", "You must select Run Option.")>
    <InlineData("apfloat", "blank interest amount", "Interest Amount is required.")>
    <InlineData("apfloat", "transfer without description", "Description is required to create a transfer.")>
    <InlineData("apfloat", "transfer without date", "Date is required to create a transfer.")>
    <InlineData("rqr930", "no district", "Please select a district")>
    <InlineData("rqr930", "no print choice", "You must select Print Report value.")>
    <InlineData("ve0322", "letter in minimum dollar total", "'Minimum Dollar Total' must be numeric")>
    <InlineData("ve0322", "bank code not on file", "Bank Code not found.")>
    <InlineData("dc0300", "from date outside the fiscal year", "Date must be in the logged on fiscal year.")>
    <InlineData("dc0300", "reference range reversed", "From may not be greater than To")>
    <InlineData("poxext", "blank po date from", "PO Date From is required")>
    <InlineData("poxext", "blank po date to", "PO Date To is required")>
    <InlineData("apvsub", "blank to date", "To Date is required.")>
    <InlineData("apke00", "blank import file", "Import file is required.  ")>
    <InlineData("apke00", "new batch number on file", "Batch number 0012 already exists.  ")>
    <InlineData("apke00", "new pv number on file", "PV number 000101 already exists.  ")>
    <InlineData("apke00", "existing batch not picked", "Batch number required if '3 - Existing' is selected.  ")>
    <InlineData("gldaftmn", "date outside the fiscal year", "Date must be in the logon fiscal year.")>
    <InlineData("utrcoa", "blank year", "FY can't be blank")>
    <InlineData("utrcoa", "year outside the allowed range", "FY must be between 2025 and 2027")>
    <InlineData("utrsp", "blank pre-list from", "Pre-list from cannot be blank")>
    <InlineData("utrsp", "pre-list from after to", "Pre-list from cannot be after Pre-list to date")>
    <InlineData("utrsp", "pre-list date outside the year", "The Pre-List From date must be in the current fiscal year.")>
    <InlineData("utrpy", "blank year", "FY can't be blank")>
    <InlineData("utrpy", "year outside the allowed range", "FY must be between 2025 and 2027")>
    Public Sub CheckStopsWrongInput(ByVal code As String, ByVal wrong As String, ByVal message As String)
        ' The three InlineData values reach SpoilAndSubmit as values(0) to values(2): code, what
        ' is wrong and message.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SpoilAndSubmit, code, wrong, message)
    End Sub

    ''' <summary>Leaves a combo with no item chosen (a bound combo under Mono takes a second -1 after a selection).</summary>
    Private Shared Sub Unselect(ByVal combo As Windows.Forms.ComboBox)
        ' Setting -1 again when nothing is chosen changes nothing, so the second line does no harm
        ' where one is enough.
        combo.SelectedIndex = -1
        combo.SelectedIndex = -1
    End Sub

    ''' <summary>values: report code, what is wrong, expected message. Fills the good input, spoils one field, submits.</summary>
    Private Shared Sub SpoilAndSubmit(ByVal screen As frmReport, ByVal values As String())
        ' Starting from the good input means exactly one field is wrong, so the message shown must
        ' come from that field's check.
        ImportAndControlJobTests.FillPanel(screen, values(0))
        ' The key joins code and description with ": ", so it must match the InlineData text
        ' exactly. Otherwise Case Else throws.
        Select Case values(0) & ": " & values(1)
            Case "bo0100: blank fiscal year" : screen.BO0100.qtbFY.Text = ""
            Case "bo0100: letter in fiscal year" : screen.BO0100.qtbFY.Text = "2X"
            Case "appv10: blank import file" : screen.APPV10.qtbImportFile.Text = ""
            Case "appv10: import file not on the host" : screen.APPV10.qtbImportFile.Text = "TOAPPV99"
            Case "appv10: update without the right"
                ' Update chosen, then the file name typed again: Submit is clicked from the import file box.
                screen.APPV10.rdoReportAndUpdate.Checked = True
                ' The box is focused after the radio button is set, so the focus change happens in
                ' that order before the click.
                screen.APPV10.qtbImportFile.Focus()
            Case "pqu010: blank from date" : screen.PQU010.qdateDateFrom.ClearDate()
            ' From 21 January is one day after the good To date of 20 January.
            Case "pqu010: from date after to date" : screen.PQU010.qdateDateFrom.DateOnScreen = #1/21/2026#
            Case "pqu020: blank date" : screen.PQU020.qdateDate.ClearDate()
            Case "pmtest: no type" : Unselect(screen.PMTEST.qcboType)
            Case "eomfinlu: blank calendar month" : screen.EOMFINLU.qtxtMonth.Text = ""
            Case "eomfinlu: calendar month 13"
                ' Typed in the month box and Submit clicked there (leaving the box would clear it).
                screen.EOMFINLU.qtxtMonth.Focus()
                ' The focus is set first and the text typed after, so the box is not left before
                ' Submit.
                screen.EOMFINLU.qtxtMonth.Text = "13"
            Case "acn100: blank year" : screen.ACN100.qtxtBxYr.Text = ""
            ' The bad ID comes after a good one, so the check must look past the first box to stop
            ' it.
            Case "acn100: conversion id not on file" : screen.ACN100.UcMFConversionID1.SetValues({"SUPPL", "NOSUCH"})
            Case "acn200: no run mode" : Unselect(screen.ACN200.qcmbRunMode)
            ' From 300 against the good To of 200 reverses the range.
            Case "pobordcs: po range reversed" : screen.POBORDCS.qtbPORangeFrom.Text = "300"
            ' "1A" has a letter, so the vendor number is not numeric.
            Case "pobordcs: letter in vendor number" : screen.POBORDCS.qtbVendorRangeFrom.Text = "1A"
            Case "pobordcs: vendor name to without from" : screen.POBORDCS.qtbVendorNameRangeFrom.Text = ""
            ' 10 March 2026 is after the good To date of 31 December 2025.
            Case "poc100: from date after to date" : screen.POC100.dtpFrom.DateOnScreen = #3/10/2026#
            ' The To date stays at 31 August, so only the From date is missing.
            Case "sft100: to date without from date" : screen.SFT100.qdateDateFrom.ClearDate()
            ' The mode combo is not set in FillPanel. Unselecting it makes sure no option is left
            ' chosen.
            Case "cbt100: no run option" : Unselect(screen.CBT100.qcmbMode)
            Case "apfloat: blank interest amount" : screen.APFLOAT.qtxtAmount.Text = ""
            Case "apfloat: transfer without description" : screen.APFLOAT.qtxtDesc.Text = ""
            Case "apfloat: transfer without date" : screen.APFLOAT.qdateTransferDate.ClearDate()
            Case "rqr930: no district" : Unselect(screen.RQR930.qcboDistrict)
            Case "rqr930: no print choice" : Unselect(screen.RQR930.qcmbPrintReport)
            ' The letters O in place of zeros make the amount fail the numeric check.
            Case "ve0322: letter in minimum dollar total" : screen.VE0322.qtbMinimumDollarTotal.Text = "5OO"
            Case "ve0322: bank code not on file" : screen.VE0322.UcMFBankCodes1.SetValues({"22", "50"})
            ' 30 June 2025 is one day before 1 July 2025, the earliest date the good inputs use.
            Case "dc0300: from date outside the fiscal year" : screen.DCRMT.qdatFromDate.DateOnScreen = #6/30/2025#
            Case "dc0300: reference range reversed" : screen.DCRMT.qtxtRefFrom.Text = "300"
            Case "poxext: blank po date from" : screen.POXEXT.qdatPODateFrom.ClearDate()
            Case "poxext: blank po date to" : screen.POXEXT.qdatPODateTo.ClearDate()
            Case "apvsub: blank to date" : screen.APVSUB.qdateDateTo.ClearDate()
            Case "apke00: blank import file" : screen.APKE00.qtbImportFile.Text = ""
            Case "apke00: new batch number on file"
                screen.APKE00.rbBatch_Create.Checked = True
                ' The message shows the entered "12" zero-filled to four as "0012".
                screen.APKE00.qtbBatchCreate.Text = "12"
            ' The message shows "101" zero-filled to six as "000101".
            Case "apke00: new pv number on file" : screen.APKE00.qtbPVNumber.Text = "101"
            Case "apke00: existing batch not picked" : screen.APKE00.qcbBatches.SelectedIndex = 0 ' the blank first row
            ' 1 July 2026 is a year after the earliest good date, so the To date falls outside the
            ' year the check accepts.
            Case "gldaftmn: date outside the fiscal year" : screen.GLDAFTMN.qdateDateTo.DateOnScreen = #7/1/2026#
            Case "utrcoa: blank year" : screen.UTRCOA.qtxtBxYr.Text = ""
            ' "24" is read as 2024, below the 2025–2027 range named in the message.
            Case "utrcoa: year outside the allowed range" : screen.UTRCOA.qtxtBxYr.Text = "24"
            Case "utrsp: blank pre-list from" : screen.UTRSP.dtpPrelistFrom.ClearDate()
            Case "utrsp: pre-list from after to" : screen.UTRSP.dtpPrelistFrom.DateOnScreen = #10/1/2025#
            Case "utrsp: pre-list date outside the year" : screen.UTRSP.dtpPrelistFrom.DateOnScreen = #6/1/2025#
            Case "utrpy: blank year" : screen.UTRPY.txtPreListFY.Text = ""
            ' This box takes a four-digit year, and 2030 is above the range in the message.
            Case "utrpy: year outside the allowed range" : screen.UTRPY.txtPreListFY.Text = "2030"
            ' Throwing on an unknown key makes a typo in the InlineData fail loudly instead of
            ' submitting the good input.
            Case Else : Throw New ArgumentException("no such case: " & values(1))
        End Select
        ' The submit runs only after the single field is spoiled, so a passing test means that one
        ' change stopped the request.
        SubmitIsStopped(screen, values(2))
    End Sub

    ''' <summary>A calendar month typed as one digit, Submit clicked without leaving the box, goes out as 01 with its name.</summary>
    <Fact>
    Public Sub OneDigitMonthIsSentWithItsAbbreviation()
        ProgramRun.Run(Of frmReport)("input-file=eomfinlu", AddressOf SubmitMonthOne)
    End Sub

    Private Shared Sub SubmitMonthOne(ByVal screen As frmReport)
        ImportAndControlJobTests.FillPanel(screen, "eomfinlu")
        ' A single "1" must give the same data as "01" in the good eomfinlu case, traced to
        ' "07JAN01".
        screen.EOMFINLU.qtxtMonth.Text = "1"
        Assert.Equal("2026" & "07JAN01" & "20250701" & "20260131", ImportAndControlJobTests.SubmitQueues(screen, "EOMFINLU.!PJSCH.!PACT"))
    End Sub

    ''' <summary>A blank extract file takes the district's name, which is on the host, so the user is asked before it is overwritten.</summary>
    <Fact>
    Public Sub BlankExtractFileTakesTheDistrictNameAndAsksBeforeOverwriting()
        ProgramRun.Run(Of frmReport)("input-file=poxext", AddressOf OverwriteExtractFile)
    End Sub

    Private Shared Sub OverwriteExtractFile(ByVal screen As frmReport)
        ImportAndControlJobTests.FillPanel(screen, "poxext")
        ' The blank file name makes the form fall back to the district's name, "POXEXT005".
        screen.POXEXT.qtxtControlFile.Text = ""
        ' The answer is set up before the click, so the question raised during Submit is answered
        ' and its text recorded.
        Dim asked As List(Of String) = ProgramRun.AnswerNextMessageBox()
        Dim data As String = ImportAndControlJobTests.SubmitQueues(screen, "poxextst.!pjsch.!pact")
        ' Single() also requires that exactly one message box was shown.
        Assert.Contains("The file 'POXEXT005' already exists", asked.Single())
        ' The fallback name is padded to 20 like an entered one, and the "005" after it is
        ' unchanged.
        Assert.Equal("0901202509302025Y" & "POXEXT005".PadRight(20) & "005", data)
    End Sub

    ''' <summary>
    ''' Save preset, Clear screen and Retrieve preset on the toolbar: the request after the round trip
    ''' carries the same data as the one submitted from the filled panel, and the cleared one does not.
    ''' </summary>
    <Theory>
    <InlineData("bo0100")> <InlineData("appv10")> <InlineData("pqu010")> <InlineData("pqu020")> <InlineData("pmtest")>
    <InlineData("eomfinlu")> <InlineData("acn100")> <InlineData("acn200")> <InlineData("pobordcs")> <InlineData("poc100")>
    <InlineData("sft100")> <InlineData("cbt100")> <InlineData("apfloat")> <InlineData("rqr930")> <InlineData("ve0322")>
    <InlineData("dc0300")> <InlineData("poxext")> <InlineData("apvsub")> <InlineData("apke00")> <InlineData("gldaftmn")>
    <InlineData("utrcoa")> <InlineData("utrsp")> <InlineData("utrpy")>
    Public Sub PresetBringsTheValuesBack(ByVal code As String)
        ' The code reaches SaveClearRetrieve as values(0).
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SaveClearRetrieve, code)
    End Sub

    Private Shared Sub SaveClearRetrieve(ByVal screen As frmReport, ByVal values As String())
        ImportAndControlJobTests.FillPanel(screen, values(0))
        ' The whole queued line is kept, header included, so the later comparison also covers the
        ' program field and sign-on.
        Dim filled As String = SubmitData(screen)
        ' The snapshot is taken after the submit, so it holds what the panel shows once Submit has
        ' run.
        Dim shown As String = Entries(screen)
        ' The order is save, clear, then retrieve. Retrieving without the clear would prove
        ' nothing, which is why the next assertion checks that the clear changed the panel.
        screen.tlStrpBttnSave.PerformClick()
        screen.tlStrpBttnClear.PerformClick()
        Assert.NotEqual(shown, Entries(screen))
        screen.tlStrpBttnRetrieve.PerformClick()
        ' Clear screen blanks UTRPY's last report and file years; leaving the FY box loads them again.
        If values(0) = "utrpy" Then screen.UTRPY.ValidateChildren()
        ' A second submit after the round trip must queue a line equal to the first, character for
        ' character.
        Assert.Equal(filled, SubmitData(screen))
    End Sub

    ''' <summary>What the panel's entry fields show: text, choice and check state of each, in order.</summary>
    Private Shared Function Entries(ByVal parent As Windows.Forms.Control) As String
        ' The walk is depth-first through every child, so the string lists fields in
        ' control-collection order.
        Dim shown As New Text.StringBuilder
        For Each c As Windows.Forms.Control In parent.Controls
            ' TextBoxBase also takes in masked and rich text boxes, and date pickers count by
            ' their text.
            If TypeOf c Is Windows.Forms.TextBoxBase OrElse TypeOf c Is Windows.Forms.DateTimePicker Then shown.Append(c.Text & "|")
            ' Combos count by index, not text, so a cleared choice shows as -1.
            If TypeOf c Is Windows.Forms.ComboBox Then shown.Append(CType(c, Windows.Forms.ComboBox).SelectedIndex & "|")
            If TypeOf c Is Windows.Forms.CheckBox Then shown.Append(CType(c, Windows.Forms.CheckBox).Checked & "|")
            If TypeOf c Is Windows.Forms.RadioButton Then shown.Append(CType(c, Windows.Forms.RadioButton).Checked & "|")
            ' Every control except a StatusStrip is searched for children, so nested panels are
            ' covered and the status strip's contents stay out of the comparison.
            If TypeOf c IsNot Windows.Forms.StatusStrip Then shown.Append(Entries(c))
        Next
        Return shown.ToString()
    End Function

    Private Shared Function SubmitData(ByVal screen As frmReport) As String
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        ' The failure message carries the status text, so a check that stopped the submit shows
        ' its reason.
        Assert.True(before + 1 = queue.Length, "not queued: " & ProgramRun.StatusMessage(screen))
        ' The full line is returned, unlike SubmitQueues, which cuts off the header.
        Return queue.Last()
    End Function
End Class

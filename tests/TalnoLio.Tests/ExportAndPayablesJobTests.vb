Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

''' <summary>
''' Report-program jobs R27-R50 (G/L, payroll, vendor and budget exports, A/P and vol-ded updates,
''' BELRERA registers and files, warrant registers, chart of accounts, interest allocation, daily
''' cash balances, request for quote): each started by its input-file code, good input submitted.
''' </summary>
Public Class ExportAndPayablesJobTests

    ''' <summary>Where the panel's data starts in a request: program 30, 8 spaces, district 2,
    ''' site 4, year 2, USERNAMEPASSWORDACCOUNT1PP 26, data length 4.</summary>
    Friend Const DataStart As Integer = 76

    ''' <summary>Submits, then asserts that one request was queued, that it starts with the
    ''' program field and carries its data length and data, and that the job number is shown.
    ''' Returns the data part.</summary>
    Friend Shared Function SubmitAndGetData(ByVal screen As frmReport, ByVal programField As String) As String
        ' Counting the queue before the click lets the check below demand exactly one new request,
        ' so a Submit that queued none, or more than one, fails here before the data is compared.
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' PerformClick runs the same Submit handler a user's click would, including the panel's
        ' input checks; if a check fails, nothing is queued and the count assertion below fails.
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        ' The newest request is taken from the end of the queue, so this relies on Submit
        ' appending to it.
        Dim request As String = queue.Last()
        ' The header before the data is fixed for every job: the program field padded to 30, eight
        ' spaces, then the district, site, year and account values the test run logs on with. A
        ' change to those logon values breaks every test that calls this helper.
        Assert.StartsWith(programField.PadRight(30) & Space(8) & "05" & "0010" & "26" & "USERNAMEPASSWORDACCOUNT1PP", request)
        ' Everything from DataStart on is the panel's data, so its length is the whole rest of the
        ' request.
        Dim data As String = request.Substring(DataStart)
        ' The four characters just before the data must equal the data's own length, zero-padded:
        ' 6 characters of data give "0006" and 941 give "0941".
        Assert.Equal(data.Length.ToString("0000"), request.Substring(DataStart - 4, 4))
        ' Only the form of the status line is checked, "JOB", six digits and "SUBMITTED"; the
        ' number itself is not fixed.
        Assert.Matches("JOB \d{6} SUBMITTED", ProgramRun.StatusMessage(screen))
        Return data
    End Function

    ''' <summary>The control of the given name on the report's panel (for codes sharing a layout).</summary>
    Friend Shared Function Field(Of T As Control)(ByVal screen As frmReport, ByVal name As String) As T
        ' Find searches nested containers as well (True). Single throws when no control, or more
        ' than one, has the name, so a duplicated name fails loudly instead of one copy being
        ' picked. The cast to T throws when the control has another type.
        Return CType(screen.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' ProgramRun.Run opens the report for the input-file code and calls the given Sub with the
    ''' open screen; the assertions run inside that callback.
    ''' </summary>
    <Fact>
    Public Sub VldUpdSubmitsTheVldDate()
        ProgramRun.Run(Of frmReport)("input-file=vldupd", AddressOf SubmitVldUpd)
    End Sub

    Private Shared Sub SubmitVldUpd(ByVal screen As frmReport)
        ' The date is put straight into the picker's DateOnScreen, not typed; the panel sends it
        ' as month, day and two-digit year, six digits with no separators.
        screen.VLDUPD.qdatVLDDate.DateOnScreen = #8/15/2025#
        Assert.Equal("081525", SubmitAndGetData(screen, "VLDUPDST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub ApyUpdSubmitsTheApDate()
        ProgramRun.Run(Of frmReport)("input-file=apyupd", AddressOf SubmitApyUpd)
    End Sub

    Private Shared Sub SubmitApyUpd(ByVal screen As frmReport)
        screen.APYUPD.qdatAPDate.DateOnScreen = #8/15/2025#
        ' Same six-digit date form as VLDUPD; the two codes differ only in the program field the
        ' request names.
        Assert.Equal("081525", SubmitAndGetData(screen, "APYUPDST.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub Apy105SubmitsTheApDate()
        ProgramRun.Run(Of frmReport)("input-file=apy105", AddressOf SubmitApy105)
    End Sub

    Private Shared Sub SubmitApy105(ByVal screen As frmReport)
        screen.APY105.qdatAPDate.DateOnScreen = #9/2/2025#
        ' Month and day are zero-padded in the sent date, so a single-digit day still gives six
        ' digits.
        Assert.Equal("090225", SubmitAndGetData(screen, "APY105NL.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub GlxPrtSubmitsTitleDatesTypesAndCutoff()
        ProgramRun.Run(Of frmReport)("input-file=glxprt", AddressOf SubmitGlxPrt)
    End Sub

    Private Shared Sub SubmitGlxPrt(ByVal screen As frmReport)
        With screen.GLXPRT
            .qtxtBxRepTitle.Text = "GL EXPORT JULY"
            .qdtpDateStart.DateOnScreen = #7/1/2025#
            .qdtpDateEnd.DateOnScreen = #7/31/2025#
            .qcmbReferenceType.SelectedValue = "JE"
            .qcmbReportType.SelectedValue = "2"
            .qtbCutoff.Text = "15"
            .qchkCreateReport.Checked = True
        End With
        ' Title padded to 30, the two dates as MMddyyyy with nothing between them, the two-letter
        ' reference type, the report type, the cutoff as typed and Y for the checked box: 30 + 8 +
        ' 8 + 2 + 1 + 2 + 1 = 52 characters.
        Assert.Equal("GL EXPORT JULY".PadRight(30) & "07012025" & "07312025" & "JE" & "2" & "15" & "Y",
                     SubmitAndGetData(screen, "GLXPRTNL.!PJSCH.!PACT"))
    End Sub

    <Fact>
    Public Sub PyxPrtSubmitsTitleDatesFundAndResourceRanges()
        ProgramRun.Run(Of frmReport)("input-file=pyxprt", AddressOf SubmitPyxPrt)
    End Sub

    Private Shared Sub SubmitPyxPrt(ByVal screen As frmReport)
        With screen.PYXPRT
            .qtxtBxRepTitle.Text = "PAYROLL EXPORT"
            .qdtpDateStart.DateOnScreen = #7/1/2025#
            .qdtpDateEnd.DateOnScreen = #7/31/2025#
            .txtFundFrom.Text = "0100"
            .txtFundTo.Text = "0199"
            .txtResourceFrom.Text = "110000"
            .txtResourceTo.Text = "119999"
            .qcmbReportType.SelectedValue = "3"
        End With
        ' The dates are sent twice: first as MMddyyyy, each followed by two spaces, and again at
        ' the end as yyyyMMdd. The fund and resource ranges go as typed, four and six characters
        ' each.
        Assert.Equal("PAYROLL EXPORT".PadRight(30) & "07012025  07312025  " & "0100" & "0199" & "110000" & "119999" & "3" & "20250701" & "20250731",
                     SubmitAndGetData(screen, "PYXPRTNL.!PJSCH.!PACT"))
    End Sub

    ''' <summary>VEXPRT and APBVCM have panels of the same layout, each sent to its own program.</summary>
    <Theory>
    <InlineData("vexprt", "VEXPRTNL.!PJSCH.!PACT")>
    <InlineData("apbvcm", "APBVCMNL.!PJSCH.!PACT")>
    Public Sub VendorExtractSubmitsTitleDateTypeAndVolDedFlag(ByVal code As String, ByVal programField As String)
        ' Values passed after the callback reach it as its string array, so values(0) there is the
        ' program field.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitVendorExtract, programField)
    End Sub

    Private Shared Sub SubmitVendorExtract(ByVal screen As frmReport, ByVal values As String())
        ' Controls are found by name because each code has its own panel with the same control
        ' names; a typed member such as screen.VEXPRT would reach only one of them.
        Field(Of TextBox)(screen, "qtxtBxRepTitle").Text = "VENDOR EXTRACT"
        Field(Of TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2)(screen, "qdtpExtractDate").DateOnScreen = #9/30/2025#
        Field(Of ComboBox)(screen, "qcmbReportType").SelectedValue = "2"
        Field(Of CheckBox)(screen, "qchkIncludeVolded").Checked = True
        ' Two spaces follow the eight-digit extract date, then the report type and Y for the
        ' checked vol-ded box.
        Assert.Equal("VENDOR EXTRACT".PadRight(30) & "09302025" & "  " & "2" & "Y", SubmitAndGetData(screen, values(0)))
    End Sub

    <Fact>
    Public Sub BaxPrtSubmitsTitleDatesInterfaceTypeAndInterim()
        ProgramRun.Run(Of frmReport)("input-file=baxprt", AddressOf SubmitBaxPrt)
    End Sub

    Private Shared Sub SubmitBaxPrt(ByVal screen As frmReport)
        With screen.BAXPRT
            .qtxtBxRepTitle.Text = "BUDGET EXPORT"
            .qdtpDateStart.DateOnScreen = #7/1/2025#
            .qdtpDateEnd.DateOnScreen = #12/31/2025#
            .qcmbInterfaceType.SelectedValue = "A"
            .qcmbReportType.SelectedValue = "1"
            .qtbInterim.Text = "2"
        End With
        ' The interface type, report type and interim number are one character each and follow the
        ' dates directly.
        Assert.Equal("BUDGET EXPORT".PadRight(30) & "07012025" & "12312025" & "A" & "1" & "2",
                     SubmitAndGetData(screen, "BAXPRTNL.!PJSCH.!PACT"))
    End Sub

    ''' <summary>Three codes share the APY485 panel: the prefix and the program follow the code.</summary>
    <Theory>
    <InlineData("apy485", "APY485ST.!PJSCH.!PACT", "AP")>
    <InlineData("apy255", "APY255ST.!PJSCH.!PACT", "AP")>
    <InlineData("apyopc", "APYOPCST.!PJSCH.!PACT", "OP")>
    Public Sub BelreraRegisterSubmitsPrefixAndHistoryFileName(ByVal code As String, ByVal programField As String, ByVal prefix As String)
        ' The prefix arrives in the callback as values(1).
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitBelreraRegister, programField, prefix)
    End Sub

    Private Shared Sub SubmitBelreraRegister(ByVal screen As frmReport, ByVal values As String())
        ' All three codes type into the APY485 panel, yet each request starts with that code's own
        ' two-letter prefix, so the prefix follows the opened code and not the panel.
        screen.APY485.qtxtFileName.Text = "20250815"
        ' For apyopc the expected data is "OP" followed by the eight-character file name, ten
        ' characters in all.
        Assert.Equal(values(1) & "20250815", SubmitAndGetData(screen, values(0)))
    End Sub

    ''' <summary>OPEUPD and OPERPT share the OPEUPD panel, each sent to its own program.</summary>
    <Theory>
    <InlineData("opeupd", "OPEUPDNL.!PJSCH.!PACT")>
    <InlineData("operpt", "OPERPTNL.!PJSCH.!PACT")>
    Public Sub OutgoingPaymentEFileSubmitsTitleAndFileName(ByVal code As String, ByVal programField As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitOutgoingPayment, programField)
    End Sub

    Private Shared Sub SubmitOutgoingPayment(ByVal screen As frmReport, ByVal values As String())
        ' Both codes are reached through the OPEUPD panel member, so the screen exposes one panel
        ' that serves both codes.
        screen.OPEUPD.qtxtReportTitle.Text = "OUTGOING PAYMENTS"
        screen.OPEUPD.qtxtFileName.Text = "OP081525"
        ' The file name follows the 30-character title unpadded, so the data is 38 characters.
        Assert.Equal("OUTGOING PAYMENTS".PadRight(30) & "OP081525", SubmitAndGetData(screen, values(0)))
    End Sub

    ''' <summary>APYUDI and VLDUDI share the APYUDI panel, each sent to its own program.</summary>
    <Theory>
    <InlineData("apyudi", "APYUDINL.!PJSCH.!PACT", "LA081525")>
    <InlineData("vldudi", "VLDUDINL.!PJSCH.!PACT", "LV081525")>
    Public Sub BelreraDocumentTransferSubmitsTheFileName(ByVal code As String, ByVal programField As String, ByVal fileName As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitDocumentTransfer, programField, fileName)
    End Sub

    Private Shared Sub SubmitDocumentTransfer(ByVal screen As frmReport, ByVal values As String())
        ' The file name is the whole data with no padding, so the length field reads "0008".
        screen.APYUDI.qtxtFileName.Text = values(1)
        Assert.Equal(values(1), SubmitAndGetData(screen, values(0)))
    End Sub

    <Fact>
    Public Sub Vld100SubmitsPayDateAndTwentyCycles()
        ProgramRun.Run(Of frmReport)("input-file=vld100", AddressOf SubmitVld100)
    End Sub

    Private Shared Sub SubmitVld100(ByVal screen As frmReport)
        With screen.VLD100
            .qdatPayDate.DateOnScreen = #8/29/2025#
            ' Only cycles 1 and 20 are filled; cycles 2 to 19 stay empty.
            .qtbMonth1.Text = "8" : .qtbYr1.Text = "25" : .qtbStart1.Text = "1" : .qtbEnd1.Text = "31"
            .qtbMonth20.Text = "9" : .qtbYr20.Text = "25" : .qtbStart20.Text = "1" : .qtbEnd20.Text = "30"
        End With
        ' Each cycle is sent as month, two-digit year, start day and end day, two digits each (8
        ' characters). The 18 empty cycles between 1 and 20 go as eight zeros each, so the data is
        ' 6 + 20 × 8 = 166 characters.
        Assert.Equal("082925" & "08250131" & New String("0"c, 18 * 8) & "09250130",
                     SubmitAndGetData(screen, "VLD100ST.!PJSCH.!PACT"))
    End Sub

    ''' <summary>APY250RA and APY900 have panels of the same layout: dates before warrant numbers.</summary>
    <Theory>
    <InlineData("apy250ra", "APY250ST.!PJSCH.!PACT")>
    <InlineData("apy900", "APY900ST.!PJSCH.!PACT")>
    Public Sub WarrantReportSubmitsTitleDatesWarrantsAndSort(ByVal code As String, ByVal programField As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitWarrantReport, programField)
    End Sub

    Private Shared Sub SubmitWarrantReport(ByVal screen As frmReport, ByVal values As String())
        ' The two panels share these control names, so Field finds the right control whichever
        ' code is open.
        Field(Of TextBox)(screen, "qtxtReptTitle").Text = "WARRANTS"
        Field(Of TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2)(screen, "qdatFrom").DateOnScreen = #7/1/2025#
        Field(Of TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2)(screen, "qdatTo").DateOnScreen = #7/31/2025#
        Field(Of TextBox)(screen, "qtxtFrom").Text = "1000"
        Field(Of TextBox)(screen, "qtxtTo").Text = "2000"
        Field(Of ComboBox)(screen, "qcboSort").SelectedValue = "2"
        ' Dates as MMddyyyy plus two spaces each, warrant numbers zero-padded to eight digits,
        ' then the sort code: 30 + 10 + 10 + 8 + 8 + 1 = 67 characters.
        Assert.Equal("WARRANTS".PadRight(30) & "07012025  " & "07312025  " & "00001000" & "00002000" & "2",
                     SubmitAndGetData(screen, values(0)))
    End Sub

    ''' <summary>APY250OU and APY250LH send warrant numbers before dates, and the voided flag.</summary>
    <Theory>
    <InlineData("apy250ou")>
    <InlineData("apy250lh")>
    Public Sub WarrantRegisterSubmitsWarrantsDatesSortAndVoidedFlag(ByVal code As String)
        ' Both codes are expected to submit under the same APY250ST program field.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitWarrantRegister, code)
    End Sub

    Private Shared Sub SubmitWarrantRegister(ByVal screen As frmReport, ByVal values As String())
        Field(Of TextBox)(screen, "qtxtReptTitle").Text = "WARRANTS"
        Field(Of TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2)(screen, "qdatFrom").DateOnScreen = #7/1/2025#
        Field(Of TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2)(screen, "qdatTo").DateOnScreen = #7/31/2025#
        Field(Of TextBox)(screen, "qtxtFrom").Text = "1000"
        Field(Of TextBox)(screen, "qtxtTo").Text = "2000"
        Field(Of ComboBox)(screen, "qcboSort").SelectedValue = "3"
        Field(Of CheckBox)(screen, "qchkIncVoided").Checked = True
        ' Unlike the warrant report above, the warrant numbers come before the dates, and the
        ' checked voided box adds a trailing Y.
        Assert.Equal("WARRANTS".PadRight(30) & "00001000" & "00002000" & "07012025  " & "07312025  " & "3" & "Y",
                     SubmitAndGetData(screen, "APY250ST.!PJSCH.!PACT"))
    End Sub

    ''' <summary>District 05 has 8 account fields; field 3 (Year) is fiscal-year controlled and
    ''' defaults to the user's year.</summary>
    <Fact>
    Public Sub Fd0110SubmitsTitleAndTheIncludedFieldsWithTheirYears()
        ProgramRun.Run(Of frmReport)("input-file=fd0110", AddressOf SubmitFd0110)
    End Sub

    Private Shared Sub SubmitFd0110(ByVal screen As frmReport)
        With screen.FD0110
            ' Before any input, field 3's year box holds the logon year, the same "26" the request
            ' header carries.
            Assert.Equal("26", .qtxtYear03.Text)
            .qtxtReportTitle.Text = "CHART OF ACCOUNTS"
            ' Unchecking field 2 leaves it out of the data entirely, not as a blank slot.
            .chkIncl02.Checked = False
            .qtxtYear03.Text = "25"
        End With
        ' Each included field goes as its two-digit number plus a two-character year slot. Fields
        ' left at default send two spaces there, field 3 sends "25", and field 2 is absent. Seven
        ' fields take 28 characters, and the 36 zeros fill the area after the title to 64.
        Assert.Equal("CHART OF ACCOUNTS".PadRight(30) & "01  " & "0325" & "04  " & "05  " & "06  " & "07  " & "08  " & New String("0"c, 36),
                     SubmitAndGetData(screen, "FD0110ST.!PJSCH.!PACT"))
    End Sub

    ''' <summary>GLIA00 opens on the logon fiscal year and posts on the application date.</summary>
    <Fact>
    Public Sub Glia00DefaultsToTheFiscalYearAndTheApplicationDate()
        ProgramRun.Run(Of frmReport)("input-file=glia00", AddressOf SubmitGlia00Defaults)
    End Sub

    Private Shared Sub SubmitGlia00Defaults(ByVal screen As frmReport)
        ' Nothing is entered, so the panel's defaults alone must pass the Submit checks.
        Dim data As String = SubmitAndGetData(screen, "GLIA10ST.!PJSCH.!PACT")
        ' Offset 129 follows the 30-character title and the 99-character flag block. The from and
        ' to dates are yyyyMMdd, 16 characters, spanning the logon fiscal year.
        Assert.Equal("2025070120260630", data.Substring(129, 16))
        ' The posting date sits at offset 874 as yyyyMMdd and defaults to the application date.
        Assert.Equal("20260115", data.Substring(874, 8))
    End Sub

    <Fact>
    Public Sub Glia00SubmitsDistrictDatesPostingAndAmount()
        ProgramRun.Run(Of frmReport)("input-file=glia00", AddressOf SubmitGlia00)
    End Sub

    Private Shared Sub SubmitGlia00(ByVal screen As frmReport)
        With screen.GLIA00
            .qdatFromDate.DateOnScreen = #7/1/2025#
            .qdatToDate.DateOnScreen = #9/30/2025#
            .qdatPosting.DateOnScreen = #10/1/2025#
            .qtxtPostDesc.Text = "INTEREST Q1"
            .qtxtMaxLines.Text = "100"
            ' Typed and left: the box then shows the amount as currency.
            .qtxtAmount.Focus()
            .qtxtAmount.Text = "1500.25"
            .qtxtMaxLines.Focus()
        End With
        Dim data As String = SubmitAndGetData(screen, "GLIA10ST.!PJSCH.!PACT")
        ' 941 characters in all. The asserts below fix the title at 0, flags at 30, dates at 129,
        ' a one-character field at 203, the posting date at 874, max lines at 882 and the amount
        ' in the last 15 characters, from 926.
        Assert.Equal(941, data.Length)
        Assert.Equal("INTEREST Q1".PadRight(30), data.Substring(0, 30))
        ' The 99-character flag block has only its fifth character set to Y; GLD330 below sends
        ' the same block.
        Assert.Equal("NNNNY" & New String("N"c, 94), data.Substring(30, 99))
        Assert.Equal("2025070120250930", data.Substring(129, 16))
        Assert.Equal("A", data.Substring(203, 1))
        Assert.Equal("20251001", data.Substring(874, 8))
        ' Max lines takes three characters at offset 882.
        Assert.Equal("100", data.Substring(882, 3))
        ' Although the box shows currency after losing focus, the data carries the plain number,
        ' left-aligned and padded to 15, so the formatting is removed before sending.
        Assert.Equal("1500.25".PadRight(15), data.Substring(926, 15))
    End Sub

    <Fact>
    Public Sub Gld330SubmitsTitleDistrictDatesAndTheChosenControlFile()
        ProgramRun.Run(Of frmReport)("input-file=gld330", AddressOf SubmitGld330)
    End Sub

    Private Shared Sub SubmitGld330(ByVal screen As frmReport)
        With screen.GLD330
            .qtxtReptTitle.Text = "DAILY CASH"
            .qdatFromDate.DateOnScreen = #8/1/2025#
            .qdatToDate.DateOnScreen = #8/31/2025#
            ' The grid must list exactly two control files. Setting CurrentCell on row index 1
            ' chooses the second one.
            Assert.Equal(2, .qgrdControlFiles.RowCount)
            .qgrdControlFiles.CurrentCell = .qgrdControlFiles.Rows(1).Cells(1)
        End With
        Dim data As String = SubmitAndGetData(screen, "GLD330ST.!PJSCH.!PACT")
        Assert.Equal("DAILY CASH".PadRight(30), data.Substring(0, 30))
        Assert.Equal("NNNNY" & New String("N"c, 94), data.Substring(30, 99))
        Assert.Equal("2025080120250831", data.Substring(129, 16))
        ' The chosen control file's template appears in the data as eight zeros, ten spaces, its
        ' title padded to 30 and a space. Contains is used because this test does not fix its
        ' offset.
        Assert.Contains("00000000" & Space(10) & "BUDGET SUMMARY BY OBJECT".PadRight(30) & " ", data)
    End Sub

    ''' <summary>The requisition is found from the PO, the vendors come from a message-library list.</summary>
    <Fact>
    Public Sub Rfq300SubmitsTheRequisitionFoundFromThePoAndTheListedVendors()
        ProgramRun.Run(Of frmReport)("input-file=rfq300", AddressOf SubmitRfq300)
    End Sub

    Private Shared Sub SubmitRfq300(ByVal screen As frmReport)
        With screen.RFQ300
            .qtxtPOMain.Text = "124"
            ' Find looks up the requisition for the PO typed above and fills the requisition box;
            ' the assertion checks that lookup before anything else is entered.
            .qbtnFindReq.PerformClick()
            Assert.Equal("004570", .qtxtRequisition.Text)
            .qtxtRFQFmtMain.Text = "02"
            .qtxtRFQID.Text = "RFQ-PAPER-26"
            ' The requisition tab is selected first so that the vendor-list controls on it are
            ' shown before the list name is typed and retrieved.
            .tabSelections.SelectedTab = .pageRequisition
            .qcboVendorList.Text = "PAPER"
            ' Retrieve loads the vendors of the named list, and they appear in the data after the
            ' RFQ id.
            .btnVLRetrieve.PerformClick()
            .qtxtTEXT1.Text = "BIDS DUE 10/15/2025"
        End With
        Dim data As String = SubmitAndGetData(screen, "RFQ300ST.!PJSCH.!PACT")
        Assert.Equal(470, data.Length)
        ' The first 46 characters are requisition (6), year (2), format (2), RFQ id padded to 20,
        ' then two vendors of eight characters each: a six-digit vendor number followed by a
        ' two-digit address code, the same pairing the preset test below types into Vendor3 and
        ' VendAdd3.
        Assert.Equal("004570" & "26" & "02" & "RFQ-PAPER-26".PadRight(20) & "20011501" & "20046003", data.Substring(0, 46))
        ' The first text line is sent padded to 50 characters at offset 190.
        Assert.Equal("BIDS DUE 10/15/2025".PadRight(50), data.Substring(190, 50))
    End Sub

End Class

''' <summary>
''' The check rules of jobs R27-R50 (wrong or empty input stops Submit with a message and queues
''' nothing) and their presets (save, clear, retrieve brings the values back). Fields are given as
''' "name=value;name=value" with nested controls as "parent.child"; a date is yyyy-MM-dd.
''' </summary>
Public Class ExportAndPayablesChecksJobTests

    ''' <summary>
    ''' Each dotted segment is searched among the descendants of the control found so far, so
    ''' "parent.child" reaches a child whose name also occurs elsewhere. First takes the first
    ''' match, and a missing name throws.
    ''' </summary>
    Private Shared Function Find(ByVal screen As frmReport, ByVal path As String) As Control
        Dim found As Control = screen
        For Each name As String In path.Split("."c)
            found = found.Controls.Find(name, True).First()
        Next
        Return found
    End Function

    Private Shared Sub SetFields(ByVal screen As frmReport, ByVal fields As String)
        ' RemoveEmptyEntries makes an empty fields string set nothing and lets a trailing
        ' semicolon pass.
        For Each pair As String In fields.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
            ' The pair is split at its first '=', so "qtxtFileName=" sets an empty text. A pair
            ' with no '=' throws here, because IndexOf returns -1.
            Dim name As String = pair.Substring(0, pair.IndexOf("="c))
            Dim value As String = pair.Substring(pair.IndexOf("="c) + 1)
            Dim target As Control = Find(screen, name)
            If TypeOf target Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
                ' Dates in a fields string must be exactly yyyy-MM-dd; any other form throws a
                ' FormatException.
                CType(target, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen = Date.ParseExact(value, "yyyy-MM-dd", Nothing)
            ElseIf TypeOf target Is CheckBox Then
                ' CBool takes "True" or "False", the same text ReadField gives back for a
                ' checkbox.
                CType(target, CheckBox).Checked = CBool(value)
            ElseIf TypeOf target Is ComboBox AndAlso CType(target, ComboBox).DataSource IsNot Nothing Then
                ' Only a bound combo gets SelectedValue. An unbound one, such as the vendor-list
                ' name box, falls through to Text.
                CType(target, ComboBox).SelectedValue = value
            Else
                ' Text boxes and every other control take the value as their Text.
                target.Text = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' ReadField mirrors SetFields type by type, so a value read back compares as text with the one
    ''' set: dates as yyyy-MM-dd and checkboxes as True or False.
    ''' </summary>
    Private Shared Function ReadField(ByVal screen As frmReport, ByVal name As String) As String
        Dim target As Control = Find(screen, name)
        If TypeOf target Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
            Return CType(target, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen.ToString("yyyy-MM-dd")
        ElseIf TypeOf target Is CheckBox Then
            Return CType(target, CheckBox).Checked.ToString()
        ElseIf TypeOf target Is ComboBox AndAlso CType(target, ComboBox).DataSource IsNot Nothing Then
            ' Convert.ToString turns a null SelectedValue into an empty string, so a combo cleared
            ' to no selection reads as "" instead of throwing.
            Return Convert.ToString(CType(target, ComboBox).SelectedValue)
        End If
        Return target.Text
    End Function

    ''' <summary>
    ''' Each row gives the code, the fields to set (an empty string keeps the panel's defaults) and
    ''' the exact status message Submit must show.
    ''' </summary>
    <Theory>
    <InlineData("vldupd", "", "VLD Date is required.")>
    <InlineData("apyupd", "", "A/P Date is required.")>
    <InlineData("apy105", "", "A/P Date is required.")>
    <InlineData("glxprt", "qdtpDateEnd=2025-07-31", "From date is required when To date is entered")>
    <InlineData("glxprt", "qtbCutoff=1A", "'Cutoff Day' must be numeric")>
    <InlineData("pyxprt", "qdtpDateStart=2025-08-01;qdtpDateEnd=2025-07-31", "From date may not be greater than To date")>
    <InlineData("pyxprt", "txtFundFrom=0200;txtFundTo=0100", "From may not be greater than To")>
    <InlineData("pyxprt", "txtResourceTo=119999", "From is required when To is entered")>
    <InlineData("baxprt", "qdtpDateStart=2025-07-01", "To date is required when From date is entered")>
    <InlineData("baxprt", "qtbInterim=X", "'Interim Number' must be numeric")>
    <InlineData("apy485", "qtxtFileName=", "History File Name is required.")>
    <InlineData("apyopc", "qtxtFileName=20251315", "History File Name must be a date in yyyymmdd form.")>
    <InlineData("opeupd", "", "File name is required.")>
    <InlineData("operpt", "qtxtFileName=OP0815", "File name must be OP followed by the date (mmddyy).")>
    <InlineData("vldudi", "qtxtFileName=", "Agency Document File is required.")>
    <InlineData("vld100", "qtbMonth3=13", "Month must be between 1 and 12")>
    <InlineData("vld100", "qtbMonth20=9;qtbStart20=3A", "'Start' must be numeric")>
    <InlineData("apy250ra", "qtxtFrom=2000;qtxtTo=1000", "'From' Warrant must be before 'To' Warrant")>
    <InlineData("apy250ra", "qdatFrom=2025-08-01;qdatTo=2025-07-01", "From date may not be greater than To date")>
    <InlineData("apy250ou", "qtxtFrom=2000;qtxtTo=1000", "'From' Warrant must be before 'To' Warrant")>
    <InlineData("apy250lh", "qdatTo=2025-07-01", "From date is required when To date is entered")>
    <InlineData("apy900", "qtxtFrom=2000", "'From' Warrant must be before 'To' Warrant")>
    <InlineData("fd0110", "qtxtYear03=", "Source Year for YR - Fiscal Year must be 2 digits.")>
    <InlineData("fd0110", "qtxtYear01=5", "Source Year for FD - Fund must be 2 digits.")>
    <InlineData("glia00", "qdatFromDate=2025-09-30;qdatToDate=2025-07-01", "From date may not be greater than To date")>
    <InlineData("glia00", "qtxtMaxLines=501", "Max Lines per Transaction value should be between 2 and 500.")>
    <InlineData("glia00", "qtxtAmount=1.2.3", "Interest Amount must be numeric.")>
    <InlineData("glia00", "UcAccountSelection1.txtRangeFrom01=0100", "A field is required for range 1.")>
    <InlineData("gld330", "qdatFromDate=2025-09-30;qdatToDate=2025-08-01", "From date may not be greater than To date")>
    <InlineData("gld330", "qtxtIntRate=1.2.3", "Interest Rate must be numeric.")>
    <InlineData("rfq300", "qtxtYrMain=26", "'Req' number required")>
    <InlineData("rfq300", "qtxtReqMain=45A7", "'Requisition' must be numeric")>
    <InlineData("rfq300", "qtxtReqMain=004567;qtxtYrMain=2X", "'Year' must be numeric")>
    <InlineData("rfq300", "qtxtReqMain=004567;qtxtEndMsgID2=PAPER", "From is required when To is entered")>
    Public Sub WrongOrEmptyInputIsStoppedWithAMessage(ByVal code As String, ByVal fields As String, ByVal message As String)
        ' The fields and the message reach the callback as values(0) and values(1).
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitWrongInput, fields, message)
    End Sub

    Private Shared Sub SubmitWrongInput(ByVal screen As frmReport, ByVal values As String())
        Dim before As Integer = ProgramRun.JobQueue().Length
        SetFields(screen, values(0))
        screen.tlStrpBttnSubmit.PerformClick()
        ' The whole message must match, not just part of it.
        Assert.Equal(values(1), ProgramRun.StatusMessage(screen))
        ' An unchanged queue length shows that the failing check stopped Submit before anything
        ' was queued.
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

    ''' <summary>An amount or rate box left holding no number keeps the text as typed, and Submit stops it.</summary>
    <Theory>
    <InlineData("apfloat", "qtxtAmount", "Interest Amount must be numeric.")>
    <InlineData("glia00", "qtxtAmount", "Interest Amount must be numeric.")>
    <InlineData("gld330", "qtxtIntRate", "Interest Rate must be numeric.")>
    Public Sub NonNumericAmountLeftInItsBoxIsStoppedAtSubmit(ByVal code As String, ByVal box As String, ByVal message As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf LeaveNonNumericAndSubmit, code, box, message)
    End Sub

    Private Shared Sub LeaveNonNumericAndSubmit(ByVal screen As frmReport, ByVal values As String())
        ' The apfloat panel is first filled with good input by the other test class's helper, so
        ' the amount is the only fault left.
        If values(0) = "apfloat" Then ImportAndControlJobTests.FillPanel(screen, values(0))
        Dim box As Control = Find(screen, values(1))
        ' Focusing, typing and moving on runs the box's leave handling; the text staying "1.2.3"
        ' shows that this handling leaves unparseable text as typed.
        box.Focus()
        box.Text = "1.2.3"
        ' SelectNextControl moves focus forward within the box's parent, wrapping round and
        ' counting nested controls, so the box loses focus as it would on Tab.
        box.Parent.SelectNextControl(box, True, True, True, True)
        Assert.Equal("1.2.3", box.Text)
        ' SubmitWrongInput is reused with nothing to set; it checks the message and that the queue
        ' did not grow.
        SubmitWrongInput(screen, New String() {"", values(2)})
    End Sub

    ''' <summary>GLD330 sends the template of the chosen control file: with none on file, Submit stops.</summary>
    <Fact>
    Public Sub Gld330WithoutControlFilesIsStopped()
        ProgramRun.Run(Of frmReport)("input-file=gld330", AddressOf SubmitGld330WithoutControlFiles)
    End Sub

    Private Shared Sub SubmitGld330WithoutControlFiles(ByVal screen As frmReport)
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' Clearing the rows leaves no control file to choose, so there is no template to send.
        screen.GLD330.qgrdControlFiles.Rows.Clear()
        screen.tlStrpBttnSubmit.PerformClick()
        Assert.Equal("You must select a Control File.", ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

    <Theory>
    <InlineData("glxprt", "qtxtBxRepTitle=GL EXPORT;qdtpDateStart=2025-07-01;qdtpDateEnd=2025-07-31;qcmbReferenceType=TF;qcmbReportType=3;qtbCutoff=20;qchkCreateReport=True")>
    <InlineData("operpt", "qtxtReportTitle=OUTGOING PAYMENTS;qtxtFileName=OP093025")>
    <InlineData("vld100", "qdatPayDate=2025-08-29;qtbMonth1=8;qtbYr1=25;qtbStart1=1;qtbEnd1=31;qtbMonth20=9;qtbEnd20=30")>
    <InlineData("fd0110", "qtxtReportTitle=CHART;chkIncl02=False;qtxtYear03=25;qtxtYear05=24")>
    <InlineData("gld330", "qtxtReptTitle=DAILY CASH;qdatFromDate=2025-08-01;qdatToDate=2025-08-31;qtxtIntRate=2.5000")>
    <InlineData("rfq300", "qtxtReqMain=004570;qtxtRFQFmtMain=02;qtxtRFQID=RFQ-PAPER-26;qtxtVendor3=200460;qtxtVendAdd3=03;qtxtTEXT2=NET 30")>
    Public Sub PresetSavedClearedAndRetrievedBringsTheValuesBack(ByVal code As String, ByVal fields As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SaveClearRetrieve, fields)
    End Sub

    Private Shared Sub SaveClearRetrieve(ByVal screen As frmReport, ByVal values As String())
        SetFields(screen, values(0))
        ' The pairs are kept to check afterwards; this split keeps empty entries, so the rows must
        ' not end with a semicolon.
        Dim entered As String() = values(0).Split(";"c)
        ' Order matters: Save stores what was typed, Clear must then change every field, and
        ' Retrieve must restore them all.
        screen.tlStrpBttnSave.PerformClick()
        screen.tlStrpBttnClear.PerformClick()
        For Each pair As String In entered
            Dim name As String = pair.Substring(0, pair.IndexOf("="c))
            ' After Clear each field must read differently from what was typed, so each preset
            ' value must differ from its field's cleared state, or this check fails.
            Assert.NotEqual(pair, name & "=" & ReadField(screen, name))
        Next
        screen.tlStrpBttnRetrieve.PerformClick()
        For Each pair As String In entered
            Dim name As String = pair.Substring(0, pair.IndexOf("="c))
            ' After Retrieve each field must read back exactly as typed, for example
            ' "qtxtIntRate=2.5000" needs the text "2.5000", not a reformatted rate.
            Assert.Equal(pair, name & "=" & ReadField(screen, name))
        Next
    End Sub

    ''' <summary>APY485, APY255 and APYOPC share one preset; the prefix stays the code's own.</summary>
    <Fact>
    Public Sub BelreraRegisterPresetSavedUnderOneCodeIsSubmittedWithTheOthersPrefix()
        ' Two separate runs: the preset saved while apyopc is open must be found when apy485
        ' opens, so presets outlive the screen that saved them.
        ProgramRun.Run(Of frmReport)("input-file=apyopc", AddressOf SaveBelreraPreset)
        ProgramRun.Run(Of frmReport)("input-file=apy485", AddressOf RetrieveAndSubmitBelreraPreset)
    End Sub

    Private Shared Sub SaveBelreraPreset(ByVal screen As frmReport)
        screen.APY485.qtxtFileName.Text = "20250930"
        screen.tlStrpBttnSave.PerformClick()
    End Sub

    Private Shared Sub RetrieveAndSubmitBelreraPreset(ByVal screen As frmReport)
        screen.tlStrpBttnRetrieve.PerformClick()
        ' The retrieved preset is submitted with AP, the prefix of apy485, not the OP of apyopc
        ' where it was saved.
        Assert.Equal("AP20250930", ExportAndPayablesJobTests.SubmitAndGetData(screen, "APY485ST.!PJSCH.!PACT"))
    End Sub

End Class

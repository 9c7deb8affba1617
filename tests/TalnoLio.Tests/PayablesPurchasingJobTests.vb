Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

''' <summary>
''' The payables and purchasing report programs (jobs R1-R26): each started by its input-file code,
''' filled, and submitted to the stand-in job server; their check rules and presets.
''' </summary>
Public Class PayablesPurchasingJobTests

    ''' <summary>The header every panel's Send puts after the program field: 8 spaces, district 05, site 0010, year 26, user block.</summary>
    Private Const SignOn As String = "        05001026USERNAMEPASSWORDACCOUNT1PP"

    ' data: a pattern the request's data (after the 4-digit length) must match from its start.
    <Theory>
    <InlineData("btr100", "BTR100ST.!PJSCH.!PACT", "^REVERSE SEPT TRANSFERS {8}R20250915")>
    <InlineData("zapepln", "ZAPEPLN.!PJSCH.!PACT", "^NN0526004711Y$")>
    <InlineData("pcl100", "PCL100ST.!PJSCH.!PACT", "^ESTIMATED PAYABLES {12}000012000345")>
    <InlineData("pcl200", "PCL200ST.!PJSCH.!PACT", "^PAYMENTS SEPTEMBER {12}090125093025")>
    <InlineData("pcl300", "PCL300ST.!PJSCH.!PACT", "^000005000900OPEN PAYABLES {17} 1Y")>
    <InlineData("pcl400", "PCL400ST.!PJSCH.!PACT", "^ {5}7 {4}70PAYABLES HISTORY {14} 1")>
    <InlineData("pcl500", "PCL500ST.!PJSCH.!PACT", "^ {12}PAYABLES FINANCIAL {12}YY103125")>
    <InlineData("pcl510", "PCL510ST.!PJSCH.!PACT", "^000001000099RECONCILIATION {16} 070125093025")>
    <InlineData("pcl920", "PCL920ST.!PJSCH.!PACT", "^CLOSE OUT FY25 POS {12}070124063025")>
    <InlineData("fas070", "FAS070.!PJFAS.!PACT", "^FIXED ASSETS {18}00100950010407012025  06302026  0002500")>
    <InlineData("por510", "POR510ST.!PJSCH.!PACT", "^PO ROLLOVER {19}CLK1NN")>
    <InlineData("por520", "POR520ST.!PJSCH.!PACT", "^PO TO LIABILITIES {13}CLK2NN")>
    <InlineData("pc0100", "PC0100ST.!PJSCH.!PACT", "^PCARD SEPTEMBER {15} {12}0000030000301A")>
    <InlineData("pv0100", "PV0100ST.!PJSCH.!PACT", "^PAY VOUCHERS {18}090125093025000010000020")>
    <InlineData("tn0100", "TN0100ST.!PJSCH.!PACT", "^DUPLICATE TAX IDS {13} {25}NO B$")>
    <InlineData("por200", "POR200ST.!PJSCH.!PACT", "^26COMMODITY PURCHASING {10}070125 {4}093025 {4}61500 {115}B002")>
    <InlineData("por210", "POR210ST.!PJSCH.!PACT", "^26BUYER ACTIVITY {16}070125 {4}093025 {4}B001")>
    <InlineData("pox600", "POX600ST.!PJSCH.!PACT", "^BOARD REPORT {18} {12}12000123")>
    <InlineData("pox602", "POX602ST.!PJSCH.!PACT", "^ *BOARD SPLIT *(?<=^.{30}) {12}")>
    <InlineData("pox700", "POX700ST.!PJSCH.!PACT", "^ {31}101525")>
    <InlineData("pox800", "POX800ST.!PJSCH.!PACT", "^ {31}101625")>
    <InlineData("pox086", "POX086ST.!PJSCH.!PACT", "^YEAR END CANCEL {15}1126")>
    Public Sub GoodInputIsQueuedUnderThePanelsProgramFieldWithWhatWasEntered(ByVal code As String, ByVal program As String, ByVal data As String)
        ' Traced for pcl200: the program field PCL200ST.!PJSCH.!PACT is padded to 30 characters
        ' and followed by SignOn. The data then starts with the title padded to 30, so PAYMENTS
        ' SEPTEMBER (18 characters) gets 12 blanks, followed by the PO dates 9/1/2025 and
        ' 9/30/2025 written as 090125 and 093025.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitGoodInput, code, program, data)
    End Sub

    <Fact>
    Public Sub GenericSendsTheTitleAndTheDataLinesTheCommandLineAsksFor()
        ' cmdinfo=datalines2 asks for two data lines, each 50 characters wide. After the
        ' 30-character title, RUN=FULL (8 characters) gets 42 blanks and KEEP=30 (7 characters)
        ' gets 43.
        ProgramRun.Run(Of frmReport)("input-file=generic cmdinfo=datalines2", AddressOf SubmitGoodInput, "generic", "GenericST.!PJSCH.!PACT",
                                     "^NIGHTLY EXTRACT {15}RUN=FULL {42}KEEP=30 {43} {28}$")
    End Sub

    Private Shared Sub SubmitGoodInput(ByVal screen As frmReport, ByVal values As String())
        ' The queue length is recorded before the fill so that earlier jobs in the shared queue do
        ' not matter; exactly one new entry must appear.
        Dim before As Integer = ProgramRun.JobQueue().Length
        FillGoodInput(screen, values(0))
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        Dim request As String = queue.Last()
        ' The first 72 characters are the program field padded to 30 plus the 42 characters of
        ' SignOn: 8 blanks, 8 digits and the 26-character user block.
        Assert.Equal(values(1).PadRight(30) & SignOn, request.Substring(0, 72))
        ' Substring(76) skips the 4-digit length at positions 72 to 75. Assert.Matches allows text
        ' after the pattern unless the pattern ends in $.
        Assert.Matches(values(2), request.Substring(76))
        Assert.Matches("JOB \d{6} SUBMITTED", ProgramRun.StatusMessage(screen))
    End Sub

    ''' <summary>Fills each panel with input that its check lets through.</summary>
    Private Shared Sub FillGoodInput(ByVal screen As frmReport, ByVal code As String)
        ' Only the fields each panel's check needs are set. Everything else keeps the value the
        ' panel shows when it opens, and the expected data patterns count on those values.
        Select Case code
            Case "btr100"
                screen.BTR100.qtxtReportTitle.Text = "REVERSE SEPT TRANSFERS"
                ' The date set here goes out as 20250915 after the R in the btr100 pattern.
                screen.BTR100.qdatOrigPosting.DateOnScreen = #9/15/2025#
            Case "zapepln"
                ' 4711 goes out zero-padded to six digits, 004711.
                screen.ZAPEPLN.qtxtReq.Text = "4711"
            Case "pcl100"
                screen.PCL100.qtxtReportName.Text = "ESTIMATED PAYABLES"
                ' 12 and 345 go out as six-digit 000012 and 000345, one after the other.
                screen.PCL100.qtxtRefFrom.Text = "12"
                screen.PCL100.qtxtRefTo.Text = "345"
            Case "pcl200"
                screen.PCL200.qtxtReportName.Text = "PAYMENTS SEPTEMBER"
                screen.PCL200.qdatPOFrom.DateOnScreen = #9/1/2025#
                screen.PCL200.qdatPOTo.DateOnScreen = #9/30/2025#
            Case "pcl300"
                screen.PCL300.qtxtReportName.Text = "OPEN PAYABLES"
                screen.PCL300.qtxtPayFrom.Text = "5"
                screen.PCL300.qtxtPayTo.Text = "900"
            Case "pcl400"
                screen.PCL400.qtxtReportName.Text = "PAYABLES HISTORY"
                screen.PCL400.qtxtPayFrom.Text = "7"
                screen.PCL400.qtxtPayTo.Text = "70"
            Case "pcl500"
                screen.PCL500.qtxtReportName.Text = "PAYABLES FINANCIAL"
                screen.PCL500.qcboPrintLPB.SelectedIndex = 0
                ' 10/31/2025 goes out as 103125.
                screen.PCL500.qdatEx01.DateOnScreen = #10/31/2025#
            Case "pcl510"
                screen.PCL510.qtxtReportName.Text = "RECONCILIATION"
                screen.PCL510.qtxtPayFrom.Text = "1"
                screen.PCL510.qtxtPayTo.Text = "99"
                screen.PCL510.qdatFrom.DateOnScreen = #7/1/2025#
                screen.PCL510.qdatTo.DateOnScreen = #9/30/2025#
            Case "pcl920"
                screen.PCL920.qtxtInvoiceDesc.Text = "CLOSE OUT FY25 POS"
                screen.PCL920.qdatPOFrom.DateOnScreen = #7/1/2024#
                screen.PCL920.qdatPOTo.DateOnScreen = #6/30/2025#
            Case "fas070"
                screen.FAS070.qtxtReportName.Text = "FIXED ASSETS"
                screen.FAS070.qdatFrom.DateOnScreen = #7/1/2025#
                screen.FAS070.qdatTo.DateOnScreen = #6/30/2026#
                ' Site and category combos are set by position, so these indexes depend on the
                ' lists the panel loads.
                screen.FAS070.cboSiteFrom.SelectedIndex = 1
                screen.FAS070.cboSiteTo.SelectedIndex = 4
                screen.FAS070.cboCategoryFrom.SelectedIndex = 1
                screen.FAS070.cboCategoryTo.SelectedIndex = 4
                ' Typed and left: the box then shows "2,500".
                screen.FAS070.qmtbAcq.Focus()
                screen.FAS070.qmtbAcq.Text = "2500"
                screen.FAS070.qtxtReportName.Focus()
            Case "por510"
                screen.POR510.qtxtReportTitle.Text = "PO ROLLOVER"
                ' The user code CLK1 follows the padded title in the request.
                screen.POR510.qtxtUser.Text = "CLK1"
            Case "por520"
                screen.POR520.qtxtReportTitle.Text = "PO TO LIABILITIES"
                screen.POR520.qtxtUser.Text = "CLK2"
            Case "pc0100"
                screen.PC0100.qtxtReportTitle.Text = "PCARD SEPTEMBER"
                screen.PC0100.qtxtPCFrom.Text = "3"
                screen.PC0100.qtxtPCTo.Text = "30"
            Case "pv0100"
                screen.PV0100.qtxtReportTitle.Text = "PAY VOUCHERS"
                screen.PV0100.qdatFrom.DateOnScreen = #9/1/2025#
                screen.PV0100.qdatTo.DateOnScreen = #9/30/2025#
                screen.PV0100.qtxtPVFrom.Text = "10"
                screen.PV0100.qtxtPVTo.Text = "20"
            Case "tn0100"
                screen.TN0100.qtxtReportName.Text = "DUPLICATE TAX IDS"
                screen.TN0100.qcmbVendorType.SelectedIndex = 2
            Case "generic"
                screen.GENERIC.qtxtReportName.Text = "NIGHTLY EXTRACT"
                screen.GENERIC.qtbData01.Text = "RUN=FULL"
                screen.GENERIC.qtbData02.Text = "KEEP=30"
            Case "por200"
                screen.POR200.qtxtReportTitle.Text = "COMMODITY PURCHASING"
                screen.POR200.qdatFrom.DateOnScreen = #7/1/2025#
                screen.POR200.qdatTo.DateOnScreen = #9/30/2025#
                screen.POR200.qcboCommodityCode1.SelectedIndex = 2
                screen.POR200.qcboBuyerCode1.SelectedIndex = 2
            Case "por210"
                screen.POR210.qtxtReportTitle.Text = "BUYER ACTIVITY"
                screen.POR210.qdatFrom.DateOnScreen = #7/1/2025#
                screen.POR210.qdatTo.DateOnScreen = #9/30/2025#
                screen.POR210.qcboBuyerCode1.SelectedIndex = 1
            Case "pox600"
                screen.POX600.qtxtReportTitle.Text = "BOARD REPORT"
                screen.POX600.qtbPO01.Text = "123"
            Case "pox602"
                screen.POX602.qtxtReportTitle.Text = "BOARD SPLIT"
            Case "pox700"
                screen.POX700.qdatPOPrint.DateOnScreen = #10/15/2025#
            Case "pox800"
                screen.POX800.qdatPOPrint.DateOnScreen = #10/16/2025#
            Case "pox086"
                screen.POX086.qtxtReportTitle.Text = "YEAR END CANCEL"
                screen.POX086.qtxtFY.Text = "26"
        End Select
    End Sub

    ' The site picker lists the payroll locations; the sites ticked there fill the site boxes in
    ' order, and the request carries them after the print date.
    <Theory>
    <InlineData("pox700")>
    <InlineData("pox800")>
    Public Sub SitesPickedInTheSitePickerGoOutWithTheRequest(ByVal code As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf PickSitesAndSubmit, code)
    End Sub

    Private Shared Sub PickSitesAndSubmit(ByVal screen As frmReport, ByVal values As String())
        ' The If operator needs one common type, so the first branch is cast to Control. Both
        ' panels are then handled through Controls.Find.
        Dim panel As Control = If(values(0) = "pox700", CType(screen.POX700, Control), screen.POX800)
        ' Controls.Find with True also searches nested children. Indexing with (0) throws if the
        ' panel has no such control, which fails the test.
        CType(panel.Controls.Find("qbtnSiteSelect", True)(0), Button).PerformClick()
        ' Single requires exactly one picker to be open once the click returns.
        Dim picker As frmSiteSel = Application.OpenForms.OfType(Of frmSiteSel)().Single()
        For i As Integer = 0 To picker.clbSites.Items.Count - 1
            Dim site As String = picker.clbSites.Items(i).ToString
            ' Each item begins with a four-digit site and a blank. Only 0020 and 0900 are ticked,
            ' and every other box is cleared.
            picker.clbSites.SetItemChecked(i, site.StartsWith("0020 ") OrElse site.StartsWith("0900 "))
        Next
        picker.btnReturn.PerformClick()
        ' The ticked sites fill the site boxes in list order: 0020 goes into the first and 0900
        ' into the second.
        Assert.Equal("0020", panel.Controls.Find("qtxtSite01", True)(0).Text)
        Assert.Equal("0900", panel.Controls.Find("qtxtSite02", True)(0).Text)
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        ' After 31 blanks, a six-digit print date and 6 blanks, the two sites run together as
        ' 00200900, followed by blanks for the unused site boxes.
        Assert.Matches("^ {31}\d{6} {6}00200900 {32}", queue.Last().Substring(76))
    End Sub

    ' A range on the Accounts page goes out as the position of its field in the account (the
    ' second field, position 02, here), then From and To of 8 each.
    <Theory>
    <InlineData("pcl300")>
    <InlineData("pcl400")>
    <InlineData("pcl500")>
    <InlineData("pcl510")>
    <InlineData("pcl920")>
    <InlineData("fas070")>
    <InlineData("por510")>
    <InlineData("por520")>
    Public Sub AccountRangeGoesOutUnderThePositionOfItsField(ByVal code As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitAccountRange, code)
    End Sub

    Private Shared Sub SubmitAccountRange(ByVal screen As frmReport, ByVal values As String())
        FillGoodInput(screen, values(0))
        ' The account selection control is searched for under the whole report window, since each
        ' panel hosts its own copy.
        Dim accounts As ucAccountSelection = CType(screen.Controls.Find("UcAccountSelection1", True)(0), ucAccountSelection)
        ' Index 2 of the field list is the account's second field, which the request writes as
        ' position 02.
        accounts.cboFieldName1.SelectedIndex = 2
        accounts.txtRangeFrom01.Text = "0100"
        accounts.txtRangeTo01.Text = "0199"
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        ' 0100 and 0199 are each padded to 8 characters, which gives 020100    0199    after the
        ' position.
        Assert.Contains("020100    0199    ", queue.Last())
    End Sub

    ' The reprint panels launch their job themselves (the stand-in queues "REPRINT", type, district,
    ' year, batch, format, key count, keys) and tell the job number in a message box.
    <Theory>
    <InlineData("pox705", "20", "REPRINT   COD0526        0002CO0526000123CO0526000131")>
    <InlineData("pox805", "20", "REPRINT   CO 0526        0002CO0526000123CO0526000131")>
    <InlineData("pox905", "12", "REPRINT   PO 0526        0002PO0526000123PO0526000124")>
    Public Sub ReprintOfTheOrdersTickedInTheSearchResultIsQueued(ByVal code As String, ByVal searchBatch As String, ByVal request As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf ReprintTicked, code, searchBatch, request)
    End Sub

    Private Shared Sub ReprintTicked(ByVal screen As frmReport, ByVal values As String())
        Dim panel As Control = ReprintPanel(screen, values(0))
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' The batch number here only filters the search. All the orders found are then ticked,
        ' while the batch box for the job itself stays empty.
        panel.Controls.Find("txtSearchBNum", True)(0).Text = values(1)
        CType(panel.Controls.Find("btnSearch", True)(0), Button).PerformClick()
        CType(panel.Controls.Find("tsGrid", True)(0), ToolStrip).Items("tsbSelectAll").PerformClick()
        ' The job number arrives in a message box that is answered automatically, and its text is
        ' collected here.
        Dim shown As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        ' The whole queued request is compared, so the width and padding of every field are
        ' checked.
        Assert.Equal(values(2), queue.Last())
        ' The job number must equal the queue length after the submit, written as six digits: a
        ' seventh entry gives "Job launched: 000007".
        Assert.Contains(shown, Function(t) t.Contains("Job launched: " & queue.Length.ToString("000000")))
    End Sub

    <Fact>
    Public Sub ReprintByBatchNumberSendsTheBatchAndSpecialFormat()
        ProgramRun.Run(Of frmReport)("input-file=pox905", AddressOf ReprintBatch)
    End Sub

    Private Shared Sub ReprintBatch(ByVal screen As frmReport)
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' Batch 12 and format A1 fill their fields in the request, and with no orders ticked the
        ' key count is 0000.
        screen.POX905.txtBatchNo.Text = "12"
        screen.POX905.txtFormat.Text = "A1"
        ' The launch message box is answered, but its text is not checked here.
        ProgramRun.AnswerNextMessageBox()
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        Assert.Equal("REPRINT   PO 052612    A10000", queue.Last())
    End Sub

    <Theory>
    <InlineData("pox705", "", False, "You must enter a Batch Number or select a Purchase Order")>
    <InlineData("pox805", "", False, "You must enter a Batch Number or select a Purchase Order")>
    <InlineData("pox905", "", False, "You must enter a Batch Number or select a Purchase Order")>
    <InlineData("pox705", "20", True, "You can only run the report by using a Batch Number or by selecting Purchase Orders")>
    <InlineData("pox805", "20", True, "You can only run the report by using a Batch Number or by selecting Purchase Orders")>
    <InlineData("pox905", "12", True, "You can only run the report by using a Batch Number or by selecting Purchase Orders")>
    Public Sub ReprintNeedsEitherABatchNumberOrTickedOrdersNotBoth(ByVal code As String, ByVal batch As String, ByVal tick As Boolean, ByVal message As String)
        ' The Boolean travels through values as text and is read back with CBool.
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf ReprintRefused, code, batch, tick.ToString, message)
    End Sub

    Private Shared Sub ReprintRefused(ByVal screen As frmReport, ByVal values As String())
        Dim panel As Control = ReprintPanel(screen, values(0))
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' Only the cases that give both a batch and orders search for orders and tick them.
        If CBool(values(2)) Then
            panel.Controls.Find("txtSearchBNum", True)(0).Text = values(1)
            CType(panel.Controls.Find("btnSearch", True)(0), Button).PerformClick()
            CType(panel.Controls.Find("tsGrid", True)(0), ToolStrip).Items("tsbSelectAll").PerformClick()
        End If
        ' The batch box gets values(1) in every case: empty when nothing is given, and the same
        ' number as the search when both are given.
        panel.Controls.Find("txtBatchNo", True)(0).Text = values(1)
        Dim shown As List(Of String) = ProgramRun.AnswerNextMessageBox()
        screen.tlStrpBttnSubmit.PerformClick()
        ' The refusal is shown in a message box, not in the status bar.
        Assert.Contains(shown, Function(t) t.Contains(values(3)))
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

    ''' <summary>
    ''' Any code other than pox705 or pox805 returns the pox905 panel.
    ''' </summary>
    Private Shared Function ReprintPanel(ByVal screen As frmReport, ByVal code As String) As Control
        Select Case code
            Case "pox705" : Return screen.POX705
            Case "pox805" : Return screen.POX805
            Case Else : Return screen.POX905
        End Select
    End Function

    ' Each case starts from the panel as it opens, fills what the check needs to reach the rule,
    ' then breaks the rule.
    <Theory>
    <InlineData("btr100", "no run mode", "You must select Run Mode.")>
    <InlineData("btr100", "no create-as status", "You must select Create BT As.")>
    <InlineData("zapepln", "no requisition", "'Req' number required")>
    <InlineData("zapepln", "requisition out of range", "'Req' number must be in range 1 to 999999")>
    <InlineData("pcl100", "PO range reversed", "'From' PO must be before 'To' PO")>
    <InlineData("pcl100", "no sort", "You must select Sort Option.")>
    <InlineData("pcl200", "dates reversed", "Second Date in range must come later than first Date.")>
    <InlineData("pcl200", "batch range reversed", "'From' Batch must be before 'To' Batch")>
    <InlineData("pcl300", "no exclude choice", "You must select Exclude value.")>
    <InlineData("pcl300", "account range without a field", "A field is required for range 1.")>
    <InlineData("pcl400", "no select-accounts choice", "You must select Select Accounts value.")>
    <InlineData("pcl400", "payable range reversed", "'From' Payable must be before 'To' Payable")>
    <InlineData("pcl500", "no select-accounts choice", "You must select Select Accounts value.")>
    <InlineData("pcl510", "dates reversed", "Second Date in range must come later than first Date.")>
    <InlineData("pcl920", "no invoice description", "You must enter a description in the Invoice Desc field.")>
    <InlineData("pcl920", "no PO from date", "PO From Date is a required field.")>
    <InlineData("pcl920", "PO dates reversed", "PO To Date must come later than PO From Date.")>
    <InlineData("fas070", "account range reversed", "From may not be greater than To")>
    <InlineData("por510", "no update choice", "You must select Update value.")>
    <InlineData("por520", "no fiscal-year choice", "You must select Fiscal Year Update value.")>
    <InlineData("pc0100", "PC range reversed", "'From' PC must be before 'To' PC")>
    <InlineData("pv0100", "PV number not numeric", "'From PV' must be numeric")>
    <InlineData("pv0100", "to date without from date", "From date is required when To date is entered")>
    <InlineData("tn0100", "no vendor type", "You must select Vendor Type.")>
    <InlineData("por200", "to date cleared", "To date is required when From date is entered")>
    <InlineData("por210", "dollar range reversed", "From may not be greater than To")>
    <InlineData("por210", "no sort type", "You must select Sort Type.")>
    <InlineData("pox600", "excluded PO not numeric", "'PO Number' must be numeric")>
    <InlineData("pox602", "no report type", "You must select Report Type.")>
    <InlineData("pox700", "line-up count not a digit", "'Line Up' must be numeric")>
    <InlineData("pox800", "line-up count not a digit", "'Line Up' must be numeric")>
    <InlineData("pox086", "fiscal year not numeric", "'Fiscal Year' must be numeric")>
    <InlineData("pox086", "cancel without a post date", "Cancellation Post Date is required to cancel.")>
    Public Sub WrongInputIsStoppedWithAMessageAndNothingIsQueued(ByVal code As String, ByVal rule As String, ByVal message As String)
        ProgramRun.Run(Of frmReport)("input-file=" & code, AddressOf SubmitWrongInput, code, rule, message)
    End Sub

    Private Shared Sub SubmitWrongInput(ByVal screen As frmReport, ByVal values As String())
        Dim before As Integer = ProgramRun.JobQueue().Length
        ' BreakRule starts from the panel as it opens, not from FillGoodInput. A rule is reached
        ' only if the opening values pass every check that runs before it.
        BreakRule(screen, values(0), values(1))
        screen.tlStrpBttnSubmit.PerformClick()
        Assert.Equal(values(2), ProgramRun.StatusMessage(screen))
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

    Private Shared Sub BreakRule(ByVal screen As frmReport, ByVal code As String, ByVal rule As String)
        ' The code and the rule name are joined into one key. A key that no case handles throws,
        ' so a misspelt InlineData fails instead of submitting a panel with no rule broken.
        Select Case code & ": " & rule
            Case "btr100: no run mode"
                ' SelectedIndex -1 leaves a combo with no choice, which the required-choice checks
                ' refuse.
                screen.BTR100.qcboRunMode.SelectedIndex = -1
            Case "btr100: no create-as status"
                screen.BTR100.qcboCreateBTAs.SelectedIndex = -1
            Case "zapepln: no requisition"
                screen.ZAPEPLN.qtxtReq.Text = ""
            Case "zapepln: requisition out of range"
                ' 1000000 is one past the upper limit of 999999 named in the message.
                screen.ZAPEPLN.qtxtReq.Text = "1000000"
            Case "pcl100: PO range reversed"
                screen.PCL100.qtxtRefFrom.Text = "500"
                screen.PCL100.qtxtRefTo.Text = "20"
            Case "pcl100: no sort"
                screen.PCL100.qcboSortBy.SelectedIndex = -1
            Case "pcl200: dates reversed"
                screen.PCL200.qdatPOFrom.DateOnScreen = #10/1/2025#
                screen.PCL200.qdatPOTo.DateOnScreen = #9/1/2025#
            Case "pcl200: batch range reversed"
                screen.PCL200.qtxtBatchFrom.Text = "40"
                screen.PCL200.qtxtBatchTo.Text = "4"
            Case "pcl300: no exclude choice"
                screen.PCL300.qcboExclude.SelectedIndex = -1
            Case "pcl300: account range without a field"
                ' A range is typed with no field chosen for range 1.
                screen.PCL300.UcAccountSelection1.txtRangeFrom01.Text = "100"
                screen.PCL300.UcAccountSelection1.txtRangeTo01.Text = "200"
            Case "pcl400: no select-accounts choice"
                screen.PCL400.qcboSelAccts.SelectedIndex = -1
            Case "pcl400: payable range reversed"
                screen.PCL400.qtxtPayFrom.Text = "9"
                screen.PCL400.qtxtPayTo.Text = "8"
            Case "pcl500: no select-accounts choice"
                screen.PCL500.qcboSelAccts.SelectedIndex = -1
            Case "pcl510: dates reversed"
                screen.PCL510.qdatFrom.DateOnScreen = #9/30/2025#
                screen.PCL510.qdatTo.DateOnScreen = #7/1/2025#
            Case "pcl920: no invoice description"
                ' Both PO dates are valid and in order, leaving the empty description as the only
                ' fault.
                screen.PCL920.qdatPOFrom.DateOnScreen = #7/1/2024#
                screen.PCL920.qdatPOTo.DateOnScreen = #6/30/2025#
            Case "pcl920: no PO from date"
                ' The description and the To date are set, leaving the From date empty.
                screen.PCL920.qtxtInvoiceDesc.Text = "CLOSE OUT"
                screen.PCL920.qdatPOTo.DateOnScreen = #6/30/2025#
            Case "pcl920: PO dates reversed"
                screen.PCL920.qtxtInvoiceDesc.Text = "CLOSE OUT"
                screen.PCL920.qdatPOFrom.DateOnScreen = #6/30/2025#
                screen.PCL920.qdatPOTo.DateOnScreen = #7/1/2024#
            Case "fas070: account range reversed"
                With screen.FAS070.UcAccountSelection1
                    ' A field is chosen so that the reversed range is the only fault.
                    .cboFieldName1.SelectedIndex = 1
                    .txtRangeFrom01.Text = "200"
                    .txtRangeTo01.Text = "100"
                End With
            Case "por510: no update choice"
                screen.POR510.qcboUpdate.SelectedIndex = -1
            Case "por520: no fiscal-year choice"
                screen.POR520.qcboFYUpdate.SelectedIndex = -1
            Case "pc0100: PC range reversed"
                screen.PC0100.qtxtPCFrom.Text = "30"
                screen.PC0100.qtxtPCTo.Text = "3"
            Case "pv0100: PV number not numeric"
                ' 1A fails the numeric check on the From number.
                screen.PV0100.qtxtPVFrom.Text = "1A"
            Case "pv0100: to date without from date"
                ' Only the To date is set, and the From date stays empty.
                screen.PV0100.qdatTo.DateOnScreen = #9/30/2025#
            Case "tn0100: no vendor type"
                screen.TN0100.qcmbVendorType.SelectedIndex = -1
            Case "por200: to date cleared"
                ' ClearDate empties the To date while From keeps the value the panel opens with.
                screen.POR200.qdatTo.ClearDate()
            Case "por210: dollar range reversed"
                screen.POR210.qmbDollarFrom2.Text = "5000"
                screen.POR210.qmbDollarTo2.Text = "500"
            Case "por210: no sort type"
                screen.POR210.qcboSortType.SelectedIndex = -1
            Case "pox600: excluded PO not numeric"
                ' 12-4 contains a dash, so the third excluded PO fails the numeric check.
                screen.POX600.qtbPO03.Text = "12-4"
            Case "pox602: no report type"
                screen.POX602.qcboReportType.SelectedIndex = -1
            Case "pox700: line-up count not a digit"
                screen.POX700.qtxtLineUp.Text = "X"
            Case "pox800: line-up count not a digit"
                screen.POX800.qtxtLineUp.Text = "Q"
            Case "pox086: fiscal year not numeric"
                ' 2X fails the numeric check on the fiscal year.
                screen.POX086.qtxtFY.Text = "2X"
            Case "pox086: cancel without a post date"
                ' Mode index 1 asks to cancel while no post date is entered.
                screen.POX086.qcboMode.SelectedIndex = 1
            Case Else
                Throw New ArgumentException("no such case: " & code & ": " & rule)
        End Select
    End Sub

    ' Save preset, Clear, Retrieve preset through the toolbar: the values entered come back.
    <Theory>
    <InlineData("btr100")>
    <InlineData("pcl200")>
    <InlineData("pcl510")>
    <InlineData("por210")>
    <InlineData("pox700")>
    <InlineData("pox086")>
    <InlineData("generic input-file-orig=gen900")>
    Public Sub SavedPresetComesBackAfterClear(ByVal commandLine As String)
        ' Only the first word of the command line picks the fields, so the generic case started
        ' with input-file-orig=gen900 uses the generic panel's fields.
        ProgramRun.Run(Of frmReport)("input-file=" & commandLine, AddressOf PresetRoundTrip, commandLine.Split(" "c)(0))
    End Sub

    Private Shared Sub PresetRoundTrip(ByVal screen As frmReport, ByVal values As String())
        Dim fields As Control() = PresetFields(screen, values(0))
        Dim entered As String() = PresetValues(values(0))
        ' fields and entered are parallel: entry i of PresetValues is set into control i of
        ' PresetFields.
        For i As Integer = 0 To fields.Length - 1
            SetValue(fields(i), entered(i))
        Next
        screen.tlStrpBttnSave.PerformClick()
        screen.tlStrpBttnClear.PerformClick()
        For i As Integer = 0 To fields.Length - 1
            ' Every value must differ after Clear. Otherwise Retrieve could pass without restoring
            ' anything, so each entered value has to differ from what Clear leaves.
            Assert.NotEqual(entered(i), ValueOf(fields(i)))
        Next
        screen.tlStrpBttnRetrieve.PerformClick()
        For i As Integer = 0 To fields.Length - 1
            ' Retrieve must restore each value exactly, read back in the same encoding that
            ' SetValue takes.
            Assert.Equal(entered(i), ValueOf(fields(i)))
        Next
    End Sub

    ''' <summary>
    ''' The fields mix text boxes, combos and date pickers, including fields of the account
    ''' selection control for pcl510.
    ''' </summary>
    Private Shared Function PresetFields(ByVal screen As frmReport, ByVal code As String) As Control()
        Select Case code
            Case "btr100"
                With screen.BTR100
                    Return New Control() {.qtxtReportTitle, .qcboRunMode, .qdatOrigPosting, .qtxtOrigDesc, .qcboTransStatus, .qdatReversal, .qcboCreateBTAs}
                End With
            Case "pcl200"
                With screen.PCL200
                    Return New Control() {.qtxtReportName, .qdatPOFrom, .qdatPOTo, .qtxtPayFrom, .qcboSortBy, .qcboBatchStatus, .qtxtBatchTo}
                End With
            Case "pcl510"
                With screen.PCL510
                    Return New Control() {.qtxtReportName, .qtxtPayFrom, .qdatFrom, .qdatTo, .UcAccountSelection1.cboFieldName2, .UcAccountSelection1.txtRangeFrom02, .UcAccountSelection1.txtRangeTo02}
                End With
            Case "por210"
                With screen.POR210
                    Return New Control() {.qtxtReportTitle, .qcboSort, .qcboSortType, .qdatFrom, .qmbDollarFrom1, .qmbDollarTo1}
                End With
            Case "pox700"
                With screen.POX700
                    Return New Control() {.qdatPOPrint, .qtxtLineUp, .qtxtBuyr02, .qtxtReq01, .qtxtPO05, .qtxtType10, .qtxtSite03}
                End With
            Case "pox086"
                With screen.POX086
                    Return New Control() {.qtxtReportTitle, .qcboSort, .qcboMode, .qcboCancelType, .qtxtFY, .qtxtSite02, .qdatCancelPost}
                End With
            Case Else
                Return New Control() {screen.GENERIC.qtxtReportName}
        End Select
    End Function

    ''' <summary>Values for PresetFields, in order: text, a combo's position as "#n", a date as "d:M/d/yyyy".</summary>
    Private Shared Function PresetValues(ByVal code As String) As String()
        ' Each array has exactly as many entries as PresetFields returns for the same code, in the
        ' same order. A shorter array would throw IndexOutOfRangeException in the loop.
        Select Case code
            Case "btr100" : Return {"REVERSE OCTOBER", "#1", "d:10/1/2025", "OCT TRANSFERS", "#2", "d:10/31/2025", "#1"}
            Case "pcl200" : Return {"PAID IN OCTOBER", "d:10/1/2025", "d:10/31/2025", "120", "#3", "#4", "77"}
            Case "pcl510" : Return {"RECON OCTOBER", "5", "d:10/1/2025", "d:10/31/2025", "#1", "10", "20"}
            Case "por210" : Return {"BUYERS FY26", "#6", "#1", "d:8/1/2025", "100", "999"}
            Case "pox700" : Return {"d:11/3/2025", "3", "B2", "4711", "123", "TY", "0010"}
            Case "pox086" : Return {"CANCEL FY25", "#3", "#1", "#2", "25", "0020", "d:6/30/2025"}
            Case Else : Return {"WEEKLY EXTRACT"}
        End Select
    End Function

    Private Shared Sub SetValue(ByVal field As Control, ByVal value As String)
        If value.StartsWith("#") Then
            ' #3 sets SelectedIndex 3. The index must exist in the combo's list, or setting it
            ' throws.
            CType(field, ComboBox).SelectedIndex = CInt(value.Substring(1))
        ElseIf value.StartsWith("d:") Then
            ' The date is parsed with the invariant culture, so d:10/1/2025 means October 1
            ' whatever the machine's settings.
            CType(field, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen = Date.Parse(value.Substring(2), Globalization.CultureInfo.InvariantCulture)
        Else
            ' Anything else, masked boxes included, is set as plain text.
            field.Text = value
        End If
    End Sub

    Private Shared Function ValueOf(ByVal field As Control) As String
        ' A combo reads back as # followed by its index, which is -1 when nothing is chosen.
        If TypeOf field Is ComboBox Then Return "#" & CType(field, ComboBox).SelectedIndex.ToString
        If TypeOf field Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
            ' Dates read back in M/d/yyyy without leading zeros, so a value must be written as
            ' d:10/1/2025, not d:10/01/2025, or it never compares equal.
            Return "d:" & CType(field, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture)
        End If
        Return field.Text
    End Function

End Class

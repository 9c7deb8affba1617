Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ' The Retrieve<X> routines that the Retrieve Preset handler (frmReport.MenuHandlers.vb) and
    ' RetrieveReportParms (frmReport.RetrieveReportParms.vb) call. Each reads back the tags that its Save<X> twin
    ' stores, under the same report id, into the same fields. When GetBulkTags returns False no
    ' preset exists and every field keeps its current value. Dates are put back through
    ' DateOnScreen, which also ticks the check box of a picker that shows one; a blank date
    ' clears the picker. A district combo, and the fields that security locks, are only restored
    ' while enabled, so a preset never moves a user off the district or options the panel allows.

    ''' <summary>
    ''' Reads back what SaveBTR100 (frmReport.SaveReportParms.vb) stores. The three combos were stored as the
    ''' first character of their item, so the item that starts with it is selected; the dates were
    ''' stored as the pickers' text.
    ''' </summary>
    Private Sub RetrieveBTR100()
        ' Every Retrieve routine here passes the same two fixed key parts, "00" and "0001", with
        ' PresetSystem, so only the report id, here "BTR100", tells one panel's preset from
        ' another's. The Save twin has to use the same id for this lookup to find anything.
        If Preset.GetBulkTags(PresetSystem, "BTR100", "00", "0001") Then
            With BTR100
                ' Text boxes take the stored string exactly as it comes back, with no trimming or
                ' length check, so the title shows whatever was saved, including an empty title.
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepName", "")
                ' This combo is matched through SelectItemByString on its stored text, not set by
                ' position as the PCL and GL panels' combos are, so the choice depends on the
                ' items' text rather than on their order in the list.
                SelectItemByString(.qcboRunMode, Preset.BulkTagsValue("RunMode", ""), True, True, -1)
                ' A blank or unreadable date, as a cleared picker saves, clears the picker.
                If IsDate(Preset.BulkTagsValue("OrigDate", "")) Then .qdatOrigPosting.DateOnScreen = CDate(Preset.BulkTagsValue("OrigDate", "")) _
                Else .qdatOrigPosting.ClearDate()
                ' The original description is plain text and goes back unchanged; a blank stored
                ' value blanks the box.
                .qtxtOrigDesc.Text = Preset.BulkTagsValue("OrigDesc", "")
                ' The transaction status combo uses the same SelectItemByString call and arguments
                ' as the run mode combo, so the same matching rule applies to it.
                SelectItemByString(.qcboTransStatus, Preset.BulkTagsValue("TrnsStat", ""), True, True, -1)
                ' IsDate runs before CDate, so CDate only ever sees text it can convert and cannot
                ' throw here. Both follow the current culture's date settings, so picker text
                ' saved under one culture can fail IsDate under another, and the picker is then
                ' cleared instead. Each date tag is read twice, once for the test and once for the
                ' conversion.
                If IsDate(Preset.BulkTagsValue("AudtDate", "")) Then .qdatAuditDate.DateOnScreen = CDate(Preset.BulkTagsValue("AudtDate", "")) _
                Else .qdatAuditDate.ClearDate()
                ' The reversal date follows the same IsDate-then-CDate pattern, so an unreadable
                ' value clears this picker without affecting the two dates before it.
                If IsDate(Preset.BulkTagsValue("RvslDate", "")) Then .qdatReversal.DateOnScreen = CDate(Preset.BulkTagsValue("RvslDate", "")) _
                Else .qdatReversal.ClearDate()
                ' The posting description is restored as plain text after all three dates,
                ' independent of whether any of them was cleared.
                .qtxtPostDesc.Text = Preset.BulkTagsValue("PostDesc", "")
                ' The third combo matched by text, handled exactly like the run mode and status
                ' combos above.
                SelectItemByString(.qcboCreateBTAs, Preset.BulkTagsValue("CreatAs", ""), True, True, -1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the report name, the Payable range and two position-based combos, then hands the
    ''' Sorts and Accounts pages to the shared routines, which read their own tags from the preset
    ''' loaded by this method's GetBulkTags call.
    ''' </summary>
    Private Sub RetrievePCL300()
        If Preset.GetBulkTags(PresetSystem, "PCL300", "00", "0001") Then
            With PCL300
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                ' The Payable ends go back as raw text. They are only converted and compared when
                ' CheckPCL300 runs, so a preset can restore a From greater than its To, and the
                ' report is then stopped by that check, not here.
                .qtxtPayFrom.Text = Preset.BulkTagsValue("PayFrom", "")
                .qtxtPayTo.Text = Preset.BulkTagsValue("PayTo", "")
                ' SelectedIndex restores the combo by position, so a stored "2" picks the third
                ' item. CInt needs numeric text and the index must lie between -1 and the item
                ' count less one; anything else raises an exception that this routine does not
                ' catch, so every field after this line keeps its old value.
                .qcboSortBy.SelectedIndex = CInt(Preset.BulkTagsValue("SortBy", ""))
                ' The Exclude combo is the second field CheckPCL300 requires, and it is restored
                ' by position just like the sort option, with the same need for a numeric,
                ' in-range value.
                .qcboExclude.SelectedIndex = CInt(Preset.BulkTagsValue("Exclude", ""))
                ' RetrieveSorts and RetrieveAccountSelection call no GetBulkTags of their own.
                ' They read whatever tags are currently loaded, so they pick up PCL300's values
                ' only because they run inside this If block, after the lookup above has
                ' succeeded.
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Mirrors RetrievePCL300 tag for tag, except that the second combo is the Select Accounts
    ''' option under the "SelAccts" tag instead of the Exclude option.
    ''' </summary>
    Private Sub RetrievePCL400()
        If Preset.GetBulkTags(PresetSystem, "PCL400", "00", "0001") Then
            With PCL400
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                .qtxtPayFrom.Text = Preset.BulkTagsValue("PayFrom", "")
                .qtxtPayTo.Text = Preset.BulkTagsValue("PayTo", "")
                ' As in PCL300, the sort option goes back by position; if the combo's item order
                ' differs from the order at save time, a different sort is selected without any
                ' error.
                .qcboSortBy.SelectedIndex = CInt(Preset.BulkTagsValue("SortBy", ""))
                ' Select Accounts is a required field in CheckPCL400, so a preset that restores a
                ' real item here lets that check pass without the user choosing it again.
                .qcboSelAccts.SelectedIndex = CInt(Preset.BulkTagsValue("SelAccts", ""))
                ' Sorts and then Accounts are restored last, after every field of the panel
                ' itself, in the same order as PCL300.
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the report name, two position-based combos, six extract-date pickers read from
    ''' "ExDate1" to "ExDate6", and then the Sorts and Accounts pages.
    ''' </summary>
    Private Sub RetrievePCL500()
        ' The print option goes back before the extract dates, so its change handler has enabled
        ' or disabled the dates before they are set.
        If Preset.GetBulkTags(PresetSystem, "PCL500", "00", "0001") Then
            ' str holds each date tag once, so every tag is read a single time and then both
            ' tested and converted from that same value, unlike the IsDate pattern in
            ' RetrieveBTR100, which reads each date tag twice.
            Dim str As String
            With PCL500
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                ' Select Accounts is restored before the print option. CheckPCL500 tests them in
                ' this same order, so the first required combo is also the first restored.
                .qcboSelAccts.SelectedIndex = CInt(Preset.BulkTagsValue("SelAccts", ""))
                .qcboPrintLPB.SelectedIndex = CInt(Preset.BulkTagsValue("PrintLPB", ""))
                ' Each extract date is stored as an eight-character digit string, not as picker
                ' text, so it is converted through getDateFromCCYYMMDDString rather than CDate.
                str = Preset.BulkTagsValue("ExDate1", "")
                ' AndAlso skips the length test when IsNumeric fails, and IsNumeric(Nothing) is
                ' False, so str.Length is never read on a missing value. An eight-digit string
                ' goes to getDateFromCCYYMMDDString; a blank or seven-digit value fails a test and
                ' clears the picker instead.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx01.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx01.ClearDate()
                str = Preset.BulkTagsValue("ExDate2", "")
                ' Each of the six pickers is tested on its own, so one bad or blank extract date
                ' clears only that picker and the remaining dates still load.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx02.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx02.ClearDate()
                str = Preset.BulkTagsValue("ExDate3", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx03.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx03.ClearDate()
                str = Preset.BulkTagsValue("ExDate4", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx04.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx04.ClearDate()
                str = Preset.BulkTagsValue("ExDate5", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx05.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx05.ClearDate()
                str = Preset.BulkTagsValue("ExDate6", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatEx06.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatEx06.ClearDate()
                ' Sorts come before Accounts, and both come after every extract date, so all panel
                ' fields are in place before the shared pages are filled.
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Has no Sorts page, so only the Accounts page follows the date range. Its "DateFrom" and
    ''' "DateTo" tags share names with other panels without clashing, because each preset is loaded
    ''' under its own report id.
    ''' </summary>
    Private Sub RetrievePCL510()
        If Preset.GetBulkTags(PresetSystem, "PCL510", "00", "0001") Then
            Dim str As String
            With PCL510
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                ' The Payable range is restored as text, and CheckPCL510 checks it before anything
                ' else, so a reversed stored range stops the run at that first check.
                .qtxtPayFrom.Text = Preset.BulkTagsValue("PayFrom", "")
                .qtxtPayTo.Text = Preset.BulkTagsValue("PayTo", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                ' A From date after the To date is restored exactly as stored; CheckPCL510
                ' enforces the order only when the report is run, after the Payable range passes.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatTo.ClearDate()
                ' The Accounts page is the last thing restored; CheckPCL510 reaches its
                ' ValidateRanges only when both the Payable range and the dates are in order.
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores four site and category combos by position, the date range, a minimum value, a
    ''' detail format combo, then Sorts and Accounts, in that order.
    ''' </summary>
    Private Sub RetrieveFAS070()
        If Preset.GetBulkTags(PresetSystem, "FAS070", "00", "0001") Then
            Dim str As String
            With FAS070
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                ' Each of the four range combos is restored independently by position, so a preset
                ' can put a From site after a To site. CheckFAS070 compares only the dates and the
                ' account ranges, never these combos.
                .cboSiteFrom.SelectedIndex = CInt(Preset.BulkTagsValue("SiteFrom", ""))
                .cboSiteTo.SelectedIndex = CInt(Preset.BulkTagsValue("SiteTo", ""))
                .cboCategoryFrom.SelectedIndex = CInt(Preset.BulkTagsValue("CatFrom", ""))
                .cboCategoryTo.SelectedIndex = CInt(Preset.BulkTagsValue("CatTo", ""))
                ' The dates follow the site and category combos, so a failed CInt on any of those
                ' four combos leaves both pickers with their earlier values.
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatTo.ClearDate()
                ' The minimum value is written as text; it is not converted or range-checked in
                ' this routine.
                .qmtbAcq.Text = Preset.BulkTagsValue("MinValue", "")
                ' The detail format is the last position-based combo before the shared pages; if
                ' its conversion fails, neither Sorts nor Accounts is restored.
                .qcboDetailFormat.SelectedIndex = CInt(Preset.BulkTagsValue("DtlFmt", ""))
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a user name, the Update and Fiscal Year Update combos by position, and
    ''' the Accounts page. RetrievePOR520 runs the same lines under its own report id.
    ''' </summary>
    Private Sub RetrievePOR510()
        If Preset.GetBulkTags(PresetSystem, "POR510", "00", "0001") Then
            With POR510
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")
                .qtxtUser.Text = Preset.BulkTagsValue("User", "")
                ' These two combos are the fields CheckPOR510 requires, in the same order, so a
                ' preset that stores valid positions for both lets the run reach the account range
                ' check directly.
                .qcboUpdate.SelectedIndex = CInt(Preset.BulkTagsValue("Update", ""))
                .qcboFYUpdate.SelectedIndex = CInt(Preset.BulkTagsValue("FYUpdate", ""))
                ' No Sorts page exists for this panel, so only the Accounts page follows the
                ' combos.
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Identical to RetrievePOR510 apart from the panel and the report id "POR520", so the two
    ''' panels keep separate presets even though their tags share names.
    ''' </summary>
    Private Sub RetrievePOR520()
        If Preset.GetBulkTags(PresetSystem, "POR520", "00", "0001") Then
            With POR520
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")
                .qtxtUser.Text = Preset.BulkTagsValue("User", "")
                .qcboUpdate.SelectedIndex = CInt(Preset.BulkTagsValue("Update", ""))
                .qcboFYUpdate.SelectedIndex = CInt(Preset.BulkTagsValue("FYUpdate", ""))
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Has no title field. It restores the invoice description, the two PO dates and the Accounts
    ''' page, which are the fields CheckPCL920 tests.
    ''' </summary>
    Private Sub RetrievePCL920()
        If Preset.GetBulkTags(PresetSystem, "PCL920", "00", "0001") Then
            Dim str As String
            With PCL920
                ' The description is restored as stored; CheckPCL920 trims it, so a stored value
                ' of spaces alone is still reported as missing when the report runs.
                .qtxtInvoiceDesc.Text = Preset.BulkTagsValue("InvDesc", "")
                str = Preset.BulkTagsValue("POFrom", "")
                ' DateOnScreen ticks the picker's check box, and Checked is what CheckPCL920 tests
                ' for a required PO date, so both dates restored from a valid preset pass the
                ' required-field tests.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPOFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPOFrom.ClearDate()
                str = Preset.BulkTagsValue("POTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPOTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPOTo.ClearDate()
                ' The Accounts page is restored last; CheckPCL920 only validates its ranges after
                ' the description and both dates pass.
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores one print date and a fixed grid of text boxes: five buyers, five requisitions, five
    ''' POs, ten types and ten sites, each under its own two-digit tag.
    ''' </summary>
    Private Sub RetrievePOX800()
        If Preset.GetBulkTags(PresetSystem, "POX800", "00", "0001") Then
            Dim str As String
            With POX800
                str = Preset.BulkTagsValue("POPrint", "")
                ' The print date is the only converted field here; every other field on this panel
                ' is plain text.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPOPrint.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPOPrint.ClearDate()
                .qtxtLineUp.Text = Preset.BulkTagsValue("LineUp", "")
                .qtxtFormat.Text = Preset.BulkTagsValue("Format", "")
                ' Buyer tags run "Buyr01" to "Buyr05", and the digits of each tag match the digits
                ' of its control name. A new row needs both a control and a tag with the same
                ' number, here and in the save routine.
                .qtxtBuyr01.Text = Preset.BulkTagsValue("Buyr01", "")
                .qtxtBuyr02.Text = Preset.BulkTagsValue("Buyr02", "")
                .qtxtBuyr03.Text = Preset.BulkTagsValue("Buyr03", "")
                .qtxtBuyr04.Text = Preset.BulkTagsValue("Buyr04", "")
                .qtxtBuyr05.Text = Preset.BulkTagsValue("Buyr05", "")
                ' The requisition, PO, type and site groups follow the same pairing of control
                ' digits and tag digits, with five, five, ten and ten members respectively.
                .qtxtReq01.Text = Preset.BulkTagsValue("Req01", "")
                .qtxtReq02.Text = Preset.BulkTagsValue("Req02", "")
                .qtxtReq03.Text = Preset.BulkTagsValue("Req03", "")
                .qtxtReq04.Text = Preset.BulkTagsValue("Req04", "")
                .qtxtReq05.Text = Preset.BulkTagsValue("Req05", "")
                .qtxtPO01.Text = Preset.BulkTagsValue("PO01", "")
                .qtxtPO02.Text = Preset.BulkTagsValue("PO02", "")
                .qtxtPO03.Text = Preset.BulkTagsValue("PO03", "")
                .qtxtPO04.Text = Preset.BulkTagsValue("PO04", "")
                .qtxtPO05.Text = Preset.BulkTagsValue("PO05", "")
                ' The type boxes are restored one by one with no check between them, so gaps, such
                ' as a blank Type03 between filled ones, come back exactly as saved.
                .qtxtType01.Text = Preset.BulkTagsValue("Type01", "")
                .qtxtType02.Text = Preset.BulkTagsValue("Type02", "")
                .qtxtType03.Text = Preset.BulkTagsValue("Type03", "")
                .qtxtType04.Text = Preset.BulkTagsValue("Type04", "")
                .qtxtType05.Text = Preset.BulkTagsValue("Type05", "")
                .qtxtType06.Text = Preset.BulkTagsValue("Type06", "")
                .qtxtType07.Text = Preset.BulkTagsValue("Type07", "")
                .qtxtType08.Text = Preset.BulkTagsValue("Type08", "")
                .qtxtType09.Text = Preset.BulkTagsValue("Type09", "")
                .qtxtType10.Text = Preset.BulkTagsValue("Type10", "")
                .qtxtSite01.Text = Preset.BulkTagsValue("Site01", "")
                .qtxtSite02.Text = Preset.BulkTagsValue("Site02", "")
                .qtxtSite03.Text = Preset.BulkTagsValue("Site03", "")
                .qtxtSite04.Text = Preset.BulkTagsValue("Site04", "")
                .qtxtSite05.Text = Preset.BulkTagsValue("Site05", "")
                .qtxtSite06.Text = Preset.BulkTagsValue("Site06", "")
                .qtxtSite07.Text = Preset.BulkTagsValue("Site07", "")
                .qtxtSite08.Text = Preset.BulkTagsValue("Site08", "")
                .qtxtSite09.Text = Preset.BulkTagsValue("Site09", "")
                .qtxtSite10.Text = Preset.BulkTagsValue("Site10", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' POX705, POX805 and POX905 read the same four tags into identically named boxes; only the
    ''' report id differs, so each panel keeps its own preset.
    ''' </summary>
    Private Sub RetrievePOX705()
        If Preset.GetBulkTags(PresetSystem, "POX705", "00", "0001") Then
            With POX705
                ' No field here is converted: the batch number, format and search values go back
                ' as text, and a blank stored value blanks its box.
                .txtBatchNo.Text = Preset.BulkTagsValue("BatchNo", "")
                .txtFormat.Text = Preset.BulkTagsValue("Format", "")
                .txtSearchPONum.Text = Preset.BulkTagsValue("SrchPO", "")
                .txtSearchBNum.Text = Preset.BulkTagsValue("SrchBtch", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same four tags and boxes as RetrievePOX705, under the id "POX805".
    ''' </summary>
    Private Sub RetrievePOX805()
        If Preset.GetBulkTags(PresetSystem, "POX805", "00", "0001") Then
            With POX805
                .txtBatchNo.Text = Preset.BulkTagsValue("BatchNo", "")
                .txtFormat.Text = Preset.BulkTagsValue("Format", "")
                .txtSearchPONum.Text = Preset.BulkTagsValue("SrchPO", "")
                .txtSearchBNum.Text = Preset.BulkTagsValue("SrchBtch", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same four tags and boxes as RetrievePOX705, under the id "POX905".
    ''' </summary>
    Private Sub RetrievePOX905()
        If Preset.GetBulkTags(PresetSystem, "POX905", "00", "0001") Then
            With POX905
                .txtBatchNo.Text = Preset.BulkTagsValue("BatchNo", "")
                .txtFormat.Text = Preset.BulkTagsValue("Format", "")
                .txtSearchPONum.Text = Preset.BulkTagsValue("SrchPO", "")
                .txtSearchBNum.Text = Preset.BulkTagsValue("SrchBtch", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, three position-based combos, a fiscal year, ten site boxes and a cancel
    ''' posting date, in that order.
    ''' </summary>
    Private Sub RetrievePOX086()
        If Preset.GetBulkTags(PresetSystem, "POX086", "00", "0001") Then
            Dim str As String
            With POX086
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")
                ' Three combos are restored by position in a row. If the first conversion fails,
                ' the mode and cancel type combos and every field below them keep their previous
                ' values.
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                .qcboMode.SelectedIndex = CInt(Preset.BulkTagsValue("Mode", ""))
                .qcboCancelType.SelectedIndex = CInt(Preset.BulkTagsValue("CnclType", ""))
                ' The fiscal year goes back as free text; this routine checks neither its format
                ' nor its range.
                .qtxtFY.Text = Preset.BulkTagsValue("FY", "")
                .qtxtSite01.Text = Preset.BulkTagsValue("Site01", "")
                .qtxtSite02.Text = Preset.BulkTagsValue("Site02", "")
                .qtxtSite03.Text = Preset.BulkTagsValue("Site03", "")
                .qtxtSite04.Text = Preset.BulkTagsValue("Site04", "")
                .qtxtSite05.Text = Preset.BulkTagsValue("Site05", "")
                .qtxtSite06.Text = Preset.BulkTagsValue("Site06", "")
                .qtxtSite07.Text = Preset.BulkTagsValue("Site07", "")
                .qtxtSite08.Text = Preset.BulkTagsValue("Site08", "")
                .qtxtSite09.Text = Preset.BulkTagsValue("Site09", "")
                .qtxtSite10.Text = Preset.BulkTagsValue("Site10", "")
                ' The cancel posting date is read last, after the sites, so it is only restored
                ' when all three combo positions converted.
                str = Preset.BulkTagsValue("CnclPost", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatCancelPost.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatCancelPost.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' This panel holds one date only, so a preset whose "VLDDate" is not eight digits leaves it
    ''' with a cleared picker and nothing else to restore.
    ''' </summary>
    Private Sub RetrieveVLDUPD()
        If Preset.GetBulkTags(PresetSystem, "VLDUPD", "00", "0001") Then
            Dim str As String
            With VLDUPD
                str = Preset.BulkTagsValue("VLDDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatVLDDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatVLDDate.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, an interim value, two combos by value and a start and end date.
    ''' </summary>
    Private Sub RetrieveBAXPRT()
        If Preset.GetBulkTags(PresetSystem, "BAXPRT", "00", "0001") Then
            Dim str As String
            With BAXPRT
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qtbInterim.Text = Preset.BulkTagsValue("Interim", "")
                ' SelectedValue selects by the items' values rather than by position, so unlike
                ' the SelectedIndex combos elsewhere in this file, these two do not depend on item
                ' order and need no CInt conversion.
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "")
                .qcmbInterfaceType.SelectedValue = Preset.BulkTagsValue("IntfType", "")
                str = Preset.BulkTagsValue("DateStrt", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateStart.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateStart.ClearDate()
                str = Preset.BulkTagsValue("DateEnd", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateEnd.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateEnd.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a date range, two combos by value, a cutoff and the create-report box,
    ''' in that order.
    ''' </summary>
    Private Sub RetrieveGLXPRT()
        If Preset.GetBulkTags(PresetSystem, "GLXPRT", "00", "0001") Then
            Dim str As String
            With GLXPRT
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateStrt", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateStart.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateStart.ClearDate()
                str = Preset.BulkTagsValue("DateEnd", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateEnd.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateEnd.ClearDate()
                ' Both combos are set by value after the dates; no numeric conversion happens
                ' here, so neither line can stop on a CInt failure.
                .qcmbReferenceType.SelectedValue = Preset.BulkTagsValue("RefType", "")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "")
                ' The cutoff goes back as plain text; nothing here converts it.
                .qtbCutoff.Text = Preset.BulkTagsValue("Cutoff", "")
                ' Comparing with Boolean.TrueString, which is "True", turns the stored text back
                ' into a Boolean: "True" ticks the box, while "False", blank or any other text
                ' leaves it unticked.
                .qchkCreateReport.Checked = (Preset.BulkTagsValue("CreatRpt", "") = Boolean.TrueString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' RetrieveVEXPRT and RetrieveAPBVCM read the same four tags into controls of the same names;
    ''' only the panel and the report id differ.
    ''' </summary>
    Private Sub RetrieveVEXPRT()
        If Preset.GetBulkTags(PresetSystem, "VEXPRT", "00", "0001") Then
            Dim str As String
            With VEXPRT
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "")
                str = Preset.BulkTagsValue("ExtrDate", "")
                ' The extract date is the only converted value on this panel, tested and cleared
                ' the same way as the other eight-digit dates.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpExtractDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpExtractDate.ClearDate()
                ' Only an exact Boolean.TrueString ticks the voided box; any other stored value
                ' leaves it clear.
                .qchkIncludeVolded.Checked = (Preset.BulkTagsValue("InclVold", "") = Boolean.TrueString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same tags and controls as RetrieveVEXPRT, under the id "APBVCM".
    ''' </summary>
    Private Sub RetrieveAPBVCM()
        If Preset.GetBulkTags(PresetSystem, "APBVCM", "00", "0001") Then
            Dim str As String
            With APBVCM
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "")
                str = Preset.BulkTagsValue("ExtrDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpExtractDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpExtractDate.ClearDate()
                .qchkIncludeVolded.Checked = (Preset.BulkTagsValue("InclVold", "") = Boolean.TrueString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, report type, a date range and fund and resource ranges; the ranges go
    ''' back as text, and no From/To ordering is checked here.
    ''' </summary>
    Private Sub RetrievePYXPRT()
        If Preset.GetBulkTags(PresetSystem, "PYXPRT", "00", "0001") Then
            Dim str As String
            With PYXPRT
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "")
                str = Preset.BulkTagsValue("DateStrt", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateStart.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateStart.ClearDate()
                str = Preset.BulkTagsValue("DateEnd", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdtpDateEnd.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdtpDateEnd.ClearDate()
                .txtFundFrom.Text = Preset.BulkTagsValue("FundFrom", "")
                .txtFundTo.Text = Preset.BulkTagsValue("FundTo", "")
                .txtResourceFrom.Text = Preset.BulkTagsValue("ResFrom", "")
                .txtResourceTo.Text = Preset.BulkTagsValue("ResTo", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' RetrieveAPYUPD and RetrieveAPY105 each restore only the "APDate" tag into their own panel.
    ''' Their report ids differ, so one panel's saved date never changes the other's.
    ''' </summary>
    Private Sub RetrieveAPYUPD()
        If Preset.GetBulkTags(PresetSystem, "APYUPD", "00", "0001") Then
            Dim str As String
            With APYUPD
                str = Preset.BulkTagsValue("APDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatAPDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatAPDate.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same single date as RetrieveAPYUPD, under the id "APY105".
    ''' </summary>
    Private Sub RetrieveAPY105()
        If Preset.GetBulkTags(PresetSystem, "APY105", "00", "0001") Then
            Dim str As String
            With APY105
                str = Preset.BulkTagsValue("APDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatAPDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatAPDate.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' RetrieveAPY485 and RetrieveAPYUDI each keep only a file name, and RetrieveOPEUPD adds a
    ''' title; all three use the same "FileName" tag under different ids.
    ''' </summary>
    Private Sub RetrieveAPY485()
        If Preset.GetBulkTags(PresetSystem, "APY485", "00", "0001") Then
            With APY485
                .qtxtFileName.Text = Preset.BulkTagsValue("FileName", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' The title and file name go back as plain text, with no check that the file exists.
    ''' </summary>
    Private Sub RetrieveOPEUPD()
        If Preset.GetBulkTags(PresetSystem, "OPEUPD", "00", "0001") Then
            With OPEUPD
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qtxtFileName.Text = Preset.BulkTagsValue("FileName", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' File name only, as in RetrieveAPY485, under the id "APYUDI".
    ''' </summary>
    Private Sub RetrieveAPYUDI()
        If Preset.GetBulkTags(PresetSystem, "APYUDI", "00", "0001") Then
            With APYUDI
                .qtxtFileName.Text = Preset.BulkTagsValue("FileName", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores one pay date and twenty rows of month, year, start and end boxes. The tags carry
    ''' the row number without padding, "Month1" to "Month20", unlike the two-digit tags of POX800
    ''' and FD0110.
    ''' </summary>
    Private Sub RetrieveVLD100()
        If Preset.GetBulkTags(PresetSystem, "VLD100", "00", "0001") Then
            Dim str As String
            With VLD100
                str = Preset.BulkTagsValue("PayDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPayDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPayDate.ClearDate()
                ' Each row's four boxes are restored independently as text; nothing here checks
                ' that a month or year is valid or that a start comes before its end.
                .qtbMonth1.Text = Preset.BulkTagsValue("Month1", "")
                .qtbYr1.Text = Preset.BulkTagsValue("Yr1", "")
                .qtbStart1.Text = Preset.BulkTagsValue("Start1", "")
                .qtbEnd1.Text = Preset.BulkTagsValue("End1", "")
                .qtbMonth2.Text = Preset.BulkTagsValue("Month2", "")
                .qtbYr2.Text = Preset.BulkTagsValue("Yr2", "")
                .qtbStart2.Text = Preset.BulkTagsValue("Start2", "")
                .qtbEnd2.Text = Preset.BulkTagsValue("End2", "")
                .qtbMonth3.Text = Preset.BulkTagsValue("Month3", "")
                .qtbYr3.Text = Preset.BulkTagsValue("Yr3", "")
                .qtbStart3.Text = Preset.BulkTagsValue("Start3", "")
                .qtbEnd3.Text = Preset.BulkTagsValue("End3", "")
                .qtbMonth4.Text = Preset.BulkTagsValue("Month4", "")
                .qtbYr4.Text = Preset.BulkTagsValue("Yr4", "")
                .qtbStart4.Text = Preset.BulkTagsValue("Start4", "")
                .qtbEnd4.Text = Preset.BulkTagsValue("End4", "")
                .qtbMonth5.Text = Preset.BulkTagsValue("Month5", "")
                .qtbYr5.Text = Preset.BulkTagsValue("Yr5", "")
                .qtbStart5.Text = Preset.BulkTagsValue("Start5", "")
                .qtbEnd5.Text = Preset.BulkTagsValue("End5", "")
                .qtbMonth6.Text = Preset.BulkTagsValue("Month6", "")
                .qtbYr6.Text = Preset.BulkTagsValue("Yr6", "")
                .qtbStart6.Text = Preset.BulkTagsValue("Start6", "")
                .qtbEnd6.Text = Preset.BulkTagsValue("End6", "")
                .qtbMonth7.Text = Preset.BulkTagsValue("Month7", "")
                .qtbYr7.Text = Preset.BulkTagsValue("Yr7", "")
                .qtbStart7.Text = Preset.BulkTagsValue("Start7", "")
                .qtbEnd7.Text = Preset.BulkTagsValue("End7", "")
                .qtbMonth8.Text = Preset.BulkTagsValue("Month8", "")
                .qtbYr8.Text = Preset.BulkTagsValue("Yr8", "")
                .qtbStart8.Text = Preset.BulkTagsValue("Start8", "")
                .qtbEnd8.Text = Preset.BulkTagsValue("End8", "")
                .qtbMonth9.Text = Preset.BulkTagsValue("Month9", "")
                .qtbYr9.Text = Preset.BulkTagsValue("Yr9", "")
                .qtbStart9.Text = Preset.BulkTagsValue("Start9", "")
                .qtbEnd9.Text = Preset.BulkTagsValue("End9", "")
                .qtbMonth10.Text = Preset.BulkTagsValue("Month10", "")
                .qtbYr10.Text = Preset.BulkTagsValue("Yr10", "")
                .qtbStart10.Text = Preset.BulkTagsValue("Start10", "")
                .qtbEnd10.Text = Preset.BulkTagsValue("End10", "")
                .qtbMonth11.Text = Preset.BulkTagsValue("Month11", "")
                .qtbYr11.Text = Preset.BulkTagsValue("Yr11", "")
                .qtbStart11.Text = Preset.BulkTagsValue("Start11", "")
                .qtbEnd11.Text = Preset.BulkTagsValue("End11", "")
                .qtbMonth12.Text = Preset.BulkTagsValue("Month12", "")
                .qtbYr12.Text = Preset.BulkTagsValue("Yr12", "")
                .qtbStart12.Text = Preset.BulkTagsValue("Start12", "")
                .qtbEnd12.Text = Preset.BulkTagsValue("End12", "")
                .qtbMonth13.Text = Preset.BulkTagsValue("Month13", "")
                .qtbYr13.Text = Preset.BulkTagsValue("Yr13", "")
                .qtbStart13.Text = Preset.BulkTagsValue("Start13", "")
                .qtbEnd13.Text = Preset.BulkTagsValue("End13", "")
                .qtbMonth14.Text = Preset.BulkTagsValue("Month14", "")
                .qtbYr14.Text = Preset.BulkTagsValue("Yr14", "")
                .qtbStart14.Text = Preset.BulkTagsValue("Start14", "")
                .qtbEnd14.Text = Preset.BulkTagsValue("End14", "")
                .qtbMonth15.Text = Preset.BulkTagsValue("Month15", "")
                .qtbYr15.Text = Preset.BulkTagsValue("Yr15", "")
                .qtbStart15.Text = Preset.BulkTagsValue("Start15", "")
                .qtbEnd15.Text = Preset.BulkTagsValue("End15", "")
                .qtbMonth16.Text = Preset.BulkTagsValue("Month16", "")
                .qtbYr16.Text = Preset.BulkTagsValue("Yr16", "")
                .qtbStart16.Text = Preset.BulkTagsValue("Start16", "")
                .qtbEnd16.Text = Preset.BulkTagsValue("End16", "")
                .qtbMonth17.Text = Preset.BulkTagsValue("Month17", "")
                .qtbYr17.Text = Preset.BulkTagsValue("Yr17", "")
                .qtbStart17.Text = Preset.BulkTagsValue("Start17", "")
                .qtbEnd17.Text = Preset.BulkTagsValue("End17", "")
                .qtbMonth18.Text = Preset.BulkTagsValue("Month18", "")
                .qtbYr18.Text = Preset.BulkTagsValue("Yr18", "")
                .qtbStart18.Text = Preset.BulkTagsValue("Start18", "")
                .qtbEnd18.Text = Preset.BulkTagsValue("End18", "")
                .qtbMonth19.Text = Preset.BulkTagsValue("Month19", "")
                .qtbYr19.Text = Preset.BulkTagsValue("Yr19", "")
                .qtbStart19.Text = Preset.BulkTagsValue("Start19", "")
                .qtbEnd19.Text = Preset.BulkTagsValue("End19", "")
                .qtbMonth20.Text = Preset.BulkTagsValue("Month20", "")
                .qtbYr20.Text = Preset.BulkTagsValue("Yr20", "")
                .qtbStart20.Text = Preset.BulkTagsValue("Start20", "")
                ' Row 20 is the last one read; a row added to the panel would need its own four
                ' lines here with matching tags.
                .qtbEnd20.Text = Preset.BulkTagsValue("End20", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' The preset is loaded under "APY250RA", not the panel's own name, so saving and retrieving
    ''' must both use that id for this panel's preset to be found.
    ''' </summary>
    Private Sub RetrieveAPY250()
        If Preset.GetBulkTags(PresetSystem, "APY250RA", "00", "0001") Then
            Dim str As String
            With APY250
                ' Unlike most panels that use "RepTitle" with a box named ReportTitle, this one
                ' uses "RepTitle" with qtxtReptTitle; the tag name, not the control name, is what
                ' must match the save routine.
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatTo.ClearDate()
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
                ' The sort combo is set by value, so the stored tag holds an item value rather
                ' than a position, and no CInt conversion is involved.
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Passes the panel and its own report id to RetrieveWarrantRegister, so APY250OU and APY250LH
    ''' share one code path but keep separate presets.
    ''' </summary>
    Private Sub RetrieveAPY250OU()
        Call RetrieveWarrantRegister(APY250OU, "APY250OU")
    End Sub

    Private Sub RetrieveAPY250LH()
        ' APY250LH is passed where a ucAPY250OU is declared, so the shared routine can only be
        ' used with panels of that type.
        Call RetrieveWarrantRegister(APY250LH, "APY250LH")
    End Sub

    ''' <summary>APY250OU and APY250LH (one panel), each under its own code.</summary>
    Private Sub RetrieveWarrantRegister(ByVal panel As ucAPY250OU, ByVal code As String)
        ' The id comes from the code argument, so the caller alone decides whose preset is loaded.
        ' The fields read below are those of RetrieveAPY250, plus the voided-detail box.
        If Preset.GetBulkTags(PresetSystem, code, "00", "0001") Then
            Dim str As String
            With panel
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatTo.ClearDate()
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
                ' As in RetrieveAPY250, the sort is restored by value, so the stored text must
                ' equal one of the combo's item values to select it.
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                ' The voided-detail box is the one field this register has beyond RetrieveAPY250,
                ' and only an exact Boolean.TrueString ticks it.
                .qchkIncVoided.Checked = (Preset.BulkTagsValue("VoidDtl", "") = Boolean.TrueString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Reads the same six tags as RetrieveAPY250, but under its own "APY900" id, so the two panels'
    ''' presets stay apart.
    ''' </summary>
    Private Sub RetrieveAPY900()
        If Preset.GetBulkTags(PresetSystem, "APY900", "00", "0001") Then
            Dim str As String
            With APY900
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatTo.ClearDate()
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores a title and sixteen pairs of an include box and a year box, with tags
    ''' "Incl01"/"Year01" to "Incl16"/"Year16".
    ''' </summary>
    Private Sub RetrieveFD0110()
        If Preset.GetBulkTags(PresetSystem, "FD0110", "00", "0001") Then
            With FD0110
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                ' In each pair the include box is set before its year. Each box is ticked only by
                ' an exact Boolean.TrueString, and the year goes back as text whether or not its
                ' box is ticked.
                .chkIncl01.Checked = (Preset.BulkTagsValue("Incl01", "") = Boolean.TrueString)
                .qtxtYear01.Text = Preset.BulkTagsValue("Year01", "")
                .chkIncl02.Checked = (Preset.BulkTagsValue("Incl02", "") = Boolean.TrueString)
                .qtxtYear02.Text = Preset.BulkTagsValue("Year02", "")
                .chkIncl03.Checked = (Preset.BulkTagsValue("Incl03", "") = Boolean.TrueString)
                .qtxtYear03.Text = Preset.BulkTagsValue("Year03", "")
                .chkIncl04.Checked = (Preset.BulkTagsValue("Incl04", "") = Boolean.TrueString)
                .qtxtYear04.Text = Preset.BulkTagsValue("Year04", "")
                .chkIncl05.Checked = (Preset.BulkTagsValue("Incl05", "") = Boolean.TrueString)
                .qtxtYear05.Text = Preset.BulkTagsValue("Year05", "")
                .chkIncl06.Checked = (Preset.BulkTagsValue("Incl06", "") = Boolean.TrueString)
                .qtxtYear06.Text = Preset.BulkTagsValue("Year06", "")
                .chkIncl07.Checked = (Preset.BulkTagsValue("Incl07", "") = Boolean.TrueString)
                .qtxtYear07.Text = Preset.BulkTagsValue("Year07", "")
                .chkIncl08.Checked = (Preset.BulkTagsValue("Incl08", "") = Boolean.TrueString)
                .qtxtYear08.Text = Preset.BulkTagsValue("Year08", "")
                .chkIncl09.Checked = (Preset.BulkTagsValue("Incl09", "") = Boolean.TrueString)
                .qtxtYear09.Text = Preset.BulkTagsValue("Year09", "")
                .chkIncl10.Checked = (Preset.BulkTagsValue("Incl10", "") = Boolean.TrueString)
                .qtxtYear10.Text = Preset.BulkTagsValue("Year10", "")
                .chkIncl11.Checked = (Preset.BulkTagsValue("Incl11", "") = Boolean.TrueString)
                .qtxtYear11.Text = Preset.BulkTagsValue("Year11", "")
                .chkIncl12.Checked = (Preset.BulkTagsValue("Incl12", "") = Boolean.TrueString)
                .qtxtYear12.Text = Preset.BulkTagsValue("Year12", "")
                .chkIncl13.Checked = (Preset.BulkTagsValue("Incl13", "") = Boolean.TrueString)
                .qtxtYear13.Text = Preset.BulkTagsValue("Year13", "")
                .chkIncl14.Checked = (Preset.BulkTagsValue("Incl14", "") = Boolean.TrueString)
                .qtxtYear14.Text = Preset.BulkTagsValue("Year14", "")
                .chkIncl15.Checked = (Preset.BulkTagsValue("Incl15", "") = Boolean.TrueString)
                .qtxtYear15.Text = Preset.BulkTagsValue("Year15", "")
                .chkIncl16.Checked = (Preset.BulkTagsValue("Incl16", "") = Boolean.TrueString)
                .qtxtYear16.Text = Preset.BulkTagsValue("Year16", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores a district, three dates, several position-based combos, text fields, one account
    ''' and the Accounts page.
    ''' </summary>
    Private Sub RetrieveGLIA00()
        ' The district combo is only restored while it is enabled: a user limited to the log-on
        ' district keeps it.
        If Preset.GetBulkTags(PresetSystem, "GLIA00", "00", "0001") Then
            Dim str As String
            With GLIA00
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                ' The date range follows the district, so even when the district combo is disabled
                ' and left alone, the dates and every field after them are still restored.
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                ' The first position-based combo here; a failed conversion stops the routine, so
                ' the posting date, description and the fields after it keep their old values.
                .qcboInclTrans.SelectedIndex = CInt(Preset.BulkTagsValue("InclTrns", ""))
                str = Preset.BulkTagsValue("Posting", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPosting.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPosting.ClearDate()
                .qtxtPostDesc.Text = Preset.BulkTagsValue("PostDesc", "")
                ' Break by fund is restored by position, like the include-transactions and
                ' update-mode combos, with the same numeric and in-range requirement.
                .qcboBreakByFund.SelectedIndex = CInt(Preset.BulkTagsValue("BrkFund", ""))
                .qtxtMaxLines.Text = Preset.BulkTagsValue("MaxLines", "")
                ' The single account goes in through ClipText, the same property
                ' RetrieveAccountSelection uses for the ten account boxes of the Accounts page.
                .qacctAccount.ClipText = Preset.BulkTagsValue("Account", "")
                .qcboUpdateMode.SelectedIndex = CInt(Preset.BulkTagsValue("UpdMode", ""))
                ' The amount is restored as text; it is not converted here, so any stored text
                ' appears as is.
                .qtxtAmount.Text = Preset.BulkTagsValue("Amount", "")
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores a district, a list of districts, a date range, six position-based combos, an
    ''' interest rate, then Sorts and Accounts.
    ''' </summary>
    Private Sub RetrieveGLD330()
        If Preset.GetBulkTags(PresetSystem, "GLD330", "00", "0001") Then
            Dim str As String
            With GLD330
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                ' The chosen-districts list is emptied before SetDists adds the stored ones, so
                ' districts picked before the preset was retrieved do not stay alongside them.
                .UcDistricts1.qlstBxTo.Items.Clear()
                ' "Dists" holds the whole list in one tag; how that string is split into entries
                ' is left to SetDists.
                .UcDistricts1.SetDists(Preset.BulkTagsValue("Dists", ""))
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                ' Six combos are restored by position in a row; one failed conversion leaves that
                ' combo and every later field, including the Sorts and Accounts pages, unchanged.
                .qcboInclTrans.SelectedIndex = CInt(Preset.BulkTagsValue("InclTrns", ""))
                .qcboApplyRefVals.SelectedIndex = CInt(Preset.BulkTagsValue("ApplyRef", ""))
                .qcboCreateOutput.SelectedIndex = CInt(Preset.BulkTagsValue("CreatOut", ""))
                .qcboPrintDailyBals.SelectedIndex = CInt(Preset.BulkTagsValue("DailyBal", ""))
                .qcboPrintResCols.SelectedIndex = CInt(Preset.BulkTagsValue("ResCols", ""))
                .qcboShowPennies.SelectedIndex = CInt(Preset.BulkTagsValue("Pennies", ""))
                ' The interest rate goes back as text, with no numeric check here.
                .qtxtIntRate.Text = Preset.BulkTagsValue("IntRate", "")
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the main keys, the request fields, twenty vendor rows, four text lines and five
    ''' begin and five end message ids, with no converted fields and no shared pages.
    ''' </summary>
    Private Sub RetrieveRFQ300()
        ' The main keys go back first: their change handlers copy them into the request fields,
        ' which are then set to their stored values.
        If Preset.GetBulkTags(PresetSystem, "RFQ300", "00", "0001") Then
            With RFQ300
                .qtxtReqMain.Text = Preset.BulkTagsValue("ReqMain", "")
                .qtxtPOMain.Text = Preset.BulkTagsValue("POMain", "")
                .qtxtYrMain.Text = Preset.BulkTagsValue("YrMain", "")
                .qtxtRFQFmtMain.Text = Preset.BulkTagsValue("FmtMain", "")
                ' These request fields are written after the main keys, so they finish with the
                ' stored values rather than with whatever the main keys' change handlers copied
                ' into them.
                .qtxtRequisition.Text = Preset.BulkTagsValue("Req", "")
                .qtxtYear.Text = Preset.BulkTagsValue("Year", "")
                .qtxtRFQFormat.Text = Preset.BulkTagsValue("RFQFmt", "")
                .qtxtRFQID.Text = Preset.BulkTagsValue("RFQID", "")
                ' The vendor rows are numbered from 0: tags "Vend0"/"VAdd0" through
                ' "Vend19"/"VAdd19" fill twenty name and address pairs, with no padding in either
                ' the tags or the control names.
                .qtxtVendor0.Text = Preset.BulkTagsValue("Vend0", "")
                .qtxtVendAdd0.Text = Preset.BulkTagsValue("VAdd0", "")
                .qtxtVendor1.Text = Preset.BulkTagsValue("Vend1", "")
                .qtxtVendAdd1.Text = Preset.BulkTagsValue("VAdd1", "")
                .qtxtVendor2.Text = Preset.BulkTagsValue("Vend2", "")
                .qtxtVendAdd2.Text = Preset.BulkTagsValue("VAdd2", "")
                .qtxtVendor3.Text = Preset.BulkTagsValue("Vend3", "")
                .qtxtVendAdd3.Text = Preset.BulkTagsValue("VAdd3", "")
                .qtxtVendor4.Text = Preset.BulkTagsValue("Vend4", "")
                .qtxtVendAdd4.Text = Preset.BulkTagsValue("VAdd4", "")
                .qtxtVendor5.Text = Preset.BulkTagsValue("Vend5", "")
                .qtxtVendAdd5.Text = Preset.BulkTagsValue("VAdd5", "")
                .qtxtVendor6.Text = Preset.BulkTagsValue("Vend6", "")
                .qtxtVendAdd6.Text = Preset.BulkTagsValue("VAdd6", "")
                .qtxtVendor7.Text = Preset.BulkTagsValue("Vend7", "")
                .qtxtVendAdd7.Text = Preset.BulkTagsValue("VAdd7", "")
                .qtxtVendor8.Text = Preset.BulkTagsValue("Vend8", "")
                .qtxtVendAdd8.Text = Preset.BulkTagsValue("VAdd8", "")
                .qtxtVendor9.Text = Preset.BulkTagsValue("Vend9", "")
                .qtxtVendAdd9.Text = Preset.BulkTagsValue("VAdd9", "")
                .qtxtVendor10.Text = Preset.BulkTagsValue("Vend10", "")
                .qtxtVendAdd10.Text = Preset.BulkTagsValue("VAdd10", "")
                .qtxtVendor11.Text = Preset.BulkTagsValue("Vend11", "")
                .qtxtVendAdd11.Text = Preset.BulkTagsValue("VAdd11", "")
                .qtxtVendor12.Text = Preset.BulkTagsValue("Vend12", "")
                .qtxtVendAdd12.Text = Preset.BulkTagsValue("VAdd12", "")
                .qtxtVendor13.Text = Preset.BulkTagsValue("Vend13", "")
                .qtxtVendAdd13.Text = Preset.BulkTagsValue("VAdd13", "")
                .qtxtVendor14.Text = Preset.BulkTagsValue("Vend14", "")
                .qtxtVendAdd14.Text = Preset.BulkTagsValue("VAdd14", "")
                .qtxtVendor15.Text = Preset.BulkTagsValue("Vend15", "")
                .qtxtVendAdd15.Text = Preset.BulkTagsValue("VAdd15", "")
                .qtxtVendor16.Text = Preset.BulkTagsValue("Vend16", "")
                .qtxtVendAdd16.Text = Preset.BulkTagsValue("VAdd16", "")
                .qtxtVendor17.Text = Preset.BulkTagsValue("Vend17", "")
                .qtxtVendAdd17.Text = Preset.BulkTagsValue("VAdd17", "")
                .qtxtVendor18.Text = Preset.BulkTagsValue("Vend18", "")
                .qtxtVendAdd18.Text = Preset.BulkTagsValue("VAdd18", "")
                .qtxtVendor19.Text = Preset.BulkTagsValue("Vend19", "")
                .qtxtVendAdd19.Text = Preset.BulkTagsValue("VAdd19", "")
                ' The four text lines and the message ids are restored as text; a blank stored
                ' message id blanks its box.
                .qtxtTEXT1.Text = Preset.BulkTagsValue("Text1", "")
                .qtxtTEXT2.Text = Preset.BulkTagsValue("Text2", "")
                .qtxtTEXT3.Text = Preset.BulkTagsValue("Text3", "")
                .qtxtTEXT4.Text = Preset.BulkTagsValue("Text4", "")
                .qtxtBegMsgID1.Text = Preset.BulkTagsValue("BegMsg1", "")
                .qtxtBegMsgID2.Text = Preset.BulkTagsValue("BegMsg2", "")
                .qtxtBegMsgID3.Text = Preset.BulkTagsValue("BegMsg3", "")
                .qtxtBegMsgID4.Text = Preset.BulkTagsValue("BegMsg4", "")
                .qtxtBegMsgID5.Text = Preset.BulkTagsValue("BegMsg5", "")
                .qtxtEndMsgID1.Text = Preset.BulkTagsValue("EndMsg1", "")
                .qtxtEndMsgID2.Text = Preset.BulkTagsValue("EndMsg2", "")
                .qtxtEndMsgID3.Text = Preset.BulkTagsValue("EndMsg3", "")
                .qtxtEndMsgID4.Text = Preset.BulkTagsValue("EndMsg4", "")
                .qtxtEndMsgID5.Text = Preset.BulkTagsValue("EndMsg5", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a district, a date range and the apply-chart box, then the Sorts and
    ''' Accounts pages.
    ''' </summary>
    Private Sub RetrieveFARSBL()
        If Preset.GetBulkTags(PresetSystem, "FARSBL", "00", "0001") Then
            Dim str As String
            With FARSBL
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                ' Only an exact Boolean.TrueString ticks the apply-chart box; a missing or other
                ' value leaves it clear.
                .qchkApplyChart.Checked = (Preset.BulkTagsValue("ApplyCht", "") = Boolean.TrueString)
                Call RetrieveSorts(.UcSorts1)
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a vendor type, three position-based combos, three check boxes and the
    ''' vendor choice between two option buttons.
    ''' </summary>
    Private Sub RetrieveVE0900()
        If Preset.GetBulkTags(PresetSystem, "VE0900", "00", "0001") Then
            With VE0900
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qtxtVendorType.Text = Preset.BulkTagsValue("VenType", "")
                ' Mode, data and element are restored by position in that order; a failed
                ' conversion skips every later field, including the three check boxes and the
                ' option buttons.
                .qcboMode.SelectedIndex = CInt(Preset.BulkTagsValue("Mode", ""))
                .qcboData.SelectedIndex = CInt(Preset.BulkTagsValue("Data", ""))
                .qcboElement.SelectedIndex = CInt(Preset.BulkTagsValue("Element", ""))
                .chkInactive.Checked = (Preset.BulkTagsValue("Inactive", "") = Boolean.TrueString)
                .chkTerminated.Checked = (Preset.BulkTagsValue("Termintd", "") = Boolean.TrueString)
                .chkConvert.Checked = (Preset.BulkTagsValue("Convert", "") = Boolean.TrueString)
                ' The vendor choice is stored as a code: only "E" selects employees only, and any
                ' other value, including blank, selects All, so a preset without this tag always
                ' shows All.
                Select Case Preset.BulkTagsValue("Vendors", "")
                    Case "E"
                        .radEmpOnly.Checked = True
                    Case Else
                        .radAll.Checked = True
                End Select
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores a title and five rule boxes as text, with tags "Rule1" to "Rule5".
    ''' </summary>
    Private Sub RetrieveGLIC55()
        If Preset.GetBulkTags(PresetSystem, "GLIC55", "00", "0001") Then
            With GLIC55
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qtxtRule1.Text = Preset.BulkTagsValue("Rule1", "")
                .qtxtRule2.Text = Preset.BulkTagsValue("Rule2", "")
                .qtxtRule3.Text = Preset.BulkTagsValue("Rule3", "")
                .qtxtRule4.Text = Preset.BulkTagsValue("Rule4", "")
                .qtxtRule5.Text = Preset.BulkTagsValue("Rule5", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Adds a district, a date range, a posting date and a position-based update mode to the same
    ''' title and five rule tags as RetrieveGLIC55.
    ''' </summary>
    Private Sub RetrieveGLIC00()
        If Preset.GetBulkTags(PresetSystem, "GLIC00", "00", "0001") Then
            Dim str As String
            With GLIC00
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                str = Preset.BulkTagsValue("Posting", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPosting.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPosting.ClearDate()
                ' The update mode is the only converted combo here, so it is the only line before
                ' the rules that can stop the routine on bad stored text.
                .qcboUpdateMode.SelectedIndex = CInt(Preset.BulkTagsValue("UpdMode", ""))
                .qtxtRule1.Text = Preset.BulkTagsValue("Rule1", "")
                .qtxtRule2.Text = Preset.BulkTagsValue("Rule2", "")
                .qtxtRule3.Text = Preset.BulkTagsValue("Rule3", "")
                .qtxtRule4.Text = Preset.BulkTagsValue("Rule4", "")
                .qtxtRule5.Text = Preset.BulkTagsValue("Rule5", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' The preset is loaded under "GLDSB45N", not the panel's name, so the save routine must use
    ''' the same id for these values to be found.
    ''' </summary>
    Private Sub RetrieveGLDSB45()
        If Preset.GetBulkTags(PresetSystem, "GLDSB45N", "00", "0001") Then
            Dim str As String
            With GLDSB45
                .qtxtReportName.Text = Preset.BulkTagsValue("RepName", "")
                ' The district is handled first, and the chosen-districts list is then cleared and
                ' refilled from "Dists", as in RetrieveGLD330.
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                .UcDistricts1.qlstBxTo.Items.Clear()
                .UcDistricts1.SetDists(Preset.BulkTagsValue("Dists", ""))
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                ' Include-transactions and restricted are restored by position; a failed
                ' conversion skips the break box, the format choice and the whole
                ' sorts-and-rollups page after it.
                .qcboInclTrans.SelectedIndex = CInt(Preset.BulkTagsValue("InclTrns", ""))
                .qcboRestricted.SelectedIndex = CInt(Preset.BulkTagsValue("Restrict", ""))
                .qchkBreak.Checked = (Preset.BulkTagsValue("Break", "") = Boolean.TrueString)
                ' "500" selects the 500 format and any other value, including blank, selects the
                ' 400 format, so a preset without this tag always shows the 400 format.
                Select Case Preset.BulkTagsValue("Format", "")
                    Case "500"
                        .radGLD500.Checked = True
                    Case Else
                        .radGLD400.Checked = True
                End Select
                ' The sorts-and-rollups field list is restored before the restricted field and the
                ' column strings below, so those later lines work on the restored list rather than
                ' on the earlier one.
                .UcSortsRollups1.SetFieldDataString(Preset.BulkTagsValue("SRFields", ""))
                ' The field string carries only the first two characters of the restricted field, so the
                ' field is also stored by its position and set from that.
                .UcSortsRollups1.qcboRestrictedField.SelectedIndex = CInt(Preset.BulkTagsValue("SRRstFld", ""))
                ' Field strings go to columns 0, 3 and 5 and rollup strings to columns 1, 4 and 6,
                ' each paired with the column to its left; column 2 is not set by this routine.
                .UcSortsRollups1.SetColumnFieldDataString(0, Preset.BulkTagsValue("SRSort", ""))
                .UcSortsRollups1.SetColumnRollupDataString(1, Preset.BulkTagsValue("SRSortRu", ""))
                .UcSortsRollups1.SetColumnFieldDataString(3, Preset.BulkTagsValue("SRInc", ""))
                .UcSortsRollups1.SetColumnRollupDataString(4, Preset.BulkTagsValue("SRIncRu", ""))
                .UcSortsRollups1.SetColumnFieldDataString(5, Preset.BulkTagsValue("SRExp", ""))
                .UcSortsRollups1.SetColumnRollupDataString(6, Preset.BulkTagsValue("SRExpRu", ""))
                ' Four fund rows follow, each with From, To and Title boxes under tags numbered 1
                ' to 4, all restored as text with no ordering check.
                .UcSortsRollups1.qtxtFundFrom1.Text = Preset.BulkTagsValue("FndFrm1", "")
                .UcSortsRollups1.qtxtFundTo1.Text = Preset.BulkTagsValue("FndTo1", "")
                .UcSortsRollups1.qtxtFundTitle1.Text = Preset.BulkTagsValue("FndTtl1", "")
                .UcSortsRollups1.qtxtFundFrom2.Text = Preset.BulkTagsValue("FndFrm2", "")
                .UcSortsRollups1.qtxtFundTo2.Text = Preset.BulkTagsValue("FndTo2", "")
                .UcSortsRollups1.qtxtFundTitle2.Text = Preset.BulkTagsValue("FndTtl2", "")
                .UcSortsRollups1.qtxtFundFrom3.Text = Preset.BulkTagsValue("FndFrm3", "")
                .UcSortsRollups1.qtxtFundTo3.Text = Preset.BulkTagsValue("FndTo3", "")
                .UcSortsRollups1.qtxtFundTitle3.Text = Preset.BulkTagsValue("FndTtl3", "")
                .UcSortsRollups1.qtxtFundFrom4.Text = Preset.BulkTagsValue("FndFrm4", "")
                .UcSortsRollups1.qtxtFundTo4.Text = Preset.BulkTagsValue("FndTo4", "")
                .UcSortsRollups1.qtxtFundTitle4.Text = Preset.BulkTagsValue("FndTtl4", "")
                ' The Accounts page is restored last, after every part of the sorts-and-rollups
                ' page.
                Call RetrieveAccountSelection(.UcAccountSelection1)
            End With
        End If
    End Sub

    ''' <summary>
    ''' RetrieveAPYBRP and RetrieveAPYBRPLO share the title, a status combo set by value and a
    ''' From/To range; the second panel adds a sort-by-object box.
    ''' </summary>
    Private Sub RetrieveAPYBRP()
        If Preset.GetBulkTags(PresetSystem, "APYBRP", "00", "0001") Then
            With APYBRP
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qcboStatus.SelectedValue = Preset.BulkTagsValue("Status", "")
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same four tags as RetrieveAPYBRP, plus "SortObj", under the id "APYBRPLO".
    ''' </summary>
    Private Sub RetrieveAPYBRPLO()
        If Preset.GetBulkTags(PresetSystem, "APYBRPLO", "00", "0001") Then
            With APYBRPLO
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qcboStatus.SelectedValue = Preset.BulkTagsValue("Status", "")
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
                .qchkSortByObject.Checked = (Preset.BulkTagsValue("SortObj", "") = Boolean.TrueString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a fiscal year, a sort by value, a last-used date, an include-detail box
    ''' and ten conversion ids.
    ''' </summary>
    Private Sub RetrieveACN100()
        ' The year is only restored while its box is enabled, as in RetrieveUTRCOA.
        If Preset.GetBulkTags(PresetSystem, "ACN100", "00", "0001") Then
            Dim str As String
            With ACN100
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qtxtBxYr.Enabled Then .qtxtBxYr.Text = Preset.BulkTagsValue("FY", "")
                ' The sort is set by value, so unlike the position-based combos it needs no CInt
                ' and cannot stop the routine.
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                str = Preset.BulkTagsValue("LastUsed", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateLastUsed.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateLastUsed.ClearDate()
                .qchkInclDetail.Checked = (Preset.BulkTagsValue("InclDtl", "") = Boolean.TrueString)
                ' The ten conversion ids use tags "ConvID1" to "ConvID10" without padding, matched
                ' to boxes qtbCode1 to qtbCode10 of the conversion-id page.
                .UcMFConversionID1.qtbCode1.Text = Preset.BulkTagsValue("ConvID1", "")
                .UcMFConversionID1.qtbCode2.Text = Preset.BulkTagsValue("ConvID2", "")
                .UcMFConversionID1.qtbCode3.Text = Preset.BulkTagsValue("ConvID3", "")
                .UcMFConversionID1.qtbCode4.Text = Preset.BulkTagsValue("ConvID4", "")
                .UcMFConversionID1.qtbCode5.Text = Preset.BulkTagsValue("ConvID5", "")
                .UcMFConversionID1.qtbCode6.Text = Preset.BulkTagsValue("ConvID6", "")
                .UcMFConversionID1.qtbCode7.Text = Preset.BulkTagsValue("ConvID7", "")
                .UcMFConversionID1.qtbCode8.Text = Preset.BulkTagsValue("ConvID8", "")
                .UcMFConversionID1.qtbCode9.Text = Preset.BulkTagsValue("ConvID9", "")
                .UcMFConversionID1.qtbCode10.Text = Preset.BulkTagsValue("ConvID10", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, year, sort, run mode, ten conversion ids, six area boxes and an activity
    ''' file name.
    ''' </summary>
    Private Sub RetrieveACN200()
        ' The year and the area boxes that security locks are only restored while enabled, so a
        ' preset never ticks an area the user may not convert.
        If Preset.GetBulkTags(PresetSystem, "ACN200", "00", "0001") Then
            With ACN200
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qtxtBxYr.Enabled Then .qtxtBxYr.Text = Preset.BulkTagsValue("FY", "")
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                ' Both the sort and the run mode are set by value, so none of this routine's
                ' combos depends on item order.
                .qcmbRunMode.SelectedValue = Preset.BulkTagsValue("RunMode", "")
                .UcMFConversionID1.qtbCode1.Text = Preset.BulkTagsValue("ConvID1", "")
                .UcMFConversionID1.qtbCode2.Text = Preset.BulkTagsValue("ConvID2", "")
                .UcMFConversionID1.qtbCode3.Text = Preset.BulkTagsValue("ConvID3", "")
                .UcMFConversionID1.qtbCode4.Text = Preset.BulkTagsValue("ConvID4", "")
                .UcMFConversionID1.qtbCode5.Text = Preset.BulkTagsValue("ConvID5", "")
                .UcMFConversionID1.qtbCode6.Text = Preset.BulkTagsValue("ConvID6", "")
                .UcMFConversionID1.qtbCode7.Text = Preset.BulkTagsValue("ConvID7", "")
                .UcMFConversionID1.qtbCode8.Text = Preset.BulkTagsValue("ConvID8", "")
                .UcMFConversionID1.qtbCode9.Text = Preset.BulkTagsValue("ConvID9", "")
                .UcMFConversionID1.qtbCode10.Text = Preset.BulkTagsValue("ConvID10", "")
                ' Each area box is tested on its own, so when security disables some of them the
                ' enabled ones still take their stored values.
                If .qchkAccount.Enabled Then .qchkAccount.Checked = (Preset.BulkTagsValue("Account", "") = Boolean.TrueString)
                If .qchkBudget.Enabled Then .qchkBudget.Checked = (Preset.BulkTagsValue("Budget", "") = Boolean.TrueString)
                If .qchkFTE.Enabled Then .qchkFTE.Checked = (Preset.BulkTagsValue("FTE", "") = Boolean.TrueString)
                If .qchkPosCtrl.Enabled Then .qchkPosCtrl.Checked = (Preset.BulkTagsValue("PosCtrl", "") = Boolean.TrueString)
                If .qchkPayroll.Enabled Then .qchkPayroll.Checked = (Preset.BulkTagsValue("Payroll", "") = Boolean.TrueString)
                If .qchkReq.Enabled Then .qchkReq.Checked = (Preset.BulkTagsValue("Req", "") = Boolean.TrueString)
                ' The activity file name is restored last and as text, whatever the area boxes
                ' ended up as.
                .qtxtActivityFile.Text = Preset.BulkTagsValue("ActFile", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, board text, header file name, a position-based sort, PO, date, vendor
    ''' and vendor-name ranges, and three value lists.
    ''' </summary>
    Private Sub RetrievePOBORDCS()
        If Preset.GetBulkTags(PresetSystem, "POBORDCS", "00", "0001") Then
            Dim str As String
            With POBORDCS
                ' This panel stores its title under "Title", not "RepTitle", so the save routine
                ' must use the same tag name.
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbBoardMeetingDateText.Text = Preset.BulkTagsValue("BrdText", "")
                .qtbHeaderTextFileName.Text = Preset.BulkTagsValue("HdrText", "")
                ' The sort is the only position-based combo; if it fails to convert, none of the
                ' ranges or lists below it is restored.
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                .qtbPORangeFrom.Text = Preset.BulkTagsValue("POFrom", "")
                .qtbPORangeTo.Text = Preset.BulkTagsValue("POTo", "")
                str = Preset.BulkTagsValue("EntFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpPODateEnteredRangeFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpPODateEnteredRangeFrom.ClearDate()
                str = Preset.BulkTagsValue("EntTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpPODateEnteredRangeTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpPODateEnteredRangeTo.ClearDate()
                .qtbVendorRangeFrom.Text = Preset.BulkTagsValue("VenFrom", "")
                .qtbVendorRangeTo.Text = Preset.BulkTagsValue("VenTo", "")
                .qtbVendorNameRangeFrom.Text = Preset.BulkTagsValue("VNamFrom", "")
                .qtbVendorNameRangeTo.Text = Preset.BulkTagsValue("VNamTo", "")
                ' Each list is passed by a name that is also its tag name, so "POFUNDS", "VENCATS"
                ' and "VENTYPES" each carry one list's whole stored string to SetValuesFromString.
                .SetValuesFromString("POFUNDS", Preset.BulkTagsValue("POFUNDS", ""))
                .SetValuesFromString("VENCATS", Preset.BulkTagsValue("VENCATS", ""))
                .SetValuesFromString("VENTYPES", Preset.BulkTagsValue("VENTYPES", ""))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a date range, a position-based sort and ten PO types.
    ''' </summary>
    Private Sub RetrievePOC100()
        If Preset.GetBulkTags(PresetSystem, "POC100", "00", "0001") Then
            Dim str As String
            With POC100
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .dtpFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .dtpFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .dtpTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .dtpTo.ClearDate()
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                ' POType(9) declares an upper bound of 9, so the array has ten elements, indexes 0
                ' to 9. The loop reads tag "POType" & (i + 1), so index 0 gets "POType1" and index
                ' 9 gets "POType10", without the zero padding of the Acct tags.
                Dim POType(9) As String
                For i = 0 To 9
                    POType(i) = Preset.BulkTagsValue("POType" & (i + 1).ToString, "")
                Next i
                ' All ten types are handed over in one call, so SetValues receives the full set,
                ' blank entries included.
                .UcMFPOType1.SetValues(POType)
            End With
        End If
    End Sub

    ''' <summary>
    ''' RetrieveSFT100 and RetrieveCBT100 share control names and the first four tags; they differ
    ''' only in the last tag, "STARSFil" here and "FileName" there.
    ''' </summary>
    Private Sub RetrieveSFT100()
        If Preset.GetBulkTags(PresetSystem, "SFT100", "00", "0001") Then
            Dim str As String
            With SFT100
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateTo.ClearDate()
                ' The mode is set by value, so the stored text must equal one of the combo's item
                ' values to select it.
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                .qtxtSTARSFile.Text = Preset.BulkTagsValue("STARSFil", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same title, dates and mode as RetrieveSFT100, with a "FileName" tag instead of "STARSFil",
    ''' under the id "CBT100".
    ''' </summary>
    Private Sub RetrieveCBT100()
        If Preset.GetBulkTags(PresetSystem, "CBT100", "00", "0001") Then
            Dim str As String
            With CBT100
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateTo.ClearDate()
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                .qtxtFileName.Text = Preset.BulkTagsValue("FileName", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a date range and an amount, then the create-transfer box, its
    ''' description and its date.
    ''' </summary>
    Private Sub RetrieveAPFLOAT()
        ' The transfer box goes back before the transfer fields that its change handler enables.
        If Preset.GetBulkTags(PresetSystem, "APFLOAT", "00", "0001") Then
            Dim str As String
            With APFLOAT
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateTo.ClearDate()
                .qtxtAmount.Text = Preset.BulkTagsValue("Amount", "")
                ' Only an exact Boolean.TrueString ticks the create-transfer box; the description
                ' and transfer date below are restored whatever this box ends up as.
                .qchkCreateTransfer.Checked = (Preset.BulkTagsValue("CreatTrf", "") = Boolean.TrueString)
                .qtxtDesc.Text = Preset.BulkTagsValue("TrfDesc", "")
                str = Preset.BulkTagsValue("TrfDate", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateTransferDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateTransferDate.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, a district, a print option by value and the reset option.
    ''' </summary>
    Private Sub RetrieveRQR930()
        ' The reset option is only restored while enabled, so a preset never switches on a reset
        ' the user may not run.
        If Preset.GetBulkTags(PresetSystem, "RQR930", "00", "0001") Then
            With RQR930
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                ' The print option is not gated by Enabled, unlike the district and reset option,
                ' so it always takes the stored value when a preset exists.
                .qcmbPrintReport.SelectedValue = Preset.BulkTagsValue("PrintRpt", "")
                If .qcmbReset.Enabled Then .qcmbReset.SelectedValue = Preset.BulkTagsValue("Reset", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the title, districts, activity dates, totals, two flag combos, bank codes, vendor
    ''' categories, account and rating ranges, vendor-type and name filters, and a last-used date
    ''' range.
    ''' </summary>
    Private Sub RetrieveVE0322()
        If Preset.GetBulkTags(PresetSystem, "VE0322", "00", "0001") Then
            Dim str As String
            With VE0322
                .qtbReportTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                ' The all-districts box is set before the chosen-districts list is cleared and
                ' refilled, so both the box and the list come from the preset.
                .qchkAllDistricts.Checked = (Preset.BulkTagsValue("AllDist", "") = Boolean.TrueString)
                .UcDistricts1.qlstBxTo.Items.Clear()
                .UcDistricts1.SetDists(Preset.BulkTagsValue("Dists", ""))
                str = Preset.BulkTagsValue("ActFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpActivityFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpActivityFrom.ClearDate()
                str = Preset.BulkTagsValue("ActTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpActivityTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpActivityTo.ClearDate()
                .qtbMinimumDollarTotal.Text = Preset.BulkTagsValue("MinTotal", "")
                .qchkTotalsOnly.Checked = (Preset.BulkTagsValue("TotOnly", "") = Boolean.TrueString)
                .qcboVendor1099Flag.SelectedValue = Preset.BulkTagsValue("Ven1099", "")
                .qcboPayment1099Flag.SelectedValue = Preset.BulkTagsValue("Pay1099", "")
                ' Bank codes use tags "Bank01" to "Bank10" and vendor categories "VenCat01" to
                ' "VenCat10", each written to the qtbCode box of the same number on its page.
                .UcMFBankCodes1.qtbCode1.Text = Preset.BulkTagsValue("Bank01", "")
                .UcMFBankCodes1.qtbCode2.Text = Preset.BulkTagsValue("Bank02", "")
                .UcMFBankCodes1.qtbCode3.Text = Preset.BulkTagsValue("Bank03", "")
                .UcMFBankCodes1.qtbCode4.Text = Preset.BulkTagsValue("Bank04", "")
                .UcMFBankCodes1.qtbCode5.Text = Preset.BulkTagsValue("Bank05", "")
                .UcMFBankCodes1.qtbCode6.Text = Preset.BulkTagsValue("Bank06", "")
                .UcMFBankCodes1.qtbCode7.Text = Preset.BulkTagsValue("Bank07", "")
                .UcMFBankCodes1.qtbCode8.Text = Preset.BulkTagsValue("Bank08", "")
                .UcMFBankCodes1.qtbCode9.Text = Preset.BulkTagsValue("Bank09", "")
                .UcMFBankCodes1.qtbCode10.Text = Preset.BulkTagsValue("Bank10", "")
                .UcVendorCategory1.qtbCode1.Text = Preset.BulkTagsValue("VenCat01", "")
                .UcVendorCategory1.qtbCode2.Text = Preset.BulkTagsValue("VenCat02", "")
                .UcVendorCategory1.qtbCode3.Text = Preset.BulkTagsValue("VenCat03", "")
                .UcVendorCategory1.qtbCode4.Text = Preset.BulkTagsValue("VenCat04", "")
                .UcVendorCategory1.qtbCode5.Text = Preset.BulkTagsValue("VenCat05", "")
                .UcVendorCategory1.qtbCode6.Text = Preset.BulkTagsValue("VenCat06", "")
                .UcVendorCategory1.qtbCode7.Text = Preset.BulkTagsValue("VenCat07", "")
                .UcVendorCategory1.qtbCode8.Text = Preset.BulkTagsValue("VenCat08", "")
                .UcVendorCategory1.qtbCode9.Text = Preset.BulkTagsValue("VenCat09", "")
                .UcVendorCategory1.qtbCode10.Text = Preset.BulkTagsValue("VenCat10", "")
                ' The account range and the five rating ranges are restored as text, with no
                ' ordering check between From and To.
                .qtbAccountFrom.Text = Preset.BulkTagsValue("AcctFrom", "")
                .qtbAccountTo.Text = Preset.BulkTagsValue("AcctTo", "")
                .qtbRatingFrom1.Text = Preset.BulkTagsValue("RatFrm1", "")
                .qtbRatingTo1.Text = Preset.BulkTagsValue("RatTo1", "")
                .qtbRatingFrom2.Text = Preset.BulkTagsValue("RatFrm2", "")
                .qtbRatingTo2.Text = Preset.BulkTagsValue("RatTo2", "")
                .qtbRatingFrom3.Text = Preset.BulkTagsValue("RatFrm3", "")
                .qtbRatingTo3.Text = Preset.BulkTagsValue("RatTo3", "")
                .qtbRatingFrom4.Text = Preset.BulkTagsValue("RatFrm4", "")
                .qtbRatingTo4.Text = Preset.BulkTagsValue("RatTo4", "")
                .qtbRatingFrom5.Text = Preset.BulkTagsValue("RatFrm5", "")
                .qtbRatingTo5.Text = Preset.BulkTagsValue("RatTo5", "")
                ' Five include and five exclude vendor types are restored independently, so the
                ' same type can come back in both lists if it was saved that way.
                .qtbIncVendorType1.Text = Preset.BulkTagsValue("IncVTyp1", "")
                .qtbIncVendorType2.Text = Preset.BulkTagsValue("IncVTyp2", "")
                .qtbIncVendorType3.Text = Preset.BulkTagsValue("IncVTyp3", "")
                .qtbIncVendorType4.Text = Preset.BulkTagsValue("IncVTyp4", "")
                .qtbIncVendorType5.Text = Preset.BulkTagsValue("IncVTyp5", "")
                .qtbExcVendorType1.Text = Preset.BulkTagsValue("ExcVTyp1", "")
                .qtbExcVendorType2.Text = Preset.BulkTagsValue("ExcVTyp2", "")
                .qtbExcVendorType3.Text = Preset.BulkTagsValue("ExcVTyp3", "")
                .qtbExcVendorType4.Text = Preset.BulkTagsValue("ExcVTyp4", "")
                .qtbExcVendorType5.Text = Preset.BulkTagsValue("ExcVTyp5", "")
                ' The last-used range uses tags "LUsedFrm" and "LUsedTo", separate from the
                ' activity range above, and each picker is cleared on its own.
                str = Preset.BulkTagsValue("LUsedFrm", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpLastUsedFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpLastUsedFrom.ClearDate()
                str = Preset.BulkTagsValue("LUsedTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpLastUsedTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdpLastUsedTo.ClearDate()
                ' The SSN existence combo is set by value, like the two 1099 flag combos.
                .qcbSSNExistence.SelectedValue = Preset.BulkTagsValue("SSNExist", "")
                ' Five include and five exclude names follow, each restored as text from its own
                ' numbered tag.
                .qtbIncName1.Text = Preset.BulkTagsValue("IncName1", "")
                .qtbIncName2.Text = Preset.BulkTagsValue("IncName2", "")
                .qtbIncName3.Text = Preset.BulkTagsValue("IncName3", "")
                .qtbIncName4.Text = Preset.BulkTagsValue("IncName4", "")
                .qtbIncName5.Text = Preset.BulkTagsValue("IncName5", "")
                .qtbExcName1.Text = Preset.BulkTagsValue("ExcName1", "")
                .qtbExcName2.Text = Preset.BulkTagsValue("ExcName2", "")
                .qtbExcName3.Text = Preset.BulkTagsValue("ExcName3", "")
                .qtbExcName4.Text = Preset.BulkTagsValue("ExcName4", "")
                .qtbExcName5.Text = Preset.BulkTagsValue("ExcName5", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' The preset is loaded under "DC0300", not the panel's name, so the save routine must use the
    ''' same id for these values to be found.
    ''' </summary>
    Private Sub RetrieveDCRMT()
        If Preset.GetBulkTags(PresetSystem, "DC0300", "00", "0001") Then
            Dim str As String
            With DCRMT
                .qtxtReportName.Text = Preset.BulkTagsValue("RepName", "")
                If .qcboDistrict.Enabled Then SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                .UcDistricts1.qlstBxTo.Items.Clear()
                .UcDistricts1.SetDists(Preset.BulkTagsValue("Dists", ""))
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatFromDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatFromDate.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatToDate.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatToDate.ClearDate()
                ' The date-entered range is separate from the date range above, and each of the
                ' four pickers is tested and cleared on its own.
                str = Preset.BulkTagsValue("EntFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatDateEnteredFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatDateEnteredFrom.ClearDate()
                str = Preset.BulkTagsValue("EntTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatDateEnteredTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatDateEnteredTo.ClearDate()
                ' The reference range goes back as text with no ordering check.
                .qtxtRefFrom.Text = Preset.BulkTagsValue("RefFrom", "")
                .qtxtRefTo.Text = Preset.BulkTagsValue("RefTo", "")
                ' "2" selects CR and "3" selects DE; any other value, including blank, selects
                ' Date, so a preset without this tag always sorts by date.
                Select Case Preset.BulkTagsValue("SortBy", "")
                    Case "2"
                        .radCR.Checked = True
                    Case "3"
                        .radDE.Checked = True
                    Case Else
                        .radDate.Checked = True
                End Select
                ' "2" selects Unapproved and "3" selects Both; any other value, including blank,
                ' selects Approved.
                Select Case Preset.BulkTagsValue("RepType", "")
                    Case "2"
                        .radUnApproved.Checked = True
                    Case "3"
                        .radBoth.Checked = True
                    Case Else
                        .radApproved.Checked = True
                End Select
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores only a date range, each picker tested and cleared on its own.
    ''' </summary>
    Private Sub RetrieveAPVSUB()
        If Preset.GetBulkTags(PresetSystem, "APVSUB", "00", "0001") Then
            Dim str As String
            With APVSUB
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdateDateTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdateDateTo.ClearDate()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores a PO date range, an include-PO combo set by value and a control file name.
    ''' </summary>
    Private Sub RetrievePOXEXT()
        If Preset.GetBulkTags(PresetSystem, "POXEXT", "00", "0001") Then
            Dim str As String
            With POXEXT
                str = Preset.BulkTagsValue("DateFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPODateFrom.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPODateFrom.ClearDate()
                str = Preset.BulkTagsValue("DateTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdatPODateTo.DateOnScreen = getDateFromCCYYMMDDString(str) _
                Else .qdatPODateTo.ClearDate()
                ' The include-PO choice is set by value, so it needs no CInt conversion and does
                ' not depend on item order.
                .qcboIncludePO.SelectedValue = Preset.BulkTagsValue("InclPO", "")
                .qtxtControlFile.Text = Preset.BulkTagsValue("CtlFile", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Reads back what SaveAccountSelection stores for an Accounts page (ucAccountSelection).
    ''' </summary>
    Private Sub RetrieveAccountSelection(ByVal uc As ucAccountSelection)
        ' Calls no GetBulkTags of its own, so it must run inside a panel's Retrieve routine after
        ' that routine's lookup has succeeded; otherwise it reads whatever tags were loaded last.
        With uc
            ' Putting the ten boxes into an array lets one loop pair index i with tag number i +
            ' 1. ToString("00") pads that number, so i = 0 reads "Acct01" and i = 9 reads
            ' "Acct10".
            Dim accts = {.qacct01, .qacct02, .qacct03, .qacct04, .qacct05, .qacct06, .qacct07, .qacct08, .qacct09, .qacct10}
            For i As Integer = 0 To 9
                accts(i).ClipText = Preset.BulkTagsValue("Acct" & (i + 1).ToString("00"), "")
            Next i

            ' The field, From and To arrays list their twelve controls in the same order, so one
            ' index addresses one whole range row.
            Dim fields = {.cboFieldName1, .cboFieldName2, .cboFieldName3, .cboFieldName4, .cboFieldName5, .cboFieldName6,
                          .cboFieldName7, .cboFieldName8, .cboFieldName9, .cboFieldName10, .cboFieldName11, .cboFieldName12}
            Dim froms = {.txtRangeFrom01, .txtRangeFrom02, .txtRangeFrom03, .txtRangeFrom04, .txtRangeFrom05, .txtRangeFrom06,
                         .txtRangeFrom07, .txtRangeFrom08, .txtRangeFrom09, .txtRangeFrom10, .txtRangeFrom11, .txtRangeFrom12}
            Dim tos = {.txtRangeTo01, .txtRangeTo02, .txtRangeTo03, .txtRangeTo04, .txtRangeTo05, .txtRangeTo06,
                       .txtRangeTo07, .txtRangeTo08, .txtRangeTo09, .txtRangeTo10, .txtRangeTo11, .txtRangeTo12}
            ' Tag numbers run 01 to 12 by the same padding, so row 12 reads "RngFld12", "RngFrm12"
            ' and "RngTo12".
            For i As Integer = 0 To 11
                ' As for the combos of the panels, the field must have been stored as a position
                ' within the list, or -1.
                fields(i).SelectedIndex = CInt(Preset.BulkTagsValue("RngFld" & (i + 1).ToString("00"), ""))
                ' The From and To values go back as text after their field is chosen; the order of
                ' each pair is left to ValidateRanges when a report is checked.
                froms(i).Text = Preset.BulkTagsValue("RngFrm" & (i + 1).ToString("00"), "")
                tos(i).Text = Preset.BulkTagsValue("RngTo" & (i + 1).ToString("00"), "")
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Reads back what SaveSorts stores for a Sorts page (ucSorts), then lets the page fill in and
    ''' enable the rollups of the restored sorts, as it does after a clear.
    ''' </summary>
    Private Sub RetrieveSorts(ByVal uc As ucSorts)
        ' Calls no GetBulkTags of its own, so it reads the tags of the preset that the calling
        ' panel routine has just loaded.
        With uc
            ' The sort and rollup arrays are paired by index, so one loop restores row i + 1 of
            ' both, from "Sort01"/"Rollup01" to "Sort08"/"Rollup08".
            Dim sorts = {.qtxtSort01, .qtxtSort02, .qtxtSort03, .qtxtSort04, .qtxtSort05, .qtxtSort06, .qtxtSort07, .qtxtSort08}
            Dim rollups = {.qtxtRollup01, .qtxtRollup02, .qtxtRollup03, .qtxtRollup04, .qtxtRollup05, .qtxtRollup06, .qtxtRollup07, .qtxtRollup08}
            For i As Integer = 0 To 7
                sorts(i).Text = Preset.BulkTagsValue("Sort" & (i + 1).ToString("00"), "")
                rollups(i).Text = Preset.BulkTagsValue("Rollup" & (i + 1).ToString("00"), "")
            Next i
            ' The Break combo is restored by position after all sixteen boxes; if its tag does not
            ' convert to a valid index, PopRollups is never reached.
            .qcbBreak.SelectedIndex = CInt(Preset.BulkTagsValue("Break", ""))
            .PopRollups()
        End With
    End Sub

End Class

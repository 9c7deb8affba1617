Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ' The Save<X> routines that SaveReportParms (frmReport.SaveReportParms.vb) calls. Each one stores its panel's
    ' input fields under the tag names that its Retrieve<X> twin reads back, in the value form the
    ' twin expects, and saves them under the report id the twin reads.

#Region "Savers whose Retrieve twin exists"

    ' Where the twin reads a date back from text (Text, CDate, IsDate or Date.TryParse), the date
    ' goes in as DateOnScreen's short date, so a cleared picker goes in as the zero date and comes
    ' back cleared.

    Sub SavePCL200()
        ' Same tags as RetrievePCL200. The twin sets the dates back through the pickers' Text, so
        ' they go in as date text; a cleared picker as the zero date, which clears it again. The two
        ' combos go in as their positions.
        With PCL200
            ' Each saver adds all of its tags inside the With block and calls SaveBulkTags last. A
            ' new field belongs above that call, under the exact tag name its Retrieve twin reads.
            ' The order of the Add calls among themselves is free, since the twin reads by tag
            ' name. The With block only shortens the panel's member names and does not change the
            ' values read.
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            ' DateOnScreen gives the picker's date, not its Text. ToShortDateString writes it in
            ' the current culture's short date pattern. CDate and a picker's Text also parse by
            ' the current culture, so the string reads back as the same date only under the
            ' culture it was written in.
            Call Preset.AddBulkTagValue("POFrom", .qdatPOFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("POTo", .qdatPOTo.DateOnScreen.ToShortDateString)
            ' PayFrom and PayTo, like BtchFrom and BtchTo further on, are free text. They go in
            ' exactly as typed, blanks and all, with no check that From sorts before To.
            Call Preset.AddBulkTagValue("PayFrom", .qtxtPayFrom.Text)
            Call Preset.AddBulkTagValue("PayTo", .qtxtPayTo.Text)
            ' SelectedIndex is zero-based: the third entry goes in as "2", and a combo with
            ' nothing selected goes in as "-1". The twin restores by position, so reordering or
            ' inserting items in this combo's list changes what an older preset selects.
            Call Preset.AddBulkTagValue("SortBy", .qcboSortBy.SelectedIndex.ToString)
            ' BtchStat is stored by position like SortBy. Its item list must therefore keep its
            ' order for saved presets to keep meaning the same status.
            Call Preset.AddBulkTagValue("BtchStat", .qcboBatchStatus.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("BtchFrom", .qtxtBatchFrom.Text)
            Call Preset.AddBulkTagValue("BtchTo", .qtxtBatchTo.Text)
        End With

        ' "PCL200" is the id RetrievePCL200 reads. Every SaveBulkTags call in this class passes
        ' the same "00" and "0001" after the id. As a result, within PresetSystem the id alone
        ' tells one report's preset from another's.
        Call Preset.SaveBulkTags(PresetSystem, "PCL200", "00", "0001")
    End Sub

    Sub SavePC0100()
        ' RetrievePC0100 reads the title from RepTitl, the dates back through the pickers' Text (as
        ' in SavePCL200) and the two combos with CInt, so Sort and Batch are stored as positions.
        With PC0100
            Call Preset.AddBulkTagValue("RepTitl", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' PCFrom and PCTo are plain text ranges, stored unchecked and unformatted.
            Call Preset.AddBulkTagValue("PCFrom", .qtxtPCFrom.Text)
            Call Preset.AddBulkTagValue("PCTo", .qtxtPCTo.Text)
            ' Sort and Batch share their tag names with PV0100's tags. Each saver writes under its
            ' own report id, so the two presets never overwrite each other.
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Batch", .qcboBatch.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("BtchFrom", .qtxtBatchFrom.Text)
            Call Preset.AddBulkTagValue("BtchTo", .qtxtBatchTo.Text)
        End With

        ' Keyed by the fixed code PC0100, so the same preset comes back whichever way the panel
        ' was reached.
        Call Preset.SaveBulkTags(PresetSystem, "PC0100", "00", "0001")
    End Sub

    ''' <summary>
    ''' Mirrors SavePC0100 field for field, with PVFrom and PVTo in place of PCFrom and PCTo. A
    ''' change to one layout does not carry over to the other, so both twins have to be kept in step
    ''' separately.
    ''' </summary>
    Sub SavePV0100()
        With PV0100
            Call Preset.AddBulkTagValue("RepTitl", .qtxtReportTitle.Text)
            ' Both ends of the date range go through DateOnScreen, so a cleared picker goes in as
            ' the zero date rather than as empty text.
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("PVFrom", .qtxtPVFrom.Text)
            Call Preset.AddBulkTagValue("PVTo", .qtxtPVTo.Text)
            ' Positions again: the first entry is "0", no selection is "-1".
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Batch", .qcboBatch.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("BtchFrom", .qtxtBatchFrom.Text)
            Call Preset.AddBulkTagValue("BtchTo", .qtxtBatchTo.Text)
        End With

        ' The id is the fixed code PV0100, unlike the selTree-keyed savers further down, so this
        ' preset does not depend on the value selTree holds.
        Call Preset.SaveBulkTags(PresetSystem, "PV0100", "00", "0001")
    End Sub

    Sub SaveTN0100()
        ' RetrieveTN0100 checks the box only for Boolean.TrueString, which Checked.ToString gives.
        ' The vendor type is not part of the preset.
        With TN0100
            ' The report name uses the tag ReptName here and in PCL200. Other savers use RepTitl,
            ' ReptTitl, RepTitle, RepName or Title, each matching its own twin. A saver copied
            ' from another must take its tag spellings from its own twin.
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("AllDist", .qchkAllDistricts.Checked.ToString)
        End With

        ' The preset holds just the name and the all-districts flag, saved under TN0100.
        Call Preset.SaveBulkTags(PresetSystem, "TN0100", "00", "0001")
    End Sub

    Sub SaveGENERIC()
        ' The preset is keyed by the command-line input-file-orig entry, as in RetrieveGENERIC. Any
        ' exception, whether from that lookup or from saving, is swallowed.
        Try
            Call Preset.AddBulkTagValue("ReptName", GENERIC.qtxtReportName.Text)
            ' The report id here is whatever text the input-file-orig entry holds, not a fixed
            ' code. One GENERIC panel therefore keeps a separate preset for each distinct value of
            ' that entry, and finds it again only when the entry holds the same text.
            Call Preset.SaveBulkTags(PresetSystem, CmdLineDictionary("input-file-orig"), "00", "0001")
        Catch ex As Exception

        End Try
    End Sub

    Sub SavePOR200()
        ' RetrievePOR200 reads format and sort as positions, the dates with IsDate/CDate and the
        ' buyer and commodity codes as the text it matches against the start of each item.
        With POR200
            ' The title tag is ReptTitl (with a t), not PC0100's RepTitl. The twins' spellings
            ' differ and must be kept as they are.
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
            ' ReptFmt and Sort are positions. With nothing selected either one goes in as "-1".
            Call Preset.AddBulkTagValue("ReptFmt", .qcboReportFormat.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' The buyer and commodity codes use the combos' Text, not SelectedIndex. A code typed
            ' in but absent from the list is still stored, and a saved code finds its item even
            ' after the list order changes.
            Call Preset.AddBulkTagValue("BuyCod1", .qcboBuyerCode1.Text)
            Call Preset.AddBulkTagValue("BuyCod2", .qcboBuyerCode2.Text)
            Call Preset.AddBulkTagValue("BuyCod3", .qcboBuyerCode3.Text)
            Call Preset.AddBulkTagValue("BuyCod4", .qcboBuyerCode4.Text)
            Call Preset.AddBulkTagValue("BuyCod5", .qcboBuyerCode5.Text)
            ' There are ten commodity combos against five buyer combos. The tag number follows the
            ' control number one to one, up to ComCod10, with no leading zero.
            Call Preset.AddBulkTagValue("ComCod1", .qcboCommodityCode1.Text)
            Call Preset.AddBulkTagValue("ComCod2", .qcboCommodityCode2.Text)
            Call Preset.AddBulkTagValue("ComCod3", .qcboCommodityCode3.Text)
            Call Preset.AddBulkTagValue("ComCod4", .qcboCommodityCode4.Text)
            Call Preset.AddBulkTagValue("ComCod5", .qcboCommodityCode5.Text)
            Call Preset.AddBulkTagValue("ComCod6", .qcboCommodityCode6.Text)
            Call Preset.AddBulkTagValue("ComCod7", .qcboCommodityCode7.Text)
            Call Preset.AddBulkTagValue("ComCod8", .qcboCommodityCode8.Text)
            Call Preset.AddBulkTagValue("ComCod9", .qcboCommodityCode9.Text)
            Call Preset.AddBulkTagValue("ComCod10", .qcboCommodityCode10.Text)
        End With

        ' Saved under the fixed id POR200, which does not share tags with POR210 despite the
        ' similar fields.
        Call Preset.SaveBulkTags(PresetSystem, "POR200", "00", "0001")
    End Sub

    Sub SavePOR210()
        ' Buyers are BuyrCod1 to BuyrCod5 here, not the BuyCod names of POR200. The dollar ranges
        ' go in as ClipText, which RetrievePOR210 sets back.
        With POR210
            ' The buyers come first and the title last here. The order does not matter, but the
            ' BuyrCod spelling does, since POR200's BuyCod names would not be found by
            ' RetrievePOR210.
            Call Preset.AddBulkTagValue("BuyrCod1", .qcboBuyerCode1.Text)
            Call Preset.AddBulkTagValue("BuyrCod2", .qcboBuyerCode2.Text)
            Call Preset.AddBulkTagValue("BuyrCod3", .qcboBuyerCode3.Text)
            Call Preset.AddBulkTagValue("BuyrCod4", .qcboBuyerCode4.Text)
            Call Preset.AddBulkTagValue("BuyrCod5", .qcboBuyerCode5.Text)
            ' Format, Sort and SortType are three independent positions. An empty selection in any
            ' of them goes in as "-1".
            Call Preset.AddBulkTagValue("ReptFmt", .qcboReportFormat.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("SortType", .qcboSortType.SelectedIndex.ToString)
            ' The two dates go in as short date strings from DateOnScreen, as in POR200.
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' There are four dollar ranges: DollFrmN pairs with DollToN for N from 1 to 4. Each
            ' value is the mask box's ClipText rather than its Text.
            Call Preset.AddBulkTagValue("DollFrm1", .qmbDollarFrom1.ClipText)
            Call Preset.AddBulkTagValue("DollFrm2", .qmbDollarFrom2.ClipText)
            Call Preset.AddBulkTagValue("DollFrm3", .qmbDollarFrom3.ClipText)
            Call Preset.AddBulkTagValue("DollFrm4", .qmbDollarFrom4.ClipText)
            Call Preset.AddBulkTagValue("DollTo1", .qmbDollarTo1.ClipText)
            Call Preset.AddBulkTagValue("DollTo2", .qmbDollarTo2.ClipText)
            Call Preset.AddBulkTagValue("DollTo3", .qmbDollarTo3.ClipText)
            Call Preset.AddBulkTagValue("DollTo4", .qmbDollarTo4.ClipText)
            ' The title tag is added last and is spelled ReptTitl, as in POR200.
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
        End With

        ' Saved under POR210, separate from the POR200 preset.
        Call Preset.SaveBulkTags(PresetSystem, "POR210", "00", "0001")
    End Sub

    Sub SavePOX600()
        With POX600
            ' Message and Sort are positions. POX602 adds ReptType between them and otherwise uses
            ' the same tags.
            Call Preset.AddBulkTagValue("Message", .qcboMessage.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            ' The date range is stored in short date form, so a cleared picker goes in as the zero
            ' date.
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' The twenty purchase order boxes map one to one onto the tags PO01 to PO20.
            Call Preset.AddBulkTagValue("PO01", .qtbPO01.Text)
            Call Preset.AddBulkTagValue("PO02", .qtbPO02.Text)
            Call Preset.AddBulkTagValue("PO03", .qtbPO03.Text)
            Call Preset.AddBulkTagValue("PO04", .qtbPO04.Text)
            Call Preset.AddBulkTagValue("PO05", .qtbPO05.Text)
            Call Preset.AddBulkTagValue("PO06", .qtbPO06.Text)
            Call Preset.AddBulkTagValue("PO07", .qtbPO07.Text)
            Call Preset.AddBulkTagValue("PO08", .qtbPO08.Text)
            Call Preset.AddBulkTagValue("PO09", .qtbPO09.Text)
            Call Preset.AddBulkTagValue("PO10", .qtbPO10.Text)
            Call Preset.AddBulkTagValue("PO11", .qtbPO11.Text)
            Call Preset.AddBulkTagValue("PO12", .qtbPO12.Text)
            Call Preset.AddBulkTagValue("PO13", .qtbPO13.Text)
            Call Preset.AddBulkTagValue("PO14", .qtbPO14.Text)
            Call Preset.AddBulkTagValue("PO15", .qtbPO15.Text)
            Call Preset.AddBulkTagValue("PO16", .qtbPO16.Text)
            Call Preset.AddBulkTagValue("PO17", .qtbPO17.Text)
            Call Preset.AddBulkTagValue("PO18", .qtbPO18.Text)
            Call Preset.AddBulkTagValue("PO19", .qtbPO19.Text)
            Call Preset.AddBulkTagValue("PO20", .qtbPO20.Text)
            ' The title comes after the twenty PO numbers and is spelled ReptTitl.
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
        End With

        ' Saved under POX600. POX602 keeps its own preset although most tags coincide.
        Call Preset.SaveBulkTags(PresetSystem, "POX600", "00", "0001")
    End Sub

    ''' <summary>
    ''' Same layout as SavePOX600 plus ReptType, saved under POX602. A POX600 preset is therefore
    ''' never read into this panel.
    ''' </summary>
    Sub SavePOX602()
        With POX602
            Call Preset.AddBulkTagValue("Message", .qcboMessage.SelectedIndex.ToString)
            ' ReptType is a position like Message and Sort. No selection gives "-1".
            Call Preset.AddBulkTagValue("ReptType", .qcboReportType.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' PO01 to PO20 map one to one onto qtbPO01 to qtbPO20, as in SavePOX600.
            Call Preset.AddBulkTagValue("PO01", .qtbPO01.Text)
            Call Preset.AddBulkTagValue("PO02", .qtbPO02.Text)
            Call Preset.AddBulkTagValue("PO03", .qtbPO03.Text)
            Call Preset.AddBulkTagValue("PO04", .qtbPO04.Text)
            Call Preset.AddBulkTagValue("PO05", .qtbPO05.Text)
            Call Preset.AddBulkTagValue("PO06", .qtbPO06.Text)
            Call Preset.AddBulkTagValue("PO07", .qtbPO07.Text)
            Call Preset.AddBulkTagValue("PO08", .qtbPO08.Text)
            Call Preset.AddBulkTagValue("PO09", .qtbPO09.Text)
            Call Preset.AddBulkTagValue("PO10", .qtbPO10.Text)
            Call Preset.AddBulkTagValue("PO11", .qtbPO11.Text)
            Call Preset.AddBulkTagValue("PO12", .qtbPO12.Text)
            Call Preset.AddBulkTagValue("PO13", .qtbPO13.Text)
            Call Preset.AddBulkTagValue("PO14", .qtbPO14.Text)
            Call Preset.AddBulkTagValue("PO15", .qtbPO15.Text)
            Call Preset.AddBulkTagValue("PO16", .qtbPO16.Text)
            Call Preset.AddBulkTagValue("PO17", .qtbPO17.Text)
            Call Preset.AddBulkTagValue("PO18", .qtbPO18.Text)
            Call Preset.AddBulkTagValue("PO19", .qtbPO19.Text)
            Call Preset.AddBulkTagValue("PO20", .qtbPO20.Text)
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
        End With

        ' Keyed by the fixed id POX602.
        Call Preset.SaveBulkTags(PresetSystem, "POX602", "00", "0001")
    End Sub

    Sub SavePOX700()
        ' RetrievePOX700 reads the print date with CDate; every other field is plain text.
        With POX700
            ' The print date is a short date string here, while SavePOX800 stores the same field
            ' as CCYYMMDD. The two presets hold the date in different forms and are not
            ' interchangeable.
            Call Preset.AddBulkTagValue("POPrint", .qdatPOPrint.DateOnScreen.ToShortDateString)
            ' LineUp and Format are stored as typed.
            Call Preset.AddBulkTagValue("LineUp", .qtxtLineUp.Text)
            Call Preset.AddBulkTagValue("Format", .qtxtFormat.Text)
            ' The list runs five buyers, five requisitions, five POs, ten types and ten sites. The
            ' two-digit suffixes (Buyr01, Type10) come from the tag literals, which match the
            ' control names one to one.
            Call Preset.AddBulkTagValue("Buyr01", .qtxtBuyr01.Text)
            Call Preset.AddBulkTagValue("Buyr02", .qtxtBuyr02.Text)
            Call Preset.AddBulkTagValue("Buyr03", .qtxtBuyr03.Text)
            Call Preset.AddBulkTagValue("Buyr04", .qtxtBuyr04.Text)
            Call Preset.AddBulkTagValue("Buyr05", .qtxtBuyr05.Text)
            Call Preset.AddBulkTagValue("Req01", .qtxtReq01.Text)
            Call Preset.AddBulkTagValue("Req02", .qtxtReq02.Text)
            Call Preset.AddBulkTagValue("Req03", .qtxtReq03.Text)
            Call Preset.AddBulkTagValue("Req04", .qtxtReq04.Text)
            Call Preset.AddBulkTagValue("Req05", .qtxtReq05.Text)
            Call Preset.AddBulkTagValue("PO01", .qtxtPO01.Text)
            Call Preset.AddBulkTagValue("PO02", .qtxtPO02.Text)
            Call Preset.AddBulkTagValue("PO03", .qtxtPO03.Text)
            Call Preset.AddBulkTagValue("PO04", .qtxtPO04.Text)
            Call Preset.AddBulkTagValue("PO05", .qtxtPO05.Text)
            ' Ten type boxes, Type01 to Type10, each plain text.
            Call Preset.AddBulkTagValue("Type01", .qtxtType01.Text)
            Call Preset.AddBulkTagValue("Type02", .qtxtType02.Text)
            Call Preset.AddBulkTagValue("Type03", .qtxtType03.Text)
            Call Preset.AddBulkTagValue("Type04", .qtxtType04.Text)
            Call Preset.AddBulkTagValue("Type05", .qtxtType05.Text)
            Call Preset.AddBulkTagValue("Type06", .qtxtType06.Text)
            Call Preset.AddBulkTagValue("Type07", .qtxtType07.Text)
            Call Preset.AddBulkTagValue("Type08", .qtxtType08.Text)
            Call Preset.AddBulkTagValue("Type09", .qtxtType09.Text)
            Call Preset.AddBulkTagValue("Type10", .qtxtType10.Text)
            ' Ten site boxes, Site01 to Site10, each plain text.
            Call Preset.AddBulkTagValue("Site01", .qtxtSite01.Text)
            Call Preset.AddBulkTagValue("Site02", .qtxtSite02.Text)
            Call Preset.AddBulkTagValue("Site03", .qtxtSite03.Text)
            Call Preset.AddBulkTagValue("Site04", .qtxtSite04.Text)
            Call Preset.AddBulkTagValue("Site05", .qtxtSite05.Text)
            Call Preset.AddBulkTagValue("Site06", .qtxtSite06.Text)
            Call Preset.AddBulkTagValue("Site07", .qtxtSite07.Text)
            Call Preset.AddBulkTagValue("Site08", .qtxtSite08.Text)
            Call Preset.AddBulkTagValue("Site09", .qtxtSite09.Text)
            Call Preset.AddBulkTagValue("Site10", .qtxtSite10.Text)
        End With

        ' Saved under POX700; the layout matches POX800's except for the date form.
        Call Preset.SaveBulkTags(PresetSystem, "POX700", "00", "0001")
    End Sub

    Sub SaveWARBRDSC()
        ' RetrieveWARBRDSC reads the check box with CBool, the sort by its value and the dates
        ' with CDate.
        With WARBRDSC
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            ' AcctDtl is "True" or "False" from Checked.ToString, the two strings CBool accepts
            ' back.
            Call Preset.AddBulkTagValue("AcctDtl", .qchkIncAccountDetail.Checked.ToString)
            ' Convert.ToString turns a Nothing SelectedValue into an empty string instead of
            ' throwing. A sort combo with no selection still saves, where calling
            ' SelectedValue.ToString would fail; compare the explicit Nothing test in SaveAPKE00.
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            ' From and To are generic tag names. They are unique only within this preset, and the
            ' WARBRDOU, APY250 and APY900 savers reuse them under their own ids.
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
        End With

        ' Saved under WARBRDSC.
        Call Preset.SaveBulkTags(PresetSystem, "WARBRDSC", "00", "0001")
    End Sub

    Sub SaveWARBRDOU()
        With WARBRDOU
            ' These are the same RepTitle, Sort, date and From/To tags as WARBRDSC, plus two texts
            ' and two check boxes. The shared names do not clash because the id differs.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            ' BrdText and HdrText are free text, the second holding a file name as typed.
            Call Preset.AddBulkTagValue("BrdText", .qtbBoardMeetingDateText.Text)
            Call Preset.AddBulkTagValue("HdrText", .qtbHeaderTextFileName.Text)
            ' RefDtl and VoidDtl are "True" or "False".
            Call Preset.AddBulkTagValue("RefDtl", .qchkIncRefDetail.Checked.ToString)
            Call Preset.AddBulkTagValue("VoidDtl", .qchkIncVoided.Checked.ToString)
            ' Sort is stored by value, as in WARBRDSC; an empty selection becomes an empty string.
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
            Call Preset.AddBulkTagValue("DateFrom", .qdatFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdatTo.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
        End With

        ' Saved under WARBRDOU.
        Call Preset.SaveBulkTags(PresetSystem, "WARBRDOU", "00", "0001")
    End Sub

    Sub SaveE542RS()
        ' . Not implemented. RetrieveE542RS reads no tags, so this report keeps no preset.
    End Sub

    Sub SaveE542KL()
        ' RetrieveE542KL treats "0" as the first entry of the two flag combos and "1" as the second
        ' entry of the name combo, so all three are stored as positions.
        With E542KL
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportName.Text)
            ' The panel's pickers are qdtFrom and qdtTo. Their dates go in short date form like
            ' the other dates in this region.
            Call Preset.AddBulkTagValue("DateFrom", .qdtFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdtTo.DateOnScreen.ToShortDateString)
            ' All three 1099 combos are stored by SelectedIndex, so each becomes "-1" when that
            ' combo has nothing selected.
            Call Preset.AddBulkTagValue("VenByFlag", .qcbSelectVendorsBy1099Flag.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("PayByFlag", .qcbSelectPaymentsBy1099Flag.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("VenByName", .qcbSelectVendorsBy1099Name.SelectedIndex.ToString)
        End With

        ' Saved under E542KL.
        Call Preset.SaveBulkTags(PresetSystem, "E542KL", "00", "0001")
    End Sub

    Sub SaveE542RP()
        With E542RP
            ' The preset holds the title and three positions, with no dates.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportName.Text)
            ' Status, Flag and RunMode are stored by SelectedIndex; reordering any of these lists
            ' changes what an older preset selects.
            Call Preset.AddBulkTagValue("Status", .qcbSelectReportedStatus.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Flag", .qcbSelectBy542Flag.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("RunMode", .qcbRunMode.SelectedIndex.ToString)
        End With

        ' Saved under E542RP.
        Call Preset.SaveBulkTags(PresetSystem, "E542RP", "00", "0001")
    End Sub

    Public Sub SaveAPY330()
        ' Keyed by selTree like RetrieveAPY330, so APY330 and APY331 keep separate presets.
        With APY330
            ' The tag names Title, Date, File and Mode need to be unique only within the preset
            ' that selTree names.
            Call Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text)
            Call Preset.AddBulkTagValue("Date", .qdatePostingDate.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("File", .qtxtBxFile.Text)
            ' The run mode is stored by value; Convert.ToString gives an empty string when nothing
            ' is selected.
            Call Preset.AddBulkTagValue("Mode", Convert.ToString(.qcmbBxRunMode.SelectedValue))
        End With

        ' selTree is passed as it is, not upper-cased as in SaveAPKE00 and the savers after it.
        ' The key keeps whatever case selTree holds.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveAPPV15()
        ' The modes go in as the texts RetrieveAPPV15 tests for; the batch as the shown text, which
        ' the twin matches against the start of each item.
        With APPV15
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("ImportFile", .qtbImportFile.Text)
            ' Two radio buttons become one tag: anything but rdoReportAndUpdate checked is stored
            ' as ReportOnly. If neither button were checked, the preset would still say
            ' ReportOnly.
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("ReportMode", "ReportAndUpdate")
            Else
                Call Preset.AddBulkTagValue("ReportMode", "ReportOnly")
            End If
            ' The same two-way rule applies: unless rdoDetail is checked, the type goes in as
            ' Summary.
            If .rdoDetail.Checked Then
                Call Preset.AddBulkTagValue("ReportType", "Detail")
            Else
                Call Preset.AddBulkTagValue("ReportType", "Summary")
            End If
            Call Preset.AddBulkTagValue("BatchNumber", .qcbBatchNumber.Text)
        End With

        ' Keyed by selTree, so each report code that opens this panel keeps its own preset.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveAPCL00()
        With APCL00
            ' The body is identical to SaveAPPV15, tags and stored strings included, and only the
            ' panel differs. A change to one saver's strings must be matched in the other only if
            ' both twins change too.
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("ImportFile", .qtbImportFile.Text)
            ' ReportAndUpdate when checked, else ReportOnly, as in APPV15.
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("ReportMode", "ReportAndUpdate")
            Else
                Call Preset.AddBulkTagValue("ReportMode", "ReportOnly")
            End If
            ' Detail when checked, else Summary.
            If .rdoDetail.Checked Then
                Call Preset.AddBulkTagValue("ReportType", "Detail")
            Else
                Call Preset.AddBulkTagValue("ReportType", "Summary")
            End If
            Call Preset.AddBulkTagValue("BatchNumber", .qcbBatchNumber.Text)
        End With

        ' Keyed by selTree, so APCL00 does not share a preset with APPV15 despite the matching
        ' layout.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveAFTSUBMD()
        ' Keyed by selTree, so AFT100 and AFTSUB keep separate presets. The dates go in as CCYYMMDD,
        ' and a cleared date as blanks, which RetrieveAFTSUBMD turns back into a cleared picker.
        With AFTSUBMD
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            ' District is stored as the combo's Text: whatever is shown, typed text included, not
            ' a position.
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            Call Preset.AddBulkTagValue("Update", .qchkUpdate.Checked.ToString)
            ' The four transaction types go in by SelectedValue. A type with nothing selected
            ' becomes an empty string through Convert.ToString.
            Call Preset.AddBulkTagValue("TnxType1", Convert.ToString(.qcbTransactionType1.SelectedValue))
            Call Preset.AddBulkTagValue("TnxType2", Convert.ToString(.qcbTransactionType2.SelectedValue))
            Call Preset.AddBulkTagValue("TnxType3", Convert.ToString(.qcbTransactionType3.SelectedValue))
            Call Preset.AddBulkTagValue("TnxType4", Convert.ToString(.qcbTransactionType4.SelectedValue))
            ' RangFrom and RangTo are stored as typed.
            Call Preset.AddBulkTagValue("RangFrom", .qtbRangeFrom.Text)
            Call Preset.AddBulkTagValue("RangTo", .qtbRangeTo.Text)
            ' Six dates go through getCCYYMMDDStringFromDate with True: the posted, entered and
            ' approved ranges, each as a From and To tag.
            Call Preset.AddBulkTagValue("PostFrom", getCCYYMMDDStringFromDate(.qdpPostedFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("PostTo", getCCYYMMDDStringFromDate(.qdpPostedTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("EntFrom", getCCYYMMDDStringFromDate(.qdpEnteredFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("EntTo", getCCYYMMDDStringFromDate(.qdpEnteredTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ApprFrom", getCCYYMMDDStringFromDate(.qdpApprovedFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ApprTo", getCCYYMMDDStringFromDate(.qdpApprovedTo.DateOnScreen, True))
            ' Four user ids, UserID1 to UserID4, plain text.
            Call Preset.AddBulkTagValue("UserID1", .qtbUserID1.Text)
            Call Preset.AddBulkTagValue("UserID2", .qtbUserID2.Text)
            Call Preset.AddBulkTagValue("UserID3", .qtbUserID3.Text)
            Call Preset.AddBulkTagValue("UserID4", .qtbUserID4.Text)
            ' Custom or Standard is the only choice. The custom text in StreamCu is stored
            ' whichever option is checked.
            If .rdoStreamCustom.Checked Then
                Call Preset.AddBulkTagValue("StreamOp", "Custom")
            Else
                Call Preset.AddBulkTagValue("StreamOp", "Standard")
            End If
            Call Preset.AddBulkTagValue("StreamCu", .qtbCustom.Text)
        End With

        ' Keyed by selTree.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveARRISE()
        ' ARRISE, TFIMSE and TGIMSE store the mode as "U" or "R", the codes their twins test for.
        With ARRISE
            ' Title and ImportFile are stored as typed.
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("ImportFile", .qtbImportFile.Text)
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("ReportMode", "U")
            Else
                Call Preset.AddBulkTagValue("ReportMode", "R")
            End If
        End With

        ' Keyed by selTree, so ARRISE keeps its own preset.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveTFIMSE()
        With TFIMSE
            ' The body is the same as SaveARRISE, on the TFIMSE panel.
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("ImportFile", .qtbImportFile.Text)
            ' Checked means "U", anything else "R".
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("ReportMode", "U")
            Else
                Call Preset.AddBulkTagValue("ReportMode", "R")
            End If
        End With

        ' Keyed by selTree, so TFIMSE does not share ARRISE's preset.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SaveTGIMSE()
        With TGIMSE
            ' The body is the same as SaveARRISE, on the TGIMSE panel.
            Call Preset.AddBulkTagValue("Title", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("ImportFile", .qtbImportFile.Text)
            ' "U" when rdoReportAndUpdate is checked, otherwise "R".
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("ReportMode", "U")
            Else
                Call Preset.AddBulkTagValue("ReportMode", "R")
            End If
        End With

        ' Keyed by selTree.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SavePOBORDSC()
        ' RetrievePOBORDSC reads the sort back with CInt and hands POType1 to POType10 to the PO
        ' type control. The cancel posting date is not part of the preset.
        With POBORDSC
            Call Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text)
            ' The dtpFrom and dtpTo pickers go in short date form. SavePOC100 stores its matching
            ' fields as CCYYMMDD instead.
            Call Preset.AddBulkTagValue("DateFrom", .dtpFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .dtpTo.DateOnScreen.ToShortDateString)
            ' Sort is a position; with nothing selected it is "-1".
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)

            ' GetValues returns at least the ten PO type codes (see ucPOBORDSC.GetData).
            Dim POType() As String = .UcMFPOType1.GetValues(False)
            ' GetValues is called once, before the loop, and the array is then read at indexes 0
            ' to 9. The tag takes i + 1 with no padding: index 0 becomes POType1 and index 9
            ' becomes POType10.
            For i = 0 To 9
                Call Preset.AddBulkTagValue("POType" & (i + 1).ToString, POType(i))
            Next i
        End With

        ' Keyed by selTree.
        Call Preset.SaveBulkTags(PresetSystem, selTree, "00", "0001")
    End Sub

    Public Sub SavePOBORDOU()
        ' RetrievePOBORDOU matches the sort by its text and reads F10 and F11 as CCYYMMDD. A
        ' cleared date goes in as the zero date itself, which the twin turns back into that date.
        With POBORDOU
            Call Preset.AddBulkTagValue("qcboSort", .qcboSort.Text)
            ' The tags F1 to F11 are numbered, not named, so their meaning lives only in this list
            ' and in the twin. F1 to F9 are plain text in the order shown, F9 being the title.
            Call Preset.AddBulkTagValue("F1", .qtbBoardMeetingDateText.Text)
            Call Preset.AddBulkTagValue("F2", .qtbHeaderTextFileName.Text)
            Call Preset.AddBulkTagValue("F3", .qtbPORangeFrom.Text)
            Call Preset.AddBulkTagValue("F4", .qtbPORangeTo.Text)
            Call Preset.AddBulkTagValue("F5", .qtbVendorNameRangeFrom.Text)
            Call Preset.AddBulkTagValue("F6", .qtbVendorNameRangeTo.Text)
            Call Preset.AddBulkTagValue("F7", .qtbVendorRangeFrom.Text)
            Call Preset.AddBulkTagValue("F8", .qtbVendorRangeTo.Text)
            Call Preset.AddBulkTagValue("F9", .qtxtReportTitle.Text)
            ' The "yyyyMMdd" format gives a fixed eight-digit year, month and day with zero
            ' padding. Unlike getCCYYMMDDStringFromDate, it has no blank case.
            Call Preset.AddBulkTagValue("F10", .qdpPODateEnteredRangeFrom.DateOnScreen.ToString("yyyyMMdd"))
            Call Preset.AddBulkTagValue("F11", .qdpPODateEnteredRangeTo.DateOnScreen.ToString("yyyyMMdd"))
            ' Each multi-code list goes in as one string from the panel's GetValuesAsString, keyed
            ' by the list name. The tag names equal those keys, so renaming one side breaks the
            ' pair.
            Call Preset.AddBulkTagValue("POFUNDS", .GetValuesAsString("POFUNDS"))
            Call Preset.AddBulkTagValue("VENCATS", .GetValuesAsString("VENCATS"))
            Call Preset.AddBulkTagValue("VENTYPES", .GetValuesAsString("VENTYPES"))
        End With

        ' Saved under the fixed id POBORDOU, not selTree.
        Call Preset.SaveBulkTags(PresetSystem, "POBORDOU", "00", "0001")
    End Sub

    Sub SaveE542SB()
        ' The combos go in by value and the check boxes as "True"/"False", the forms RetrieveE542SB
        ' reads. "D" selects descriptions on the way back; anything else, accounts.
        With E542SB
            Call Preset.AddBulkTagValue("RepTitle", .qtbReportName.Text)
            ' Both 1099 flags are stored by value; an empty selection becomes an empty string.
            Call Preset.AddBulkTagValue("SelectPay", Convert.ToString(.qcbSelectPaymentsBy1099Flag.SelectedValue))
            Call Preset.AddBulkTagValue("SelectVendor", Convert.ToString(.qcbSelectVendorsBy1099Flag.SelectedValue))
            ' Ignore542 and, further on, IgnoreVendor are "True" or "False".
            Call Preset.AddBulkTagValue("Ignore542", .qckIgnore542Reported.Checked.ToString)
            ' CalYear and DollarLimit are stored as typed text, with no numeric conversion here.
            Call Preset.AddBulkTagValue("CalYear", .qtbCalendarYear.Text)
            Call Preset.AddBulkTagValue("DollarLimit", .qtbDollarLimit.Text)
            Call Preset.AddBulkTagValue("IgnoreVendor", .qckIgnoreVendorsBelowLimit.Checked.ToString)
            ' The two display options fold into "D" or "A". Anything other than rbShowDescriptions
            ' checked gives "A".
            If .rbShowDescriptions.Checked Then
                Call Preset.AddBulkTagValue("Show_A_or_D", "D")
            Else
                Call Preset.AddBulkTagValue("Show_A_or_D", "A")
            End If
        End With

        ' Saved under E542SB.
        Call Preset.SaveBulkTags(PresetSystem, "E542SB", "00", "0001")
    End Sub

    Sub SaveBO0100()
        With BO0100
            ' The report type is stored by value; the fiscal year and title are plain text.
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcbReportType.SelectedValue))
            Call Preset.AddBulkTagValue("FY", .qtbFY.Text)
            Call Preset.AddBulkTagValue("RepTitle", .qtbReportName.Text)
        End With

        ' Saved under BO0100.
        Call Preset.SaveBulkTags(PresetSystem, "BO0100", "00", "0001")
    End Sub

    Sub SaveAPPV10()
        ' This report uses "D" for detail and "Y" for update, the codes RetrieveAPPV10 tests for.
        With APPV10
            ' The first two tags are the control names themselves, qtbImportFile and
            ' qtbReportTitle. The mode tags are the words detail and update.
            Call Preset.AddBulkTagValue("qtbImportFile", .qtbImportFile.Text)
            Call Preset.AddBulkTagValue("qtbReportTitle", .qtbReportTitle.Text)
            ' "D" when rdoDetail is checked, otherwise "S".
            If .rdoDetail.Checked Then
                Call Preset.AddBulkTagValue("detail", "D")
            Else
                Call Preset.AddBulkTagValue("detail", "S")
            End If
            ' "Y" when rdoReportAndUpdate is checked, otherwise "N".
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("update", "Y")
            Else
                Call Preset.AddBulkTagValue("update", "N")
            End If
        End With

        ' Saved under the fixed id APPV10.
        Call Preset.SaveBulkTags(PresetSystem, "APPV10", "00", "0001")
    End Sub

    Sub SavePQU010()
        With PQU010
            ' Here too the tags are the control names, qdateDateFrom and qdateDateTo.
            Call Preset.AddBulkTagValue("qdateDateFrom", .qdateDateFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("qdateDateTo", .qdateDateTo.DateOnScreen.ToShortDateString)
            ' Sort is stored by value under the tag qcmbSort.
            Call Preset.AddBulkTagValue("qcmbSort", Convert.ToString(.qcmbSort.SelectedValue))
        End With

        ' Saved under PQU010.
        Call Preset.SaveBulkTags(PresetSystem, "PQU010", "00", "0001")
    End Sub

    Sub SavePQU020()
        With PQU020
            ' The single date goes in short date form; the NotReady box as "True" or "False".
            Call Preset.AddBulkTagValue("qdateDate", .qdateDate.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("qchkNotReady", .qchkNotReady.Checked.ToString)
        End With

        ' Saved under PQU020.
        Call Preset.SaveBulkTags(PresetSystem, "PQU020", "00", "0001")
    End Sub

    Sub SavePMTEST()
        With PMTEST
            ' The title and the type are stored under their control names, the type by value.
            Call Preset.AddBulkTagValue("qtxtReportTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("qcboType", Convert.ToString(.qcboType.SelectedValue))
        End With

        ' Saved under PMTEST.
        Call Preset.SaveBulkTags(PresetSystem, "PMTEST", "00", "0001")
    End Sub

    Sub SaveEOMFINLU()
        With EOMFINLU
            ' Year and month are stored as typed text.
            Call Preset.AddBulkTagValue("qtxtYear", .qtxtYear.Text)
            Call Preset.AddBulkTagValue("qtxtMonth", .qtxtMonth.Text)
        End With

        ' Saved under EOMFINLU.
        Call Preset.SaveBulkTags(PresetSystem, "EOMFINLU", "00", "0001")
    End Sub

    Sub SaveAPKE00()
        ' Keyed by selTree.ToUpper like RetrieveAPKE00. The modes go in as the codes the twin
        ' selects on: R/U, D/S, batch choice 1-3 and PV choice 1-2.
        With APKE00
            Call Preset.AddBulkTagValue("qtbImportFile", .qtbImportFile.Text)
            ' "U" when rdoReportAndUpdate is checked, else "R".
            If .rdoReportAndUpdate.Checked Then
                Call Preset.AddBulkTagValue("RptMode", "U")
            Else
                Call Preset.AddBulkTagValue("RptMode", "R")
            End If
            ' "D" when rdoDetail is checked, else "S".
            If .rdoDetail.Checked Then
                Call Preset.AddBulkTagValue("RptType", "D")
            Else
                Call Preset.AddBulkTagValue("RptType", "S")
            End If
            ' Three buttons give three codes, not in the order the If tests them. UseOdometer is
            ' "1", Existing is "3", and anything else, including the third button, is "2". The
            ' literals are what the twin selects on, so they must not be renumbered.
            If .rbBatch_UseOdometer.Checked Then
                Call Preset.AddBulkTagValue("BatchSel", "1")
            ElseIf .rbBatch_Existing.Checked Then
                Call Preset.AddBulkTagValue("BatchSel", "3")
            Else
                Call Preset.AddBulkTagValue("BatchSel", "2")
            End If
            ' Two choices: "1" for rbPV_UseOdometer, otherwise "2".
            If .rbPV_UseOdometer.Checked Then
                Call Preset.AddBulkTagValue("PVSel", "1")
            Else
                Call Preset.AddBulkTagValue("PVSel", "2")
            End If
            ' BatchCreate and PVCreate are stored as typed, whichever batch and PV options are
            ' checked.
            Call Preset.AddBulkTagValue("BatchCreate", .qtbBatchCreate.Text)
            ' The twin hands this to SelectBatch, which selects the open batch by its value.
            If .qcbBatches.SelectedValue Is Nothing Then
                ' SelectedValue is tested for Nothing first because calling ToString on Nothing
                ' would throw. An empty selection goes in as an empty string, the same result
                ' Convert.ToString gives elsewhere in this class.
                Call Preset.AddBulkTagValue("BatchExist", "")
            Else
                Call Preset.AddBulkTagValue("BatchExist", .qcbBatches.SelectedValue.ToString)
            End If
            Call Preset.AddBulkTagValue("PVCreate", .qtbPVNumber.Text)
        End With

        ' ToUpper makes the key upper case whatever case selTree holds. A selTree of apke00, for
        ' example, saves under APKE00.
        Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

    Public Sub SaveGLDAFTMN()
        With GLDAFTMN
            ' Title plus a date range in short date form.
            Call Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToShortDateString)
        End With

        ' Keyed by selTree.ToUpper, so each report code that opens this panel keeps its own
        ' upper-case-keyed preset.
        Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

    Public Sub SaveUTRCOA()
        With UTRCOA
            ' The fiscal year and title are stored as typed.
            Call Preset.AddBulkTagValue("FY", .qtxtBxYr.Text)
            Call Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text)
        End With

        ' Keyed by selTree.ToUpper.
        Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

    Public Sub SaveUTRSP()
        ' RetrieveUTRSP skips a prelist date that parses to the zero date, so a cleared picker
        ' keeps its value on the way back.
        With UTRSP
            Call Preset.AddBulkTagValue("Year", .txtYear.Text)
            Call Preset.AddBulkTagValue("Title", .txtReportTitle.Text)
            ' Both prelist dates go in short date form, so a cleared picker goes in as the zero
            ' date.
            Call Preset.AddBulkTagValue("PrelistFrom", .dtpPrelistFrom.DateOnScreen.ToShortDateString)
            Call Preset.AddBulkTagValue("PrelistTo", .dtpPrelistTo.DateOnScreen.ToShortDateString)
            ' The run mode is stored by value; Nothing becomes an empty string.
            Call Preset.AddBulkTagValue("RunMode", Convert.ToString(.cboRunMode.SelectedValue))
        End With

        ' Keyed by selTree.ToUpper.
        Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

    Public Sub SaveUTRPY()
        With UTRPY
            Call Preset.AddBulkTagValue("Title", .txtReportTitle.Text)
            ' The fiscal year is stored as typed; the run mode by value.
            Call Preset.AddBulkTagValue("FY", .txtPreListFY.Text)
            Call Preset.AddBulkTagValue("RunMode", Convert.ToString(.cboRunMode.SelectedValue))
        End With

        ' Keyed by selTree.ToUpper.
        Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

#End Region

#Region "Savers read back by the Retrieve routines of frmReport.Retrieve.vb"

    ' Text boxes go in as their text, combos as their position (or their value, where the panel
    ' sets them by value), check boxes as True/False, option groups as a code, and dates as
    ' CCYYMMDD, with blanks for a cleared date.

    Sub SavePCL300()
        ' Name, payable range, sort and exclude option, then the Sorts and Accounts pages. The
        ' combos go in as positions, as in SavePCL100.
        With PCL300
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            ' The payable range is plain text.
            Call Preset.AddBulkTagValue("PayFrom", .qtxtPayFrom.Text)
            Call Preset.AddBulkTagValue("PayTo", .qtxtPayTo.Text)
            Call Preset.AddBulkTagValue("SortBy", .qcboSortBy.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Exclude", .qcboExclude.SelectedIndex.ToString)
            ' SaveSorts and SaveAccountSelection add their tags to the same preset as the panel's
            ' own, before SaveBulkTags. Their names (Sort01 to Sort08, Rollup01 to Rollup08,
            ' Break, Acct01 to Acct10, RngFld01, RngFrm01, RngTo01 and so on to 12) must stay
            ' clear of the panel's tags.
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under PCL300, sorts and accounts included.
        Call Preset.SaveBulkTags(PresetSystem, "PCL300", "00", "0001")
    End Sub

    Sub SavePCL400()
        With PCL400
            ' Like PCL300, but with SelAccts in place of Exclude.
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("PayFrom", .qtxtPayFrom.Text)
            Call Preset.AddBulkTagValue("PayTo", .qtxtPayTo.Text)
            Call Preset.AddBulkTagValue("SortBy", .qcboSortBy.SelectedIndex.ToString)
            ' SelAccts is a position; no selection gives "-1".
            Call Preset.AddBulkTagValue("SelAccts", .qcboSelAccts.SelectedIndex.ToString)
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under PCL400.
        Call Preset.SaveBulkTags(PresetSystem, "PCL400", "00", "0001")
    End Sub

    Sub SavePCL500()
        With PCL500
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("SelAccts", .qcboSelAccts.SelectedIndex.ToString)
            ' SelAccts and PrintLPB are positions.
            Call Preset.AddBulkTagValue("PrintLPB", .qcboPrintLPB.SelectedIndex.ToString)
            ' ExDate1 to ExDate6 come from qdatEx01 to qdatEx06. The tag drops the leading zero
            ' that the control name has, and each value is CCYYMMDD or blank when the picker is
            ' cleared.
            Call Preset.AddBulkTagValue("ExDate1", getCCYYMMDDStringFromDate(.qdatEx01.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ExDate2", getCCYYMMDDStringFromDate(.qdatEx02.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ExDate3", getCCYYMMDDStringFromDate(.qdatEx03.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ExDate4", getCCYYMMDDStringFromDate(.qdatEx04.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ExDate5", getCCYYMMDDStringFromDate(.qdatEx05.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ExDate6", getCCYYMMDDStringFromDate(.qdatEx06.DateOnScreen, True))
            ' Both the Sorts and the Accounts pages go into this preset.
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under PCL500.
        Call Preset.SaveBulkTags(PresetSystem, "PCL500", "00", "0001")
    End Sub

    Sub SavePCL510()
        With PCL510
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("PayFrom", .qtxtPayFrom.Text)
            Call Preset.AddBulkTagValue("PayTo", .qtxtPayTo.Text)
            ' The date range is CCYYMMDD, blank when cleared.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatTo.DateOnScreen, True))
            ' Only the Accounts page is saved here; the panel's preset has no sort tags.
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under PCL510.
        Call Preset.SaveBulkTags(PresetSystem, "PCL510", "00", "0001")
    End Sub

    Sub SaveFAS070()
        ' The site and category combos go in as positions in their sorted lists; the amount as the
        ' text the request sends.
        With FAS070
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            ' Four positions: a reordered site or category list changes what an older preset
            ' selects.
            Call Preset.AddBulkTagValue("SiteFrom", .cboSiteFrom.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("SiteTo", .cboSiteTo.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("CatTo", .cboCategoryTo.SelectedIndex.ToString)
            ' The acquisition date range is CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("MinValue", .qmtbAcq.Text)
            ' DtlFmt is a position.
            Call Preset.AddBulkTagValue("DtlFmt", .qcboDetailFormat.SelectedIndex.ToString)
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under FAS070.
        Call Preset.SaveBulkTags(PresetSystem, "FAS070", "00", "0001")
    End Sub

    Sub SavePOR510()
        With POR510
            ' POR510 and POR520 write identical tags, each under its own id.
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("User", .qtxtUser.Text)
            ' Update and FYUpdate are positions; no selection gives "-1".
            Call Preset.AddBulkTagValue("Update", .qcboUpdate.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("FYUpdate", .qcboFYUpdate.SelectedIndex.ToString)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under POR510.
        Call Preset.SaveBulkTags(PresetSystem, "POR510", "00", "0001")
    End Sub

    Sub SavePOR520()
        With POR520
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("User", .qtxtUser.Text)
            ' Same positions as in POR510.
            Call Preset.AddBulkTagValue("Update", .qcboUpdate.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("FYUpdate", .qcboFYUpdate.SelectedIndex.ToString)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under POR520, apart from the POR510 preset.
        Call Preset.SaveBulkTags(PresetSystem, "POR520", "00", "0001")
    End Sub

    Sub SavePCL920()
        With PCL920
            ' The invoice description is stored as typed, followed by a CCYYMMDD date range.
            Call Preset.AddBulkTagValue("InvDesc", .qtxtInvoiceDesc.Text)
            Call Preset.AddBulkTagValue("POFrom", getCCYYMMDDStringFromDate(.qdatPOFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("POTo", getCCYYMMDDStringFromDate(.qdatPOTo.DateOnScreen, True))
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under PCL920.
        Call Preset.SaveBulkTags(PresetSystem, "PCL920", "00", "0001")
    End Sub

    Sub SavePOX800()
        ' The same tags as POX700 except the print date, which goes in as CCYYMMDD.
        With POX800
            ' Here the print date goes through getCCYYMMDDStringFromDate with True, as every date
            ' conversion call in this class does.
            Call Preset.AddBulkTagValue("POPrint", getCCYYMMDDStringFromDate(.qdatPOPrint.DateOnScreen, True))
            Call Preset.AddBulkTagValue("LineUp", .qtxtLineUp.Text)
            Call Preset.AddBulkTagValue("Format", .qtxtFormat.Text)
            ' The tags from LineUp to Site10 match SavePOX700's one for one.
            Call Preset.AddBulkTagValue("Buyr01", .qtxtBuyr01.Text)
            Call Preset.AddBulkTagValue("Buyr02", .qtxtBuyr02.Text)
            Call Preset.AddBulkTagValue("Buyr03", .qtxtBuyr03.Text)
            Call Preset.AddBulkTagValue("Buyr04", .qtxtBuyr04.Text)
            Call Preset.AddBulkTagValue("Buyr05", .qtxtBuyr05.Text)
            Call Preset.AddBulkTagValue("Req01", .qtxtReq01.Text)
            Call Preset.AddBulkTagValue("Req02", .qtxtReq02.Text)
            Call Preset.AddBulkTagValue("Req03", .qtxtReq03.Text)
            Call Preset.AddBulkTagValue("Req04", .qtxtReq04.Text)
            Call Preset.AddBulkTagValue("Req05", .qtxtReq05.Text)
            Call Preset.AddBulkTagValue("PO01", .qtxtPO01.Text)
            Call Preset.AddBulkTagValue("PO02", .qtxtPO02.Text)
            Call Preset.AddBulkTagValue("PO03", .qtxtPO03.Text)
            Call Preset.AddBulkTagValue("PO04", .qtxtPO04.Text)
            Call Preset.AddBulkTagValue("PO05", .qtxtPO05.Text)
            Call Preset.AddBulkTagValue("Type01", .qtxtType01.Text)
            Call Preset.AddBulkTagValue("Type02", .qtxtType02.Text)
            Call Preset.AddBulkTagValue("Type03", .qtxtType03.Text)
            Call Preset.AddBulkTagValue("Type04", .qtxtType04.Text)
            Call Preset.AddBulkTagValue("Type05", .qtxtType05.Text)
            Call Preset.AddBulkTagValue("Type06", .qtxtType06.Text)
            Call Preset.AddBulkTagValue("Type07", .qtxtType07.Text)
            Call Preset.AddBulkTagValue("Type08", .qtxtType08.Text)
            Call Preset.AddBulkTagValue("Type09", .qtxtType09.Text)
            Call Preset.AddBulkTagValue("Type10", .qtxtType10.Text)
            Call Preset.AddBulkTagValue("Site01", .qtxtSite01.Text)
            Call Preset.AddBulkTagValue("Site02", .qtxtSite02.Text)
            Call Preset.AddBulkTagValue("Site03", .qtxtSite03.Text)
            Call Preset.AddBulkTagValue("Site04", .qtxtSite04.Text)
            Call Preset.AddBulkTagValue("Site05", .qtxtSite05.Text)
            Call Preset.AddBulkTagValue("Site06", .qtxtSite06.Text)
            Call Preset.AddBulkTagValue("Site07", .qtxtSite07.Text)
            Call Preset.AddBulkTagValue("Site08", .qtxtSite08.Text)
            Call Preset.AddBulkTagValue("Site09", .qtxtSite09.Text)
            Call Preset.AddBulkTagValue("Site10", .qtxtSite10.Text)
        End With

        ' Saved under POX800.
        Call Preset.SaveBulkTags(PresetSystem, "POX800", "00", "0001")
    End Sub

    Sub SavePOX705()
        ' The batch number, special format and the two search keys. The ticked purchase orders of
        ' the result grid are not part of the preset.
        With POX705
            ' All four values are stored as typed text.
            Call Preset.AddBulkTagValue("BatchNo", .txtBatchNo.Text)
            Call Preset.AddBulkTagValue("Format", .txtFormat.Text)
            Call Preset.AddBulkTagValue("SrchPO", .txtSearchPONum.Text)
            Call Preset.AddBulkTagValue("SrchBtch", .txtSearchBNum.Text)
        End With

        ' Saved under POX705.
        Call Preset.SaveBulkTags(PresetSystem, "POX705", "00", "0001")
    End Sub

    Sub SavePOX805()
        With POX805
            ' The same four tags as POX705, on the POX805 panel.
            Call Preset.AddBulkTagValue("BatchNo", .txtBatchNo.Text)
            Call Preset.AddBulkTagValue("Format", .txtFormat.Text)
            Call Preset.AddBulkTagValue("SrchPO", .txtSearchPONum.Text)
            Call Preset.AddBulkTagValue("SrchBtch", .txtSearchBNum.Text)
        End With

        ' Saved under POX805.
        Call Preset.SaveBulkTags(PresetSystem, "POX805", "00", "0001")
    End Sub

    Sub SavePOX905()
        With POX905
            ' The same four tags as POX705, on the POX905 panel.
            Call Preset.AddBulkTagValue("BatchNo", .txtBatchNo.Text)
            Call Preset.AddBulkTagValue("Format", .txtFormat.Text)
            Call Preset.AddBulkTagValue("SrchPO", .txtSearchPONum.Text)
            Call Preset.AddBulkTagValue("SrchBtch", .txtSearchBNum.Text)
        End With

        ' Saved under POX905.
        Call Preset.SaveBulkTags(PresetSystem, "POX905", "00", "0001")
    End Sub

    Sub SavePOX086()
        With POX086
            Call Preset.AddBulkTagValue("ReptTitl", .qtxtReportTitle.Text)
            ' Sort, Mode and CnclType are positions.
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Mode", .qcboMode.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("CnclType", .qcboCancelType.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("FY", .qtxtFY.Text)
            ' Ten site boxes, Site01 to Site10.
            Call Preset.AddBulkTagValue("Site01", .qtxtSite01.Text)
            Call Preset.AddBulkTagValue("Site02", .qtxtSite02.Text)
            Call Preset.AddBulkTagValue("Site03", .qtxtSite03.Text)
            Call Preset.AddBulkTagValue("Site04", .qtxtSite04.Text)
            Call Preset.AddBulkTagValue("Site05", .qtxtSite05.Text)
            Call Preset.AddBulkTagValue("Site06", .qtxtSite06.Text)
            Call Preset.AddBulkTagValue("Site07", .qtxtSite07.Text)
            Call Preset.AddBulkTagValue("Site08", .qtxtSite08.Text)
            Call Preset.AddBulkTagValue("Site09", .qtxtSite09.Text)
            Call Preset.AddBulkTagValue("Site10", .qtxtSite10.Text)
            ' The cancel posting date goes last, as CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("CnclPost", getCCYYMMDDStringFromDate(.qdatCancelPost.DateOnScreen, True))
        End With

        ' Saved under POX086.
        Call Preset.SaveBulkTags(PresetSystem, "POX086", "00", "0001")
    End Sub

    Sub SaveVLDUPD()
        With VLDUPD
            ' The preset holds just this one date, CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("VLDDate", getCCYYMMDDStringFromDate(.qdatVLDDate.DateOnScreen, True))
        End With

        ' Saved under VLDUPD.
        Call Preset.SaveBulkTags(PresetSystem, "VLDUPD", "00", "0001")
    End Sub

    Sub SaveBAXPRT()
        With BAXPRT
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRepTitle.Text)
            ' Interim is stored as typed; the report and interface types by value.
            Call Preset.AddBulkTagValue("Interim", .qtbInterim.Text)
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcmbReportType.SelectedValue))
            Call Preset.AddBulkTagValue("IntfType", Convert.ToString(.qcmbInterfaceType.SelectedValue))
            ' The start and end dates are CCYYMMDD.
            Call Preset.AddBulkTagValue("DateStrt", getCCYYMMDDStringFromDate(.qdtpDateStart.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateEnd", getCCYYMMDDStringFromDate(.qdtpDateEnd.DateOnScreen, True))
        End With

        ' Saved under BAXPRT.
        Call Preset.SaveBulkTags(PresetSystem, "BAXPRT", "00", "0001")
    End Sub

    Sub SaveGLXPRT()
        With GLXPRT
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRepTitle.Text)
            ' The date range is CCYYMMDD; RefType and RepType are stored by value.
            Call Preset.AddBulkTagValue("DateStrt", getCCYYMMDDStringFromDate(.qdtpDateStart.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateEnd", getCCYYMMDDStringFromDate(.qdtpDateEnd.DateOnScreen, True))
            Call Preset.AddBulkTagValue("RefType", Convert.ToString(.qcmbReferenceType.SelectedValue))
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcmbReportType.SelectedValue))
            ' Cutoff is stored as typed; CreatRpt as "True" or "False".
            Call Preset.AddBulkTagValue("Cutoff", .qtbCutoff.Text)
            Call Preset.AddBulkTagValue("CreatRpt", .qchkCreateReport.Checked.ToString)
        End With

        ' Saved under GLXPRT.
        Call Preset.SaveBulkTags(PresetSystem, "GLXPRT", "00", "0001")
    End Sub

    Sub SaveVEXPRT()
        With VEXPRT
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRepTitle.Text)
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcmbReportType.SelectedValue))
            ' The extract date is CCYYMMDD. InclVold keeps the spelling of the control
            ' qchkIncludeVolded.
            Call Preset.AddBulkTagValue("ExtrDate", getCCYYMMDDStringFromDate(.qdtpExtractDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("InclVold", .qchkIncludeVolded.Checked.ToString)
        End With

        ' Saved under VEXPRT.
        Call Preset.SaveBulkTags(PresetSystem, "VEXPRT", "00", "0001")
    End Sub

    Sub SaveAPBVCM()
        With APBVCM
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRepTitle.Text)
            ' The same four tags as VEXPRT, on the APBVCM panel.
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcmbReportType.SelectedValue))
            Call Preset.AddBulkTagValue("ExtrDate", getCCYYMMDDStringFromDate(.qdtpExtractDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("InclVold", .qchkIncludeVolded.Checked.ToString)
        End With

        ' Saved under APBVCM.
        Call Preset.SaveBulkTags(PresetSystem, "APBVCM", "00", "0001")
    End Sub

    Sub SavePYXPRT()
        With PYXPRT
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRepTitle.Text)
            Call Preset.AddBulkTagValue("RepType", Convert.ToString(.qcmbReportType.SelectedValue))
            ' The date range is CCYYMMDD.
            Call Preset.AddBulkTagValue("DateStrt", getCCYYMMDDStringFromDate(.qdtpDateStart.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateEnd", getCCYYMMDDStringFromDate(.qdtpDateEnd.DateOnScreen, True))
            ' The fund and resource ranges are plain text.
            Call Preset.AddBulkTagValue("FundFrom", .txtFundFrom.Text)
            Call Preset.AddBulkTagValue("FundTo", .txtFundTo.Text)
            Call Preset.AddBulkTagValue("ResFrom", .txtResourceFrom.Text)
            Call Preset.AddBulkTagValue("ResTo", .txtResourceTo.Text)
        End With

        ' Saved under PYXPRT.
        Call Preset.SaveBulkTags(PresetSystem, "PYXPRT", "00", "0001")
    End Sub

    Sub SaveAPYUPD()
        With APYUPD
            ' A single date, CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("APDate", getCCYYMMDDStringFromDate(.qdatAPDate.DateOnScreen, True))
        End With

        ' Saved under APYUPD.
        Call Preset.SaveBulkTags(PresetSystem, "APYUPD", "00", "0001")
    End Sub

    Sub SaveAPY105()
        With APY105
            ' The same single date tag as APYUPD, under its own id.
            Call Preset.AddBulkTagValue("APDate", getCCYYMMDDStringFromDate(.qdatAPDate.DateOnScreen, True))
        End With

        ' Saved under APY105.
        Call Preset.SaveBulkTags(PresetSystem, "APY105", "00", "0001")
    End Sub

    Sub SaveAPY485()
        ' APY485, APY255 and APYOPC share this saver, and so the one APY485 preset. The prefix is
        ' each code's own (set on load), so it is not stored.
        With APY485
            ' Only the file name is stored.
            Call Preset.AddBulkTagValue("FileName", .qtxtFileName.Text)
        End With

        ' The id is fixed, so whichever of the three codes ran, the preset is APY485.
        Call Preset.SaveBulkTags(PresetSystem, "APY485", "00", "0001")
    End Sub

    Sub SaveOPEUPD()
        ' OPEUPD and OPERPT share this saver, and so the one OPEUPD preset.
        With OPEUPD
            ' The title and file name are stored as typed.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("FileName", .qtxtFileName.Text)
        End With

        ' A fixed id, so OPEUPD and OPERPT read the same preset.
        Call Preset.SaveBulkTags(PresetSystem, "OPEUPD", "00", "0001")
    End Sub

    Sub SaveAPYUDI()
        ' APYUDI and VLDUDI share this saver, and so the one APYUDI preset.
        With APYUDI
            ' Only the file name is stored.
            Call Preset.AddBulkTagValue("FileName", .qtxtFileName.Text)
        End With

        ' A fixed id, shared by APYUDI and VLDUDI.
        Call Preset.SaveBulkTags(PresetSystem, "APYUDI", "00", "0001")
    End Sub

    Sub SaveVLD100()
        ' The pay date and the twenty month/year/start/end rows.
        With VLD100
            ' The pay date is CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("PayDate", getCCYYMMDDStringFromDate(.qdatPayDate.DateOnScreen, True))
            ' Each row gives four tags, MonthN, YrN, StartN and EndN, with N from 1 to 20 and no
            ' padding. That makes 80 row tags plus PayDate.
            Call Preset.AddBulkTagValue("Month1", .qtbMonth1.Text)
            Call Preset.AddBulkTagValue("Yr1", .qtbYr1.Text)
            Call Preset.AddBulkTagValue("Start1", .qtbStart1.Text)
            Call Preset.AddBulkTagValue("End1", .qtbEnd1.Text)
            Call Preset.AddBulkTagValue("Month2", .qtbMonth2.Text)
            Call Preset.AddBulkTagValue("Yr2", .qtbYr2.Text)
            Call Preset.AddBulkTagValue("Start2", .qtbStart2.Text)
            Call Preset.AddBulkTagValue("End2", .qtbEnd2.Text)
            Call Preset.AddBulkTagValue("Month3", .qtbMonth3.Text)
            Call Preset.AddBulkTagValue("Yr3", .qtbYr3.Text)
            Call Preset.AddBulkTagValue("Start3", .qtbStart3.Text)
            Call Preset.AddBulkTagValue("End3", .qtbEnd3.Text)
            Call Preset.AddBulkTagValue("Month4", .qtbMonth4.Text)
            Call Preset.AddBulkTagValue("Yr4", .qtbYr4.Text)
            Call Preset.AddBulkTagValue("Start4", .qtbStart4.Text)
            Call Preset.AddBulkTagValue("End4", .qtbEnd4.Text)
            Call Preset.AddBulkTagValue("Month5", .qtbMonth5.Text)
            Call Preset.AddBulkTagValue("Yr5", .qtbYr5.Text)
            Call Preset.AddBulkTagValue("Start5", .qtbStart5.Text)
            Call Preset.AddBulkTagValue("End5", .qtbEnd5.Text)
            Call Preset.AddBulkTagValue("Month6", .qtbMonth6.Text)
            Call Preset.AddBulkTagValue("Yr6", .qtbYr6.Text)
            Call Preset.AddBulkTagValue("Start6", .qtbStart6.Text)
            Call Preset.AddBulkTagValue("End6", .qtbEnd6.Text)
            Call Preset.AddBulkTagValue("Month7", .qtbMonth7.Text)
            Call Preset.AddBulkTagValue("Yr7", .qtbYr7.Text)
            Call Preset.AddBulkTagValue("Start7", .qtbStart7.Text)
            Call Preset.AddBulkTagValue("End7", .qtbEnd7.Text)
            Call Preset.AddBulkTagValue("Month8", .qtbMonth8.Text)
            Call Preset.AddBulkTagValue("Yr8", .qtbYr8.Text)
            Call Preset.AddBulkTagValue("Start8", .qtbStart8.Text)
            Call Preset.AddBulkTagValue("End8", .qtbEnd8.Text)
            Call Preset.AddBulkTagValue("Month9", .qtbMonth9.Text)
            Call Preset.AddBulkTagValue("Yr9", .qtbYr9.Text)
            Call Preset.AddBulkTagValue("Start9", .qtbStart9.Text)
            Call Preset.AddBulkTagValue("End9", .qtbEnd9.Text)
            Call Preset.AddBulkTagValue("Month10", .qtbMonth10.Text)
            Call Preset.AddBulkTagValue("Yr10", .qtbYr10.Text)
            Call Preset.AddBulkTagValue("Start10", .qtbStart10.Text)
            Call Preset.AddBulkTagValue("End10", .qtbEnd10.Text)
            Call Preset.AddBulkTagValue("Month11", .qtbMonth11.Text)
            Call Preset.AddBulkTagValue("Yr11", .qtbYr11.Text)
            Call Preset.AddBulkTagValue("Start11", .qtbStart11.Text)
            Call Preset.AddBulkTagValue("End11", .qtbEnd11.Text)
            Call Preset.AddBulkTagValue("Month12", .qtbMonth12.Text)
            Call Preset.AddBulkTagValue("Yr12", .qtbYr12.Text)
            Call Preset.AddBulkTagValue("Start12", .qtbStart12.Text)
            Call Preset.AddBulkTagValue("End12", .qtbEnd12.Text)
            Call Preset.AddBulkTagValue("Month13", .qtbMonth13.Text)
            Call Preset.AddBulkTagValue("Yr13", .qtbYr13.Text)
            Call Preset.AddBulkTagValue("Start13", .qtbStart13.Text)
            Call Preset.AddBulkTagValue("End13", .qtbEnd13.Text)
            Call Preset.AddBulkTagValue("Month14", .qtbMonth14.Text)
            Call Preset.AddBulkTagValue("Yr14", .qtbYr14.Text)
            Call Preset.AddBulkTagValue("Start14", .qtbStart14.Text)
            Call Preset.AddBulkTagValue("End14", .qtbEnd14.Text)
            Call Preset.AddBulkTagValue("Month15", .qtbMonth15.Text)
            Call Preset.AddBulkTagValue("Yr15", .qtbYr15.Text)
            Call Preset.AddBulkTagValue("Start15", .qtbStart15.Text)
            Call Preset.AddBulkTagValue("End15", .qtbEnd15.Text)
            Call Preset.AddBulkTagValue("Month16", .qtbMonth16.Text)
            Call Preset.AddBulkTagValue("Yr16", .qtbYr16.Text)
            Call Preset.AddBulkTagValue("Start16", .qtbStart16.Text)
            Call Preset.AddBulkTagValue("End16", .qtbEnd16.Text)
            Call Preset.AddBulkTagValue("Month17", .qtbMonth17.Text)
            Call Preset.AddBulkTagValue("Yr17", .qtbYr17.Text)
            Call Preset.AddBulkTagValue("Start17", .qtbStart17.Text)
            Call Preset.AddBulkTagValue("End17", .qtbEnd17.Text)
            Call Preset.AddBulkTagValue("Month18", .qtbMonth18.Text)
            Call Preset.AddBulkTagValue("Yr18", .qtbYr18.Text)
            Call Preset.AddBulkTagValue("Start18", .qtbStart18.Text)
            Call Preset.AddBulkTagValue("End18", .qtbEnd18.Text)
            Call Preset.AddBulkTagValue("Month19", .qtbMonth19.Text)
            Call Preset.AddBulkTagValue("Yr19", .qtbYr19.Text)
            Call Preset.AddBulkTagValue("Start19", .qtbStart19.Text)
            Call Preset.AddBulkTagValue("End19", .qtbEnd19.Text)
            Call Preset.AddBulkTagValue("Month20", .qtbMonth20.Text)
            Call Preset.AddBulkTagValue("Yr20", .qtbYr20.Text)
            Call Preset.AddBulkTagValue("Start20", .qtbStart20.Text)
            Call Preset.AddBulkTagValue("End20", .qtbEnd20.Text)
        End With

        ' Saved under VLD100.
        Call Preset.SaveBulkTags(PresetSystem, "VLD100", "00", "0001")
    End Sub

    Sub SaveAPY250()
        ' Saved under APY250RA, the report code that SaveReportParms runs this saver for.
        With APY250
            ' The title is stored as typed.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            ' The date range is CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
            ' These are the same six tags as SaveWarrantRegister, without VoidDtl.
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
        End With

        ' The id differs from the method name, so the twin must read APY250RA.
        Call Preset.SaveBulkTags(PresetSystem, "APY250RA", "00", "0001")
    End Sub

    Sub SaveAPY250OU()
        ' Passes the APY250OU panel together with its own code.
        Call SaveWarrantRegister(APY250OU, "APY250OU")
    End Sub

    Sub SaveAPY250LH()
        ' APY250LH is handed over as a ucAPY250OU, so it writes the same seven tags as APY250OU.
        ' The code argument alone keeps the two presets apart.
        Call SaveWarrantRegister(APY250LH, "APY250LH")
    End Sub

    ''' <summary>APY250OU and APY250LH (one panel), each under its own code.</summary>
    Private Sub SaveWarrantRegister(ByVal panel As ucAPY250OU, ByVal code As String)
        With panel
            ' panel is whichever control the caller passed; every field below is read from it.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
            ' Sort is stored by value; an empty selection becomes an empty string.
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
            ' VoidDtl is "True" or "False"; SaveAPY250 has no such tag.
            Call Preset.AddBulkTagValue("VoidDtl", .qchkIncVoided.Checked.ToString)
        End With

        ' code is the caller's literal: "APY250LH" saves under APY250LH, "APY250OU" under
        ' APY250OU.
        Call Preset.SaveBulkTags(PresetSystem, code, "00", "0001")
    End Sub

    Sub SaveAPY900()
        With APY900
            ' The same six tags as SaveAPY250, with dates as CCYYMMDD.
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
        End With

        ' Saved under APY900.
        Call Preset.SaveBulkTags(PresetSystem, "APY900", "00", "0001")
    End Sub

    Sub SaveFD0110()
        ' The title, then for each of the sixteen account field rows its include box and year.
        With FD0110
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            ' InclNN is "True" or "False" and YearNN is text, with NN from 01 to 16 keeping the
            ' leading zero of the control names.
            Call Preset.AddBulkTagValue("Incl01", .chkIncl01.Checked.ToString)
            Call Preset.AddBulkTagValue("Year01", .qtxtYear01.Text)
            Call Preset.AddBulkTagValue("Incl02", .chkIncl02.Checked.ToString)
            Call Preset.AddBulkTagValue("Year02", .qtxtYear02.Text)
            Call Preset.AddBulkTagValue("Incl03", .chkIncl03.Checked.ToString)
            Call Preset.AddBulkTagValue("Year03", .qtxtYear03.Text)
            Call Preset.AddBulkTagValue("Incl04", .chkIncl04.Checked.ToString)
            Call Preset.AddBulkTagValue("Year04", .qtxtYear04.Text)
            Call Preset.AddBulkTagValue("Incl05", .chkIncl05.Checked.ToString)
            Call Preset.AddBulkTagValue("Year05", .qtxtYear05.Text)
            Call Preset.AddBulkTagValue("Incl06", .chkIncl06.Checked.ToString)
            Call Preset.AddBulkTagValue("Year06", .qtxtYear06.Text)
            Call Preset.AddBulkTagValue("Incl07", .chkIncl07.Checked.ToString)
            Call Preset.AddBulkTagValue("Year07", .qtxtYear07.Text)
            Call Preset.AddBulkTagValue("Incl08", .chkIncl08.Checked.ToString)
            Call Preset.AddBulkTagValue("Year08", .qtxtYear08.Text)
            Call Preset.AddBulkTagValue("Incl09", .chkIncl09.Checked.ToString)
            Call Preset.AddBulkTagValue("Year09", .qtxtYear09.Text)
            Call Preset.AddBulkTagValue("Incl10", .chkIncl10.Checked.ToString)
            Call Preset.AddBulkTagValue("Year10", .qtxtYear10.Text)
            Call Preset.AddBulkTagValue("Incl11", .chkIncl11.Checked.ToString)
            Call Preset.AddBulkTagValue("Year11", .qtxtYear11.Text)
            Call Preset.AddBulkTagValue("Incl12", .chkIncl12.Checked.ToString)
            Call Preset.AddBulkTagValue("Year12", .qtxtYear12.Text)
            Call Preset.AddBulkTagValue("Incl13", .chkIncl13.Checked.ToString)
            Call Preset.AddBulkTagValue("Year13", .qtxtYear13.Text)
            Call Preset.AddBulkTagValue("Incl14", .chkIncl14.Checked.ToString)
            Call Preset.AddBulkTagValue("Year14", .qtxtYear14.Text)
            Call Preset.AddBulkTagValue("Incl15", .chkIncl15.Checked.ToString)
            Call Preset.AddBulkTagValue("Year15", .qtxtYear15.Text)
            Call Preset.AddBulkTagValue("Incl16", .chkIncl16.Checked.ToString)
            Call Preset.AddBulkTagValue("Year16", .qtxtYear16.Text)
        End With

        ' Saved under FD0110.
        Call Preset.SaveBulkTags(PresetSystem, "FD0110", "00", "0001")
    End Sub

    Sub SaveGLIA00()
        With GLIA00
            ' District is stored as the combo's shown text.
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' The from and to dates and, further on, the posting date are CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            ' InclTrns, BrkFund and UpdMode are positions.
            Call Preset.AddBulkTagValue("InclTrns", .qcboInclTrans.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Posting", getCCYYMMDDStringFromDate(.qdatPosting.DateOnScreen, True))
            ' PostDesc, MaxLines and Amount are stored as typed, with no numeric check here.
            Call Preset.AddBulkTagValue("PostDesc", .qtxtPostDesc.Text)
            Call Preset.AddBulkTagValue("BrkFund", .qcboBreakByFund.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("MaxLines", .qtxtMaxLines.Text)
            ' The account mask is taken as ClipText, like the ten masks in SaveAccountSelection.
            ' The tag Account is distinct from their Acct01 to Acct10.
            Call Preset.AddBulkTagValue("Account", .qacctAccount.ClipText)
            Call Preset.AddBulkTagValue("UpdMode", .qcboUpdateMode.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Amount", .qtxtAmount.Text)
            ' The Accounts page goes into the same GLIA00 preset.
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under GLIA00.
        Call Preset.SaveBulkTags(PresetSystem, "GLIA00", "00", "0001")
    End Sub

    Sub SaveGLD330()
        With GLD330
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' Dists holds the district list control's SelectedDistrictsString as one value, beside
            ' the single District combo text.
            Call Preset.AddBulkTagValue("Dists", .UcDistricts1.SelectedDistrictsString)
            ' The date range is CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            ' Six positions from InclTrns to Pennies; no selection in any of them gives "-1".
            Call Preset.AddBulkTagValue("InclTrns", .qcboInclTrans.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("ApplyRef", .qcboApplyRefVals.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("CreatOut", .qcboCreateOutput.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("DailyBal", .qcboPrintDailyBals.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("ResCols", .qcboPrintResCols.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Pennies", .qcboShowPennies.SelectedIndex.ToString)
            ' The interest rate is stored as typed text.
            Call Preset.AddBulkTagValue("IntRate", .qtxtIntRate.Text)
            ' Both the Sorts and the Accounts pages are added before the save.
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under GLD330.
        Call Preset.SaveBulkTags(PresetSystem, "GLD330", "00", "0001")
    End Sub

    Sub SaveRFQ300()
        ' The vendor list combo only fills the vendor fields, which are stored themselves.
        With RFQ300
            ' The main request fields go first, then the RFQ ones, all plain text.
            Call Preset.AddBulkTagValue("ReqMain", .qtxtReqMain.Text)
            Call Preset.AddBulkTagValue("POMain", .qtxtPOMain.Text)
            Call Preset.AddBulkTagValue("YrMain", .qtxtYrMain.Text)
            Call Preset.AddBulkTagValue("FmtMain", .qtxtRFQFmtMain.Text)
            Call Preset.AddBulkTagValue("Req", .qtxtRequisition.Text)
            Call Preset.AddBulkTagValue("Year", .qtxtYear.Text)
            Call Preset.AddBulkTagValue("RFQFmt", .qtxtRFQFormat.Text)
            Call Preset.AddBulkTagValue("RFQID", .qtxtRFQID.Text)
            ' Twenty vendor rows, numbered 0 to 19: VendN and VAddN pairs, unpadded.
            Call Preset.AddBulkTagValue("Vend0", .qtxtVendor0.Text)
            Call Preset.AddBulkTagValue("VAdd0", .qtxtVendAdd0.Text)
            Call Preset.AddBulkTagValue("Vend1", .qtxtVendor1.Text)
            Call Preset.AddBulkTagValue("VAdd1", .qtxtVendAdd1.Text)
            Call Preset.AddBulkTagValue("Vend2", .qtxtVendor2.Text)
            Call Preset.AddBulkTagValue("VAdd2", .qtxtVendAdd2.Text)
            Call Preset.AddBulkTagValue("Vend3", .qtxtVendor3.Text)
            Call Preset.AddBulkTagValue("VAdd3", .qtxtVendAdd3.Text)
            Call Preset.AddBulkTagValue("Vend4", .qtxtVendor4.Text)
            Call Preset.AddBulkTagValue("VAdd4", .qtxtVendAdd4.Text)
            Call Preset.AddBulkTagValue("Vend5", .qtxtVendor5.Text)
            Call Preset.AddBulkTagValue("VAdd5", .qtxtVendAdd5.Text)
            Call Preset.AddBulkTagValue("Vend6", .qtxtVendor6.Text)
            Call Preset.AddBulkTagValue("VAdd6", .qtxtVendAdd6.Text)
            Call Preset.AddBulkTagValue("Vend7", .qtxtVendor7.Text)
            Call Preset.AddBulkTagValue("VAdd7", .qtxtVendAdd7.Text)
            Call Preset.AddBulkTagValue("Vend8", .qtxtVendor8.Text)
            Call Preset.AddBulkTagValue("VAdd8", .qtxtVendAdd8.Text)
            Call Preset.AddBulkTagValue("Vend9", .qtxtVendor9.Text)
            Call Preset.AddBulkTagValue("VAdd9", .qtxtVendAdd9.Text)
            Call Preset.AddBulkTagValue("Vend10", .qtxtVendor10.Text)
            Call Preset.AddBulkTagValue("VAdd10", .qtxtVendAdd10.Text)
            Call Preset.AddBulkTagValue("Vend11", .qtxtVendor11.Text)
            Call Preset.AddBulkTagValue("VAdd11", .qtxtVendAdd11.Text)
            Call Preset.AddBulkTagValue("Vend12", .qtxtVendor12.Text)
            Call Preset.AddBulkTagValue("VAdd12", .qtxtVendAdd12.Text)
            Call Preset.AddBulkTagValue("Vend13", .qtxtVendor13.Text)
            Call Preset.AddBulkTagValue("VAdd13", .qtxtVendAdd13.Text)
            Call Preset.AddBulkTagValue("Vend14", .qtxtVendor14.Text)
            Call Preset.AddBulkTagValue("VAdd14", .qtxtVendAdd14.Text)
            Call Preset.AddBulkTagValue("Vend15", .qtxtVendor15.Text)
            Call Preset.AddBulkTagValue("VAdd15", .qtxtVendAdd15.Text)
            Call Preset.AddBulkTagValue("Vend16", .qtxtVendor16.Text)
            Call Preset.AddBulkTagValue("VAdd16", .qtxtVendAdd16.Text)
            Call Preset.AddBulkTagValue("Vend17", .qtxtVendor17.Text)
            Call Preset.AddBulkTagValue("VAdd17", .qtxtVendAdd17.Text)
            Call Preset.AddBulkTagValue("Vend18", .qtxtVendor18.Text)
            Call Preset.AddBulkTagValue("VAdd18", .qtxtVendAdd18.Text)
            Call Preset.AddBulkTagValue("Vend19", .qtxtVendor19.Text)
            Call Preset.AddBulkTagValue("VAdd19", .qtxtVendAdd19.Text)
            ' Four free-text lines, Text1 to Text4.
            Call Preset.AddBulkTagValue("Text1", .qtxtTEXT1.Text)
            Call Preset.AddBulkTagValue("Text2", .qtxtTEXT2.Text)
            Call Preset.AddBulkTagValue("Text3", .qtxtTEXT3.Text)
            Call Preset.AddBulkTagValue("Text4", .qtxtTEXT4.Text)
            ' Five begin and five end message ids, numbered 1 to 5.
            Call Preset.AddBulkTagValue("BegMsg1", .qtxtBegMsgID1.Text)
            Call Preset.AddBulkTagValue("BegMsg2", .qtxtBegMsgID2.Text)
            Call Preset.AddBulkTagValue("BegMsg3", .qtxtBegMsgID3.Text)
            Call Preset.AddBulkTagValue("BegMsg4", .qtxtBegMsgID4.Text)
            Call Preset.AddBulkTagValue("BegMsg5", .qtxtBegMsgID5.Text)
            Call Preset.AddBulkTagValue("EndMsg1", .qtxtEndMsgID1.Text)
            Call Preset.AddBulkTagValue("EndMsg2", .qtxtEndMsgID2.Text)
            Call Preset.AddBulkTagValue("EndMsg3", .qtxtEndMsgID3.Text)
            Call Preset.AddBulkTagValue("EndMsg4", .qtxtEndMsgID4.Text)
            Call Preset.AddBulkTagValue("EndMsg5", .qtxtEndMsgID5.Text)
        End With

        ' Saved under RFQ300.
        Call Preset.SaveBulkTags(PresetSystem, "RFQ300", "00", "0001")
    End Sub

    Sub SaveFARSBL()
        With FARSBL
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReptTitle.Text)
            ' District is the combo text; the dates are CCYYMMDD; ApplyCht is "True" or "False".
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ApplyCht", .qchkApplyChart.Checked.ToString)
            ' Both the Sorts and the Accounts pages go into this preset.
            Call SaveSorts(.UcSorts1)
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' Saved under FARSBL.
        Call Preset.SaveBulkTags(PresetSystem, "FARSBL", "00", "0001")
    End Sub

    Sub SaveVE0900()
        With VE0900
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            ' The vendor type is free text; Mode, Data and Element are positions.
            Call Preset.AddBulkTagValue("VenType", .qtxtVendorType.Text)
            Call Preset.AddBulkTagValue("Mode", .qcboMode.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Data", .qcboData.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Element", .qcboElement.SelectedIndex.ToString)
            ' Three check boxes as "True" or "False"; Termintd keeps its shortened spelling.
            Call Preset.AddBulkTagValue("Inactive", .chkInactive.Checked.ToString)
            Call Preset.AddBulkTagValue("Termintd", .chkTerminated.Checked.ToString)
            Call Preset.AddBulkTagValue("Convert", .chkConvert.Checked.ToString)
            ' "E" when radEmpOnly is checked, otherwise "A", so an empty group also saves as "A".
            If .radEmpOnly.Checked Then
                Call Preset.AddBulkTagValue("Vendors", "E")
            Else
                Call Preset.AddBulkTagValue("Vendors", "A")
            End If
        End With

        ' Saved under VE0900.
        Call Preset.SaveBulkTags(PresetSystem, "VE0900", "00", "0001")
    End Sub

    Sub SaveGLIC55()
        With GLIC55
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            ' Five rule boxes, Rule1 to Rule5, stored as typed.
            Call Preset.AddBulkTagValue("Rule1", .qtxtRule1.Text)
            Call Preset.AddBulkTagValue("Rule2", .qtxtRule2.Text)
            Call Preset.AddBulkTagValue("Rule3", .qtxtRule3.Text)
            Call Preset.AddBulkTagValue("Rule4", .qtxtRule4.Text)
            Call Preset.AddBulkTagValue("Rule5", .qtxtRule5.Text)
        End With

        ' Saved under GLIC55.
        Call Preset.SaveBulkTags(PresetSystem, "GLIC55", "00", "0001")
    End Sub

    Sub SaveGLIC00()
        With GLIC00
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' Three dates (from, to and posting), each CCYYMMDD or blank.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("Posting", getCCYYMMDDStringFromDate(.qdatPosting.DateOnScreen, True))
            ' UpdMode is a position; the rules follow with the same tag names as GLIC55, under a
            ' different id.
            Call Preset.AddBulkTagValue("UpdMode", .qcboUpdateMode.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Rule1", .qtxtRule1.Text)
            Call Preset.AddBulkTagValue("Rule2", .qtxtRule2.Text)
            Call Preset.AddBulkTagValue("Rule3", .qtxtRule3.Text)
            Call Preset.AddBulkTagValue("Rule4", .qtxtRule4.Text)
            Call Preset.AddBulkTagValue("Rule5", .qtxtRule5.Text)
        End With

        ' Saved under GLIC00.
        Call Preset.SaveBulkTags(PresetSystem, "GLIC00", "00", "0001")
    End Sub

    Sub SaveGLDSB45()
        ' Saved under GLDSB45N, the report code that SaveReportParms runs this saver for. The
        ' Sorts/Rollups page goes in as the strings its own Get/Set pairs exchange, field columns
        ' before the rollup columns that depend on them.
        With GLDSB45
            Call Preset.AddBulkTagValue("RepName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' Dists is the district list control's single string, beside the District combo text.
            Call Preset.AddBulkTagValue("Dists", .UcDistricts1.SelectedDistrictsString)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            ' InclTrns and Restrict are positions; Break is "True" or "False".
            Call Preset.AddBulkTagValue("InclTrns", .qcboInclTrans.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Restrict", .qcboRestricted.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("Break", .qchkBreak.Checked.ToString)
            ' "500" if radGLD500 is checked, otherwise "400", so any other state of the group
            ' gives "400".
            If .radGLD500.Checked Then
                Call Preset.AddBulkTagValue("Format", "500")
            Else
                Call Preset.AddBulkTagValue("Format", "400")
            End If
            Call Preset.AddBulkTagValue("SRFields", .UcSortsRollups1.GetFieldDataString)
            ' The restricted field combo on the Sorts/Rollups page is a position.
            Call Preset.AddBulkTagValue("SRRstFld", .UcSortsRollups1.qcboRestrictedField.SelectedIndex.ToString)
            ' Columns 0, 3 and 5 give field strings and columns 1, 4 and 6 rollup strings; column
            ' 2 is not saved. Each Ru tag directly follows its field tag.
            Call Preset.AddBulkTagValue("SRSort", .UcSortsRollups1.GetColumnFieldDataString(0))
            Call Preset.AddBulkTagValue("SRSortRu", .UcSortsRollups1.GetColumnRollupDataString(1))
            Call Preset.AddBulkTagValue("SRInc", .UcSortsRollups1.GetColumnFieldDataString(3))
            Call Preset.AddBulkTagValue("SRIncRu", .UcSortsRollups1.GetColumnRollupDataString(4))
            Call Preset.AddBulkTagValue("SRExp", .UcSortsRollups1.GetColumnFieldDataString(5))
            Call Preset.AddBulkTagValue("SRExpRu", .UcSortsRollups1.GetColumnRollupDataString(6))
            ' Four fund rows: FndFrmN, FndToN and FndTtlN for N from 1 to 4.
            Call Preset.AddBulkTagValue("FndFrm1", .UcSortsRollups1.qtxtFundFrom1.Text)
            Call Preset.AddBulkTagValue("FndTo1", .UcSortsRollups1.qtxtFundTo1.Text)
            Call Preset.AddBulkTagValue("FndTtl1", .UcSortsRollups1.qtxtFundTitle1.Text)
            Call Preset.AddBulkTagValue("FndFrm2", .UcSortsRollups1.qtxtFundFrom2.Text)
            Call Preset.AddBulkTagValue("FndTo2", .UcSortsRollups1.qtxtFundTo2.Text)
            Call Preset.AddBulkTagValue("FndTtl2", .UcSortsRollups1.qtxtFundTitle2.Text)
            Call Preset.AddBulkTagValue("FndFrm3", .UcSortsRollups1.qtxtFundFrom3.Text)
            Call Preset.AddBulkTagValue("FndTo3", .UcSortsRollups1.qtxtFundTo3.Text)
            Call Preset.AddBulkTagValue("FndTtl3", .UcSortsRollups1.qtxtFundTitle3.Text)
            Call Preset.AddBulkTagValue("FndFrm4", .UcSortsRollups1.qtxtFundFrom4.Text)
            Call Preset.AddBulkTagValue("FndTo4", .UcSortsRollups1.qtxtFundTo4.Text)
            Call Preset.AddBulkTagValue("FndTtl4", .UcSortsRollups1.qtxtFundTitle4.Text)
            ' This panel has no ucSorts, so only the Accounts page goes through a helper.
            Call SaveAccountSelection(.UcAccountSelection1)
        End With

        ' The id is GLDSB45N, not the method name.
        Call Preset.SaveBulkTags(PresetSystem, "GLDSB45N", "00", "0001")
    End Sub

    Sub SaveAPYBRP()
        With APYBRP
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            ' Status is stored by value; From and To are plain text.
            Call Preset.AddBulkTagValue("Status", Convert.ToString(.qcboStatus.SelectedValue))
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
        End With

        ' Saved under APYBRP.
        Call Preset.SaveBulkTags(PresetSystem, "APYBRP", "00", "0001")
    End Sub

    Sub SaveAPYBRPLO()
        With APYBRPLO
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("Status", Convert.ToString(.qcboStatus.SelectedValue))
            Call Preset.AddBulkTagValue("From", .qtxtFrom.Text)
            Call Preset.AddBulkTagValue("To", .qtxtTo.Text)
            ' APYBRPLO writes APYBRP's tags plus SortObj as "True" or "False", under its own id.
            Call Preset.AddBulkTagValue("SortObj", .qchkSortByObject.Checked.ToString)
        End With

        ' Saved under APYBRPLO.
        Call Preset.SaveBulkTags(PresetSystem, "APYBRPLO", "00", "0001")
    End Sub

    Sub SaveACN100()
        ' The conversion ids go in box by box.
        With ACN100
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("FY", .qtxtBxYr.Text)
            ' Sort is stored by value; the last-used date is CCYYMMDD.
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
            Call Preset.AddBulkTagValue("LastUsed", getCCYYMMDDStringFromDate(.qdateLastUsed.DateOnScreen, True))
            ' InclDtl is "True" or "False".
            Call Preset.AddBulkTagValue("InclDtl", .qchkInclDetail.Checked.ToString)
            Call Preset.AddBulkTagValue("ConvID1", .UcMFConversionID1.qtbCode1.Text)
            Call Preset.AddBulkTagValue("ConvID2", .UcMFConversionID1.qtbCode2.Text)
            Call Preset.AddBulkTagValue("ConvID3", .UcMFConversionID1.qtbCode3.Text)
            Call Preset.AddBulkTagValue("ConvID4", .UcMFConversionID1.qtbCode4.Text)
            Call Preset.AddBulkTagValue("ConvID5", .UcMFConversionID1.qtbCode5.Text)
            Call Preset.AddBulkTagValue("ConvID6", .UcMFConversionID1.qtbCode6.Text)
            Call Preset.AddBulkTagValue("ConvID7", .UcMFConversionID1.qtbCode7.Text)
            Call Preset.AddBulkTagValue("ConvID8", .UcMFConversionID1.qtbCode8.Text)
            Call Preset.AddBulkTagValue("ConvID9", .UcMFConversionID1.qtbCode9.Text)
            Call Preset.AddBulkTagValue("ConvID10", .UcMFConversionID1.qtbCode10.Text)
        End With

        ' Saved under ACN100.
        Call Preset.SaveBulkTags(PresetSystem, "ACN100", "00", "0001")
    End Sub

    Sub SaveACN200()
        With ACN200
            Call Preset.AddBulkTagValue("RepTitle", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("FY", .qtxtBxYr.Text)
            Call Preset.AddBulkTagValue("Sort", Convert.ToString(.qcboSort.SelectedValue))
            ' Sort and RunMode are stored by value.
            Call Preset.AddBulkTagValue("RunMode", Convert.ToString(.qcmbRunMode.SelectedValue))
            ' ConvID1 to ConvID10 are read from the qtbCode boxes of UcMFConversionID1 directly,
            ' not through a GetValues call as the PO types are.
            Call Preset.AddBulkTagValue("ConvID1", .UcMFConversionID1.qtbCode1.Text)
            Call Preset.AddBulkTagValue("ConvID2", .UcMFConversionID1.qtbCode2.Text)
            Call Preset.AddBulkTagValue("ConvID3", .UcMFConversionID1.qtbCode3.Text)
            Call Preset.AddBulkTagValue("ConvID4", .UcMFConversionID1.qtbCode4.Text)
            Call Preset.AddBulkTagValue("ConvID5", .UcMFConversionID1.qtbCode5.Text)
            Call Preset.AddBulkTagValue("ConvID6", .UcMFConversionID1.qtbCode6.Text)
            Call Preset.AddBulkTagValue("ConvID7", .UcMFConversionID1.qtbCode7.Text)
            Call Preset.AddBulkTagValue("ConvID8", .UcMFConversionID1.qtbCode8.Text)
            Call Preset.AddBulkTagValue("ConvID9", .UcMFConversionID1.qtbCode9.Text)
            Call Preset.AddBulkTagValue("ConvID10", .UcMFConversionID1.qtbCode10.Text)
            ' Six check boxes, each "True" or "False".
            Call Preset.AddBulkTagValue("Account", .qchkAccount.Checked.ToString)
            Call Preset.AddBulkTagValue("Budget", .qchkBudget.Checked.ToString)
            Call Preset.AddBulkTagValue("FTE", .qchkFTE.Checked.ToString)
            Call Preset.AddBulkTagValue("PosCtrl", .qchkPosCtrl.Checked.ToString)
            Call Preset.AddBulkTagValue("Payroll", .qchkPayroll.Checked.ToString)
            Call Preset.AddBulkTagValue("Req", .qchkReq.Checked.ToString)
            ' The activity file name is stored as typed.
            Call Preset.AddBulkTagValue("ActFile", .qtxtActivityFile.Text)
        End With

        ' Saved under ACN200.
        Call Preset.SaveBulkTags(PresetSystem, "ACN200", "00", "0001")
    End Sub

    Sub SavePOBORDCS()
        ' The fund, vendor category and vendor type codes go in as the strings the panel's
        ' GetValuesAsString gives, as in SavePOBORDOU.
        With POBORDCS
            Call Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text)
            Call Preset.AddBulkTagValue("BrdText", .qtbBoardMeetingDateText.Text)
            Call Preset.AddBulkTagValue("HdrText", .qtbHeaderTextFileName.Text)
            ' Sort is a position here, while SavePOBORDOU stores its sort by text.
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            Call Preset.AddBulkTagValue("POFrom", .qtbPORangeFrom.Text)
            Call Preset.AddBulkTagValue("POTo", .qtbPORangeTo.Text)
            ' The entered date range is CCYYMMDD, blank when cleared.
            Call Preset.AddBulkTagValue("EntFrom", getCCYYMMDDStringFromDate(.qdpPODateEnteredRangeFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("EntTo", getCCYYMMDDStringFromDate(.qdpPODateEnteredRangeTo.DateOnScreen, True))
            ' The vendor and vendor name ranges are plain text.
            Call Preset.AddBulkTagValue("VenFrom", .qtbVendorRangeFrom.Text)
            Call Preset.AddBulkTagValue("VenTo", .qtbVendorRangeTo.Text)
            Call Preset.AddBulkTagValue("VNamFrom", .qtbVendorNameRangeFrom.Text)
            Call Preset.AddBulkTagValue("VNamTo", .qtbVendorNameRangeTo.Text)
            Call Preset.AddBulkTagValue("POFUNDS", .GetValuesAsString("POFUNDS"))
            Call Preset.AddBulkTagValue("VENCATS", .GetValuesAsString("VENCATS"))
            Call Preset.AddBulkTagValue("VENTYPES", .GetValuesAsString("VENTYPES"))
        End With

        ' Saved under POBORDCS.
        Call Preset.SaveBulkTags(PresetSystem, "POBORDCS", "00", "0001")
    End Sub

    Sub SavePOC100()
        ' The PO types go in as POType1 to POType10, as in SavePOBORDSC.
        With POC100
            Call Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text)
            ' The dates are CCYYMMDD here, where SavePOBORDSC uses short dates.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.dtpFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.dtpTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("Sort", .qcboSort.SelectedIndex.ToString)
            ' GetValues(False) is read once; indexes 0 to 9 become POType1 to POType10.
            Dim POType() As String = .UcMFPOType1.GetValues(False)
            For i = 0 To 9
                Call Preset.AddBulkTagValue("POType" & (i + 1).ToString, POType(i))
            Next i
        End With

        ' Saved under POC100.
        Call Preset.SaveBulkTags(PresetSystem, "POC100", "00", "0001")
    End Sub

    Sub SaveSFT100()
        With SFT100
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRpTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, True))
            ' Mode is stored by value; the dates are CCYYMMDD.
            Call Preset.AddBulkTagValue("Mode", Convert.ToString(.qcmbMode.SelectedValue))
            Call Preset.AddBulkTagValue("STARSFil", .qtxtSTARSFile.Text)
        End With

        ' Saved under SFT100.
        Call Preset.SaveBulkTags(PresetSystem, "SFT100", "00", "0001")
    End Sub

    Sub SaveCBT100()
        With CBT100
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRpTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, True))
            ' The same layout as SFT100, with FileName in place of STARSFil.
            Call Preset.AddBulkTagValue("Mode", Convert.ToString(.qcmbMode.SelectedValue))
            Call Preset.AddBulkTagValue("FileName", .qtxtFileName.Text)
        End With

        ' Saved under CBT100.
        Call Preset.SaveBulkTags(PresetSystem, "CBT100", "00", "0001")
    End Sub

    Sub SaveAPFLOAT()
        With APFLOAT
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRpTitle.Text)
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, True))
            ' Amount and TrfDesc are stored as typed.
            Call Preset.AddBulkTagValue("Amount", .qtxtAmount.Text)
            Call Preset.AddBulkTagValue("CreatTrf", .qchkCreateTransfer.Checked.ToString)
            Call Preset.AddBulkTagValue("TrfDesc", .qtxtDesc.Text)
            ' The transfer date is CCYYMMDD, stored whether or not CreatTrf is checked.
            Call Preset.AddBulkTagValue("TrfDate", getCCYYMMDDStringFromDate(.qdateTransferDate.DateOnScreen, True))
        End With

        ' Saved under APFLOAT.
        Call Preset.SaveBulkTags(PresetSystem, "APFLOAT", "00", "0001")
    End Sub

    Sub SaveRQR930()
        With RQR930
            Call Preset.AddBulkTagValue("RepTitle", .qtxtBxRpTitle.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' PrintRpt and Reset are stored by value.
            Call Preset.AddBulkTagValue("PrintRpt", Convert.ToString(.qcmbPrintReport.SelectedValue))
            Call Preset.AddBulkTagValue("Reset", Convert.ToString(.qcmbReset.SelectedValue))
        End With

        ' Saved under RQR930.
        Call Preset.SaveBulkTags(PresetSystem, "RQR930", "00", "0001")
    End Sub

    Sub SaveVE0322()
        With VE0322
            Call Preset.AddBulkTagValue("RepTitle", .qtbReportTitle.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' AllDist is "True" or "False"; Dists holds the list control's single string.
            Call Preset.AddBulkTagValue("AllDist", .qchkAllDistricts.Checked.ToString)
            Call Preset.AddBulkTagValue("Dists", .UcDistricts1.SelectedDistrictsString)
            ' The activity range is CCYYMMDD.
            Call Preset.AddBulkTagValue("ActFrom", getCCYYMMDDStringFromDate(.qdpActivityFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("ActTo", getCCYYMMDDStringFromDate(.qdpActivityTo.DateOnScreen, True))
            ' MinTotal is stored as typed.
            Call Preset.AddBulkTagValue("MinTotal", .qtbMinimumDollarTotal.Text)
            Call Preset.AddBulkTagValue("TotOnly", .qchkTotalsOnly.Checked.ToString)
            ' The two 1099 flags are stored by value.
            Call Preset.AddBulkTagValue("Ven1099", Convert.ToString(.qcboVendor1099Flag.SelectedValue))
            Call Preset.AddBulkTagValue("Pay1099", Convert.ToString(.qcboPayment1099Flag.SelectedValue))
            ' Bank01 to Bank10 come straight from UcMFBankCodes1's ten code boxes.
            Call Preset.AddBulkTagValue("Bank01", .UcMFBankCodes1.qtbCode1.Text)
            Call Preset.AddBulkTagValue("Bank02", .UcMFBankCodes1.qtbCode2.Text)
            Call Preset.AddBulkTagValue("Bank03", .UcMFBankCodes1.qtbCode3.Text)
            Call Preset.AddBulkTagValue("Bank04", .UcMFBankCodes1.qtbCode4.Text)
            Call Preset.AddBulkTagValue("Bank05", .UcMFBankCodes1.qtbCode5.Text)
            Call Preset.AddBulkTagValue("Bank06", .UcMFBankCodes1.qtbCode6.Text)
            Call Preset.AddBulkTagValue("Bank07", .UcMFBankCodes1.qtbCode7.Text)
            Call Preset.AddBulkTagValue("Bank08", .UcMFBankCodes1.qtbCode8.Text)
            Call Preset.AddBulkTagValue("Bank09", .UcMFBankCodes1.qtbCode9.Text)
            Call Preset.AddBulkTagValue("Bank10", .UcMFBankCodes1.qtbCode10.Text)
            ' VenCat01 to VenCat10 come from UcVendorCategory1's ten code boxes.
            Call Preset.AddBulkTagValue("VenCat01", .UcVendorCategory1.qtbCode1.Text)
            Call Preset.AddBulkTagValue("VenCat02", .UcVendorCategory1.qtbCode2.Text)
            Call Preset.AddBulkTagValue("VenCat03", .UcVendorCategory1.qtbCode3.Text)
            Call Preset.AddBulkTagValue("VenCat04", .UcVendorCategory1.qtbCode4.Text)
            Call Preset.AddBulkTagValue("VenCat05", .UcVendorCategory1.qtbCode5.Text)
            Call Preset.AddBulkTagValue("VenCat06", .UcVendorCategory1.qtbCode6.Text)
            Call Preset.AddBulkTagValue("VenCat07", .UcVendorCategory1.qtbCode7.Text)
            Call Preset.AddBulkTagValue("VenCat08", .UcVendorCategory1.qtbCode8.Text)
            Call Preset.AddBulkTagValue("VenCat09", .UcVendorCategory1.qtbCode9.Text)
            Call Preset.AddBulkTagValue("VenCat10", .UcVendorCategory1.qtbCode10.Text)
            Call Preset.AddBulkTagValue("AcctFrom", .qtbAccountFrom.Text)
            Call Preset.AddBulkTagValue("AcctTo", .qtbAccountTo.Text)
            ' Five rating ranges, RatFrmN with RatToN.
            Call Preset.AddBulkTagValue("RatFrm1", .qtbRatingFrom1.Text)
            Call Preset.AddBulkTagValue("RatTo1", .qtbRatingTo1.Text)
            Call Preset.AddBulkTagValue("RatFrm2", .qtbRatingFrom2.Text)
            Call Preset.AddBulkTagValue("RatTo2", .qtbRatingTo2.Text)
            Call Preset.AddBulkTagValue("RatFrm3", .qtbRatingFrom3.Text)
            Call Preset.AddBulkTagValue("RatTo3", .qtbRatingTo3.Text)
            Call Preset.AddBulkTagValue("RatFrm4", .qtbRatingFrom4.Text)
            Call Preset.AddBulkTagValue("RatTo4", .qtbRatingTo4.Text)
            Call Preset.AddBulkTagValue("RatFrm5", .qtbRatingFrom5.Text)
            Call Preset.AddBulkTagValue("RatTo5", .qtbRatingTo5.Text)
            ' Five included and five excluded vendor types, as typed.
            Call Preset.AddBulkTagValue("IncVTyp1", .qtbIncVendorType1.Text)
            Call Preset.AddBulkTagValue("IncVTyp2", .qtbIncVendorType2.Text)
            Call Preset.AddBulkTagValue("IncVTyp3", .qtbIncVendorType3.Text)
            Call Preset.AddBulkTagValue("IncVTyp4", .qtbIncVendorType4.Text)
            Call Preset.AddBulkTagValue("IncVTyp5", .qtbIncVendorType5.Text)
            Call Preset.AddBulkTagValue("ExcVTyp1", .qtbExcVendorType1.Text)
            Call Preset.AddBulkTagValue("ExcVTyp2", .qtbExcVendorType2.Text)
            Call Preset.AddBulkTagValue("ExcVTyp3", .qtbExcVendorType3.Text)
            Call Preset.AddBulkTagValue("ExcVTyp4", .qtbExcVendorType4.Text)
            Call Preset.AddBulkTagValue("ExcVTyp5", .qtbExcVendorType5.Text)
            ' The last-used date range is CCYYMMDD; SSNExist is stored by value.
            Call Preset.AddBulkTagValue("LUsedFrm", getCCYYMMDDStringFromDate(.qdpLastUsedFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("LUsedTo", getCCYYMMDDStringFromDate(.qdpLastUsedTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("SSNExist", Convert.ToString(.qcbSSNExistence.SelectedValue))
            ' Five included and five excluded names, as typed.
            Call Preset.AddBulkTagValue("IncName1", .qtbIncName1.Text)
            Call Preset.AddBulkTagValue("IncName2", .qtbIncName2.Text)
            Call Preset.AddBulkTagValue("IncName3", .qtbIncName3.Text)
            Call Preset.AddBulkTagValue("IncName4", .qtbIncName4.Text)
            Call Preset.AddBulkTagValue("IncName5", .qtbIncName5.Text)
            Call Preset.AddBulkTagValue("ExcName1", .qtbExcName1.Text)
            Call Preset.AddBulkTagValue("ExcName2", .qtbExcName2.Text)
            Call Preset.AddBulkTagValue("ExcName3", .qtbExcName3.Text)
            Call Preset.AddBulkTagValue("ExcName4", .qtbExcName4.Text)
            Call Preset.AddBulkTagValue("ExcName5", .qtbExcName5.Text)
        End With

        ' Saved under VE0322.
        Call Preset.SaveBulkTags(PresetSystem, "VE0322", "00", "0001")
    End Sub

    Sub SaveDCRMT()
        ' Saved under DC0300, the report code that SaveReportParms runs this saver for. The two
        ' option groups go in as the codes GetData sends for them.
        With DCRMT
            Call Preset.AddBulkTagValue("RepName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("District", .qcboDistrict.Text)
            ' Dists holds the district list control's single string.
            Call Preset.AddBulkTagValue("Dists", .UcDistricts1.SelectedDistrictsString)
            ' The date range and the entered range are CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatFromDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatToDate.DateOnScreen, True))
            Call Preset.AddBulkTagValue("EntFrom", getCCYYMMDDStringFromDate(.qdatDateEnteredFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("EntTo", getCCYYMMDDStringFromDate(.qdatDateEnteredTo.DateOnScreen, True))
            Call Preset.AddBulkTagValue("RefFrom", .qtxtRefFrom.Text)
            Call Preset.AddBulkTagValue("RefTo", .qtxtRefTo.Text)
            ' SortBy is "2" for radCR and "3" for radDE; anything else, including an empty group,
            ' is "1".
            If .radCR.Checked Then
                Call Preset.AddBulkTagValue("SortBy", "2")
            ElseIf .radDE.Checked Then
                Call Preset.AddBulkTagValue("SortBy", "3")
            Else
                Call Preset.AddBulkTagValue("SortBy", "1")
            End If
            ' RepType is "2" for radUnApproved and "3" for radBoth; otherwise "1".
            If .radUnApproved.Checked Then
                Call Preset.AddBulkTagValue("RepType", "2")
            ElseIf .radBoth.Checked Then
                Call Preset.AddBulkTagValue("RepType", "3")
            Else
                Call Preset.AddBulkTagValue("RepType", "1")
            End If
        End With

        ' The id DC0300 differs from the method name.
        Call Preset.SaveBulkTags(PresetSystem, "DC0300", "00", "0001")
    End Sub

    Sub SaveAPVSUB()
        With APVSUB
            ' Only a date range, CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, True))
        End With

        ' Saved under APVSUB.
        Call Preset.SaveBulkTags(PresetSystem, "APVSUB", "00", "0001")
    End Sub

    Sub SavePOXEXT()
        With POXEXT
            ' The PO date range is CCYYMMDD.
            Call Preset.AddBulkTagValue("DateFrom", getCCYYMMDDStringFromDate(.qdatPODateFrom.DateOnScreen, True))
            Call Preset.AddBulkTagValue("DateTo", getCCYYMMDDStringFromDate(.qdatPODateTo.DateOnScreen, True))
            ' InclPO is stored by value; the control file name as typed.
            Call Preset.AddBulkTagValue("InclPO", Convert.ToString(.qcboIncludePO.SelectedValue))
            Call Preset.AddBulkTagValue("CtlFile", .qtxtControlFile.Text)
        End With

        ' Saved under POXEXT.
        Call Preset.SaveBulkTags(PresetSystem, "POXEXT", "00", "0001")
    End Sub

    ''' <summary>
    ''' The Accounts page (ucAccountSelection) of the reports that have one: the ten account masks
    ''' and, for each of the twelve ranges, the field as its position in the list, From and To.
    ''' RetrieveAccountSelection reads the same tags back.
    ''' </summary>
    Private Sub SaveAccountSelection(ByVal uc As ucAccountSelection)
        With uc
            ' An array literal of the ten mask controls in screen order, so index i holds control
            ' i + 1.
            Dim accts = {.qacct01, .qacct02, .qacct03, .qacct04, .qacct05, .qacct06, .qacct07, .qacct08, .qacct09, .qacct10}
            For i As Integer = 0 To 9
                ' ToString("00") pads the number: i = 0 gives Acct01 and i = 9 gives Acct10.
                Call Preset.AddBulkTagValue("Acct" & (i + 1).ToString("00"), accts(i).ClipText)
            Next i

            ' The three arrays list the twelve rows in the same order, so one index picks one
            ' row's field, From and To.
            Dim fields = {.cboFieldName1, .cboFieldName2, .cboFieldName3, .cboFieldName4, .cboFieldName5, .cboFieldName6,
                          .cboFieldName7, .cboFieldName8, .cboFieldName9, .cboFieldName10, .cboFieldName11, .cboFieldName12}
            Dim froms = {.txtRangeFrom01, .txtRangeFrom02, .txtRangeFrom03, .txtRangeFrom04, .txtRangeFrom05, .txtRangeFrom06,
                         .txtRangeFrom07, .txtRangeFrom08, .txtRangeFrom09, .txtRangeFrom10, .txtRangeFrom11, .txtRangeFrom12}
            Dim tos = {.txtRangeTo01, .txtRangeTo02, .txtRangeTo03, .txtRangeTo04, .txtRangeTo05, .txtRangeTo06,
                       .txtRangeTo07, .txtRangeTo08, .txtRangeTo09, .txtRangeTo10, .txtRangeTo11, .txtRangeTo12}
            ' One loop writes each row's three tags together. i = 11, for example, gives RngFld12,
            ' RngFrm12 and RngTo12.
            For i As Integer = 0 To 11
                ' The field is a position, so "-1" for a row whose combo has nothing selected.
                ' From and To are stored as typed.
                Call Preset.AddBulkTagValue("RngFld" & (i + 1).ToString("00"), fields(i).SelectedIndex.ToString)
                Call Preset.AddBulkTagValue("RngFrm" & (i + 1).ToString("00"), froms(i).Text)
                Call Preset.AddBulkTagValue("RngTo" & (i + 1).ToString("00"), tos(i).Text)
            Next i
        End With
    End Sub

    ''' <summary>
    ''' The Sorts page (ucSorts) of the reports that have one: the eight sort fields with their
    ''' rollups, and the break as its position in the list. RetrieveSorts reads the same tags back.
    ''' </summary>
    Private Sub SaveSorts(ByVal uc As ucSorts)
        With uc
            ' The two arrays pair sort field N with rollup N.
            Dim sorts = {.qtxtSort01, .qtxtSort02, .qtxtSort03, .qtxtSort04, .qtxtSort05, .qtxtSort06, .qtxtSort07, .qtxtSort08}
            Dim rollups = {.qtxtRollup01, .qtxtRollup02, .qtxtRollup03, .qtxtRollup04, .qtxtRollup05, .qtxtRollup06, .qtxtRollup07, .qtxtRollup08}
            ' i from 0 to 7 gives Sort01 to Sort08 and Rollup01 to Rollup08, padded by "00".
            For i As Integer = 0 To 7
                Call Preset.AddBulkTagValue("Sort" & (i + 1).ToString("00"), sorts(i).Text)
                Call Preset.AddBulkTagValue("Rollup" & (i + 1).ToString("00"), rollups(i).Text)
            Next i
            ' Break is a position. It is also the tag of GLDSB45's check box, but that saver does
            ' not call SaveSorts, so the two uses never share a preset.
            Call Preset.AddBulkTagValue("Break", .qcbBreak.SelectedIndex.ToString)
        End With
    End Sub

#End Region

End Class

' Restores the saved settings of a report back into the option controls of the report panels
' hosted on frmReport. Each method that restores a panel asks Preset.GetBulkTags for one tag set,
' keyed by a fixed report code or, in several public methods, by selTree, always with "00" and
' "0001". Only when that call returns True does it read values by tag name through BulkTagsValue
' and write them into that panel's controls; otherwise the controls keep their current values.
' Stored values are text, so each method converts them: IsDate/CDate or CCYYMMDD parsing for
' dates, and comparisons with codes such as "U", "D" or "Y" for radio buttons and combo indexes.
' Some panels get a follow-up call such as VerifyFile or ValidateChildren, made after every field
' is filled so that it sees the restored values.
Imports QSSSYSTEM.DB.Secure
Imports QSSSYSTEM.GUI
Imports TELTANORSystem.GUI.Controls
Imports QSSSYSTEM.Logistics
Imports QSSSYSTEM.Util.QList
Imports System.IO
Imports QSSSYSTEM
Imports QSSSYSTEM.Collection
Imports QSSSYSTEM.Internet
Imports QSSSYSTEM.My.Resources

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the WARBRDSC panel: title, account-detail flag, sort, date range and the text
    ''' range.
    ''' </summary>
    Private Sub RetrieveWARBRDSC()
        ' . Retrieve default settings
        If Preset.GetBulkTags(PresetSystem, "WARBRDSC", "00", "0001") Then
            ' . Retrieve the saved values and place them in hidden labels
            With WARBRDSC
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qchkIncAccountDetail.Checked = CBool(Preset.BulkTagsValue("AcctDtl", ""))
                ' The stored sort value is trimmed before matching, so trailing spaces saved with
                ' the code don't stop it from matching a list value.
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "").Trim
                ' The IsDate guard leaves a picker at its current value when the stored text is
                ' empty or not a date, instead of letting CDate run on it.
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the WARBRDOU panel in the same way as RetrieveWARBRDSC, adding the board meeting
    ''' text, the header text file name and the reference-detail and voided flags.
    ''' </summary>
    Private Sub RetrieveWARBRDOU()
        ' . Retrieve default settings
        If Preset.GetBulkTags(PresetSystem, "WARBRDOU", "00", "0001") Then
            ' . Retrieve the saved values and place them in hidden labels
            With WARBRDOU
                .qtxtReptTitle.Text = Preset.BulkTagsValue("RepTitle", "")
                .qtbBoardMeetingDateText.Text = Preset.BulkTagsValue("BrdText", "")
                .qtbHeaderTextFileName.Text = Preset.BulkTagsValue("HdrText", "")
                .qchkIncRefDetail.Checked = CBool(Preset.BulkTagsValue("RefDtl", ""))
                .qchkIncVoided.Checked = CBool(Preset.BulkTagsValue("VoidDtl", ""))
                .qcboSort.SelectedValue = Preset.BulkTagsValue("Sort", "").Trim
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                .qtxtFrom.Text = Preset.BulkTagsValue("From", "")
                .qtxtTo.Text = Preset.BulkTagsValue("To", "")
            End With
        End If
    End Sub

    Private Sub RetrieveE542RS()
        ' . Not implemented.
    End Sub

    ''' <summary>
    ''' Restores the E542KL panel. Missing or unparsable dates fall back to the whole current
    ''' calendar year instead of keeping the picker's value.
    ''' </summary>
    Private Sub RetrieveE542KL()
        ' . Retrieve default settings
        If Preset.GetBulkTags(PresetSystem, "E542KL", "00", "0001") Then
            ' . Retrieve the saved values and place them in hidden labels
            With E542KL
                .qtxtReportName.Text = Preset.BulkTagsValue("RepTitle", "")
                Dim dateFrom As Date, dateTo As Date
                ' Date.TryParse leaves dateFrom at Date.MinValue when the text can't be parsed,
                ' and that value is then checked with isZeroDate below.
                Date.TryParse(Preset.BulkTagsValue("DateFrom", ""), dateFrom)
                Date.TryParse(Preset.BulkTagsValue("DateTo", ""), dateTo)
                If isZeroDate(dateFrom) Then
                    ' When isZeroDate reports the parsed value as zero, From becomes January 1 of
                    ' the current year and To (below) becomes December 31 of that year.
                    .qdtFrom.Value = DateSerial(Now.Year, 1, 1)
                Else
                    .qdtFrom.Value = dateFrom
                End If
                If isZeroDate(dateTo) Then
                    .qdtTo.Value = DateSerial(Now.Year, 12, 31)
                Else
                    .qdtTo.Value = dateTo
                End If
                ' Only the exact text "0" selects index 0. Any other value, including an empty or
                ' missing tag, selects index 1.
                If Preset.BulkTagsValue("VenByFlag", "") = "0" Then
                    .qcbSelectVendorsBy1099Flag.SelectedIndex = 0
                Else
                    .qcbSelectVendorsBy1099Flag.SelectedIndex = 1
                End If

                If Preset.BulkTagsValue("PayByFlag", "") = "0" Then
                    .qcbSelectPaymentsBy1099Flag.SelectedIndex = 0
                Else
                    .qcbSelectPaymentsBy1099Flag.SelectedIndex = 1
                End If

                ' This test runs the other way from the two flag tests above: only "1" selects
                ' index 1, so a missing VenByName leaves index 0.
                If Preset.BulkTagsValue("VenByName", "") = "1" Then
                    .qcbSelectVendorsBy1099Name.SelectedIndex = 1
                Else
                    .qcbSelectVendorsBy1099Name.SelectedIndex = 0
                End If
            End With

        End If
    End Sub

    ''' <summary>
    ''' Restores the E542RP panel's title, status, flag and run mode from stored digit codes.
    ''' </summary>
    Private Sub RetrieveE542RP()
        ' . Retrieve default settings
        If Preset.GetBulkTags(PresetSystem, "E542RP", "00", "0001") Then
            ' . Retrieve the saved values and place them in hidden labels
            With E542RP
                .qtxtReportName.Text = Preset.BulkTagsValue("RepTitle", "")
                ' "0" and "2" map straight to those indexes. Every other value, including "1" or
                ' an empty tag, selects the middle entry, index 1.
                If Preset.BulkTagsValue("Status", "") = "0" Then
                    .qcbSelectReportedStatus.SelectedIndex = 0
                ElseIf Preset.BulkTagsValue("Status", "") = "2" Then
                    .qcbSelectReportedStatus.SelectedIndex = 2
                Else
                    .qcbSelectReportedStatus.SelectedIndex = 1
                End If

                If Preset.BulkTagsValue("Flag", "") = "0" Then
                    .qcbSelectBy542Flag.SelectedIndex = 0
                ElseIf Preset.BulkTagsValue("Flag", "") = "2" Then
                    .qcbSelectBy542Flag.SelectedIndex = 2
                Else
                    .qcbSelectBy542Flag.SelectedIndex = 1
                End If

                ' Only "1" selects run mode index 1; anything else leaves index 0.
                If Preset.BulkTagsValue("RunMode", "") = "1" Then
                    .qcbRunMode.SelectedIndex = 1
                Else
                    .qcbRunMode.SelectedIndex = 0
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the APY330 panel. The tag set is looked up by selTree, not by a fixed code, so it
    ''' depends on the current selection when this is called.
    ''' </summary>
    Public Sub RetrieveAPY330()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With APY330
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title", "")
                If IsDate(Preset.BulkTagsValue("Date", "")) Then .qdatePostingDate.Value = CDate(Preset.BulkTagsValue("Date", ""))
                .qtxtBxFile.Text = Preset.BulkTagsValue("File", "")
                ' The mode is set by SelectedValue, so the stored text has to equal one of the
                ' combo's values to select it.
                .qcmbBxRunMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the APPV15 import panel and then has the panel check the restored import file.
    ''' </summary>
    Public Sub RetrieveAPPV15()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With APPV15
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbImportFile.Text = Preset.BulkTagsValue("ImportFile", "")
                ' Only the exact word "ReportAndUpdate" selects update mode. Any other stored
                ' value, empty included, falls back to report only. Both buttons are set each
                ' time, so exactly one ends up checked.
                If Preset.BulkTagsValue("ReportMode", "") = "ReportAndUpdate" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If

                ' "Detail" is the only value that selects detail output; everything else gives
                ' summary.
                If Preset.BulkTagsValue("ReportType", "") = "Detail" Then
                    .rdoSummary.Checked = False
                    .rdoDetail.Checked = True
                Else
                    .rdoDetail.Checked = False
                    .rdoSummary.Checked = True
                End If

                ' The batch number is matched as a string against the combo's items through
                ' SelectItemByString.
                SelectItemByString(.qcbBatchNumber, Preset.BulkTagsValue("BatchNumber", ""), True, True, -1)

                ' VerifyFile runs last, after qtbImportFile holds the restored file name.
                Call .VerifyFile()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the APCL00 panel. The tag names and mode words are the same as in RetrieveAPPV15,
    ''' including the final VerifyFile call.
    ''' </summary>
    Public Sub RetrieveAPCL00()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With APCL00
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbImportFile.Text = Preset.BulkTagsValue("ImportFile", "")
                If Preset.BulkTagsValue("ReportMode", "") = "ReportAndUpdate" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If

                If Preset.BulkTagsValue("ReportType", "") = "Detail" Then
                    .rdoSummary.Checked = False
                    .rdoDetail.Checked = True
                Else
                    .rdoDetail.Checked = False
                    .rdoSummary.Checked = True
                End If

                SelectItemByString(.qcbBatchNumber, Preset.BulkTagsValue("BatchNumber", ""), True, True, -1)

                Call .VerifyFile()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the AFTSUBMD panel: district, update flag, four transaction types, ranges, three
    ''' date ranges, four user IDs and the stream option.
    ''' </summary>
    Public Sub RetrieveAFTSUBMD()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            ' DisplayMsg is called with an empty string before any field is restored.
            DisplayMsg("")
            With AFTSUBMD
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                Dim str As String

                SelectItemByString(.qcboDistrict, Preset.BulkTagsValue("District", ""), True, True, -1)
                ' CBool(True).ToString is "True", so the box is checked only when the stored text
                ' is exactly "True"; "true" or "1" leave it unchecked.
                .qchkUpdate.Checked = (Preset.BulkTagsValue("Update", "") = CBool(True).ToString)
                .qcbTransactionType1.SelectedValue = Preset.BulkTagsValue("TnxType1", "")
                .qcbTransactionType2.SelectedValue = Preset.BulkTagsValue("TnxType2", "")
                .qcbTransactionType3.SelectedValue = Preset.BulkTagsValue("TnxType3", "")
                .qcbTransactionType4.SelectedValue = Preset.BulkTagsValue("TnxType4", "")
                .qtbRangeFrom.Text = Preset.BulkTagsValue("RangFrom", "")
                .qtbRangeTo.Text = Preset.BulkTagsValue("RangTo", "")

                str = Preset.BulkTagsValue("PostFrom", "")
                ' A date is used only when the stored text is numeric and exactly eight characters
                ' long, the CCYYMMDD form. A seven-digit value, or one with separators, fails the
                ' test and clears the picker instead of keeping its old value.
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpPostedFrom.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpPostedFrom.ClearDate()
                str = Preset.BulkTagsValue("PostTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpPostedTo.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpPostedTo.ClearDate()

                str = Preset.BulkTagsValue("EntFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpEnteredFrom.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpEnteredFrom.ClearDate()
                str = Preset.BulkTagsValue("EntTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpEnteredTo.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpEnteredTo.ClearDate()

                str = Preset.BulkTagsValue("ApprFrom", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpApprovedFrom.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpApprovedFrom.ClearDate()
                str = Preset.BulkTagsValue("ApprTo", "")
                If IsNumeric(str) AndAlso str.Length = 8 Then .qdpApprovedTo.Value = getDateFromCCYYMMDDString(str) _
                Else .qdpApprovedTo.ClearDate()

                .qtbUserID1.Text = Preset.BulkTagsValue("UserID1", "")
                .qtbUserID2.Text = Preset.BulkTagsValue("UserID2", "")
                .qtbUserID3.Text = Preset.BulkTagsValue("UserID3", "")
                .qtbUserID4.Text = Preset.BulkTagsValue("UserID4", "")

                ' Only "Custom" selects the custom stream; anything else selects standard.
                If Preset.BulkTagsValue("StreamOp", "") = "Custom" Then
                    .rdoStreamStandard.Checked = False
                    .rdoStreamCustom.Checked = True
                Else
                    .rdoStreamCustom.Checked = False
                    .rdoStreamStandard.Checked = True
                End If
                ' The custom stream text is restored whichever stream button ends up checked.
                .qtbCustom.Text = Preset.BulkTagsValue("StreamCu", "")

            End With
        End If
    End Sub




    ''' <summary>
    ''' Restores the ARRISE panel. Here update mode is stored as the single letter "U", not the word
    ''' "ReportAndUpdate" used by RetrieveAPPV15, so the two panels' values are not interchangeable.
    ''' </summary>
    Public Sub RetrieveARRISE()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With ARRISE
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbImportFile.Text = Preset.BulkTagsValue("ImportFile", "")
                If Preset.BulkTagsValue("ReportMode", "") = "U" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If
                ' VerifyFile runs after the import file name and mode are in place.
                Call .VerifyFile()
            End With
        End If
    End Sub


    ''' <summary>
    ''' Restores the TFIMSE panel with the same tags and "U" code as RetrieveARRISE.
    ''' </summary>
    Public Sub RetrieveTFIMSE()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With TFIMSE
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbImportFile.Text = Preset.BulkTagsValue("ImportFile", "")
                If Preset.BulkTagsValue("ReportMode", "") = "U" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If
                Call .VerifyFile()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the TGIMSE panel with the same tags and "U" code as RetrieveARRISE.
    ''' </summary>
    Public Sub RetrieveTGIMSE()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With TGIMSE
                .qtbReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtbImportFile.Text = Preset.BulkTagsValue("ImportFile", "")
                If Preset.BulkTagsValue("ReportMode", "") = "U" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If
                Call .VerifyFile()
            End With
        End If
    End Sub



    ''' <summary>
    ''' Restores the POBORDSC panel: title, date range, sort index and up to ten PO types.
    ''' </summary>
    Public Sub RetrievePOBORDSC()
        If Preset.GetBulkTags(PresetSystem, selTree, "00", "0001") Then
            With POBORDSC
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .dtpFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .dtpTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                ' The sort tag holds a list position, applied as SelectedIndex after conversion by
                ' CInt, rather than a value to match.
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))

                ' A VB array with upper bound 10 has eleven slots. The loop fills slots 0 to 9
                ' from tags POType1 to POType10, so slot 10 stays Nothing when the array goes to
                ' SetValues.
                Dim POType(10) As String
                For i = 0 To 9
                    POType(i) = Preset.BulkTagsValue("POType" & (i + 1).ToString, "")
                Next i

                .UcMFPOType1.SetValues(POType)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the POBORDOU panel from tags named qcboSort, F1 to F11 and three list tags.
    ''' </summary>
    Public Sub RetrievePOBORDOU()
        ' Any exception ends the restore and its message is displayed, and the fields set before it keep
        ' their new values.
        Try
            If Preset.GetBulkTags(PresetSystem, "POBORDOU", "00", "0001") Then
                ' . Retrieve the saved values
                With POBORDOU
                    SelectItemByString(.qcboSort, Preset.BulkTagsValue("qcboSort", ""), True, True, -1)
                    ' If the stored sort text matches no item, the combo falls back to its first
                    ' entry instead of staying unselected.
                    If .qcboSort.SelectedIndex < 0 Then .qcboSort.SelectedIndex = 0

                    .qtbBoardMeetingDateText.Text = Preset.BulkTagsValue("F1", "")
                    .qtbHeaderTextFileName.Text = Preset.BulkTagsValue("F2", "")
                    .qtbPORangeFrom.Text = Preset.BulkTagsValue("F3", "")
                    .qtbPORangeTo.Text = Preset.BulkTagsValue("F4", "")
                    .qtbVendorNameRangeFrom.Text = Preset.BulkTagsValue("F5", "")
                    .qtbVendorNameRangeTo.Text = Preset.BulkTagsValue("F6", "")
                    .qtbVendorRangeFrom.Text = Preset.BulkTagsValue("F7", "")
                    .qtbVendorRangeTo.Text = Preset.BulkTagsValue("F8", "")
                    .qtxtReportTitle.Text = Preset.BulkTagsValue("F9", "")

                    ' F10 and F11 are passed straight to getDateFromCCYYMMDDString with no format
                    ' check, unlike in RetrieveAFTSUBMD.
                    .qdpPODateEnteredRangeFrom.Value = getDateFromCCYYMMDDString(Preset.BulkTagsValue("F10", ""))
                    .qdpPODateEnteredRangeTo.Value = getDateFromCCYYMMDDString(Preset.BulkTagsValue("F11", ""))

                    ' Each of the three lists is restored from a single stored string, with the
                    ' list chosen by the name given as the first argument.
                    .SetValuesFromString("POFUNDS", Preset.BulkTagsValue("POFUNDS", ""))
                    .SetValuesFromString("VENCATS", Preset.BulkTagsValue("VENCATS", ""))
                    .SetValuesFromString("VENTYPES", Preset.BulkTagsValue("VENTYPES", ""))
                End With
            End If
        Catch ex As Exception
            DisplayMsg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the E542SB panel. Empty selection tags get fixed defaults instead of leaving the
    ''' combos untouched.
    ''' </summary>
    Private Sub RetrieveE542SB()
        Dim tmp As String
        If Preset.GetBulkTags(PresetSystem, "E542SB", "00", "0001") Then
            With E542SB
                .qtbReportName.Text = Preset.BulkTagsValue("RepTitle", "")

                ' An empty SelectPay selects the value "R". An empty SelectVendor (below) selects
                ' "2".
                tmp = Preset.BulkTagsValue("SelectPay", "")
                If tmp <> "" Then
                    .qcbSelectPaymentsBy1099Flag.SelectedValue = tmp
                Else
                    .qcbSelectPaymentsBy1099Flag.SelectedValue = "R"
                End If

                tmp = Preset.BulkTagsValue("SelectVendor", "")
                If tmp <> "" Then
                    .qcbSelectVendorsBy1099Flag.SelectedValue = tmp
                Else
                    .qcbSelectVendorsBy1099Flag.SelectedValue = "2"
                End If

                ' Both check boxes are checked only by the exact text "True".
                .qckIgnore542Reported.Checked = (Preset.BulkTagsValue("Ignore542", "") = "True")
                .qtbCalendarYear.Text = Preset.BulkTagsValue("CalYear", "")
                .qtbDollarLimit.Text = Preset.BulkTagsValue("DollarLimit", "")
                .qckIgnoreVendorsBelowLimit.Checked = (Preset.BulkTagsValue("IgnoreVendor", "") = "True")

                ' "D" shows descriptions; any other value, including empty, shows accounts.
                If Preset.BulkTagsValue("Show_A_or_D", "") = "D" Then
                    .rbShowAccounts.Checked = False
                    .rbShowDescriptions.Checked = True
                Else
                    .rbShowDescriptions.Checked = False
                    .rbShowAccounts.Checked = True
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the BO0100 panel's report type, fiscal year and report name.
    ''' </summary>
    Private Sub RetrieveBO0100()
        If Preset.GetBulkTags(PresetSystem, "BO0100", "00", "0001") Then
            With BO0100
                .qcbReportType.SelectedValue = Preset.BulkTagsValue("RepType", "").ToString
                ' If the stored type matches no value in the combo, SelectedValue is Nothing and
                ' the first report type is selected instead.
                If .qcbReportType.SelectedValue Is Nothing Then .qcbReportType.SelectedIndex = 0
                .qtbFY.Text = Preset.BulkTagsValue("FY", "").ToString
                .qtbReportName.Text = Preset.BulkTagsValue("RepTitle", "").ToString
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the APPV10 panel, whose tags are named after the controls themselves and whose
    ''' modes use the letters "D" and "Y".
    ''' </summary>
    Private Sub RetrieveAPPV10()
        If Preset.GetBulkTags(PresetSystem, "APPV10", "00", "0001") Then
            With APPV10
                .qtbImportFile.Text = Preset.BulkTagsValue("qtbImportFile", "")
                .qtbReportTitle.Text = Preset.BulkTagsValue("qtbReportTitle", "")
                ' "D" selects detail and "Y" selects report-and-update. Any other value, including
                ' empty, gives summary and report only.
                If Preset.BulkTagsValue("detail", "") = "D" Then
                    .rdoSummary.Checked = False
                    .rdoDetail.Checked = True
                Else
                    .rdoDetail.Checked = False
                    .rdoSummary.Checked = True
                End If
                If Preset.BulkTagsValue("update", "") = "Y" Then
                    .rdoReportOnly.Checked = False
                    .rdoReportAndUpdate.Checked = True
                Else
                    .rdoReportAndUpdate.Checked = False
                    .rdoReportOnly.Checked = True
                End If
                ' Unlike the other import panels, VerifyFile is called here with the argument 0,
                ' after the file name and both modes are restored.
                .VerifyFile(0)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the PQU010 panel's date range, applying each date only if it parses, and its sort
    ''' value.
    ''' </summary>
    Private Sub RetrievePQU010()
        If Preset.GetBulkTags(PresetSystem, "PQU010", "00", "0001") Then
            With PQU010
                If IsDate(Preset.BulkTagsValue("qdateDateFrom", "")) Then .qdateDateFrom.Value = CDate(Preset.BulkTagsValue("qdateDateFrom", ""))
                If IsDate(Preset.BulkTagsValue("qdateDateTo", "")) Then .qdateDateTo.Value = CDate(Preset.BulkTagsValue("qdateDateTo", ""))
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("qcmbSort", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the PQU020 panel's date and not-ready flag.
    ''' </summary>
    Private Sub RetrievePQU020()
        If Preset.GetBulkTags(PresetSystem, "PQU020", "00", "0001") Then
            With PQU020
                If IsDate(Preset.BulkTagsValue("qdateDate", "")) Then .qdateDate.Value = CDate(Preset.BulkTagsValue("qdateDate", ""))
                ' The flag text is converted with CBool, so it must hold text that CBool accepts,
                ' such as "True" or "False".
                .qchkNotReady.Checked = CBool(Preset.BulkTagsValue("qchkNotReady", ""))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the PMTEST panel's title and type.
    ''' </summary>
    Private Sub RetrievePMTEST()
        If Preset.GetBulkTags(PresetSystem, "PMTEST", "00", "0001") Then
            With PMTEST
                .qtxtReportTitle.Text = Preset.BulkTagsValue("qtxtReportTitle", "")
                .qcboType.SelectedValue = Preset.BulkTagsValue("qcboType", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Restores the EOMFINLU panel's year and month.
    ''' </summary>
    Private Sub RetrieveEOMFINLU()
        If Preset.GetBulkTags(PresetSystem, "EOMFINLU", "00", "0001") Then
            With EOMFINLU
                .qtxtYear.Text = Preset.BulkTagsValue("qtxtYear", "")
                .qtxtMonth.Text = Preset.BulkTagsValue("qtxtMonth", "")
                ' ValidateChildren runs the form's child-control validation after both fields are
                ' filled, so the restored year and month go through the same Validating handlers
                ' as typed input.
                Me.ValidateChildren()
            End With
        End If
    End Sub

End Class

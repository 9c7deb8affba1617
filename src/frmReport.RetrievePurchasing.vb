' Loads saved report presets back into the criteria controls of several report screens so that a
' user's earlier choices reappear. Each Retrieve method first asks the shared Preset object to
' load the tag set for one report id, the PresetSystem value, section "00" and key "0001". It then
' reads named tags with BulkTagsValue and writes them into the controls of the matching object.
' Because BulkTagsValue reads whatever GetBulkTags last loaded, it must only be called after
' GetBulkTags for the same report has returned True. When GetBulkTags returns False, each method
' leaves every control as it was.
Imports System.Data.SqlClient
Imports System.IO
Imports QSSNETPOReqLookup.Common.Lookups
Imports TalnoLio.Dec
Imports TalnoLio.Mod
Imports TalnoLio.RestClients
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.Mod
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetDatabases.Dec
Imports TELTANORSystem.TELTANORNetDatabases.Mod
Imports TELTANORSystem.TELTANORNetShared
Imports TELTANORSystem.TELTANORNetShared.Dec
Imports TELTANORSystem.TELTANORNetShared.Mod
Partial Public Class frmReport
        Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the PC0100 preset into its title, date range, PC range, sort, batch choice and batch
    ''' range controls; the dates are assigned as text rather than parsed.
    ''' </summary>
    Private Sub RetrievePC0100()
        ' A False result skips the whole block, so a missing preset leaves the screen's current
        ' values untouched.
        If Preset.GetBulkTags(PresetSystem, "PC0100", "00", "0001") Then
            With PC0100
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitl", "")
                .qdatFrom.Text = Preset.BulkTagsValue("DateFrom", "")
                .qdatTo.Text = Preset.BulkTagsValue("DateTo", "")
                .qtxtPCFrom.Text = Preset.BulkTagsValue("PCFrom", "")
                .qtxtPCTo.Text = Preset.BulkTagsValue("PCTo", "")
                ' The sort and batch tags are converted with CInt and used directly as list
                ' positions, so a stored "2" selects the third entry.
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                .qcboBatch.SelectedIndex = CInt(Preset.BulkTagsValue("Batch", ""))
                .qtxtBatchFrom.Text = Preset.BulkTagsValue("BtchFrom", "")
                .qtxtBatchTo.Text = Preset.BulkTagsValue("BtchTo", "")
            End With
        End If

    End Sub

    ''' <summary>
    ''' Mirrors RetrievePC0100 for PV0100, with the PV range tags PVFrom and PVTo in place of the PC
    ''' range.
    ''' </summary>
    Private Sub RetrievePV0100()
        If Preset.GetBulkTags(PresetSystem, "PV0100", "00", "0001") Then
            With PV0100
                .qtxtReportTitle.Text = Preset.BulkTagsValue("RepTitl", "")
                .qdatFrom.Text = Preset.BulkTagsValue("DateFrom", "")
                .qdatTo.Text = Preset.BulkTagsValue("DateTo", "")
                .qtxtPVFrom.Text = Preset.BulkTagsValue("PVFrom", "")
                .qtxtPVTo.Text = Preset.BulkTagsValue("PVTo", "")
                .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                .qcboBatch.SelectedIndex = CInt(Preset.BulkTagsValue("Batch", ""))
                .qtxtBatchFrom.Text = Preset.BulkTagsValue("BtchFrom", "")
                .qtxtBatchTo.Text = Preset.BulkTagsValue("BtchTo", "")
            End With
        End If

    End Sub

    ''' <summary>
    ''' Restores the report name and the all-districts flag for TN0100.
    ''' </summary>
    Private Sub RetrieveTN0100()
        If Preset.GetBulkTags(PresetSystem, "TN0100", "00", "0001") Then
            With TN0100
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                ' The check box is set only when the stored text equals Boolean.TrueString; any
                ' other stored text, "False" included, clears it.
                .qchkAllDistricts.Checked = Preset.BulkTagsValue("AllDist", "") = Boolean.TrueString
            End With
        End If

    End Sub

    ''' <summary>
    ''' Restores only the report name for GENERIC, using the original input file name from the
    ''' command line as the preset id rather than a fixed report code.
    ''' </summary>
    Private Sub RetrieveGENERIC()
        Try
            ' Any exception raised here or on the next line is caught and ignored, including a
            ' failed dictionary lookup or load. In that case the report name keeps its current
            ' text and the caller carries on.
            If Preset.GetBulkTags(PresetSystem, CmdLineDictionary("input-file-orig"), "00", "0001") Then
                GENERIC.qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Restores POR200's title, format, sort, date range, five buyer codes and ten commodity codes.
    ''' The numeric and date tags are checked before conversion.
    ''' </summary>
    Private Sub RetrievePOR200()
        ' Holds each numeric tag's raw text so that it can be tested with IsNumeric before CInt
        ' converts it.
        Dim lstrNumeric As String = ""
        If Preset.GetBulkTags(PresetSystem, "POR200", "00", "0001") Then
            With POR200
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")
                lstrNumeric = Preset.BulkTagsValue("ReptFmt", "")
                ' The text must pass IsNumeric before CInt sees it; otherwise the first entry is
                ' selected. For example, "1" selects index 1 and "abc" selects index 0.
                If IsNumeric(lstrNumeric) Then
                    .qcboReportFormat.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboReportFormat.SelectedIndex = 0
                End If
                lstrNumeric = Preset.BulkTagsValue("Sort", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboSort.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboSort.SelectedIndex = 0
                End If
                ' A date is applied only when its text passes IsDate; otherwise the picker keeps
                ' its current value. The tag is read twice, once to test and once to convert.
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                ' Each buyer combo is matched against its stored text by SelectItemByString, and
                ' every call passes the same flags and -1.
                SelectItemByString(.qcboBuyerCode1, Preset.BulkTagsValue("BuyCod1", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode2, Preset.BulkTagsValue("BuyCod2", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode3, Preset.BulkTagsValue("BuyCod3", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode4, Preset.BulkTagsValue("BuyCod4", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode5, Preset.BulkTagsValue("BuyCod5", ""), True, True, -1)
                ' The ten commodity combos follow the same pattern as the buyers, with tags
                ' ComCod1 to ComCod10 mapped in order.
                SelectItemByString(.qcboCommodityCode1, Preset.BulkTagsValue("ComCod1", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode2, Preset.BulkTagsValue("ComCod2", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode3, Preset.BulkTagsValue("ComCod3", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode4, Preset.BulkTagsValue("ComCod4", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode5, Preset.BulkTagsValue("ComCod5", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode6, Preset.BulkTagsValue("ComCod6", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode7, Preset.BulkTagsValue("ComCod7", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode8, Preset.BulkTagsValue("ComCod8", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode9, Preset.BulkTagsValue("ComCod9", ""), True, True, -1)
                SelectItemByString(.qcboCommodityCode10, Preset.BulkTagsValue("ComCod10", ""), True, True, -1)
            End With
        End If

    End Sub

    ''' <summary>
    ''' Restores POR210's buyer codes, format, sort, sort type, date range, four dollar ranges and
    ''' title. Its buyer tags are named BuyrCod1 to BuyrCod5, unlike POR200's BuyCod tags.
    ''' </summary>
    Private Sub RetrievePOR210()
        Dim lstrNumeric As String = ""
        If Preset.GetBulkTags(PresetSystem, "POR210", "00", "0001") Then
            With POR210
                ' The buyer combos are filled before the numeric and date tags, using
                ' SelectItemByString as POR200 does.
                SelectItemByString(.qcboBuyerCode1, Preset.BulkTagsValue("BuyrCod1", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode2, Preset.BulkTagsValue("BuyrCod2", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode3, Preset.BulkTagsValue("BuyrCod3", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode4, Preset.BulkTagsValue("BuyrCod4", ""), True, True, -1)
                SelectItemByString(.qcboBuyerCode5, Preset.BulkTagsValue("BuyrCod5", ""), True, True, -1)
                lstrNumeric = Preset.BulkTagsValue("ReptFmt", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboReportFormat.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboReportFormat.SelectedIndex = 0
                End If
                lstrNumeric = Preset.BulkTagsValue("Sort", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboSort.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboSort.SelectedIndex = 0
                End If
                ' Sort type gets the same IsNumeric guard as format and sort, with 0 as the
                ' fallback.
                lstrNumeric = Preset.BulkTagsValue("SortType", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboSortType.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboSortType.SelectedIndex = 0
                End If
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                ' The dollar bounds go into the ClipText property of each qmb control instead of
                ' Text, in four From and To pairs numbered 1 to 4.
                .qmbDollarFrom1.ClipText = Preset.BulkTagsValue("DollFrm1", "")
                .qmbDollarFrom2.ClipText = Preset.BulkTagsValue("DollFrm2", "")
                .qmbDollarFrom3.ClipText = Preset.BulkTagsValue("DollFrm3", "")
                .qmbDollarFrom4.ClipText = Preset.BulkTagsValue("DollFrm4", "")
                .qmbDollarTo1.ClipText = Preset.BulkTagsValue("DollTo1", "")
                .qmbDollarTo2.ClipText = Preset.BulkTagsValue("DollTo2", "")
                .qmbDollarTo3.ClipText = Preset.BulkTagsValue("DollTo3", "")
                .qmbDollarTo4.ClipText = Preset.BulkTagsValue("DollTo4", "")
                ' The title is restored last here, whereas POR200 sets it first; the two methods
                ' also read it from the same ReptTitl tag.
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")

            End With

        End If

    End Sub

    ''' <summary>
    ''' Restores POX600's message choice, sort, date range, twenty PO number boxes and title.
    ''' </summary>
    Private Sub RetrievePOX600()

        If Preset.GetBulkTags(PresetSystem, "POX600", "00", "0001") Then
            ' Declared inside the If block, so it exists only when a preset was found.
            Dim lstrNumeric As String = ""
            With POX600
                ' The Message tag selects an entry in the message combo by position, with 0 when
                ' the stored text is not numeric.
                lstrNumeric = Preset.BulkTagsValue("Message", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboMessage.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboMessage.SelectedIndex = 0
                End If
                lstrNumeric = Preset.BulkTagsValue("Sort", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboSort.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboSort.SelectedIndex = 0
                End If
                ' The date range uses the same IsDate guard as the POR loaders.
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                ' The twenty PO boxes map one to one to tags PO01 through PO20 with two-digit
                ' numbering, for example qtbPO07 reads "PO07".
                .qtbPO01.Text = Preset.BulkTagsValue("PO01", "")
                .qtbPO02.Text = Preset.BulkTagsValue("PO02", "")
                .qtbPO03.Text = Preset.BulkTagsValue("PO03", "")
                .qtbPO04.Text = Preset.BulkTagsValue("PO04", "")
                .qtbPO05.Text = Preset.BulkTagsValue("PO05", "")
                .qtbPO06.Text = Preset.BulkTagsValue("PO06", "")
                .qtbPO07.Text = Preset.BulkTagsValue("PO07", "")
                .qtbPO08.Text = Preset.BulkTagsValue("PO08", "")
                .qtbPO09.Text = Preset.BulkTagsValue("PO09", "")
                .qtbPO10.Text = Preset.BulkTagsValue("PO10", "")
                .qtbPO11.Text = Preset.BulkTagsValue("PO11", "")
                .qtbPO12.Text = Preset.BulkTagsValue("PO12", "")
                .qtbPO13.Text = Preset.BulkTagsValue("PO13", "")
                .qtbPO14.Text = Preset.BulkTagsValue("PO14", "")
                .qtbPO15.Text = Preset.BulkTagsValue("PO15", "")
                .qtbPO16.Text = Preset.BulkTagsValue("PO16", "")
                .qtbPO17.Text = Preset.BulkTagsValue("PO17", "")
                .qtbPO18.Text = Preset.BulkTagsValue("PO18", "")
                .qtbPO19.Text = Preset.BulkTagsValue("PO19", "")
                .qtbPO20.Text = Preset.BulkTagsValue("PO20", "")
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")

            End With

        End If

    End Sub

    ''' <summary>
    ''' Same as RetrievePOX600 for POX602, with an added report type combo restored between message
    ''' and sort.
    ''' </summary>
    Private Sub RetrievePOX602()

        If Preset.GetBulkTags(PresetSystem, "POX602", "00", "0001") Then
            Dim lstrNumeric As String = ""
            With POX602
                lstrNumeric = Preset.BulkTagsValue("Message", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboMessage.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboMessage.SelectedIndex = 0
                End If
                ' The report type follows the same numeric guard, so a stored "3" selects index 3
                ' and blank or non-numeric text selects 0.
                lstrNumeric = Preset.BulkTagsValue("ReptType", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboReportType.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboReportType.SelectedIndex = 0
                End If
                lstrNumeric = Preset.BulkTagsValue("Sort", "")
                If IsNumeric(lstrNumeric) Then
                    .qcboSort.SelectedIndex = CInt(lstrNumeric)
                Else
                    .qcboSort.SelectedIndex = 0
                End If
                ' The date and PO tag handling that follows matches RetrievePOX600 exactly, so a
                ' change to one method's tag set may need the same change in the other.
                If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .qdatFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .qdatTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                .qtbPO01.Text = Preset.BulkTagsValue("PO01", "")
                .qtbPO02.Text = Preset.BulkTagsValue("PO02", "")
                .qtbPO03.Text = Preset.BulkTagsValue("PO03", "")
                .qtbPO04.Text = Preset.BulkTagsValue("PO04", "")
                .qtbPO05.Text = Preset.BulkTagsValue("PO05", "")
                .qtbPO06.Text = Preset.BulkTagsValue("PO06", "")
                .qtbPO07.Text = Preset.BulkTagsValue("PO07", "")
                .qtbPO08.Text = Preset.BulkTagsValue("PO08", "")
                .qtbPO09.Text = Preset.BulkTagsValue("PO09", "")
                .qtbPO10.Text = Preset.BulkTagsValue("PO10", "")
                .qtbPO11.Text = Preset.BulkTagsValue("PO11", "")
                .qtbPO12.Text = Preset.BulkTagsValue("PO12", "")
                .qtbPO13.Text = Preset.BulkTagsValue("PO13", "")
                .qtbPO14.Text = Preset.BulkTagsValue("PO14", "")
                .qtbPO15.Text = Preset.BulkTagsValue("PO15", "")
                .qtbPO16.Text = Preset.BulkTagsValue("PO16", "")
                .qtbPO17.Text = Preset.BulkTagsValue("PO17", "")
                .qtbPO18.Text = Preset.BulkTagsValue("PO18", "")
                .qtbPO19.Text = Preset.BulkTagsValue("PO19", "")
                .qtbPO20.Text = Preset.BulkTagsValue("PO20", "")
                .qtxtReportTitle.Text = Preset.BulkTagsValue("ReptTitl", "")

            End With

        End If

    End Sub

    ''' <summary>
    ''' Restores POX700's print date, line-up, format and lists of buyers, requisitions, POs, types
    ''' and sites. All of them are set as text apart from the print date.
    ''' </summary>
    Private Sub RetrievePOX700()
        If Preset.GetBulkTags(PresetSystem, "POX700", "00", "0001") Then

            With POX700
                ' The print date is converted with CDate inside its own Try. If the conversion
                ' fails, the picker keeps its value and the remaining fields are still restored.
                Try
                    .qdatPOPrint.Value = CDate(Preset.BulkTagsValue("POPrint", ""))
                Catch ex As Exception

                End Try
                ' From here, each tag is copied straight into a text box without any checks: five
                ' buyers, five requisitions and five POs, each using two-digit suffixes.
                .qtxtLineUp.Text = Preset.BulkTagsValue("LineUp", "")
                .qtxtFormat.Text = Preset.BulkTagsValue("Format", "")
                .qtxtBuyr01.Text = Preset.BulkTagsValue("Buyr01", "")
                .qtxtBuyr02.Text = Preset.BulkTagsValue("Buyr02", "")
                .qtxtBuyr03.Text = Preset.BulkTagsValue("Buyr03", "")
                .qtxtBuyr04.Text = Preset.BulkTagsValue("Buyr04", "")
                .qtxtBuyr05.Text = Preset.BulkTagsValue("Buyr05", "")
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
                ' Ten type boxes map to tags Type01 through Type10.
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
                ' Ten site boxes map to tags Site01 through Site10, completing the POX700 restore.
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

End Class

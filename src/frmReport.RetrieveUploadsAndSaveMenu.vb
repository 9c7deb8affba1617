' Restores saved report settings onto several report screens and saves the current settings from a
' menu item. Each Retrieve routine fetches one preset record, keyed by PresetSystem, the
' upper-cased selTree, "00" and "0001", through Preset.GetBulkTags. It then copies the named
' values from Preset.BulkTagsValue into that screen's controls. When GetBulkTags returns False,
' nothing is changed.
Imports TELTANORSystem.GUI

Partial Public Class frmReport
    Inherits Form

    Private Sub RetrieveAPKE00()
        ' Any error ends the restore and its message is displayed. Fields already set keep their
        ' preset values, and the rest keep their current values.
        Try
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                With APKE00
                    .qtbImportFile.Text = Preset.BulkTagsValue("qtbImportFile")
                    ' "U" selects report-and-update only while that option is enabled; otherwise
                    ' report-only is chosen. A preset therefore cannot turn on updating on a
                    ' screen where it is disabled, and any other code also falls back to
                    ' report-only.
                    Select Case Preset.BulkTagsValue("RptMode")
                        Case "R"
                            .rdoReportOnly.Checked = True
                        Case "U"
                            If .rdoReportAndUpdate.Enabled Then
                                .rdoReportAndUpdate.Checked = True
                            Else
                                .rdoReportOnly.Checked = True
                            End If
                        Case Else
                            .rdoReportOnly.Checked = True
                    End Select

                    Select Case Preset.BulkTagsValue("RptType")
                        Case "D"
                            .rdoDetail.Checked = True
                        Case Else
                            .rdoSummary.Checked = True
                    End Select

                    ' Codes "1" to "3" pick the batch source; a missing or unknown code falls back
                    ' to creating a new batch.
                    Select Case Preset.BulkTagsValue("BatchSel")
                        Case "1"
                            .rbBatch_UseOdometer.Checked = True
                        Case "2"
                            .rbBatch_Create.Checked = True
                        Case "3"
                            .rbBatch_Existing.Checked = True
                        Case Else
                            .rbBatch_Create.Checked = True
                    End Select

                    ' Only "1" selects odometer numbering here; "2" and any other value both mean
                    ' create.
                    Select Case Preset.BulkTagsValue("PVSel")
                        Case "1"
                            .rbPV_UseOdometer.Checked = True
                        Case "2"
                            .rbPV_Create.Checked = True
                        Case Else
                            .rbPV_Create.Checked = True
                    End Select

                    .qtbBatchCreate.Text = Preset.BulkTagsValue("BatchCreate").ToString
                    ' A failure while selecting the saved batch is swallowed here. Otherwise the
                    ' outer handler would skip restoring the PV number below.
                    Try
                        Dim sBatch As String = Preset.BulkTagsValue("BatchExist").ToString
                        If sBatch <> "" Then APKE00.SelectBatch(sBatch)
                    Catch ex As Exception

                    End Try
                    .qtbPVNumber.Text = Preset.BulkTagsValue("PVCreate").ToString
                End With
            End If
        Catch ex As Exception
            DisplayMsg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike RetrieveAPKE00, errors here are not caught and reach the caller.
    ''' </summary>
    Public Sub RetrieveGLDAFTMN()
        With GLDAFTMN
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' A missing or unreadable date leaves that field as it was.
                If IsDate(Preset.BulkTagsValue("DateFrom")) Then .qdateDateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom"))
                If IsDate(Preset.BulkTagsValue("DateTo")) Then .qdateDateTo.Value = CDate(Preset.BulkTagsValue("DateTo"))
            End If
        End With
    End Sub

    Public Sub RetrieveUTRCOA()
        With UTRCOA
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                ' The year is overwritten only while its box is editable, so a locked year keeps
                ' its current value.
                If .qtxtBxYr.Editable Then .qtxtBxYr.Text = Preset.BulkTagsValue("FY")
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title")
            End If
        End With
    End Sub

    Public Sub RetrieveUTRSP()
        With UTRSP

            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                .txtYear.Text = Preset.BulkTagsValue("Year")
                .txtReportTitle.Text = Preset.BulkTagsValue("Title")
                Dim dtPrelist As Date = TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2.ZERO_DATE
                ' When parsing fails, TryParse sets dtPrelist to Date.MinValue, so the ZERO_DATE
                ' starting value is replaced either way. The picker changes only when isZeroDate
                ' rejects the result.
                Date.TryParse(Preset.BulkTagsValue("PrelistFrom"), dtPrelist)
                If Not isZeroDate(dtPrelist) Then .dtpPrelistFrom.Value = dtPrelist
                ' Reusing dtPrelist is safe because TryParse always overwrites it. A PrelistFrom
                ' date cannot carry over into PrelistTo.
                Date.TryParse(Preset.BulkTagsValue("PrelistTo"), dtPrelist)
                If Not isZeroDate(dtPrelist) Then .dtpPrelistTo.Value = dtPrelist
                ' The saved run mode is applied as the combo's value, not as display text, so it
                ' must match an item's value to select it.
                .cboRunMode.SelectedValue = Preset.BulkTagsValue("RunMode")

            End If
        End With
    End Sub

    Public Sub RetrieveUTRPY()
        With UTRPY
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                .txtReportTitle.Text = Preset.BulkTagsValue("Title")
                .txtPreListFY.Text = Preset.BulkTagsValue("FY")

                .cboRunMode.SelectedValue = Preset.BulkTagsValue("RunMode")
            End If
        End With

    End Sub

    Private Sub SavePresetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavePresetsToolStripMenuItem.Click
        ' The parameters are saved before the form is re-activated. Any error from Activate is
        ' discarded, so it cannot affect a save that already finished.
        SaveReportParms()

        Try
            Activate()

        Catch ex As Exception

        End Try
    End Sub
End Class

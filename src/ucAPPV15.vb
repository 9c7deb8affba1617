' Collects the settings for an import-file report run: the file name, report-only or
' report-and-update, detail or summary, a report title and an optional batch number. On load it
' resets the fields and shows or hides the batch controls from __currBatchEnvironment, which
' GetBatchEnvironment sets and which stays Nothing if that call fails. It then restores saved
' settings from a fixed-position string: the file name in characters 1-30, the update flag at 31,
' the detail flag at 32 and the title from 33. GetData writes the same layout back and appends the
' batch number, and Send wraps it in a request header. VerifyFile checks the chosen file and shows
' its details through SetSpecs.
Imports System.Text

Public Class ucAPPV15

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

#Region "conforming code to the Form Navigation"

    Private Sub ucAPPV15_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        PopulateBatchesDropDown()
        EnforceBatchEnvironment()
        ClearField()

        Dim result As String = ""
        Dim FName As String = ""

        ' The saved settings come back as one fixed-position string, and any part of it may be
        ' missing.
        result = TELTANORSystem.TELTANORNetBase.TELTANORClass.ProcessRequestForUSERSEC("APPV15", 1, 70)
        ' A string shorter than 30 characters is taken whole as the file name.
        If result.Length >= 30 Then
            FName = Mid(result, 1, 30).Trim
        Else
            FName = Mid(result, 1).Trim
        End If
        ' With no saved name, the default name depends on the server data type.
        If FName = "" Then
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                FName = "$TELTANOR_DATA/data/TOAPPV15"
            Else
                FName = "TOAPPV15"
            End If
        End If

        ' Puts the name through the same 30-character fitting that GetData uses, so the field
        ' matches what would be saved.
        qtbImportFile.Text = Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(FName, 30, " "c, True))

        ' Without update permission, report-only is forced and the update option is disabled,
        ' whatever was saved.
        If Not APPV10.Allow_Update Then
            rdoReportAndUpdate.Checked = False
            rdoReportAndUpdate.Enabled = False
            rdoReportOnly.Checked = True
        Else
            rdoReportAndUpdate.Enabled = True
            ' Only a "Y" at position 31, the flag GetData writes for report-and-update, restores
            ' that choice.
            If result.Length >= 31 AndAlso Mid(result, 31, 1) = "Y" Then
                rdoReportOnly.Checked = False
                rdoReportAndUpdate.Checked = True
            Else
                rdoReportAndUpdate.Checked = False
                rdoReportOnly.Checked = True
            End If
        End If

        ' "D" (as GetData writes it) or "Y" at position 32 selects Detail. A missing or other
        ' flag turns ClearField's Detail default into Summary.
        If result.Length >= 32 AndAlso (Mid(result, 32, 1) = "D" OrElse Mid(result, 32, 1) = "Y") Then
            rdoSummary.Checked = False
            rdoDetail.Checked = True
        Else
            rdoDetail.Checked = False
            rdoSummary.Checked = True
        End If

        If result.Length >= 33 Then
            ' The title takes 30 characters from position 33 once the string reaches 62
            ' characters; a shorter string gives whatever is left.
            If result.Length >= (32 + 30) Then
                qtbReportTitle.Text = Trim(Mid(result, 33, 30))
            Else
                qtbReportTitle.Text = Trim(Mid(result, 33))
            End If
        End If
        frmReport.DisplayUserSec("APPV15:" & result)
        VerifyFile()
        qtbImportFile.Focus()
    End Sub

    ''' <summary>
    ''' Builds the same layout that Load reads back: 30-character name, "Y"/"N", "D"/"S",
    ''' 30-character title, then the batch number. For example, 30 + 1 + 1 + 30 + 4 gives 66
    ''' characters when a batch is chosen, and 62 when GetCurrentBatchNumber returns empty.
    ''' </summary>
    Private Function GetData() As String
        Dim sBIC As New StringBuilder(4000)
        With frmReport.APPV15
            sBIC.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.GetFilename, 30, " "c, True))

            If .rdoReportAndUpdate.Checked Then
                sBIC.Append("Y")
            Else
                sBIC.Append("N")
            End If

            If .rdoDetail.Checked Then
                sBIC.Append("D")
            Else
                sBIC.Append("S")
            End If

            sBIC.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtbReportTitle.Text, 30, " "c, True))
            sBIC.Append(.GetCurrentBatchNumber)
        End With
        Return sBIC.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        ' The header is the upper-cased tree code and a fixed literal, then 8 spaces, DiNo (2),
        ' Site (4), FY (2), the SIGNON setting, a 4-digit length and the data.
        Dim pCode As String = frmReport.selTree.ToUpper & "ST.!PJSCH.!PACT         "
        Dim DiNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim Site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim FY As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim Sec As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sdata As String = frmReport.APPV15.GetData
        ' The length is zero-padded to four digits, so 66 characters of data give "0066".
        Dim length As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sdata.Length, 4, "0"c, False)
        msgSend = pCode & Space(8) & DiNo & Site & FY & Sec & length & sdata
    End Sub

#End Region

    ''' <summary>
    ''' Sets report-only and detail as defaults; Load then overrides the radio buttons from the
    ''' saved settings.
    ''' </summary>
    Public Sub ClearField()
        qtbRecordCount.Clear()
        qtbCreateDate.Clear()
        qtbCreatedBy.Clear()
        qtbImportFile.Clear()
        qtbReportTitle.Clear()
        rdoReportAndUpdate.Checked = False
        rdoReportOnly.Checked = True
        rdoSummary.Checked = False
        rdoDetail.Checked = True
        qcbBatchNumber.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Each radio pair stays exclusive because checking one clears its partner. Setting Checked in
    ''' code, as Load and ClearField do, also runs these handlers.
    ''' </summary>
    Private Sub rdoDetail_CheckedChanged(sender As Object, e As EventArgs) Handles rdoDetail.CheckedChanged
        If rdoDetail.Checked Then
            rdoSummary.Checked = False
        End If
    End Sub

    Private Sub rdoSummary_CheckedChanged(sender As Object, e As EventArgs) Handles rdoSummary.CheckedChanged
        If rdoSummary.Checked Then
            rdoDetail.Checked = False
        End If
    End Sub

    Private Sub rdoReportAndUpdate_CheckedChanged(sender As Object, e As EventArgs) Handles rdoReportAndUpdate.CheckedChanged
        If rdoReportAndUpdate.Checked Then
            rdoReportOnly.Checked = False
        End If
    End Sub

    Private Sub rdoReportOnly_CheckedChanged(sender As Object, e As EventArgs) Handles rdoReportOnly.CheckedChanged
        If rdoReportOnly.Checked Then
            rdoReportAndUpdate.Checked = False
        End If
    End Sub

#Region "Batching"
    ''' <summary>
    ''' Returns "" when batching is off, when no item above index 0 is selected, when the item or
    ''' its tag has an unexpected type, or when the batch number is not an integer. A missing
    ''' environment ends in the catch and also gives "".
    ''' </summary>
    Public Function GetCurrentBatchNumber() As String
        Dim returnValue As String = ""
        Try
            If __currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.NoBatching Then
                Return returnValue
            End If

            If qcbBatchNumber.SelectedIndex > 0 Then
                If qcbBatchNumber.SelectedItem Is Nothing Then Return returnValue
                Dim lItem As TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem = TryCast(qcbBatchNumber.SelectedItem, TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem)
                If lItem Is Nothing Then Return returnValue
                Dim batchData As GlobalServerCalls.BatchMetaData = TryCast(lItem.ListItemTag, GlobalServerCalls.BatchMetaData)
                If batchData Is Nothing Then Return returnValue

                Dim batchNum As Integer
                If Integer.TryParse(batchData.BatchNumber, batchNum) Then
                    ' The batch number is zero-padded to four digits, so "12" becomes "0012".
                    returnValue = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(batchNum, 4, "0"c, False)
                End If
            End If
        Catch ex As Exception

        End Try
        Return returnValue
    End Function
    Public Sub SelectBatchFromText()
        Try
            If __currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.NoBatching Then Exit Sub

            With qcbBatchNumber
                ' Only typed numeric text with no selection is matched: "7" is padded to "0007"
                ' and that item is selected.
                If .SelectedIndex < 0 AndAlso IsNumeric(.Text) Then
                    Dim batchVal As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.Text), 4, "0"c, False)
                    modGlobal.SelectItemByString(qcbBatchNumber, batchVal, True, True, -1)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    Public Sub GetBatchEnvironment(ByVal DiNo As String, ByVal FY As String)
        Try
            Dim newBatchEnvironments() As GlobalServerCalls.BatchEnvironment = GlobalServerCalls.GetBatchEnvironments(EntryPoint._MySocketProxy, New GlobalServerCalls.GetBatchEnvironmentParms(DiNo, FY, False))
            ' Only the first returned environment is used. An empty result or a failed call lands
            ' in the catch and leaves Nothing, which hides the batch controls.
            __currBatchEnvironment = newBatchEnvironments(0)
        Catch ex As Exception
            __currBatchEnvironment = Nothing
        End Try
    End Sub
    Private Sub PopulateBatchesDropDown()
        modGlobal.PopulateBatchesDropDown(qcbBatchNumber, __currBatchEnvironment, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear, True, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
        modGlobal.SetDroppedWidth(qcbBatchNumber, True)
    End Sub
    Private Sub EnforceBatchEnvironment()
        ' With no environment, or with NoBatching, the label is shown. The dropdown and its
        ' refresh button appear only when batching is in use.
        If __currBatchEnvironment Is Nothing Then
            lblBatchEnvironment.Visible = True
            qcbBatchNumber.Visible = False
            qcbBatchRefresh.Visible = False
        Else
            lblBatchEnvironment.Visible = (__currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.NoBatching)
            qcbBatchNumber.Visible = (Not __currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.NoBatching)
            qcbBatchRefresh.Visible = qcbBatchNumber.Visible
        End If
    End Sub
    Private Sub qcbBatchRefresh_Click(sender As System.Object, e As System.EventArgs) Handles qcbBatchRefresh.Click
        Try
            PopulateBatchesDropDown()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Control Events"

    Public Sub SetSpecs(ByVal Specs As GlobalServerCalls.CheckFileSpecs)
        ' Nothing shows a placeholder date, no creator and a zero record count.
        If Specs Is Nothing Then
            qtbCreateDate.Text = "*** not available ***"
            qtbCreatedBy.Text = ""
            qtbRecordCount.Text = "0"
        Else
            ' Shows the creation date as weekday, month, day and year, then the modified time as
            ' given.
            qtbCreateDate.Text = Format$(Specs.CreateDate, "ddd, MMM dd, yyyy") & ", " & Specs.ModifiedTime
            qtbCreatedBy.Text = Trim(Specs.Creator)
            qtbRecordCount.Text = Specs.Numrecs.ToString
        End If
    End Sub

    Private Sub qtbImportFile_Enter(sender As Object, e As System.EventArgs) Handles qtbImportFile.Enter, qtbReportTitle.Enter
        ' Selecting the whole text on entry lets typing replace the old value.
        CType(sender, System.Windows.Forms.TextBox).SelectAll()
    End Sub

    Private Sub qcbBatchNumber_Enter(sender As Object, e As System.EventArgs) Handles qcbBatchNumber.Enter
        qcbBatchNumber.SelectAll()
    End Sub

    Private Sub qtbImportFile_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles qtbImportFile.KeyUp
        If e.KeyCode = Keys.Enter Then
            VerifyFile()
        End If
    End Sub
    ''' <summary>
    ''' Skipped while the form is closing, so no file check runs during shutdown.
    ''' </summary>
    Private Sub qtbImportFile_Validated(sender As Object, e As System.EventArgs) Handles qtbImportFile.Validated
        If Not frmReport._FormIsClosing Then
            VerifyFile()
        End If
    End Sub
    Public Function VerifyFile() As Boolean
        Try
            ' Returns True only when the name is not blank, the file check succeeds and nothing
            ' throws. Each outcome also leaves a message on the form.
            If frmReport._FormIsClosing Then Return False

            Dim lucAPPV15 As ucAPPV15 = frmReport.APPV15
            Dim ImportFilename As String = lucAPPV15.qtbImportFile.Text.Trim
            Dim theMsg As String

            theMsg = "Checking import file ..."
            frmReport.DisplayMsg(theMsg)

            If ImportFilename = "" Then
                theMsg = "Import filename is required and must exist."
                frmReport.DisplayMsg(theMsg)
                Return False
            End If

            Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
            ' Clearing the details first means any failed check leaves the placeholder showing,
            ' not the previous file's details.
            SetSpecs(Specs)

            If modGlobal.CheckFile(ImportFilename, Specs) = False Then
                theMsg = "File not found"
                ' The hint about an extension is added only when the name has no dot.
                If InStr(lucAPPV15.qtbImportFile.Text.Trim, ".") = 0 Then
                    theMsg += ".  Maybe you want to include a filename extension."
                End If
                frmReport.DisplayMsg(theMsg)
                Return False
            End If

            ' Shows the details held in Specs after a successful check, then clears the status
            ' message.
            SetSpecs(Specs)
            frmReport.DisplayMsg("")
        Catch ex As Exception
            frmReport.DisplayMsg("Import file could not be checked.")
            Return False
        End Try
        Return True
    End Function

    Private Sub qcbBatchNumber_Validated(sender As Object, e As EventArgs) Handles qcbBatchNumber.Validated
        If __currBatchEnvironment.BatchType <> GlobalServerCalls.BatchEnvironment.BatchTypes.NoBatching Then
            SelectBatchFromText()
        End If
    End Sub
#End Region

#Region "Parameter Checks"
    ''' <summary>
    ''' Gives the trimmed file name that GetData fits into its first 30 characters, or "" if reading
    ''' the text throws.
    ''' </summary>
    Friend Function GetFilename() As String
        Dim retval As String = ""
        Try
            retval = qtbImportFile.Text.Trim
        Catch ex As Exception
        End Try
        Return retval
    End Function

#End Region

End Class

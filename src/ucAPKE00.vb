' Collects the options for an import job and checks them: the import file, whether to only report
' or also update, detail or summary output, how the batch number is chosen, and how the payment
' voucher number is chosen. Load resets the fields and applies the saved APKE00 settings. It then
' queries the server for the autonumber state and the open batches, which decides which choices
' stay enabled, and then verifies the file. CheckBatchNumber and VerifyFile validate the input.
' Send wraps GetData's fixed-width record in a header for the request. GetData and VerifyFile read
' most controls through the frmReport.APKE00 instance rather than through Me.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Public Class ucAPKE00
    Inherits UserControl

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' Master list of open batches, in the order the server returned them. Its first row is blank.
    ''' The sort handlers bind the combo to sorted copies and leave this table unchanged; it stays
    ''' Nothing if the server returned no batches.
    ''' </summary>
    Private tblBatch As DataTable

    ''' <summary>
    ''' Set by GetOdometers. Both flags start False, so if GetOdometers fails before a check runs,
    ''' the Catch block treats that autonumber as off.
    ''' </summary>
    Private _autoNumberOnPV As Boolean
    Private _autoNumberOnBATCH As Boolean

#Region "Form management"

    ''' <summary>
    ''' The order matters here. ClearField runs first so the saved settings can override its
    ''' defaults, and GetOdometers must run before the option 1 choices are applied, because it is
    ''' what disables them.
    ''' </summary>
    Private Sub ucAPKE00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearField()

        Dim importFileName As String = ""

        importFileName = Trim(APKE00.Import_File)

        If importFileName = "" Then
            ' When no import file was saved, the default name depends on the server data type. A
            ' QDBI server gets a path-style name and any other server gets a bare name.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                importFileName = "$TELTANOR_DATA/data/TOAPKE00"
            Else
                importFileName = "TOAPKE00"
            End If
        End If

        rdoReportAndUpdate.Enabled = True

        If APKE00.Report_Mode = "Y" Then
            rdoReportAndUpdate.Checked = True
        Else
            rdoReportOnly.Checked = True
        End If

        If APKE00.Report_Type = "Y" Then
            rdoDetail.Checked = True
        Else
            rdoSummary.Checked = True
        End If

        GetOdometers()

        GetOpenBatches()

        ' Option 1 is honoured only if GetOdometers left it enabled. Otherwise, and for any
        ' unknown value, the code falls back to option 2 (create).
        If APKE00.BatchSelection = "1" AndAlso rbBatch_UseOdometer.Enabled Then
            rbBatch_UseOdometer.Checked = True

        ElseIf APKE00.BatchSelection = "2" Then
            rbBatch_Create.Checked = True

        ElseIf APKE00.BatchSelection = "3" Then
            rbBatch_Existing.Checked = True
        Else
            rbBatch_Create.Checked = True
        End If

        If APKE00.PVSelection = "1" AndAlso rbPV_UseOdometer.Enabled Then
            rbPV_UseOdometer.Checked = True

        ElseIf APKE00.PVSelection = "2" Then
            rbPV_Create.Checked = True
        Else
            rbPV_Create.Checked = True
        End If

        ' The name is fitted to 30 characters, the same width GetData sends, and then trimmed so
        ' the box shows no padding.
        qtbImportFile.Text = Trim(CoreRoutines.GetFixedLengthString(importFileName, 30, " "c, True))

        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            ToolTip1.SetToolTip(qtbImportFile, "For Version L, the system uses only the first 15 characters.")
        Else
            ToolTip1.SetToolTip(qtbImportFile, "For Version H, type up to 30 characters.")
        End If

        frmReport.DisplayUserSec(APKE00.UsersecString())

        ' This fills the record count, date and creator boxes for the file, or shows "not
        ' available" if it cannot be found.
        VerifyFile()

        qtbImportFile.Focus()

    End Sub


    Private Sub GetOdometers()

        Try

            '********************************************************************************************************
            'BATCH_
            '********************************************************************************************************

            _autoNumberOnBATCH = GlobalServerCalls.IsAutonumberOn(TELTANORClass.UserDiNo, TELTANORClass.UserYear, "BD", "BCUPDT")
            ' _CheckOdometerResult is shared state. It is read right after each IsAutonumberOn
            ' call, before the next call, so each label shows the result of its own check.
            With GlobalServerCalls._CheckOdometerResult
                ' Only characters 3 to 6 are shown. For example, "001234" is shown as "1234".
                qlBatch_ODO.Text = Mid(.OdometerNumber, 3, 4)
            End With
            If _autoNumberOnBATCH = False Then
                rbBatch_UseOdometer.Enabled = False
                qlBatch_ODO_Off.Visible = True
            End If

            '********************************************************************************************************
            'PAYMENT_VOUCHER_   (ChkNo)
            '********************************************************************************************************

            _autoNumberOnPV = GlobalServerCalls.IsAutonumberOn(TELTANORClass.UserDiNo, TELTANORClass.UserYear, "PV", "PVPYMT")
            With GlobalServerCalls._CheckOdometerResult
                qlPV_ODO.Text = .OdometerNumber
            End With
            If _autoNumberOnPV = False Then
                rbPV_UseOdometer.Enabled = False
                qlPV_ODO_Off.Visible = True
            Else
                qlPV_ODO_Off.Visible = False
            End If

        Catch ex As Exception
            If Not _autoNumberOnBATCH Then rbBatch_UseOdometer.Enabled = False
            If Not _autoNumberOnPV Then rbPV_UseOdometer.Enabled = False

        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the selected batch option can be used. Messages accumulate in InfoOut,
    ''' each one ending with two spaces. Option 1 needs no check. Option 2 must be a new number, not
    ''' found in the open list or on the server. Option 3 must be an existing batch record.
    ''' </summary>
    Public Overloads Function CheckBatchNumber(ByRef InfoOut As String) As Boolean

        Try
            Dim BatchNumber As String = ""

            InfoOut = ""


            If rbBatch_UseOdometer.Checked = True Then
                Return True
            End If

            If rbBatch_Create.Checked = True Then
                BatchNumber = qtbBatchCreate.Text.Trim

                If BatchNumber = "" Then
                    InfoOut &= "Batch number required for option 2 - Create Batch.  "
                    Return False
                End If

                ' The number is padded with zeros to four characters, the same form as the "Value"
                ' column, so "12" and "0012" are compared alike.
                BatchNumber = CoreRoutines.GetFixedLengthString(BatchNumber, 4, "0"c, False)

                Dim batches As DataTable = TryCast(qcbBatches.DataSource, DataTable)

                If batches IsNot Nothing Then
                    For Each row As DataRow In batches.Rows
                        If row("Value").ToString = BatchNumber Then
                            InfoOut &= "Batch number " & BatchNumber & " already exists.  "
                            Return False
                        End If
                    Next
                End If

                ' The search range begins and ends at the same number. Every other criterion is a
                ' single space, and DiArray is 100 spaces.
                Dim s As New GlobalServerCalls.BatchSearchParms
                s.BatchBegin = BatchNumber
                s.BatchEnd = BatchNumber
                s.DiArray = Space(100)
                s.District = TELTANORClass.UserDiNo
                s.Year = TELTANORClass.UserYear
                s.Description = " "
                s.Type = " "
                s.Status = " "
                s.DateOpenedBegin = " "
                s.DateOpenedEnd = " "
                s.DateClosedBegin = " "
                s.DateClosedEnd = " "
                s.DateHeldBegin = " "
                s.DateHeldEnd = " "
                s.DateReleasedBegin = " "
                s.DateReleasedEnd = " "
                s.DatePaidBegin = " "
                s.DatePaidEnd = " "
                s.AuditId = " "
                s.OverrideDD = " "

                GlobalServerCalls.BatchSearch(EntryPoint._MySocketProxy, s)

                If GlobalServerCalls._BatchSearchDataRecordCount = 0 Then
                    Return True
                End If

                ' Only the first returned record is compared. Its status appears in the message,
                ' so a closed or held batch with this number is also rejected.
                If GlobalServerCalls._BatchSearchData(0).APBatch.No = BatchNumber Then
                    InfoOut &= "Batch number " & BatchNumber & " already exists with status " & GlobalServerCalls._BatchSearchData(0).APBatch.Status & ".  "
                    Return False
                End If

                Return True

            End If

            If rbBatch_Existing.Checked = True Then
                ' The blank first row holds DBNull rather than Nothing. Choosing it passes this
                ' test, gives "" below, and returns False with no message.
                If qcbBatches.SelectedValue Is Nothing Then
                    InfoOut &= "Batch number required for option 3 - Existing Batch.  "
                    Return False
                Else
                    BatchNumber = qcbBatches.SelectedValue.ToString
                End If

            End If

            ' This is also reached when none of the three options is checked.
            If BatchNumber = "" Then
                Return False
            End If

            BatchNumber = CoreRoutines.GetFixedLengthString(BatchNumber.Trim, 4, "0"c, False)

            Dim p As New GlobalServerCalls.GetBatchRecordParms(TELTANORClass.UserDiNo, TELTANORClass.UserYear, BatchNumber)

            Dim oBatch As GlobalServerCalls.BatchRecord = GlobalServerCalls.GetBatchRecord(EntryPoint._MySocketProxy, p)

            ' The batch must exist and come back with the same padded number.
            If oBatch Is Nothing OrElse oBatch.Value.No <> BatchNumber Then
                InfoOut &= "Batch number " & BatchNumber & " not found.  "
                Return False
            End If

        Catch ex As Exception
            InfoOut &= "Batch number could not be checked.  "
            Return False

        End Try

        Return True

    End Function

    Private Sub GetOpenBatches()

        Try

            Dim oBatches As GlobalServerCalls.BatchMetaData() = Nothing

            Dim p As New GlobalServerCalls.GetOpenBatchesParms(TELTANORClass.UserDiNo, TELTANORClass.UserYear)
            oBatches = GlobalServerCalls.GetOpenBatches(EntryPoint._MySocketProxy, p)

            ' If there is no result, tblBatch stays unset, the sort handlers exit at once, and the
            ' combo gets no source.
            If oBatches Is Nothing Then Exit Sub

            tblBatch = New DataTable("OpenBatches")
            Dim c1 As New DataColumn("Value", GetType(String))
            Dim c2 As New DataColumn("NumDesc", GetType(String))
            Dim c3 As New DataColumn("DescNum", GetType(String))
            tblBatch.Columns.Add(c1)
            tblBatch.Columns.Add(c2)
            tblBatch.Columns.Add(c3)

            Dim row As DataRow = Nothing

            ' The blank first row lets the combo show no selection.
            row = tblBatch.NewRow
            row.Item("Value") = Nothing
            row.Item("NumDesc") = " "
            row.Item("DescNum") = " "
            tblBatch.Rows.Add(row)

            For i As Integer = 0 To oBatches.Length - 1
                row = tblBatch.NewRow
                row.Item("Value") = oBatches(i).BatchNumber
                row.Item("NumDesc") = oBatches(i).BatchNumber & " - " & oBatches(i).Description.Trim
                row.Item("DescNum") = oBatches(i).Description.Trim & " - " & oBatches(i).BatchNumber
                tblBatch.Rows.Add(row)
            Next

            tblBatch.AcceptChanges()

            ' Clicking the ascending sort item is what first binds qcbBatches to a sorted copy of
            ' tblBatch.
            csmSortByBatchNumberAscending.PerformClick()

            SetDroppedWidth(qcbBatches, "NumDesc", 0, True)

            ' The group box widens so the combo plus a 3-pixel margin fits inside it. The box is
            ' never narrowed.
            If qcbBatches.Left + qcbBatches.Width + 3 > grpSelectBatch.Width Then grpSelectBatch.Width = qcbBatches.Left + qcbBatches.Width + 3

        Catch ex As Exception

        End Try

    End Sub


#End Region

#Region "TOAPKE00"

    ''' <summary>
    ''' Builds the fixed-width body of the request. The fields are: file name (30), Y or N for
    ''' update (1), batch option 1, 2 or 3 (1), voucher option 1 or 2 (1), new batch (4), existing
    ''' batch (4), voucher number (6), and D or S (1). That is 48 characters, and both batch fields
    ''' are sent whichever option is chosen. An empty field becomes spaces of the same width.
    ''' </summary>
    Private Function GetData() As String

        Dim Data As New StringBuilder(4000)

        With frmReport.APKE00

            Data.Append(CoreRoutines.GetFixedLengthString(.GetFilename(), 30, " "c, True))

            If .rdoReportAndUpdate.Checked = True Then
                Data.Append("Y")
            Else
                Data.Append("N")
            End If

            If .rbBatch_UseOdometer.Checked = True Then
                Data.Append("1")
            ElseIf .rbBatch_Create.Checked = True Then
                Data.Append("2")
            Else
                Data.Append("3")
            End If

            If .rbPV_UseOdometer.Checked = True Then
                Data.Append("1")
            Else
                Data.Append("2")
            End If

            If Trim(.qtbBatchCreate.Text) = "" Then
                Data.Append(Space(4))
            Else
                Data.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbBatchCreate.Text), 4, "0"c, False))
            End If

            ' Unlike the other fields, this one reads qcbBatches from the current instance, not
            ' from frmReport.APKE00.
            If qcbBatches.SelectedValue Is Nothing OrElse Trim(qcbBatches.SelectedValue.ToString) = "" Then
                Data.Append(Space(4))
            Else
                Data.Append(CoreRoutines.GetFixedLengthString(Trim(qcbBatches.SelectedValue.ToString), 4, "0"c, False))
            End If

            If Trim(.qtbPVNumber.Text) = "" Then
                Data.Append(Space(6))
            Else
                Data.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbPVNumber.Text), 6, "0"c, False))
            End If

            If .rdoDetail.Checked = True Then
                Data.Append("D")
            Else
                Data.Append("S")
            End If
        End With

        Return Data.ToString

    End Function

    ''' <summary>
    ''' Returns the full request through msgSend. It is made of the application name padded to 30,
    ''' an 8-space return id, the district (2), site (4) and year (2) padded with zeros, the
    ''' COMMS/SIGNON setting as stored, a 4-digit body length, and the body. For a 48-character body
    ''' the length reads "0048". PadLeft never shortens values that are longer than their width.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim APPL As String = "APKE10ST.!PJSCH.!PACT"
        APPL = APPL.PadRight(30, " "c)

        Dim ReturnID As String = Space(8)

        Dim DESTDistno As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)

        Dim Sitecode As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim Accountyear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)

        Dim UserNamePassword As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        Dim Data As String = frmReport.APKE00.GetData()

        Dim DataLength As String = CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)


        msgSend = APPL + ReturnID + DESTDistno + Sitecode + Accountyear + UserNamePassword + DataLength + Data

    End Sub

    ''' <summary>
    ''' Resets every input to its default, which is report only and summary, with no batch and no
    ''' file.
    ''' </summary>
    Public Sub ClearField()

        qlBatch_ODO.Text = ""
        qlPV_ODO.Text = ""

        qtbBatchCreate.Clear()
        qcbBatches.SelectedItem = Nothing

        qtbPVNumber.Clear()

        qtbRecordCount.Clear()
        qtbCreateDate.Clear()
        qtbCreatedBy.Clear()


        qtbImportFile.Clear()
        rdoReportAndUpdate.Checked = False
        rdoReportOnly.Checked = True

        rdoDetail.Checked = False
        rdoSummary.Checked = True


    End Sub

    ''' <summary>
    ''' Clears the partner when this button becomes checked, so the pair never shows both as
    ''' checked. The other three handlers do the same for their pairs.
    ''' </summary>
    Private Sub rdoDetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDetail.CheckedChanged
        If rdoDetail.Checked = True Then rdoSummary.Checked = False
    End Sub

    Private Sub rdoSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSummary.CheckedChanged
        If rdoSummary.Checked = True Then rdoDetail.Checked = False
    End Sub

    Private Sub rdoReportAndUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoReportAndUpdate.CheckedChanged
        If rdoReportAndUpdate.Checked = True Then rdoReportOnly.Checked = False
    End Sub

    Private Sub rdoReportOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoReportOnly.CheckedChanged
        If rdoReportOnly.Checked = True Then rdoReportAndUpdate.Checked = False
    End Sub

    ''' <summary>
    ''' A Nothing value shows placeholders: "not available", no creator, and a count of 0. Otherwise
    ''' it shows the file's creation date as weekday, month, day and year, followed by the modified
    ''' time, the creator and the record count.
    ''' </summary>
    Public Sub SetSpecs(ByVal Specs As GlobalServerCalls.CheckFileSpecs)

        If Specs Is Nothing Then
            qtbCreateDate.Text = "*** not available ***"
            qtbCreatedBy.Text = ""
            qtbRecordCount.Text = "0"

        Else
            qtbCreateDate.Text = Format(Specs.CreateDate, "ddd, MMM dd, yyyy") & ", " & Specs.ModifiedTime
            qtbCreatedBy.Text = Trim(Specs.Creator)
            qtbRecordCount.Text = Specs.Numrecs.ToString
        End If
    End Sub

#End Region 'TOAPKE00

#Region "ImportFile"
    Private Sub qtbImportFile_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Enter
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub qtbImportFile_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtbImportFile.KeyUp
        If e.KeyCode = Keys.Enter Then
            VerifyFile()
        End If
    End Sub

    Private Sub qtbImportFile_Validated(sender As Object, e As EventArgs) Handles qtbImportFile.Validated
        If frmReport._FormIsClosing Then Exit Sub
        VerifyFile()
    End Sub

    ''' <summary>
    ''' Returns True when the file exists. A file with zero records still returns True but shows a
    ''' notice. The record count is returned through recs. Load, the Enter key and leaving the box
    ''' all call this method. It does nothing while the form is closing.
    ''' </summary>
    Public Function VerifyFile(Optional ByRef recs As Integer = 0) As Boolean

        Try

            If frmReport._FormIsClosing = True Then
                Return False
            End If

            With frmReport.APKE00

                Dim [Type] As String = .qtbImportFile.Text.Trim

                Dim Msg As String = "Checking import file ..."
                frmReport.DisplayMsg(Msg)

                If [Type] = "" Then
                    Msg = "Import filename is required and must exist."
                    frmReport.DisplayMsg(Msg)

                    Return False
                End If

                Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
                ' Clears the details of the previously checked file, so they never remain shown
                ' for a name that fails.
                SetSpecs(Specs)

                ' Specs is passed to CheckFile and read afterwards, so the file details come back
                ' through that argument.
                If CheckFile([Type], Specs) = False Then
                    Msg = "File not found"
                    ' The extension hint is added only when the typed name contains no dot.
                    If (InStr(.qtbImportFile.Text.Trim, ".") = 0) Then
                        Msg &= ".  Maybe you want to include a filename extension."
                    End If
                    frmReport.DisplayMsg(Msg)
                    Return False
                End If

                SetSpecs(Specs)

                recs = Specs.Numrecs
                If recs = 0 Then
                    frmReport.DisplayMsg("The Import file has no records")
                Else
                    frmReport.DisplayMsg("")
                End If

            End With

        Catch ex As Exception
            frmReport.DisplayMsg("Import file could not be checked.")
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns the trimmed import file name, or "" if the box cannot be read.
    ''' </summary>
    Friend Function GetFilename() As String

        Dim fn As String = ""

        Try
            fn = qtbImportFile.Text.Trim

        Catch ex As Exception
        End Try

        Return fn

    End Function

#End Region 'ImportFile

#Region "BatchNumber"

    Private Sub csmSortByBatchNumberAscending_Click(sender As Object, e As EventArgs) Handles csmSortByBatchNumberAscending.Click

        Try

            If tblBatch Is Nothing Then Exit Sub

            ' The combo is bound to a new sorted table from DataView.ToTable, so tblBatch keeps
            ' its load order. Because the blank row's Value is DBNull, it sorts first in ascending
            ' order. All four sort handlers bind the combo this same way.
            Dim table As DataTable = tblBatch.Clone
            Dim v As New DataView(tblBatch, "", "Value ASC", DataViewRowState.CurrentRows)

            table.Rows.Clear()
            table = v.ToTable()

            table.AcceptChanges()

            qcbBatches.DataSource = table
            qcbBatches.ValueMember = "Value"
            qcbBatches.DisplayMember = "NumDesc"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' In descending order the blank row with a DBNull Value goes to the end of the list.
    ''' </summary>
    Private Sub csmSortByBatchNumberDescending_Click(sender As Object, e As EventArgs) Handles csmSortByBatchNumberDescending.Click

        Try

            If tblBatch Is Nothing Then Exit Sub

            Dim table As DataTable = tblBatch.Clone
            Dim v As New DataView(tblBatch, "", "Value DESC", DataViewRowState.CurrentRows)

            table.Rows.Clear()
            table = v.ToTable()

            table.AcceptChanges()

            qcbBatches.DataSource = table
            qcbBatches.ValueMember = "Value"
            qcbBatches.DisplayMember = "NumDesc"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The description sorts switch DisplayMember to "DescNum", so each item shows the description
    ''' before the number.
    ''' </summary>
    Private Sub csmSortByDescriptionAscending_Click(sender As Object, e As EventArgs) Handles csmSortByDescriptionAscending.Click

        Try

            If tblBatch Is Nothing Then Exit Sub

            Dim table As DataTable = tblBatch.Clone
            Dim v As New DataView(tblBatch, "", "DescNum ASC", DataViewRowState.CurrentRows)

            table.Rows.Clear()
            table = v.ToTable()

            table.AcceptChanges()

            qcbBatches.DataSource = table
            qcbBatches.ValueMember = "Value"
            qcbBatches.DisplayMember = "DescNum"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub csmSortByDescriptionDescending_Click(sender As Object, e As EventArgs) Handles csmSortByDescriptionDescending.Click

        Try

            If tblBatch Is Nothing Then Exit Sub

            Dim table As DataTable = tblBatch.Clone
            Dim v As New DataView(tblBatch, "", "DescNum DESC", DataViewRowState.CurrentRows)

            table.Rows.Clear()
            table = v.ToTable()

            table.AcceptChanges()

            qcbBatches.DataSource = table
            qcbBatches.ValueMember = "Value"
            qcbBatches.DisplayMember = "DescNum"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Selects a batch by its "Value" column, but only when the combo is bound to a table. Any
    ''' error is ignored.
    ''' </summary>
    Public Sub SelectBatch(ByVal BatchNumber As String)
        Try
            If TypeOf qcbBatches.DataSource IsNot DataTable Then Exit Sub
            qcbBatches.SelectedValue = BatchNumber
        Catch ex As Exception
        End Try

    End Sub

#End Region 'BatchNumber

End Class

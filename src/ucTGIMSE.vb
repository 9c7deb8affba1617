''' <summary>
''' Collects an import file name, report title and run mode for a report request, checks the file on
''' the server and shows its modified date, record count and record size, then builds a fixed-layout
''' request message. On load the control clears its fields, fills them from the TGIMSE settings and
''' verifies the file. Pressing Enter in the file box or leaving it reruns VerifyFile, and editing
''' the box hides the specs panel until the next check. Send builds a header and follows it with the
''' length of the GetData payload and the payload itself, reading the controls through
''' frmReport.TGIMSE.
''' </summary>
Public Class ucTGIMSE
    Private Sub ucTGIMSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
        GetUsersec()
        qtbImportFile.Text = TGIMSE.ImportFile
        HighlightImportfile()
        qtbReportTitle.Text = TGIMSE.ReportTitle
        ' Only "U" selects report-and-update; any other value, including empty, falls back to
        ' report only.
        If TGIMSE.RunMode = "U" Then
            rdoReportOnly.Checked = False
            rdoReportAndUpdate.Checked = True
        Else
            rdoReportAndUpdate.Checked = False
            rdoReportOnly.Checked = True
        End If
        ' Verifying at load shows either the specs or a message for the preset file name.
        VerifyFile()
    End Sub

    Private Sub GetUsersec()
        frmReport.DisplayUserSec(TGIMSE.UsersecString)
    End Sub

    Private Function GetData() As String
        Dim Data As New System.Text.StringBuilder(4000)
        With frmReport.TGIMSE
            'report or update; 1 char
            If rdoReportAndUpdate.Checked = True Then
                Data.Append("U")
            Else
                Data.Append("R")
            End If
            'import file name 28 chars
            Data.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbImportFile.Text), 28, " "c, True))
            'filler
            Data.Append(Space(120))
            'title 30 chars
            Data.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbReportTitle.Text), 30, " "c, True))
        End With
        ' If each fixed-length field comes back at its stated width, the payload is 1 + 28 + 120 +
        ' 30 = 179 characters.
        Return Data.ToString
    End Function

    ''' <summary>
    ''' msgSend is an output parameter; whatever it held before the call is replaced.
    ''' </summary>
    Shared Sub Send(ByRef msgSend As String)
        ' The tree name is upper-cased and given a fixed suffix whose trailing spaces are part of
        ' the field.
        Dim sendtarget As String = frmReport.selTree.ToUpper & ".!PJSCH.!PACT           "
        ' PadLeft only widens these values, so "7" becomes "07", but a longer value is not cut.
        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim siteid As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim trailer As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim data As String = frmReport.TGIMSE.GetData
        ' The payload length goes into a four-character zero-filled field, so 179 becomes "0179".
        Dim lendata As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)

        ' Field order is target, eight spaces, the three user values, the sign-on setting, the
        ' length, then the payload.
        msgSend = sendtarget + Space(8) + diNo + siteid + Year + _
                                    trailer + lendata + data
    End Sub

    Public Sub ClearField()
        qtbReportTitle.Clear()
        rdoReportAndUpdate.Checked = False
        rdoReportOnly.Checked = True
        qtbImportFile.Clear()
    End Sub

    Public Sub SetSpecs(ByVal Specs As GlobalServerCalls.CheckFileSpecs)
        ' Nothing means no file specs are known, so a placeholder and a record count of 0 are
        ' shown.
        If Specs Is Nothing Then
            qtbModifiedDate.Text = "*** not available ***"
            qtbRecordCount.Text = "0"
            qtbRecordSize.Text = ""
            qlRecordSize.Text = "bytes"
        Else
            qtbModifiedDate.Text = Format(Specs.ModifiedDate, "ddd, MMM dd, yyyy") _
                  & ", " & Specs.ModifiedTime
            qtbRecordCount.Text = Specs.Numrecs.ToString
            qtbRecordSize.Text = Specs.Recsize.ToString
            ' The record size of exactly 1 takes the singular unit.
            qlRecordSize.Text = IIf(Specs.Recsize = 1, "byte", "bytes").ToString
            HighlightImportfile()
        End If
        ' The panel is shown in both branches; TextChanged hides it again.
        pnlSpecs.Visible = True
    End Sub

    Private Sub HighlightImportfile()
        Try
            With qtbImportFile
                If .Text.ToLower.Contains("mmddyy") Then
                    ' InStr is 1-based, so subtracting 1 gives the 0-based start that selects the
                    ' date placeholder for typing over.
                    .SelectionStart = InStr(.Text.ToLower, "mmddyy") - 1
                    .SelectionLength = 6
                ElseIf .Text.ToLower.Contains("yymmdd") Then
                    .SelectionStart = InStr(.Text.ToLower, "yymmdd") - 1
                    .SelectionLength = 6
                ElseIf .Text.Contains("/") Then
                    Dim idx As Integer = .Text.LastIndexOf("/")
                    If idx >= 0 Then
                        'select the filename, assuming the filename follows the last /
                        'with the pattern: QualAll/Repts/FilespGIM/MMDDYY.QSX
                        .SelectionStart = idx + 1 + 2
                        .SelectionLength = 8
                    ElseIf .Text.Length >= 8 Then
                        'select the filename, assuming the whole field is a filename
                        .SelectionStart = 2
                        .SelectionLength = 8
                    End If
                Else
                    .SelectAll()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub qtbImportFile_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Enter, _
            qtbReportTitle.Enter
        ' One handler serves both text boxes and tells them apart by control name.
        Dim wTextBox As TextBox = sender
        If wTextBox Is Nothing Then Exit Sub
        If wTextBox.Name = "qtbImportFile" Then
            HighlightImportfile()
        Else
            CType(sender, TextBox).SelectAll()
        End If
    End Sub

    Private Sub qtbImportFile_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtbImportFile.KeyUp
        If e.KeyCode = Keys.Enter Then
            VerifyFile()
        End If
    End Sub

    Private Sub qtbImportFile_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Validated
        ' Validated fires as focus leaves the box; the check is skipped while the form is closing.
        If frmReport._FormIsClosing = False Then
            VerifyFile()
        End If
    End Sub

    Public Function VerifyFile() As Boolean
        Try
            With frmReport.TGIMSE
                Dim msg As String = "Checking import file ..."
                frmReport.DisplayMsg(msg)
                If .qtbImportFile.Text.Trim = "" Then
                    msg = "Import filename is required and must exist."
                    frmReport.DisplayMsg(msg)
                    Return False
                End If
                Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
                ' Showing the empty specs first means a failed or thrown check leaves the
                ' placeholder instead of the previous file's details.
                SetSpecs(Specs)
                Dim blnFound As Boolean = modGlobal.CheckFile(Trim(.qtbImportFile.Text), Specs)
                If Not blnFound Then
                    msg = "File not found"
                    ' The hint is added only when the name has no dot, so "MMDDYY" gets it and
                    ' "MMDDYY.QSX" does not.
                    If InStr(.qtbImportFile.Text.Trim, ".") = 0 Then
                        msg &= ".  Maybe you want to include a filename extension."
                    End If
                    frmReport.DisplayMsg(msg)
                    HighlightImportfile()
                    Return False
                End If
                ' The panel now shows whatever Specs holds after CheckFile reported the file
                ' found.
                SetSpecs(Specs)
                frmReport.DisplayMsg("")
            End With
        Catch ex As Exception
            ' Any exception during the check becomes this message and a False result.
            frmReport.DisplayMsg("Import file could not be checked.")
            Return False
        End Try
        Return True
    End Function

    Private Sub qtbImportFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.TextChanged
        ' Any edit makes the shown specs stale, so they stay hidden until the file is verified
        ' again.
        pnlSpecs.Visible = False
    End Sub
End Class

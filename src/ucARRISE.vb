' Loads stored report settings into this screen, checks that the named import file exists, and
' packs the screen into a fixed-width request message. Load clears the fields, shows user
' security, fills the controls, then calls VerifyFile. VerifyFile blanks the specs panel through
' SetSpecs(Nothing), asks CheckFile about the file, and refills the panel on success. Send places
' GetData's payload after a header, zero-padded division, site and year, the sign-on setting and a
' four-digit length, and returns the result through msgSend. Editing the file name hides the panel
' until the name is checked again.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucARRISE
    Private Sub ucARRISE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Assign data to screen controls, get user security ("mode"), etc.

        ClearField()
        GetUsersec()

        With frmReport.ARRISE
            'Fields
            qtbImportFile.Text = ARRISE.ImportFile
            HighlightImportfile()
            qtbReportTitle.Text = ARRISE.ReportTitle

            'Run mode (report and/or update)
            If ARRISE.RunMode = "U" Then
                rdoReportOnly.Checked = False
                rdoReportAndUpdate.Checked = True
            Else
                rdoReportAndUpdate.Checked = False
                rdoReportOnly.Checked = True
            End If
            ' Verifying last lets the loaded file name be checked at once, so the panel shows
            ' either its details or "not available".
            VerifyFile()
        End With
    End Sub

    Private Sub GetUsersec()
        'Display usersec

        frmReport.DisplayUserSec(ARRISE.UsersecString)
    End Sub

    Private Function GetData() As String
        'Assemble data (text string) to be sent to b64
        Dim data As New Text.StringBuilder(4000)

        With frmReport.ARRISE

            If rdoReportAndUpdate.Checked Then
                data.Append("U")
            Else
                data.Append("R")
            End If

            ' Payload offsets: mode at 0, file name at 1-28, blanks at 29-148, title at 149-178,
            ' or 179 characters when each field comes back at its fixed width.
            data.Append(GetFixedLengthString(Trim(.qtbImportFile.Text), 28, " "c, True))

            ' These blanks keep the title at offset 149, wherever the receiver expects it.
            data.Append(Space(120))

            data.Append(GetFixedLengthString(Trim(.qtbReportTitle.Text), 30, " "c, True))

        End With

        'Return the packed string
        Return data.ToString
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        'Assemble and send the request to b64.
        Dim MsgBegin As String 'Message beginning: COMMAND to follow
        Dim DiNo As String     'Division number
        Dim SiteNo As String   'Site number
        Dim YearNo As String   'Year number
        Dim Creds As String    'Credentials (credential usage has been discontinued, but format is still in place for now)
        Dim DataSend As String 'Details < request string >
        Dim DataLen As String  'Length of details

        MsgBegin = frmReport.selTree.ToUpper + ".!PJSCH.!PACT           "
        ' Zeros are added on the left, so division "7" becomes "07" and site "12" becomes "0012".
        DiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        SiteNo = TELTANORClass.UserSite.PadLeft(4, "0"c)
        YearNo = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Creds = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Send is Shared and has no Me, so it reads the payload from the frmReport.ARRISE
        ' instance.
        DataSend = frmReport.ARRISE.GetData
        ' The length is zero-filled to four characters, so a 179-character payload should give
        ' "0179".
        DataLen = GetFixedLengthString(DataSend.Length, 4, "0"c, False)

        ' The order of the pieces fixes every field's position in the message.
        msgSend = MsgBegin + Space(8) + DiNo + SiteNo + YearNo + Creds + DataLen + DataSend
        'msgSend is referred to outside this routine.
    End Sub

    Public Sub ClearField()
        'Clear out any values when new setup runs
        With Me
            .qtbReportTitle.Clear()
            .rdoReportAndUpdate.Checked = False
            .rdoReportOnly.Checked = True
            .qtbImportFile.Clear()
        End With
    End Sub

    Public Sub SetSpecs(ByVal Specs As GlobalServerCalls.CheckFileSpecs)

        With Me
            'Set file details after query.  "Nothing" argument indicates file wasn't found, or wasn't sought.
            If Specs Is Nothing Then
                ' A Nothing argument still leaves the panel visible, showing "not available" and
                ' zero records.
                .qtbModifiedDate.Text = "*** not available ***"
                .qtbRecordCount.Text = "0"
                .qtbRecordSize.Text = ""
                .qlRecordSize.Text = "bytes"
            Else
                .qtbModifiedDate.Text = Format(Specs.ModifiedDate, "ddd, MMM dd, yyyy") + ", " + Specs.ModifiedTime
                .qtbRecordCount.Text = Specs.Numrecs.ToString
                .qtbRecordSize.Text = Specs.Recsize.ToString
                ' The unit label is singular only for a one-byte record size.
                .qlRecordSize.Text = IIf(Specs.Recsize = 1, "byte", "bytes").ToString
                HighlightImportfile()
            End If
            .pnlSpecs.Visible = True
        End With

    End Sub

    Private Sub HighlightImportfile()
        'highlight variable part of file name if found
        Try
            With qtbImportFile
                If .Text.ToLower.Contains("mmddyy") Then
                    ' InStr is 1-based, so for "data_mmddyy.txt" it returns 6 and the selection
                    ' starts at index 5 and covers 6 characters.
                    .SelectionStart = InStr(.Text.ToLower, "mmddyy") - 1
                    .SelectionLength = 6
                ElseIf .Text.ToLower.Contains("yymmdd") Then
                    .SelectionStart = InStr(.Text.ToLower, "yymmdd") - 1
                    .SelectionLength = 6
                ElseIf .Text.Contains("/") Then
                    Dim Pos As Integer = .Text.LastIndexOf("/")
                    If Pos >= 0 Then
                        ' For "dir/AB12345678.txt" the last slash is at 3, so the selection starts
                        ' at 6 and covers "12345678".
                        .SelectionStart = Pos + 1 + 2
                        .SelectionLength = 8
                    ElseIf .Text.Length >= 8 Then
                        .SelectionStart = 2 : .SelectionLength = 8
                    End If
                Else
                    .SelectAll()
                End If
            End With
        Catch ex As Exception
            'ignore
        End Try
    End Sub

    ''' <summary>
    ''' Both boxes share this handler: the file box gets the date highlight and the title box is
    ''' fully selected.
    ''' </summary>
    Private Sub qtbImportFile_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Enter, qtbReportTitle.Enter
        Dim txtBox As TextBox = CType(sender, TextBox)
        If txtBox IsNot Nothing Then
            If txtBox.Name = "qtbImportFile" Then
                HighlightImportfile()
            Else
                CType(sender, TextBox).SelectAll()
            End If
        End If
    End Sub

    Private Sub qtbImportFile_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtbImportFile.KeyUp
        If e.KeyCode = Keys.Enter Then
            VerifyFile()
        End If
    End Sub

    Private Sub qtbImportFile_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles qtbImportFile.Validated
        ' Skipping the check while the form closes avoids a server query and messages during
        ' shutdown.
        If Not frmReport._FormIsClosing Then
            VerifyFile()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the file is found, and writes its outcome to the form's message line.
    ''' </summary>
    Public Function VerifyFile() As Boolean
        Try
            With frmReport.ARRISE
                'Check for the existence of the import file
                Dim dmsg As String = "Checking import file ..."
                frmReport.DisplayMsg(dmsg)

                If .qtbImportFile.Text.Trim = "" Then
                    dmsg = "Import filename is required and must exist."
                    frmReport.DisplayMsg(dmsg)
                    Return False
                End If

                Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
                ' Blanking the panel first means a failed check never leaves details from an
                ' earlier file on screen.
                SetSpecs(Specs)

                If Not CheckFile(Trim(.qtbImportFile.Text), Specs) Then
                    dmsg = "File not found"
                    ' A name with no dot gets a hint to add an extension.
                    If InStr(.qtbImportFile.Text.Trim, ".") = 0 Then dmsg += ".  Maybe you want to include a filename extension."
                    frmReport.DisplayMsg(dmsg)
                    HighlightImportfile()
                    Return False
                Else
                    SetSpecs(Specs)
                End If
                frmReport.DisplayMsg("")
            End With
        Catch ex As Exception
            ' Any exception in the check is reported as a failure rather than passed on.
            frmReport.DisplayMsg("Import file could not be checked.")
            Return False
        End Try
        Return True
    End Function


    Private Sub qtbImportFile_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles qtbImportFile.TextChanged
        ' Editing the name hides the details of the previous name until VerifyFile shows the panel
        ' again.
        pnlSpecs.Visible = False
    End Sub
End Class

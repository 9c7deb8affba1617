' Sets up and packages an import request for an APPV00 interface file. On load the control
' restores its fields from a saved user-settings string (file name, update flag, report type and
' title), then checks the named file on the server and shows its specs. The user edits the fields,
' and the two radio-button pairs keep each other exclusive. GetData packs the fields into a
' fixed-layout string, and the shared Send puts that string behind a request header for the
' server. VerifyFile is rerun whenever the import file box is confirmed with Enter or validated.
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures
Imports QSSSystem.GUI.Controls
Imports QSSSystem.GUI.Controls.QSSNETControls
Imports QSSSystem.GUI.Controls.ProjDialogs.QSSNetDialogs
Public Class ucAPPV10

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Private Sub ucAPPV10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' ************************************************************************************************
        ' *                                                                                              *
        ' * ucAPPV10 - Load the app control (for import).                                                *
        ' *                                                                                              *
        ' ************************************************************************************************

        ClearField()
        ' The saved settings string uses the same layout that GetData produces: name in 1-30,
        ' update flag at 31, type at 32, title at 33-62.
        Dim strXimFilename As String = ""
        Dim _Cmd As String = QSSClass.ProcessRequestForUSERSEC("APPV00", 1, 70)

        ' Short or empty saved strings are accepted, so each field below checks the length before
        ' it reads its position.
        If _Cmd.Length >= 30 Then
            strXimFilename = Mid(_Cmd, 1, 30).Trim()
        Else
            strXimFilename = Mid(_Cmd, 1).Trim()
        End If
        ' With no saved name, a default is chosen by server type; under QDBI the path form is used
        ' and the server adds the company part.
        If strXimFilename = "" Then
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                'JavaQDBI will qualify name based on company selection.
                strXimFilename = "$QSS_DATA/data/TOAPPV00"
            Else
                strXimFilename = "TOAPPV00"
            End If
        End If
        ' The name is passed through the same 30-character fixed-length routine that GetData uses,
        ' so the box shows what will be sent.
        Me.qtbImportFile.Text = Trim(CoreRoutines.GetFixedLengthString(strXimFilename, 30, " ", True))

        ' Set Update Checkbox.
        If APPV10.Allow_Update = False Then
            ' When updating is not allowed, the saved "Y" at position 31 is ignored and the update
            ' option is disabled.
            rdoReportAndUpdate.Checked = False
            rdoReportAndUpdate.Enabled = False
            rdoReportOnly.Checked = True
        Else
            rdoReportAndUpdate.Enabled = True
            ' Update is only preselected when position 31 holds "Y"; a missing or other character
            ' leaves the form in report-only mode.
            If _Cmd.Length >= 31 AndAlso Mid(_Cmd, 31, 1) = "Y" Then
                rdoReportOnly.Checked = False
                rdoReportAndUpdate.Checked = True
            Else
                rdoReportAndUpdate.Checked = False
                rdoReportOnly.Checked = True
            End If
        End If

        ' Set Report Type.
        If _Cmd.Length >= 32 AndAlso (Mid(_Cmd, 32, 1) = "D" OrElse Mid(_Cmd, 32, 1) = "Y") Then
            rdoSummary.Checked = False
            rdoDetail.Checked = True
        Else
            rdoDetail.Checked = False
            rdoSummary.Checked = True
        End If

        'Set Report Title.
        If _Cmd.Length >= 33 Then
            ' A saved string of 40 characters gives a title from positions 33-40; one of 62 or
            ' more gives exactly positions 33-62.
            If _Cmd.Length >= 62 Then
                Me.qtbReportTitle.Text = Trim(Mid(_Cmd, 33, 30))
            Else
                Me.qtbReportTitle.Text = Trim(Mid(_Cmd, 33))
            End If
        End If

        frmReport.DisplayUserSec("APPV00:" & _Cmd)

        Dim recs As Integer = 0
        ' The record count is not used here; the call is made for its messages and the specs it
        ' shows.
        VerifyFile(recs)

        ' Set the focus to the import file control.
        Me.qtbImportFile.Focus()

    End Sub

    ''' <summary>
    ''' Always writes "Y"/"N" and "D"/"S" for the flags, so the flags take one position each between
    ''' the two 30-character text fields, 62 characters in all.
    ''' </summary>
    Private Function GetData() As String

        ' ***********************************************************************************
        ' *                                                                                 *
        ' *  ucAPPV10.GetData - return the users data entry fields as a single string.      *
        ' *                                                                                 *
        ' * Returns a continguous string of fields (each fixed with) as follows:            *
        ' *                                                                                 *
        ' *      30 - File name                                          positions  1-30    *
        ' *      1 - Update Flag (Y/N)                                      position 31     *
        ' *      1 - Type Flag (D)etail, (S)ummary                          position 32     *
        ' *      30  - Report Title                                      positions 33-62    *
        ' *                                                                                 *
        ' * Usage:  msgComposed &= ucControl.GetData()                                      *
        ' *                                                                                 *
        Dim sb As New Text.StringBuilder(4000)

        ' Reads the fields through frmReport.APPV10 rather than through this instance, so the
        ' values come from the control held by that form.
        With frmReport.APPV10

            sb.Append(CoreRoutines.GetFixedLengthString(.GetFilename(), 30, " ", True))
            If .rdoReportAndUpdate.Checked Then
                sb.Append("Y")
            Else
                sb.Append("N")
            End If
            If .rdoDetail.Checked Then
                sb.Append("D")
            Else
                sb.Append("S")
            End If
            sb.Append(CoreRoutines.GetFixedLengthString(.qtbReportTitle.Text.Trim(), 30, " ", True))

        End With

        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Builds the whole outgoing message into msgSend; this routine sends nothing itself.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' ******************************************************************************
        ' *                                                                            *
        ' *  ucAPPV10 - Send the interface record to the Unidata server.               *
        ' *             We've already verified that an update is allowed.              *
        ' *                                                                            *
        ' **********************************************************************************

        Dim strAppRequest As String = frmReport.selTree.ToUpper() & "ST.!PJSCH.!PACT         "
        ' PadLeft only widens, so a division number of "5" becomes "05", but a value longer than 2
        ' characters is kept whole and shifts the later fields.
        Dim strUserDiNo As String = QSSClass.UserDiNo.PadLeft(2, "0")
        Dim strUserSite As String = QSSClass.UserSite.PadLeft(4, "0")
        Dim strUserYear As String = QSSClass.UserYear.PadLeft(2, "0")
        Dim strUserSignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        Dim strData As String = frmReport.APPV10.GetData()
        ' The data length is written as a 4-character count filled with "0", for example "0062"
        ' for the 62-character record from GetData.
        Dim strMsgLength As String = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0", False)

        ' Layout: request code and tree prefix, 8 spaces, division, site, year, sign-on, length
        ' and then the data.
        msgSend = strAppRequest & Space(8) & strUserDiNo & strUserSite & strUserYear &
            strUserSignOn & strMsgLength & strData


    End Sub

    ''' <summary>
    ''' Leaves the form on its defaults, report-only with detail; Load then changes these from the
    ''' saved settings.
    ''' </summary>
    Public Sub ClearField()

        ' *************************************************************************************
        ' *                                                                                   *
        ' *  ucAPPV10.ClearField - Clear all fields on the form.                              *
        ' *                                                                                   *
        ' *************************************************************************************

        qtbRecordCount.Clear()
        qtbCreateDate.Clear()
        qtbCreatedBy.Clear()
        qtbImportFile.Clear()
        qtbReportTitle.Clear()
        rdoReportAndUpdate.Checked = False
        rdoReportOnly.Checked = True
        rdoSummary.Checked = False
        rdoDetail.Checked = True

    End Sub

    ''' <summary>
    ''' The four handlers keep each pair exclusive. Unchecking the partner starts its handler, but
    ''' that handler acts only when its own button is checked, so the calls stop there.
    ''' </summary>
    Private Sub rdoDetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDetail.CheckedChanged
        If rdoDetail.Checked Then rdoSummary.Checked = False
    End Sub

    Private Sub rdoSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSummary.CheckedChanged
        If rdoSummary.Checked Then rdoDetail.Checked = False
    End Sub

    Private Sub rdoReportAndUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoReportAndUpdate.CheckedChanged
        If rdoReportAndUpdate.Checked Then rdoReportOnly.Checked = False
    End Sub

    Private Sub rdoReportOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoReportOnly.CheckedChanged
        If rdoReportOnly.Checked Then rdoReportAndUpdate.Checked = False
    End Sub

    ''' <summary>
    ''' A Nothing argument is used to reset the display to "not available" with a zero count before
    ''' a check.
    ''' </summary>
    Public Sub SetSpecs(ByVal Specs As GlobalServerCalls.CheckFileSpecs)

        ' ***************************************************************************************************
        ' *                                                                                                 *
        ' * ucAPPV10.SetSpecs - populate the form's CtlFileSpecs fields with the Specs passed as argument. *
        ' *                                                                                                 *
        ' ***************************************************************************************************

        If Specs Is Nothing Then
            qtbCreateDate.Text = "*** not available ***"
            qtbCreatedBy.Text = ""
            qtbRecordCount.Text = "0"
        Else
            qtbCreateDate.Text = Format(Specs.CreateDate, "ddd, MMM dd, yyyy") & ", " & Specs.ModifiedTime
            qtbCreatedBy.Text = Trim(Specs.Creator)
            qtbRecordCount.Text = (Specs.Numrecs).ToString()
        End If

    End Sub


    ''' <summary>
    ''' Serves both text boxes; the cast expects the sender to be a TextBox.
    ''' </summary>
    Private Sub qtbImportFile_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Enter, qtbReportTitle.Enter
        'Select all prevents accidental changing of an existing file.
        DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()

    End Sub

    Private Sub qtbImportFile_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtbImportFile.KeyUp
        ' Enter checks the file straight away, without waiting for focus to leave the box.
        If e.KeyCode = Keys.Enter Then
            Dim recs As Integer = 0
            VerifyFile(recs)
        End If
    End Sub

    Private Sub qtbImportFile_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbImportFile.Validated
        ' Validation can run while the form is closing; the check is skipped then so no server
        ' call or message follows.
        If frmReport._FormIsClosing Then Exit Sub
        Dim recs As Integer = 0
        VerifyFile(recs)
    End Sub

    ''' <summary>
    ''' recs receives the file's record count. A file with no records still returns True, but a
    ''' message says it is empty.
    ''' </summary>
    Public Function VerifyFile(Optional ByRef recs As Integer = 0) As Boolean

        ' **********************************************************************************************
        ' *                                                                                            *
        ' *  ucAPPV10.VerifyFile - Return True if the given filename exists and its path is valid.     *
        ' *                        Otherwise, return false (after displaying an appropriate message).  *
        ' *                        If valid, also display the file's specs in on-screen fields.        *
        ' *                                                                                            *
        ' **********************************************************************************************

        Try
            ' The closing check is repeated here because Load calls this method directly as well
            ' as through the event handlers.
            If frmReport._FormIsClosing Then Return False

            With frmReport.APPV10

                Dim strFilename As String = CType(.qtbImportFile, TextBox).Text.Trim
                Dim strMsg As String = "Checking import file ..."
                frmReport.DisplayMsg(strMsg)

                If strFilename = "" Then
                    strMsg = "Import filename is required and must exist."
                    frmReport.DisplayMsg(strMsg)
                    Return False
                End If

                Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
                ' The specs are cleared before the server check, so a failed check does not leave
                ' the previous file's details on screen.
                SetSpecs(Specs)
                If CheckFile(strFilename, Specs) = False Then
                    strMsg = "File not found"
                    ' For example, "TOAPPV00" has no ".", so the hint about a filename extension
                    ' is appended.
                    If InStr(CType(.qtbImportFile, TextBox).Text.Trim, ".") = 0 Then strMsg &= ".  Maybe you want to include a filename extension."
                    frmReport.DisplayMsg(strMsg)
                    Return False
                End If
                ' Only reached when CheckFile returned True, and the specs it filled are then
                ' displayed.
                SetSpecs(Specs)
                recs = Specs.Numrecs
                If recs = 0 Then
                    frmReport.DisplayMsg("The Import file has no records")
                Else
                    frmReport.DisplayMsg("")
                End If

            End With

        Catch ex As Exception
            ' Any exception during the check is reported as one generic message and counts as a
            ' failed check.
            frmReport.DisplayMsg("Import file could not be checked.")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns the trimmed import name, or an empty string if reading the box fails.
    ''' </summary>
    Friend Function GetFilename() As String

        Dim strFilename As String = ""
        Try
            strFilename = Me.qtbImportFile.Text.Trim

        Catch ex As Exception
        End Try

        Return strFilename
    End Function

End Class

' A user control collects an import file name, a report title and a run mode (report only, or
' report and update). It checks that the file exists through modGlobal.CheckFile and shows the
' file's modified date, record count and record size. It also builds a fixed-layout request
' message. On load it clears the fields, restores them from TFIMSE and verifies the file. Editing
' the name hides the specs panel until VerifyFile runs again on Enter or validation.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Imports TELTANORSystem
Imports TELTANORSystem.GUI.VB.Classes
Imports TELTANORSystem.GUI.VB.Modules
Imports System.IO
Imports System.Data.SqlClient
Imports TELTANORSystem.TELTANORNetBase
Imports QSSNETPOReqLookup
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.GUI.Controls
Imports TELTANORNetDatabases

Public Class ucTFIMSE
  Private Sub ucTFIMSE_Load(sender As Object, e As EventArgs) Handles Me.Load

    ClearField()

    GetUsersec()

    qtbImportFile.Text = TFIMSE.ImportFile
    HighlightImportfile()

    qtbReportTitle.Text = TFIMSE.ReportTitle
    If TFIMSE.RunMode = "U" Then
      rdoReportOnly.Checked = False
      rdoReportAndUpdate.Checked = True
    Else
      rdoReportAndUpdate.Checked = False
      rdoReportOnly.Checked = True
    End If

    VerifyFile()

  End Sub
  Private Sub GetUsersec()
    frmReport.DisplayUserSec(TFIMSE.UsersecString())
  End Sub
  ''' <summary>
  ''' The payload has four fixed parts: one mode character (U or R), the file name fixed to 28
  ''' characters, 120 blanks, and the title fixed to 30 characters, 179 characters in all.
  ''' </summary>
  Private Function GetData() As String
    Dim sb As New StringBuilder(4000)

    With frmReport.TFIMSE
      If rdoReportAndUpdate.Checked = True Then sb.Append("U") Else sb.Append("R")
      sb.Append(GetFixedLengthString(Trim(.qtbImportFile.Text), 28, " "c, True))
      sb.Append(Space(120))
      sb.Append(GetFixedLengthString(Trim(.qtbReportTitle.Text), 30, " "c, True))
    End With

    Return sb.ToString
  End Function
  ''' <summary>
  ''' Being Shared, this reads the form's frmReport.TFIMSE instance instead of Me. The caller's
  ''' msgSend receives the result: the transcode, 8 spaces, zero-padded user fields (site "12"
  ''' becomes "0012"), the sign-on, a four-character length and the payload.
  ''' </summary>
  Shared Sub Send(ByRef msgSend As String)

    Dim sTranscode = frmReport.selTree.ToUpper & ".!PJSCH.!PACT           "
    Dim sDino = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
    Dim sSiteId = TELTANORClass.UserSite.PadLeft(4, "0"c)
    Dim sYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
    Dim sUserID = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

    Dim sData = frmReport.TFIMSE.GetData
    Dim sLength = GetFixedLengthString(sData.Length(), 4, "0"c, False)

    msgSend = sTranscode & Space(8) & sDino & sSiteId & sYear & sUserID & sLength & sData
  End Sub

  Public Sub ClearField()

    Me.qtbReportTitle.Clear()
    Me.rdoReportAndUpdate.Checked = False
    Me.rdoReportOnly.Checked = True
    Me.qtbImportFile.Clear()

  End Sub
  ''' <summary>
  ''' Nothing shows placeholders with a count of 0. The panel becomes visible in both cases.
  ''' </summary>
  Public Sub SetSpecs(Specs As GlobalServerCalls.CheckFileSpecs)

    If Specs Is Nothing Then
      Me.qtbModifiedDate.Text = "*** not available ***"
      Me.qtbRecordCount.Text = "0"
      Me.qtbRecordSize.Text = ""
      Me.qlRecordSize.Text = "bytes"
    Else
      Me.qtbModifiedDate.Text = Format(Specs.ModifiedDate, "ddd, MMM dd, yyyy") & ", " & Specs.ModifiedTime
      Me.qtbRecordCount.Text = Specs.Numrecs.ToString
      Me.qtbRecordSize.Text = Specs.Recsize.ToString
      ' Singular only when the size is exactly 1.
      Me.qlRecordSize.Text = IIf(Specs.Recsize = 1, "byte", "bytes").ToString
      HighlightImportfile()
    End If
    Me.pnlSpecs.Visible = True

  End Sub

  ''' <summary>
  ''' Selects a date placeholder so the user can type over it, or otherwise the whole text. InStr is
  ''' 1-based, hence the -1; "data_MMDDYY.txt" selects from index 5 for 6 characters.
  ''' </summary>
  Private Sub HighlightImportfile()
    Const sMMDDYY = "mmddyy"
    Const sYYMMDD = "yymmdd"
    Const sSEL_LEN = 8
    Try
      With qtbImportFile
        If .Text.ToLower.Contains(sMMDDYY) Then
          .SelectionStart = InStr(.Text.ToLower, sMMDDYY) - 1
          .SelectionLength = 6
        ElseIf .Text.ToLower.Contains(sYYMMDD) Then
          .SelectionStart = InStr(.Text.ToLower, sYYMMDD) - 1
          .SelectionLength = 6
        ElseIf .Text.Contains("/") Then
          Dim xx = .Text.LastIndexOf("/")
          If xx >= 0 Then
            ' For a path with a slash, selects 8 characters starting two past the last slash.
            .SelectionStart = xx + 1 + 2
            .SelectionLength = 8
          ElseIf .Text.Length >= sSEL_LEN Then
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
  ''' <summary>
  ''' Handles both text boxes and routes by control name.
  ''' </summary>
  Private Sub qtbImportFile_Enter(sender As Object, e As EventArgs) Handles qtbImportFile.Enter, qtbReportTitle.Enter
    Dim tb As TextBox = CType(sender, TextBox)
    If Not tb Is Nothing Then
      If tb.Name = "qtbImportFile" Then
        HighlightImportfile()
      Else
        CType(sender, TextBox).SelectAll()
      End If
    End If
  End Sub

  Private Sub qtbImportFile_KeyUp(sender As Object, e As KeyEventArgs) Handles qtbImportFile.KeyUp
    If e.KeyCode = Keys.Enter Then
      VerifyFile()
    End If
  End Sub

  Private Sub qtbImportFile_Validated(sender As Object, e As EventArgs) Handles qtbImportFile.Validated
    ' Skipped while the form closes, so that closing raises no file-check messages.
    If frmReport._FormIsClosing = False Then VerifyFile()
  End Sub

  Public Function VerifyFile() As Boolean
    Dim sMsg As String

    Try
      With frmReport.TFIMSE
        sMsg = "Checking import file ..."
        frmReport.DisplayMsg(sMsg)
        If .qtbImportFile.Text.Trim = "" Then
          sMsg = "Import filename is required and must exist."
          frmReport.DisplayMsg(sMsg)
          Return False
        End If

        ' Clearing the specs first means a failed check leaves the placeholders, not the previous
        ' file's details.
        Dim Specs As GlobalServerCalls.CheckFileSpecs = Nothing
        SetSpecs(Specs)
        If Not modGlobal.CheckFile(Trim(.qtbImportFile.Text), Specs) Then
          sMsg = "File not found"
          ' The extension hint is added only when the name has no dot.
          If InStr(.qtbImportFile.Text.Trim, ".") = 0 Then
            sMsg &= ".  Maybe you want to include a filename extension."
          End If
          frmReport.DisplayMsg(sMsg)
          HighlightImportfile()
          Return False
        End If

        SetSpecs(Specs)
        frmReport.DisplayMsg("")
      End With
    Catch ex As Exception
      frmReport.DisplayMsg(ex.Message)
      Return False
    End Try

    Return True
  End Function

  Private Sub qtbImportFile_TextChanged(sender As Object, e As EventArgs) Handles qtbImportFile.TextChanged
    ' Hides details that belong to the previous name until the file is verified again.
    Me.pnlSpecs.Visible = False
  End Sub

End Class

' User control that gathers fiscal-year report options and builds a fixed-width request string
' from them. On load it fills the run-mode list, clears the fields, seeds the year from the user's
' year, normalizes it, then looks up the last prelist and last file-created years. Leaving the
' year box runs ValidateFY on Validating and UpdateOtherFields on Validated, unless the report
' form is closing. Send builds the request from frmReport.UTRPY's GetData, so that instance must
' hold the current values.
Option Strict Off
Public Class ucUTRPY

    Private Sub ucUTRPY_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles Me.Load
        Try
            LoadHardCodedDropDowns()

            ClearFields()

            ' The year can be edited unless fiscal-year access is LogonOnly.
            txtPreListFY.Editable = (UTRPYAUserSec.FiscalYearAccess <> UTRPYAUserSec.FYAccessOptions.LogonOnly)
            txtPreListFY.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
            ' Normalizing first means the lookup receives either the expanded year or an empty
            ' string, and an empty string clears the fields.
            ValidateFY()
            UpdateOtherFields(txtPreListFY.Text)
            txtReportTitle.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Run mode values are "1" for Prelist Only and "2" for Create, and "1" is the default.
    ''' ClearFields restores that default too.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Try
            Dim dr As DataRow
            Dim dt As New DataTable("_dtRunMode")

            With dt
                .Columns.Add("Value")
                .Columns.Add("Description")

                dr = .NewRow
                dr("Value") = "1"
                dr("Description") = "Prelist Only"
                .Rows.Add(dr)

                dr = .NewRow
                dr("Value") = "2"
                dr("Description") = "Create"
                .Rows.Add(dr)

            End With

            cboRunMode.DataSource = dt
            cboRunMode.ValueMember = "Value"
            cboRunMode.DisplayMember = "Description"
            cboRunMode.SelectedValue = "1"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtPreListFY_Validated(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles txtPreListFY.Validated
        ' Skipped while the form closes so no server lookup runs on shutdown.
        If Not frmReport._FormIsClosing Then
            UpdateOtherFields(txtPreListFY.Text)
        End If
    End Sub

    Private Sub txtPreListFY_Validating(ByVal sender As System.Object, _
                                        ByVal e As System.ComponentModel.CancelEventArgs) _
                                        Handles txtPreListFY.Validating
        If Not frmReport._FormIsClosing Then
            ValidateFY()
        End If
    End Sub

    ''' <summary>
    ''' Blank or non-numeric text empties the box. Numeric text is replaced by getFullYear's result.
    ''' Under On Error Resume Next, a failing getFullYear leaves the text unchanged.
    ''' </summary>
    Public Sub ValidateFY()
        On Error Resume Next
        Dim myYr As String = Trim(txtPreListFY.Text)
        If Not String.IsNullOrWhiteSpace(myYr) AndAlso IsNumeric(myYr) Then
            txtPreListFY.Text = getFullYear(myYr)
        Else
            txtPreListFY.Clear()
        End If
    End Sub

    Private Sub UpdateOtherFields(ByVal fy As String)
        Try
            If String.IsNullOrEmpty(fy) Then
                ClearFields()
            Else
                LoadFileData(fy)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ClearFields()
        Try
            txtReportTitle.Clear()

            lblLastReportFY.Text = String.Empty
            lblLastFileFY.Text = String.Empty

            cboRunMode.SelectedValue = "1"
            txtReportTitle.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadFileData(ByVal fy As String)
        Try
            Dim rpyd As GlobalServerCalls.UTRPYData = GlobalServerCalls.GetUTRPYData(fy)
            ' The labels are filled before the error check, so whatever the server returned still
            ' shows beside the message.
            lblLastReportFY.Text = rpyd.LastPreListFY
            lblLastFileFY.Text = rpyd.LastFileCreatedFY
            If rpyd.ErrorOccurred Then
                MessageBox.Show(rpyd.ErrorMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a 43-character record: title 30, year 4, last report year 4, last file year 4, run
    ''' mode 1. The trailing comments give the running end offsets.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(4000)

        With frmReport.UTRPY
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.txtReportTitle.Text, 30, " "c, True))  '30
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.txtPreListFY.Text, 4, " "c, True))     '34
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.lblLastReportFY.Text, 4, " "c, True))  '38
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.lblLastFileFY.Text, 4, " "c, True))    '42
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(cboRunMode.SelectedValue.ToString(), 1, " "c, True))            '43
        End With

        Return sb.ToString()
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only lengthens short values, for example "5" becomes "05". Longer values pass
        ' through whole.
        Dim Company As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim Scenario As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
        Dim Site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")

        Dim TCP As String = "utrpyst.!pjsch.!pact          "
        Dim SecurityMsg As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim cmd As String = frmReport.UTRPY.GetData()
        ' The payload length is zero-padded to 4 digits, for example 43 becomes "0043".
        Dim StringLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(cmd.Length, 4, "0"c, False)

        ' Site comes before Scenario here, unlike the order of the declarations. The result goes
        ' back through the ByRef argument.
        msgSend = TCP & Space(8) & Company & Site & Scenario & SecurityMsg & StringLength & cmd
    End Sub

End Class

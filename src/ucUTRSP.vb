' A user control that collects report parameters and turns them into one fixed-width request
' string. Load fills the run-mode list, sets whether the year can be edited from the user's
' fiscal-year access, and shows server-supplied dates in read-only pickers. Send builds a header
' from the user's DiNo, site and year plus the COMMS/SIGNON setting. It then appends a record
' length and the field block from GetData, reaching the control through frmReport.UTRSP, so that
' instance must exist before Send is called.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls

Public Class ucUTRSP

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClearField()

    End Sub

    ''' <summary>
    ''' The run-mode list is bound before anything else so it has its two rows when the rest of the
    ''' load runs; any exception is swallowed, leaving the control partly set up.
    ''' </summary>
    Private Sub ucUTRSP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadHardCodedDropDowns()
            txtYear.Focus()

            ' The year is editable unless access is LogonOnly, in which case the user can only
            ' work with their logon year.
            txtYear.Editable = (UTRSPAUserSec.FiscalYearAccess <> UTRSPAUserSec.FYAccessOptions.LogonOnly)
            txtYear.Text = TELTANORClass.UserYear

            dtpPrelistFrom.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            dtpPrelistTo.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            dtpReportFrom.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            ' The report and created ranges are display-only; LoadFileData fills them from the
            ' server for the user's year.
            dtpReportFrom.Enabled = False
            dtpReportTo.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            dtpReportTo.Enabled = False
            dtpCreatedFrom.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            dtpCreatedFrom.Enabled = False
            dtpCreatedTo.Style = TELTANOREnumerations.TELTANORDatePickerStyle.DateandTimeUpDown
            dtpCreatedTo.Enabled = False

            LoadFileData()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadFileData()
        Try
            ' Clearing first means a failed fetch or an unparseable date leaves these pickers
            ' blank rather than holding values from an earlier load.
            dtpReportFrom.ClearDate()
            dtpReportTo.ClearDate()
            dtpCreatedFrom.ClearDate()
            dtpCreatedTo.ClearDate()

            Dim objDBData As New GlobalServerCalls.UTRSPData
            With objDBData
                .FiscalYear = TELTANORClass.UserYear
                If Not GlobalServerCalls.GetUTRSPData(objDBData) Then
                    frmReport.DisplayMsg(.DBError)
                Else
                    ' Each date is parsed in its own Try, so one bad or empty value does not stop
                    ' the remaining pickers from being filled.
                    Try
                        dtpReportFrom.Value = CDate(.PrelistFrom)
                    Catch ex As Exception
                    End Try
                    Try
                        dtpReportTo.Value = CDate(.PrelistTo)
                    Catch ex As Exception
                    End Try
                    Try
                        dtpCreatedFrom.Value = CDate(.SubmissionFrom)
                    Catch ex As Exception
                    End Try
                    Try
                        dtpCreatedTo.Value = CDate(.SubmissionTo)
                    Catch ex As Exception
                    End Try
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Value "1" is Prelist Only and "2" is Create; the selected value becomes the single run-mode
    ''' character in GetData.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Try
            Dim _dtRunMode As New DataTable("_dtRunMode")
            Dim nRow As DataRow
            With _dtRunMode
                .Columns.Add("Value")
                .Columns.Add("Description")

                nRow = .NewRow
                nRow.Item("Value") = "1"
                nRow.Item("Description") = "Prelist Only"
                .Rows.Add(nRow)

                nRow = .NewRow
                nRow.Item("Value") = "2"
                nRow.Item("Description") = "Create"
                .Rows.Add(nRow)

                cboRunMode.DataSource = _dtRunMode
                cboRunMode.ValueMember = "Value"
                cboRunMode.DisplayMember = "Description"
                cboRunMode.SelectedValue = "1"
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The constructor calls this before Load has bound the run-mode list, so selecting "1" may not
    ''' take effect until Load sets it again.
    ''' </summary>
    Public Sub ClearField()
        Try
            txtYear.Text = TELTANORClass.UserYear
            txtReportTitle.Clear()

            dtpPrelistFrom.ClearDate()
            dtpPrelistTo.ClearDate()

            cboRunMode.SelectedValue = "1"

            txtYear.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The layout is the 30-character title, then the prelist from and to dates as 8-character
    ''' CCYYMMDD strings, then 1 run-mode character, then the full year. That makes 47 characters
    ''' before the year.
    ''' </summary>
    Private Function GetData() As String
        'Report title is a 30-char string which includes blanks

        Dim _ReturnValue As New StringBuilder(4000)

        With frmReport.UTRSP
            _ReturnValue.Append(CoreRoutines.GetFixedLengthString(.txtReportTitle.Text, 30, " "c, True))

            ' A zero date becomes 8 spaces, so the fields after it keep their fixed positions.
            If Not isZeroDate(dtpPrelistFrom.DateOnScreen) Then
                _ReturnValue.Append(getCCYYMMDDStringFromDate(dtpPrelistFrom.DateOnScreen, False))
            Else
                _ReturnValue.Append(Space(8))
            End If
            If Not isZeroDate(dtpPrelistTo.DateOnScreen) Then
                _ReturnValue.Append(getCCYYMMDDStringFromDate(dtpPrelistTo.DateOnScreen, False))
            Else
                _ReturnValue.Append(Space(8))
            End If
            _ReturnValue.Append(CoreRoutines.GetFixedLengthString(cboRunMode.SelectedValue.ToString, 1, " "c, True))

            _ReturnValue.Append(getFullYear(txtYear.Text))
        End With

        Return _ReturnValue.ToString
    End Function

    ''' <summary>
    ''' The message is returned through msgSend.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim _DiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim _Year As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim _Site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim _RunID As String = "utrspst.!pjsch.!pact          "
        Dim _Filler As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim _Data As String = frmReport.UTRSP.GetData
        ' The length counts only the GetData block, not the header, and is zero-filled to 4
        ' characters.
        Dim _RecordLength As String = CoreRoutines.GetFixedLengthString(_Data.Length, 4, "0"c, False)

        ' The order is run ID, 8 spaces, DiNo, site, year, signon filler, length, then data; the
        ' receiver depends on these fixed positions.
        msgSend = _RunID & Space(8) & _DiNo & _Site & _Year & _Filler & _RecordLength & _Data
    End Sub

End Class

' Builds the parameter screen for a report request and turns its inputs into one fixed-layout
' message string. On load the fields are reset, the sort and run-mode lists are filled, and each
' check box the user lacks permission for is disabled. GetData reads the controls of the
' frmReport.ACN200 instance in a set order to build the payload. Send wraps that payload in a
' header carrying the program name, the user's identifiers and its length.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucACN200

    Private _dtSort As New DataTable("_dtSort")
    Private _dtRunMode As New DataTable("_dtRunMode")
    ''' <summary>
    ''' ClearField runs before the lists are bound, so LoadHardCodedDropDowns sets the default "1"
    ''' again once the data sources exist.
    ''' </summary>
    Private Sub ucPMTEST_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ClearField()
        LoadHardCodedDropDowns()
        CheckSecurity()

        Dim sServerDataType As String
        ' On a "QDBI" server the activity file is typed into one box; otherwise it is split across
        ' qtb1 and qtb2. GetData follows the same split.
        sServerDataType = _MySocketProxy.ServerDataType
        If sServerDataType = "QDBI" Then
            qtb1.Visible = False
            qtb1.Enabled = False
            qtb2.Visible = False
            qtb2.Enabled = False
            qlDot1.Visible = False
        Else
            qtxtActivityFile.Visible = False
            qtxtActivityFile.Enabled = False
        End If

        ' Passes dtHeader to the conversion-ID control so it can work from the same table.
        UcMFConversionID1.CurrDataTable = dtHeader
        _frmMain.DisplayStatus("")
        CloseProgress()
    End Sub

    ''' <summary>
    ''' Only disables check boxes and never unchecks them, so they keep the unchecked state
    ''' ClearField set earlier. The returned string is always empty.
    ''' </summary>
    Private Function CheckSecurity() As String
        If ACN010.Allow_Fiscal_Year = False Then
            qtxtBxYr.Enabled = False
        End If
        If ACN010.Allow_Access_Accounts = False Then
            qchkAccount.Enabled = False
        End If
        If ACN010.Allow_Access_Budget_Development = False Then
            qchkBudget.Enabled = False
        End If
        If ACN010.Allow_Access_Budget_FTE = False Then
            qchkFTE.Enabled = False
        End If
        If ACN010.Allow_Access_Payroll = False Then
            qchkPayroll.Enabled = False
        End If
        If ACN010.Allow_Access_Pos_Ctl = False Then
            qchkPosCtrl.Enabled = False
        End If
        If ACN010.Allow_Access_Req = False Then
            qchkReq.Enabled = False
        End If

        Return ""
    End Function


    ''' <summary>
    ''' Adds the columns to the two form-level tables, so this is meant to run once per control,
    ''' from Load.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        Dim oDT As System.Data.DataTable
        Dim oDR As System.Data.DataRow

        oDT = _dtSort
        oDT.Columns.Add("Value")
        oDT.Columns.Add("Description")
        oDR = oDT.NewRow
        oDR.Item("Value") = "1"
        oDR.Item("Description") = "Conversion ID"
        oDT.Rows.Add(oDR)

        oDR = oDT.NewRow
        oDR.Item("Value") = "2"
        oDR.Item("Description") = "Converted File"
        oDT.Rows.Add(oDR)

        ' Value "1" is the default sort (Conversion ID) and the default run mode (Prelist), and
        ' GetData sends it as one character.
        qcboSort.DataSource = _dtSort
        qcboSort.ValueMember = "Value"
        qcboSort.DisplayMember = "Description"
        qcboSort.SelectedValue = "1"

        oDT = _dtRunMode
        oDT.Columns.Add("Value")
        oDT.Columns.Add("Description")
        oDR = oDT.NewRow
        oDR.Item("Value") = "1"
        oDR.Item("Description") = "Prelist"
        oDT.Rows.Add(oDR)

        oDR = oDT.NewRow
        oDR.Item("Value") = "2"
        oDR.Item("Description") = "Update"
        oDT.Rows.Add(oDR)

        qcmbRunMode.DataSource = _dtRunMode
        qcmbRunMode.ValueMember = "Value"
        qcmbRunMode.DisplayMember = "Description"
        qcmbRunMode.SelectedValue = "1"

        Return ""
    End Function

    ''' <summary>
    ''' Field order and widths make up the message layout: title fit to 30 characters, then 2 for
    ''' year, 1 for sort, 1 for run mode, the conversion-ID string, and 10 spaces.
    ''' </summary>
    Private Function GetData() As String
        Dim sReturnString As New System.Text.StringBuilder(2000)
        With frmReport.ACN200

            sReturnString.Append(GetFixedLengthString(.qtxtReportTitle.Text, 30, CChar(" "), True))
            sReturnString.Append(GetFixedLengthString(.qtxtBxYr.Text, 2, CChar(" "), True))
            sReturnString.Append(.qcboSort.SelectedValue.ToString)
            sReturnString.Append(.qcmbRunMode.SelectedValue.ToString)
            sReturnString.Append(.UcMFConversionID1.GetValuesString(True))
            sReturnString.Append(Space(10))

            ' Six Y/N flags in the order account, budget, FTE, position control, payroll,
            ' requisition, followed by 4 spaces.
            sReturnString.Append(IIf(.qchkAccount.Checked, "Y", "N"))
            sReturnString.Append(IIf(.qchkBudget.Checked, "Y", "N"))
            sReturnString.Append(IIf(.qchkFTE.Checked, "Y", "N"))
            sReturnString.Append(IIf(.qchkPosCtrl.Checked, "Y", "N"))
            sReturnString.Append(IIf(.qchkPayroll.Checked, "Y", "N"))
            sReturnString.Append(IIf(.qchkReq.Checked, "Y", "N"))
            sReturnString.Append(Space(4))

            Dim sActivityFile As String = .qtxtActivityFile.Text
            ' For example, entering "AB" and "CD" sends "AB.CD". If both parts are blank, the
            ' single text box's value is used instead.
            If _MySocketProxy.ServerDataType <> "QDBI" AndAlso (.qtb1.Text.Trim <> "" OrElse .qtb2.Text.Trim <> "") Then
                sActivityFile = .qtb1.Text & "." & .qtb2.Text
            End If

            ' The same activity file value is written twice, once after the "ACA" tag and once
            ' after "ACT", each fit to 14 characters.
            sReturnString.Append("ACA")
            sReturnString.Append(GetFixedLengthString(sActivityFile, 14, CChar(" "), True))

            sReturnString.Append("ACT")
            sReturnString.Append(GetFixedLengthString(sActivityFile, 14, CChar(" "), True))

        End With

        Return sReturnString.ToString

    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim pgm As String = "ACN200ST.!PJSCH.!PACT         "
        ' PadLeft zero-fills short values; for example, a UserDiNo of "5" becomes "05" and a site
        ' of "12" becomes "0012".
        Dim di As String = TELTANORClass.UserDiNo.PadLeft(2, CChar("0"))
        Dim ste As String = TELTANORClass.UserSite.PadLeft(4, CChar("0"))
        Dim fy As String = TELTANORClass.UserYear.PadLeft(2, CChar("0"))
        Dim dp As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim DT As String = frmReport.ACN200.GetData()
        ' The payload length goes into a 4-character field filled with zeros.
        Dim MsgLength As String = GetFixedLengthString(DT.Length, 4, CChar("0"), False)

        ' The message is the program name, 8 spaces, DI, site, year, the sign-on setting, the
        ' length, and the payload.
        msgSend = pgm + Space(8) + di + ste + fy + dp + MsgLength + DT

    End Sub

    ''' <summary>
    ''' Resets the shared frmReport.ACN200 instance rather than Me. The year defaults to the user's
    ''' current year.
    ''' </summary>
    Public Sub ClearField()
        With frmReport.ACN200
            .qtxtReportTitle.Clear()
            .qtxtBxYr.Text = TELTANORClass.UserYear
            .qcboSort.SelectedValue = "1"
            .qcmbRunMode.SelectedValue = "1"
            .qchkAccount.Checked = False
            .qchkBudget.Checked = False
            .qchkFTE.Checked = False
            .qchkPayroll.Checked = False
            .qchkPosCtrl.Checked = False
            .qchkReq.Checked = False
            .UcMFConversionID1.ClearField()
            .qtxtActivityFile.Clear()
        End With

    End Sub

    ''' <summary>
    ''' If nothing matches the list, the default "1" is restored so GetData's SelectedValue.ToString
    ''' has a value.
    ''' </summary>
    Private Sub qcboType_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles qcboSort.Validating
        If qcboSort.SelectedValue Is Nothing Then
            qcboSort.SelectedValue = "1"
        End If
    End Sub

    Private Sub qcmbRunMode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles qcmbRunMode.Validating
        If qcmbRunMode.SelectedValue Is Nothing Then
            qcmbRunMode.SelectedValue = "1"
        End If
    End Sub

End Class

' A user control that gathers report parameters and packs them into a fixed-width request string.
' On load it fills two lookup tables that back the reference-type and report-type combos, then
' resets every field. Send builds the message from a header and then a four-character length
' followed by the data from GetData. Both GetData and Send read the controls through the instance
' held by frmReport.GLXPRT, not through the instance they are called on.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetDatabases

Public Class ucGLXPRT
    ''' <summary>
    ''' Value/Description rows bound to qcmbReferenceType, starting with an empty row so the combo
    ''' can show no selection.
    ''' </summary>
    Dim _dtRefType As DataTable = New DataTable("_dtRefType")
    Dim _dtRepType As DataTable = New DataTable("_dtRepType")

    Private Sub ucGLXPRT_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        ClearField()
    End Sub
    Private Function LoadHardCodedDropDowns() As String
        With _dtRefType
            .Columns.Add("Value")
            .Columns.Add("Description")
            ' Clone copies only the two columns, not any rows, so it must come after the columns
            ' are added and before the rows are.
            _dtRepType = .Clone
            Dim dr As DataRow

            ' The blank row is what lets SelectedValue = "" in ClearField resolve to a real item.
            dr = .NewRow
            dr("Value") = ""
            dr("Description") = ""
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "JE"
            dr("Description") = "JE - Journal Entries"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "TF"
            dr("Description") = "TF - Cash Transfer"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "TV"
            dr("Description") = "TV - Cash Transfer"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "RP"
            dr("Description") = "RP - Receivables Payments"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "RI"
            dr("Description") = "RI - Receivables Invoices"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "EP"
            dr("Description") = "EP - Established Payables"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "ER"
            dr("Description") = "ER - Expected Accounts Receivable"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "CL"
            dr("Description") = "CL - Current Liability Payment"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "ST"
            dr("Description") = "ST - Stores"
            .Rows.Add(dr)

            ' These three codes each stand for a group of the codes above, as their descriptions
            ' list.
            dr = .NewRow
            dr("Value") = "JN"
            dr("Description") = "JN - JE, TF, and TV"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "AR"
            dr("Description") = "AR - RP and RI"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "YE"
            dr("Description") = "YE - EP and ER"
            .Rows.Add(dr)

            ' ValueMember has to be set before SelectedValue so the empty string is matched
            ' against the Value column.
            qcmbReferenceType.DataSource = _dtRefType
            qcmbReferenceType.DisplayMember = "Description"
            qcmbReferenceType.ValueMember = "Value"
            qcmbReferenceType.SelectedValue = ""

        End With
        ' _dtRepType already has the cloned columns, so only its three rows are added here.
        With _dtRepType
            Dim dr As DataRow
            dr = .NewRow
            dr("Value") = "1"
            dr("Description") = "1 - Report Only"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "2"
            dr("Description") = "2 - Report and Update"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "3"
            dr("Description") = "3 - Update Only"
            .Rows.Add(dr)

            qcmbReportType.DataSource = _dtRepType
            qcmbReportType.DisplayMember = "Description"
            qcmbReportType.ValueMember = "Value"
            qcmbReportType.SelectedValue = "1"

            ' The result is always an empty string, so callers can ignore it.
            Return ""
        End With
    End Function
    ''' <summary>
    ''' Relies on LoadHardCodedDropDowns having run, since "" and "1" are looked up in the bound
    ''' tables.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRepTitle.Text = ""
        qdtpDateStart.ClearDate()
        qdtpDateEnd.ClearDate()
        qcmbReferenceType.SelectedValue = ""
        qcmbReportType.SelectedValue = "1"
        qtbCutoff.Text = ""
        qchkCreateReport.Checked = False
    End Sub
    ''' <summary>
    ''' The layout is the title padded to 30 characters, start and end dates, a 2-character
    ''' reference type, a 1-character report type, a 2-character cutoff and a Y/N flag.
    ''' </summary>
    Private Function GetData() As String
        Dim tmpsb As New Text.StringBuilder(2000)
        With frmReport.GLXPRT
            tmpsb.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))
            tmpsb.Append(getMMDDCCYYStringFromDate(.qdtpDateStart.DateOnScreen))
            tmpsb.Append(getMMDDCCYYStringFromDate(.qdtpDateEnd.DateOnScreen))
            ' The blank reference type comes out as two spaces, which keeps the later fields at
            ' fixed offsets.
            tmpsb.Append(.qcmbReferenceType.SelectedValue.ToString.PadLeft(2, " "c))
            tmpsb.Append(.qcmbReportType.SelectedValue.ToString)
            ' A cutoff of "5" becomes "05", and an empty cutoff becomes "00".
            tmpsb.Append(.qtbCutoff.Text.PadLeft(2, "0"c))
            tmpsb.Append(IIf(.qchkCreateReport.Checked, "Y", "N"))
        End With
        Return tmpsb.ToString
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim tmpMID As String = frmReport.selTree.ToUpper & "NL.!PJSCH.!PACT         "
        Dim tmpDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim tmpUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim tmpFiscalYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim tmpUserNamePwdAcct As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim tmpdata As String = frmReport.GLXPRT.GetData
        ' The data length is written as a four-character field filled with "0" characters.
        Dim tmpDataLength As String = CoreRoutines.GetFixedLengthString(tmpdata.Length, 4, "0"c, False)
        ' Segment order is the message ID, eight spaces, division, site, fiscal year, sign-on
        ' setting, length and data.
        msgSend = tmpMID & Space(8) & tmpDiNo & tmpUserSite & tmpFiscalYear & tmpUserNamePwdAcct & tmpDataLength & tmpdata
    End Sub

    Private Sub qtbCutoff_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCutoff.Validated
        Try
            ' Pads a single digit such as "7" to "07" on leaving the box, leaves an empty box
            ' empty, and ignores any exception.
            If Not qtbCutoff.Text = "" Then
                qtbCutoff.Text = qtbCutoff.Text.PadLeft(2, "0"c)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

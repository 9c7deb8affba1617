' Builds a fixed-width request message for the E542SB report from options the user sets on this
' control. On load, the two flag combo boxes are bound to in-memory tables, every field is reset
' to its default, and the dollar limit is filled in. Send reads the form's E542SB instance through
' GetData and puts a header, the padded user identifiers, a sign-on setting and a four-character
' data length in front of it. GetData first normalizes the numeric boxes, then appends each option
' at a fixed position, so the order of its Append calls sets the record layout.
Option Strict On
Option Explicit On

Imports System.Text

Public Class ucE542SB
    ''' <summary>
    ''' Resets all options to their defaults. The combo boxes are set only when they hold more than
    ''' one item, which is true once PopulateCombos has bound them. Any exception ends the reset,
    ''' and the remaining fields keep their current values.
    ''' </summary>
    Public Sub ClearField()
        Try
            If Me.qcbSelectVendorsBy1099Flag.Items.Count > 1 Then Me.qcbSelectVendorsBy1099Flag.SelectedValue = "2"      'QC-1211 changed to "2" from "F"
            If Me.qcbSelectPaymentsBy1099Flag.Items.Count > 1 Then Me.qcbSelectPaymentsBy1099Flag.SelectedValue = "R"    'QC-1211 changed to "R" from "P"
            Me.qtbReportName.Clear()
            Me.qtbCalendarYear.Clear()
            Me.qtbDollarLimit.Clear()
            Me.qckIgnore542Reported.Checked = True  'QC-1211 added
            Me.qckIgnoreVendorsBelowLimit.Checked = True
            Me.rbShowDescriptions.Checked = False
            Me.rbShowAccounts.Checked = True
        Catch excError As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns its result through the ByRef msgSend. The layout is the header literal, 8 spaces,
    ''' district (2), site (4), year (2), the sign-on value, the data length (4), and then the data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim UserDino As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim UserYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim UserSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Header As String = "E542SBST.!PJSCH.!PACT         "
        Dim Password = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim Data As String = frmReport.E542SB.GetData()
        ' The count is fitted to four characters with zero fill. With every field at its width,
        ' GetData returns 52 characters.
        Dim Length As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)

        msgSend = (Header & Space(8) & UserDino & UserSite & UserYear & Password & Length & Data)
    End Sub

    ''' <summary>
    ''' Produces the record body from the current option values. Each field is fitted to a fixed
    ''' width, so every value lands at a fixed offset.
    ''' </summary>
    Private Function GetData() As String
        Dim sbString As New System.Text.StringBuilder(53)
        ' The Validated handler is called directly so that typed text is normalized or cleared
        ' even if the box never lost focus.
        NumericTextBox_Validated(Me.qtbCalendarYear, New System.EventArgs())
        NumericTextBox_Validated(Me.qtbDollarLimit, New System.EventArgs())
        With frmReport.E542SB
            'we only include the data we need, all else can be spaces.
            sbString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(Me.qtbReportName.Text), 30, " "c, True))

            ' The dollar limit takes 6 characters with zero fill. The default of 600 fills this
            ' field.
            sbString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(Me.qtbDollarLimit.Text), 6, "0"c, False))

            If Me.qckIgnoreVendorsBelowLimit.Checked Then
                sbString.Append("Y")
            Else                                    'QC-1210 added
                sbString.Append("N")
            End If
            If rbShowAccounts.Checked Then
                sbString.Append("A")
            Else
                sbString.Append("D")
            End If

            ' One code character from the Value column of the vendor table, 0 to 3, follows the
            ' two Y/N and A/D flags.
            sbString.Append(.qcbSelectVendorsBy1099Flag.SelectedValue.ToString)

            'As of April 17, 2018, "P" should be the default value here instead of "R". The "R" value actually 
            '                                should be "any reportable value", whereas the "P" value instead means "Select
            '                                records with the indicated Payment 1099 (box) flag.". The latter indeed seems
            '                                to be the original intent and the wording supporting the word "by" in "Select
            '                                payments by 1099 flag.". The only way we will know, however, is from the
            '                                Registrar when we set these up, and then get feedback.

            sbString.Append(.qcbSelectPaymentsBy1099Flag.SelectedValue.ToString)

            '3 saces then for the P-o and P-p and P-q fields

            sbString.Append(Space(1))
            ' A two-character district marker is written here. The checkbox is unchecked and
            ' hidden on load, so this normally appends S and !.
            If qckAllDistricts.Checked Then
                sbString.Append("A")
                sbString.Append("E")
            Else
                sbString.Append("S")
                sbString.Append("!")
            End If
            ' Six single spaces pad this span of the record.
            sbString.Append(Space(1))
            sbString.Append(Space(1))
            sbString.Append(Space(1))
            sbString.Append(Space(1))
            sbString.Append(Space(1))
            sbString.Append(Space(1))

            ' The calendar year is fitted to 2 characters with zero fill.
            sbString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(Me.qtbCalendarYear.Text), 2, "0"c, False))

            'QC-1211
            'System will skip 542 reported vendors unless unchecked
            If Me.qckIgnore542Reported.Checked Then
                ' The final character is Y when the 542-reported box is checked, which is the
                ' default set by ClearField.
                sbString.Append("Y")
            Else
                sbString.Append("N")
            End If

        End With
        Return sbString.ToString
    End Function

    ''' <summary>
    ''' PopulateCombos must run before ClearField, because ClearField only sets the combo values
    ''' when items exist. The dollar limit is set after ClearField, since ClearField empties that
    ''' box.
    ''' </summary>
    Private Sub ucE542SB_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call PopulateCombos()

        modGlobal.SetDroppedWidth(Me.qcbSelectVendorsBy1099Flag, "Description", 0, True)
        modGlobal.SetDroppedWidth(Me.qcbSelectPaymentsBy1099Flag, "Description", 0, True)
        Me.ClearField()
        Me.qtbDollarLimit.Text = "600"            'QC-316 changed to 600 from 1000
        Me.qckAllDistricts.Checked = False       ' Task #20210104004
        'QC-1211 Invisible until goes to all districts
        Me.qckAllDistricts.Visible = False
    End Sub

    ''' <summary>
    ''' Binds each combo box to a new two-column table. Value is what GetData sends, and Description
    ''' is what the user sees. The defaults in ClearField, R for payments and 2 for vendors, must
    ''' match a Value row here.
    ''' </summary>
    Private Sub PopulateCombos()
        Dim dt As DataTable
        Dim dr As DataRow

        dt = New DataTable
        dt.Columns.Add("Value", System.Type.GetType("System.String"))
        dt.Columns.Add("Description", System.Type.GetType("System.String"))

        dr = dt.NewRow
        dr("Value") = "A"               'QC-400 corrected placement of quotes
        dr("Description") = "Any value"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "R"               'QC-1211 changed to "R" from "1"
        dr("Description") = "Any reportable value"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "1"
        dr("Description") = "Box 1 (Rents)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "2"
        dr("Description") = "Box 2 (Royalties)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "3"
        dr("Description") = "Box 3 (Other)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "4"
        dr("Description") = "Box 4 (FIT)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "6"
        dr("Description") = "Box 6 (Medical)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "7"
        dr("Description") = "Box 7 (Nonempl)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "D"
        dr("Description") = "Box 13 (GPP)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "E"
        dr("Description") = "Box 14 (Attny)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "G"
        dr("Description") = "Box 16 (SIT)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "H"
        dr("Description") = "Box 18 (ST INC)"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "N"
        dr("Description") = "non-reportable"
        dt.Rows.Add(dr)
        ' All added rows are committed, so the bound table starts with no pending changes.
        dt.AcceptChanges()          'QC-1211 added this line
        With Me.qcbSelectPaymentsBy1099Flag
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
        End With

        ' A separate table holds the vendor options, because the payment table is already bound to
        ' the other combo box.
        dt = New DataTable
        dt.Columns.Add("Value", System.Type.GetType("System.String"))
        dt.Columns.Add("Description", System.Type.GetType("System.String"))

        dr = dt.NewRow
        dr("Value") = "0"
        dr("Description") = "Any value of Vendor 1099 flag"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "1"
        dr("Description") = "1099 flag of Y only"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "2"
        dr("Description") = "1099 flag of Y or 542 flag of Y"
        dt.Rows.Add(dr)
        dr = dt.NewRow
        dr("Value") = "3"
        dr("Description") = "542 flag of Y only"
        dt.Rows.Add(dr)
        dt.AcceptChanges()          'QC-1211 added this line
        With Me.qcbSelectVendorsBy1099Flag
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
        End With

    End Sub

    ''' <summary>
    ''' Handles both numeric boxes. Numeric text is converted with CInt and zero-filled to the box's
    ''' MaxLength. Any other text, including blank text, clears the box, and GetData then sends
    ''' zero-filled fields.
    ''' </summary>
    Private Sub NumericTextBox_Validated(sender As Object, e As System.EventArgs) Handles qtbDollarLimit.Validated, qtbCalendarYear.Validated
        Dim ntb As TELTANORSystem.GUI.Controls.TELTANORTextBox

        ntb = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If ntb IsNot Nothing Then
            If IsNumeric(ntb.Text) Then
                ntb.Text = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CInt(ntb.Text), ntb.MaxLength, "0"c, False)
            Else
                ntb.Clear()
            End If
        End If
    End Sub

End Class

' Collects the selections for the FAS070 report and turns them into one fixed-width request
' string. On load, LoadRangeDropDowns fills the site and category combos from shared EntryPoint
' tables, then every field is reset; ClearField resets them again later. Send, a shared method,
' builds a header from the user's number, site, year and the COMMS/SIGNON setting. It then calls
' GetData on the instance held by frmReport.FAS070 and appends the data length and the data.
' Switching tabs adds an asterisk to a tab caption when the sorts or accounts control reports
' changed defaults.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Class ucFAS070

#Region "Main Class Public Procedures"

    ''' <summary>
    ''' Brings the fields back to the same values Load sets, but does not reload the combos or set
    ''' up the sort control again.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportName.Clear()
        cboSiteFrom.SelectedIndex = 0
        cboSiteTo.SelectedIndex = 0
        cboCategoryFrom.SelectedIndex = 0
        cboCategoryTo.SelectedIndex = 0
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qmtbAcq.Clear()
        qcboDetailFormat.SelectedIndex = 0
        UcSorts1.ClearFields()
        ' The break list is only reset when it has entries, since index 0 would not exist
        ' otherwise.
        If UcSorts1.qcbBreak.ListCount > 0 Then UcSorts1.qcbBreak.SelectedIndex = 0
        UcAccountSelection1.ClearFields()

    End Sub

    ''' <summary>
    ''' Shared, so it reads the form's FAS070 instance rather than Me. The program id is 19
    ''' characters plus 11 spaces, 30 in all, followed by 8 spaces, then user number, site and year.
    ''' PadLeft only pads, so a longer value is not cut.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim strUserNo As String
        Dim strUserYear As String
        Dim strUserSite As String
        Dim strStartProgID As String
        Dim strExecProgID As String
        Dim strReqParameters As String
        Dim strDataLen As String

        strUserNo = UserDiNo.PadLeft(2, "0")
        strUserYear = UserYear.PadLeft(2, "0")
        strUserSite = UserSite.PadLeft(4, "0")
        strStartProgID = "FAS070.!PJFAS.!PACT" & Space(11) ' Change starting point of the report
        strReqParameters = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Call the function to fill out data to be sent.
        Dim OutgoingData As String
        OutgoingData = frmReport.FAS070.GetData()

        ' The data length is written as a four-character, zero-filled field just before the data.
        strDataLen = GetFixedLengthString(OutgoingData.Length, 4, "0"c, False)

        msgSend = strStartProgID & Space(8) & strUserNo & strUserSite & strUserYear & strReqParameters & strDataLen & OutgoingData

    End Sub

#End Region

#Region "Main Class Private Procedures"
    ''' <summary>
    ''' Field order and widths make up the layout: name 30, site from/to 4 each, category from/to 2
    ''' each, dates 10 each, acquisition 7, detail format 1, then sort data, break 2, up to ten
    ''' accounts of 40 and up to twelve ranges of 18. An empty combo sends blanks of its width.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New Text.StringBuilder(2000)

        With strData
            Dim Temp As String
            ' Append all control entries sequentally into this string.
            .Append(GetFixedLengthString(qtxtReportName.Text, 30, " "c, True))

            If Trim(cboSiteFrom.Text) <> "" Then
                .Append(GetFixedLengthString(cboSiteFrom.SelectedValue.ToString(), 4, "0"c, True))
            Else
                .Append(Space(4))
            End If

            If Trim(cboSiteTo.Text) <> "" Then
                .Append(GetFixedLengthString(cboSiteTo.SelectedValue.ToString(), 4, "0"c, True))
            Else
                .Append(Space(4))
            End If

            If Trim(cboCategoryFrom.Text) <> "" Then
                .Append(GetFixedLengthString(cboCategoryFrom.SelectedValue.ToString(), 2, "0"c, True))
            Else
                .Append(Space(2))
            End If

            If Trim(cboCategoryTo.Text) <> "" Then
                .Append(GetFixedLengthString(cboCategoryTo.SelectedValue.ToString(), 2, "0"c, True))
            Else
                .Append(Space(2))
            End If

            ' A date of 12/31/1899 is treated as no date and sent as ten blanks. Any other date is
            ' its eight MMddyyyy digits padded to ten.
            Temp = GetFixedLengthString(Format(qdatFrom.DateOnScreen.Date, "MMddyyyy"), 10, " "c, True)

            If Temp.Trim = "12311899" Then
                .Append(Space(10))
            Else
                .Append(Temp)
            End If

            Temp = GetFixedLengthString(Format(qdatTo.DateOnScreen.Date, "MMddyyyy"), 10, " "c, True)

            If Temp.Trim = "12311899" Then
                .Append(Space(10))
            Else
                .Append(Temp)
            End If


            If Trim(qmtbAcq.Text) <> "" Then
                ' UnformattedValue is used so that mask characters are not sent.
                .Append(GetFixedLengthString(qmtbAcq.UnformattedValue, 7, "0"c, False))
            Else
                .Append(Space(7))
            End If

            ' Only the first character of the detail format text is sent.
            .Append(GetFixedLengthString(Microsoft.VisualBasic.Left(Me.qcboDetailFormat.Text, 1), 1, " "c, True))

            ' Section specific for SORTS place in this code.
            .Append(UcSorts1.GetSortData)
            
            ' End of SORTS specific portion of the code.

            If Me.UcSorts1.qcbBreak.Text = "* None" Then
                .Append(Space(2))
            Else
                ' PadRight(2) keeps Substring from failing on a one-character break text; "* None"
                ' sends two blanks instead.
                .Append(GetFixedLengthString(Me.UcSorts1.qcbBreak.Text.PadRight(2).Substring(0, 2), 2, "0"c, True))
            End If

            ' Add DataEntryObjects to send stream

            Dim controlKey As String
            Dim accountsText As String

            ' Now adding the section to get the account information from the account controls.
            For lnCtr As Integer = 1 To 10

                ' If the control is missing or of another type, the exception is swallowed and
                ' that account's 40 characters are left out entirely, not blanked.
                Try
                    ' Builds the names qacct01 to qacct10.
                    controlKey = "qacct" & String.Format("{0:00}", Val(lnCtr))
                    accountsText = DirectCast(UcAccountSelection1.grpAcctSelect.Controls.Item(controlKey), TELTANORAccountClass).ClipText
                    .Append(GetFixedLengthString(accountsText, 40, " "c, True))
                Catch ex As Exception

                End Try

            Next

            Dim cboControl As TELTANORComboBox
            Dim fromText As String
            Dim thruText As String

            For lnCtr As Integer = 1 To 12
                Try

                    ' Combo names are not zero-padded (cboFieldName1 to 12), but the text box
                    ' names are (txtRangeFrom01, txtRangeTo01). If SelectedValue is Nothing,
                    ' ToString throws and the whole 18-character range is skipped.
                    cboControl = (CType(UcAccountSelection1.grpRangeSelect.Controls("cboFieldName" & lnCtr.ToString), TELTANORComboBox))

                    Dim fieldLabel As String = cboControl.SelectedValue.ToString


                    fromText = CType(UcAccountSelection1.grpRangeSelect.Controls("txtRangeFrom" & String.Format("{0:00}", Val(lnCtr))), TELTANORTextBox).Text
                    thruText = CType(UcAccountSelection1.grpRangeSelect.Controls("txtRangeTo" & String.Format("{0:00}", Val(lnCtr))), TELTANORTextBox).Text
                    ' The first two characters of the field value go to GetFieldPosition. Its
                    ' result is prefixed with "00" and the last two characters are kept, so 5
                    ' becomes 05.
                    .Append(GetFixedLengthString(Microsoft.VisualBasic.Right("00" & GetFieldPosition(Microsoft.VisualBasic.Left(fieldLabel, 2)), 2), 2, "0"c, True))

                    .Append(GetFixedLengthString(fromText, 8, " "c, True))
                    .Append(GetFixedLengthString(thruText, 8, " "c, True))
                Catch ex As Exception

                End Try
            Next
        End With

        Return strData.ToString

    End Function

    ''' <summary>
    ''' Only ASCII 48 to 57 (digits) and 8 (backspace) get through; every other key is marked
    ''' handled, so it never reaches the box.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qmtbAcq.KeyPress
        ' This routine is the key press that limits characters and accepts only numbers
        ' or backspaces in the text field.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True  ' If not, the value will be ignored.
        End If
        If Asc(e.KeyChar) = 8 Then e.Handled = False  ' Allow backspace
    End Sub

    ''' <summary>
    ''' The combos are filled before SelectedIndex is set to 0, so index 0 exists. ShowBreak and
    ''' ReportTitle are set before SetVisibleFields, which applies them.
    ''' </summary>
    Private Sub ucFAS070_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRangeDropDowns()
        qtxtReportName.Clear()
        cboSiteFrom.SelectedIndex = 0
        cboSiteTo.SelectedIndex = 0
        cboCategoryFrom.SelectedIndex = 0
        cboCategoryTo.SelectedIndex = 0
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qmtbAcq.Clear()
        qcboDetailFormat.SelectedIndex = 0
        UcSorts1.ClearFields()
        UcSorts1.ShowBreak = True
        UcSorts1.ReportTitle = "FAS070 Sorts/Break Selection"
        UcSorts1.SetVisibleFields()
        UcAccountSelection1.ClearFields()
        Me.UcAccountSelection1.SetupAccounts()
        Me.UcAccountSelection1.LoadRangeDropDowns()
    End Sub

    ''' <summary>
    ''' Looks the id up in dctMFieldMaster and returns an empty string when it is not present.
    ''' </summary>
    Private Function GetFieldName(ByVal FieldID As String) As String

        If Declarations.dctMFieldMaster.ContainsKey(FieldID) Then
            GetFieldName = DirectCast(Declarations.dctMFieldMaster(FieldID), TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER).FieldName
        Else
            GetFieldName = ""
        End If
    End Function

#End Region

#Region "Overided ResetAll Method"
    ''' <summary>
    ''' The sort is set on the shared tables' DefaultView, so it stays in place for other bindings
    ''' on those tables. Errors from sorting or from setting SelectedIndex are ignored.
    ''' </summary>
    Friend Sub LoadRangeDropDowns()
        Dim ColumnName As String = ""
        Dim Order As String = ""
        Dim SortCommand As String = ""

        ColumnName = "Name"
        Order = " ASC"
        SortCommand = "{0} {1}"

        Try
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(SortCommand, ColumnName, Order)
        Catch ex As Exception

        End Try

        With cboSiteFrom
            .Clear()
            ' Only the From combos get an empty item before binding; the To combos do not.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' The To combo binds to a copy, so it does not share a binding source with the From combo.
        ' Two combos bound to the same table would keep the same current row.
        Dim dtFassetAllSite As DataTable = EntryPoint._dtFassetSite.Copy()

        ColumnName = "Name"
        Order = " ASC"
        SortCommand = "{0} {1}"

        Try
            dtFassetAllSite.DefaultView.Sort = String.Format(SortCommand, ColumnName, Order)
        Catch ex As Exception

        End Try

        With cboSiteTo
            .Clear()
            .DataSource = dtFassetAllSite
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ColumnName = "Name"
        Order = " ASC"
        SortCommand = "{0} {1}"

        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(SortCommand, ColumnName, Order)
        Catch ex As Exception

        End Try

        With cboCategoryFrom
            .Clear()
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With


        ' Copied for the same reason as the site table: the To category combo's selection moves
        ' independently of the From combo.
        Dim dtFassetAllCategory As DataTable = EntryPoint._dtFassetCategory.Copy()

        ColumnName = "Name"
        Order = " ASC"
        SortCommand = "{0} {1}"

        Try
            dtFassetAllCategory.DefaultView.Sort = String.Format(SortCommand, ColumnName, Order)
        Catch ex As Exception

        End Try

        With cboCategoryTo
            .Clear()
            .DataSource = dtFassetAllCategory
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Both captions are worked out again on every tab switch: tab 1 is sorts/break and tab 2 is
    ''' accounts.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcSorts1.DefaultsChanged Then tabSelections.TabPages(1).Text = "Sorts/Break*" Else tabSelections.TabPages(1).Text = "Sorts/Break"
        If UcAccountSelection1.DefaultsChanged Then tabSelections.TabPages(2).Text = "Accounts*" Else tabSelections.TabPages(2).Text = "Accounts"
    End Sub

End Class

Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.GUI.Controls

Public Class ucVE0322

    Private _dtVendor1099Flag As New DataTable("_dtVendor1099Flag")
    Private _dtPayment1099Flag As New DataTable("_dtPayment1099Flag")
    Private _dtSSNExists As New DataTable("_dtSSNExists")

#Region "Load Events"

    ''' <summary>
    ''' Standard load event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ucAFTSUBMD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Order matters. Districts and drop-down tables must exist before security hides
            ' controls and before LoadDefaults sets SelectedValue. Any exception skips every later
            ' step.
            PopulateDistricts()
            PopulateDropDowns()
            GetUsersec()
            LoadDefaults()
            Me.UcVendorCategory1.Count = 10
        Catch ex As Exception
            ' Errors during load may not be important at this point, so we will swallow them

        End Try

    End Sub

    ''' <summary>
    ''' Load the defaults
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LoadDefaults() As String


        Me.qdpActivityFrom.Value = FiscalYearBegDate(TELTANORNetBase.TELTANORClass.UserYear)

        Me.qdpActivityTo.Value = FiscalYearEndDate(TELTANORNetBase.TELTANORClass.UserYear)

        Me.qtbMinimumDollarTotal.Text = "1000"
        Me.qchkTotalsOnly.Checked = True


        ' This works only because PopulateDropDowns has already bound the table with "Value" as
        ' ValueMember.
        Me.qcboVendor1099Flag.SelectedValue = "1"

        Me.qdpLastUsedFrom.ClearDate()

        Me.qdpLastUsedTo.ClearDate()

        Return ""

    End Function

    ''' <summary>
    ''' Get the current users security levels.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUsersec() As String
        ' Get the current  security level for this report
        Try
            GetVE0322Security()
        Catch ex As Exception
            ' errors may not be critical, so we will swallow them for now.
            ' it is possible that there is no security in place for this API.

        End Try

        ' Process security for this report.
        Try
            If (VE0322Security.LogonDistrictOnly) Then
                Me.qcboDistrict.Enabled = False
                Me.qcboDistrict.Visible = True
                Me.lblDist.Visible = True

                ' Hide the second tab because even with multi districts, this user should not be allowed to select any other district
                Me.tabcontrol1.Controls.Remove(Me.tabcontrol1.TabPages("tabSelectDistrict"))

            ElseIf (VE0322Security.MultiDistrict) Then
                Me.qcboDistrict.Enabled = False
                Me.qcboDistrict.Visible = False
                Me.lblDist.Visible = False
                Me.qchkAllDistricts.Visible = False

                ' Add some trickery here because a tabcontrol only populates it's tabdata AFTER it has been initially selected.
                ' Once you have done the first pass on the selected tab all will indeed be well.
                Me.tabcontrol1.SelectTab(2)
                Me.tabcontrol1.SelectTab(0)


            Else
                ' Both non-multidistrict branches remove the district tab by key. That leaves two
                ' tabs, so index 2 no longer exists.
                Me.tabcontrol1.Controls.Remove(Me.tabcontrol1.TabPages("tabSelectDistrict"))

            End If

            frmReport.DisplayUserSec(VE0322Security.UsersecString)
        Catch ex As Exception

        End Try


        Return ""

    End Function

    Private Function GetData() As String
        ' Format the data and return
        Dim strBuff As New Text.StringBuilder(4000)

        ' Fields are read from the form's VE0322 instance rather than Me. The MaxLength lookups
        ' for the account boxes still use Me.
        Dim u As ucVE0322 = frmReport.VE0322
        strBuff.Append(u.qtbReportTitle.Text.PadRight(30, " "c))     '01-30
        strBuff.Append(getMMDDCCYYStringFromDate(u.qdpActivityFrom.DateOnScreen))     '31-38
        strBuff.Append(getMMDDCCYYStringFromDate(u.qdpActivityTo.DateOnScreen))       '39-46

        ' PadLeft only pads, so "1000" becomes "001000". The box allows 8 characters, and a value
        ' longer than 6 is appended whole, which moves every later column.
        strBuff.Append(u.qtbMinimumDollarTotal.Text.PadLeft(6, "0"c))                '47-52
        strBuff.Append(IIf(u.qchkTotalsOnly.Checked, "Y", "N"))                        '53-53
        strBuff.Append(u.qcboVendor1099Flag.SelectedValue.ToString())                  '54-54
        strBuff.Append(u.qcboPayment1099Flag.SelectedValue.ToString())                 '55-55
        ' Always two characters, so district flags start at 58 either way.
        strBuff.Append(IIf(u.qchkAllDistricts.Checked, "AE", "S:"))                       '56-57

        Dim strDistData As String = ""
        If (VE0322Security.MultiDistrict) Then
            strDistData = u.UcDistricts1.SelectedDistrictsString
        Else
            strDistData = u.GetDistString
        End If

        ' Flags are padded with 'N' to exactly 100. A longer string from UcDistricts1 would not be
        ' cut.
        strBuff.Append(strDistData.PadRight(100, "N"c))   '58-157
        strBuff.Append(u.UcMFBankCodes1.GetValuesString(True))   '158-407
        ' Set to 10 again here, the same as in Load and ClearField, before the values are read.
        u.UcVendorCategory1.Count = 10
        strBuff.Append(u.UcVendorCategory1.GetValuesString(True)) ' 408-507

        ' Padding to MaxLength ties this field's width to the designer setting of 20.
        strBuff.Append(u.qtbAccountFrom.Text.PadRight(qtbAccountFrom.MaxLength, " "c)) '  508-527
        strBuff.Append(u.qtbAccountTo.Text.PadRight(qtbAccountTo.MaxLength, " "c)) '    528-547

        ' Loop through and place the VNDR RATING FROM/TO
        For i As Integer = 1 To 5
            Dim strCtrlFrom As String = "qtbRatingFrom" & i.ToString
            Dim strCtrlTo As String = "qtbRatingTo" & i.ToString

            ' Controls.Item finds by Name among direct children of tabAdditionalSelections only. A
            ' renamed or re-parented box returns Nothing and fails on .Text.
            Dim teltaNorTextBox05 As TELTANORTextBox = CType(u.tabAdditionalSelections.Controls.Item(strCtrlFrom), TELTANORTextBox)
            ' From and To are written alternately (From1, To1, From2, ...). Each is padded to its
            ' MaxLength of 8, so the five pairs fill 80 characters, 548-627.
            strBuff.Append(teltaNorTextBox05.Text.PadRight(teltaNorTextBox05.MaxLength, " "c)) '    548-587

            teltaNorTextBox05 = CType(u.tabAdditionalSelections.Controls.Item(strCtrlTo), TELTANORTextBox)
            strBuff.Append(teltaNorTextBox05.Text.PadRight(teltaNorTextBox05.MaxLength, " "c)) '   588-627
        Next

        ' VNDR TYPE INCLUDE
        For i As Integer = 1 To 5
            Dim strCtrlName As String = "qtbIncVendorType" & i.ToString

            Dim teltaNorTextBox09 As TELTANORTextBox = CType(u.tabAdditionalSelections.Controls.Item(strCtrlName), TELTANORTextBox)
            ' Width comes from the designer MaxLength, which is 2 here, so five boxes write 10
            ' characters. Changing MaxLength changes the message layout.
            strBuff.Append(teltaNorTextBox09.Text.PadRight(teltaNorTextBox09.MaxLength, " "c)) '   628-677
        Next

        ' VNDR TYPE EXCLUDE
        For i As Integer = 1 To 5
            Dim strCtrlName As String = "qtbExcVendorType" & i.ToString

            Dim teltaNorTextBox10 As TELTANORTextBox = CType(u.tabAdditionalSelections.Controls.Item(strCtrlName), TELTANORTextBox)
            strBuff.Append(teltaNorTextBox10.Text.PadRight(teltaNorTextBox10.MaxLength, " "c)) '   678-727
        Next

        ' A cleared date is sent as 8 spaces so the field keeps its fixed width.
        If getMMDDCCYYStringFromDate(u.qdpLastUsedFrom.DateOnScreen).Trim = "" Then
            strBuff.Append(Space(8)) 'LST USED FR DT    728-735
        Else
            strBuff.Append(getMMDDCCYYStringFromDate(u.qdpLastUsedFrom.DateOnScreen)) 'LST USED FR DT    728-735
        End If

        If getMMDDCCYYStringFromDate(u.qdpLastUsedTo.DateOnScreen).Trim = "" Then
            strBuff.Append(Space(8))    'LST USED TO DT          736-743
        Else
            strBuff.Append(getMMDDCCYYStringFromDate(u.qdpLastUsedTo.DateOnScreen))    'LST USED TO DT          736-743
        End If
        ' SelectedValue must be set or ToString throws. PopulateDropDowns defaults it to "A".
        strBuff.Append(u.qcbSSNExistence.SelectedValue.ToString)    'SSN EXISTENCE FLAG      744-744

        ' NAME INCLUDE
        For i As Integer = 1 To 5
            Dim strCtrlName As String = "qtbIncName" & i.ToString

            Dim teltaNorTextBox11 As TELTANORTextBox = CType(u.tabAdditionalSelections.Controls.Item(strCtrlName), TELTANORTextBox)
            ' Five boxes with MaxLength 20 give 100 characters, matching 745-844.
            strBuff.Append(teltaNorTextBox11.Text.PadRight(teltaNorTextBox11.MaxLength, " "c)) '   745-844
        Next

        ' NAME EXCLUDE
        For i As Integer = 1 To 5
            Dim strCtrlName As String = "qtbExcName" & i.ToString

            Dim teltaNorTextBox12 As TELTANORTextBox = CType(u.tabAdditionalSelections.Controls.Item(strCtrlName), TELTANORTextBox)
            strBuff.Append(teltaNorTextBox12.Text.PadRight(teltaNorTextBox12.MaxLength, " "c)) '   845-944
        Next
        u = Nothing
        Return strBuff.ToString

    End Function

#Region "Send"

    ''' <summary>
    ''' onscreen send the message to the server
    ''' </summary>
    ''' <param name="msgSend">build the message</param>
    ''' <remarks></remarks>
    Public Shared Sub Send(ByRef msgSend As String)

        ' Web proccess function name.
        Dim strDataBuff As String = frmReport.selTree.ToUpper & "ST.!PJSCH.!PACT         "

        ' Get Workstation login Variables
        Dim strUserDiNo As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        ' Site is zero-padded to 4 and district and year to 2, so the header keeps fixed offsets.
        Dim strUserSiteNo As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strUserYear As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strGlUserid As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        ' Variables used for this report for populate user selections
        Dim strVariableData As String

        ' Format the report data and add it to the userdata
        strVariableData = frmReport.VE0322.GetData

        ' Four-digit zero-padded length of the report data; 944 characters becomes "0944".
        Dim strDataLength As String = TELTANORNetBase.CoreRoutines.GetFixedLengthString(strVariableData.Length, 4, "0"c, False)

        ' Build the message
        msgSend = strDataBuff & Space(8) & strUserDiNo & strUserSiteNo & strUserYear & strGlUserid & strDataLength & strVariableData

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Clear the fields back to their initial load state.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearField()
        qtbReportTitle.Clear()

        qdpActivityFrom.Value = FiscalYearBegDate(TELTANORNetBase.TELTANORClass.UserYear)

        qdpActivityTo.Value = FiscalYearEndDate(TELTANORNetBase.TELTANORClass.UserYear)

        qtbMinimumDollarTotal.Text = "1000"
        qchkTotalsOnly.Checked = True
        qcboVendor1099Flag.SelectedValue = "1"
        qdpLastUsedFrom.ClearDate()
        qdpLastUsedTo.ClearDate()
        ' Payment 1099 is reset here. LoadDefaults relies on PopulateDropDowns for that default
        ' instead.
        qcboPayment1099Flag.SelectedValue = "A"
        qchkAllDistricts.Checked = False

        UcMFBankCodes1.ClearField()

        ' This uses the same prefix lookup as PopulateDistricts to restore the logon district.
        qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORNetBase.TELTANORClass.UserDiNo)

        UcVendorCategory1.Count = 10
        UcVendorCategory1.ClearField()

        qtbAccountFrom.Clear()

        qtbAccountTo.Clear()

        ' Loop to clear the VNDR RATING FROM/TO
        For i As Integer = 1 To 5
            Dim sCtlName As String = "qtbRatingFrom" & i.ToString
            Dim teltaNorTextBox081 As TELTANORTextBox = CType(Me.tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox081.Clear()

            sCtlName = "qtbRatingTo" & i.ToString
            Dim teltaNorTextBox082 As TELTANORTextBox = CType(tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox082.Clear()

            sCtlName = "qtbIncVendorType" & i.ToString
            Dim teltaNorTextBox002 As TELTANORTextBox = CType(tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox002.Clear()

            sCtlName = "qtbExcVendorType" & i.ToString
            Dim teltaNorTextBox003 As TELTANORTextBox = CType(tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox003.Clear()

            ' Name Include
            sCtlName = "qtbIncName" & i.ToString
            Dim teltaNorTextBox005 As TELTANORTextBox = CType(tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox005.Clear()

            'Name Exclude
            sCtlName = "qtbExcName" & i.ToString
            Dim teltaNorTextBox004 As TELTANORTextBox = CType(tabAdditionalSelections.Controls.Item(sCtlName), TELTANORTextBox)
            teltaNorTextBox004.Clear()

        Next

        qdpLastUsedFrom.ClearDate()
        qdpLastUsedTo.ClearDate()

        UcDistricts1.ClearForm()
    End Sub


    Private Sub PopulateDistricts()
        ' ok you need to make sure that the logon district (from the Userlogon API is seleced in the districts combobox.
        '     unless you want the district ONLY field to clear and require the user to select a district.
        '     However, for a small number of users who have more than one district assigned (University) they may not have a system
        '           default selected.  This way they will have access to their pay district by just launching a report.


        Dim blnLogonDistrictOnly As Boolean = VE0322Security.LogonDistrictOnly
        Dim blnMultiDistrict As Boolean = VE0322Security.MultiDistrict

        qcboDistrict.Enabled = Not blnLogonDistrictOnly

        ' "00" is added only for multidistrict users. It sorts ahead of the real districts and
        ' yields all 'N' in GetDistString.
        If (blnMultiDistrict) Then
            ' Add a "District" option that will allow for selection of all districts
            qcboDistrict.AddItem("00 - All Districts", "00")
        End If

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In Declarations.dctDistrict
            Dim strDiNo, strName, strYrNo As String

            strDiNo = CType(kvp.Value, GLDSYS.DISTRICT).No
            strName = CType(kvp.Value, GLDSYS.DISTRICT).Name
            strYrNo = CType(kvp.Value, GLDSYS.DISTRICT).YrNo
            Try
                ' Only districts for the user's current year are listed. An entry whose comparison
                ' throws is skipped.
                If strYrNo = TELTANORNetBase.TELTANORClass.UserYear Then
                    qcboDistrict.AddItem(strDiNo & " - " & strName, strDiNo)
                End If

            Catch Ex As Exception

            End Try


        Next

        qcboDistrict.SortItems()
        ' FindString matches the start of the text, so "05" finds "05 - name". No match leaves
        ' SelectedIndex at -1, and IsDistrictSelected then fails for single-district users.
        qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORNetBase.TELTANORClass.UserDiNo)
    End Sub

    ''' <summary>
    ''' Prohibits access to the District Selection tab when user is not MULTIDISTRICT
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabcontrol1.Selecting
        ' Guards index 2 for any path where the district tab is still present but the user is not
        ' multidistrict.
        If e.TabPageIndex = 2 Then
            If Not VE0322Security.MultiDistrict Then
                ' User is not within the Multidistrict user set
                e.Cancel = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Test if a district is selected
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsDistrictSelected() As Boolean
        ' Logon-district users always count as selected because the combo is disabled and preset.
        If VE0322Security.LogonDistrictOnly Then
            ' District is passed
            Return True

        End If

        If Not VE0322Security.MultiDistrict Then
            ' Single District Selection
            If qcboDistrict.SelectedIndex < 0 Then
                Return False
            End If

        Else
            ' Multi-district selection
            If Not Me.UcDistricts1.SelectedDistrictsString.Contains("Y") Then
                ' At least one 'Y' flag is required in the multi-district string.
                Return False
            End If

        End If

        Return True

    End Function


    ''' <summary>
    ''' Get the K41800.District string
    ''' </summary>
    ''' <returns>String containing the 'N' or 'Y' characters </returns>
    ''' <remarks></remarks>
    Private Function GetDistString() As String

        ' Starts as 98 'N' flags. Insert adds a character rather than replacing one, so the result
        ' is 99 long with 'Y' at the district's position. For example, "05 - ..." gives distpos 4,
        ' so 'Y' lands at character 5. GetData then pads the string to 100.
        Dim strDist As String = New String(Convert.ToChar("N"), 98)

        Try
            ' You need to look at the first 2 characters of the 
            '   This data element should always be 2 digits and start with 0 if less than 10

            Dim distpos As Integer = CType(Microsoft.VisualBasic.Left(qcboDistrict.Text, 2), Integer) - 1

            ' District "00" gives distpos -1 and Insert throws. Non-numeric text makes the CType
            ' above throw. Either way the catch returns all 'N'. District 99 gives distpos 98,
            ' which Insert accepts as the end of the string.
            strDist = strDist.Insert(distpos, "Y")

        Catch ex As Exception
            ' no short digit, so we will see just N 

        End Try

        Return strDist

    End Function

    Private Sub ucVE0322_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' CTRL + TAB Runs through the next page selection.
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.Tab Then
                If Me.tabcontrol1.TabCount = 0 Then
                    Exit Sub
                End If

                ' Abs(index - 1) toggles between the first two tabs: 0 goes to 1, 1 goes to 0, and
                ' 2 goes to 1. Ctrl+Tab never moves onto the district tab from the first two.
                Me.tabcontrol1.SelectedIndex = System.Math.Abs(Me.tabcontrol1.SelectedIndex - 1)
            End If
        Catch exCtlTab As Exception

        End Try
    End Sub

#Region "Populate Drop Downs"

    Private Sub PopulateDropDowns()


        Dim dRow As DataRow
        With _dtVendor1099Flag
            .Columns.Add("Value")
            .Columns.Add("Description")

            ' set up related tables
            _dtPayment1099Flag = .Clone

            ' Clone copies the schema only. Both clones are taken after the columns are added and
            ' before any rows, so each table starts empty.
            _dtSSNExists = .Clone

            ' populate vendor 1099 flag table
            dRow = .NewRow
            dRow.Item("Value") = "0"
            dRow.Item("Description") = "0 - Any Value"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "1"
            dRow.Item("Description") = "1 - Yes"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "2"
            dRow.Item("Description") = "2 - No"
            .Rows.Add(dRow)

            ' assign combo values
            Me.qcboVendor1099Flag.DataSource = _dtVendor1099Flag
            Me.qcboVendor1099Flag.DisplayMember = "Description"
            Me.qcboVendor1099Flag.ValueMember = "Value"


        End With

        With _dtPayment1099Flag

            dRow = .NewRow
            dRow.Item("Value") = "A"
            dRow.Item("Description") = "A - Any Value"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "R"
            dRow.Item("Description") = "R - Any Reportable Value"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "Y"
            dRow.Item("Description") = "Y - Yes"
            .Rows.Add(dRow)

            ' Value codes are single characters because GetData writes them into one-character
            ' positions 54 and 55.
            dRow = .NewRow
            dRow.Item("Value") = "1"
            dRow.Item("Description") = "1 - Rents"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "2"
            dRow.Item("Description") = "2 - Royalties"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "3"
            dRow.Item("Description") = "3 - Prizes"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "4"
            dRow.Item("Description") = "4 -"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "6"
            dRow.Item("Description") = "6 - Medical"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "7"
            dRow.Item("Description") = "7 -"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "N"
            dRow.Item("Description") = "N - No"
            .Rows.Add(dRow)

            ' assign combo values
            Me.qcboPayment1099Flag.DataSource = _dtPayment1099Flag
            Me.qcboPayment1099Flag.DisplayMember = "Description"
            Me.qcboPayment1099Flag.ValueMember = "Value"
            ' This default matches the one restored by ClearField.
            Me.qcboPayment1099Flag.SelectedValue = "A"

        End With

        With _dtSSNExists       ' SSNEXISTS
            dRow = .NewRow
            dRow.Item("Value") = "A"
            dRow.Item("Description") = "A - All"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "Y"
            dRow.Item("Description") = "Y - Vendors With a SSN"
            .Rows.Add(dRow)

            dRow = .NewRow
            dRow.Item("Value") = "N"
            dRow.Item("Description") = "N - Vendors Without a SSN"
            .Rows.Add(dRow)

            ' assign combo values
            Me.qcbSSNExistence.DataSource = _dtSSNExists
            Me.qcbSSNExistence.DisplayMember = "Description"
            Me.qcbSSNExistence.ValueMember = "Value"
            Me.qcbSSNExistence.SelectedValue = "A"

        End With

    End Sub

#End Region

End Class

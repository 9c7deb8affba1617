' Collects the options for a PCL500 report request (report name, two Y/N flags, six month-end
' dates, sort choices and account selections) and turns them into one fixed-width text message.
' Send is the entry point: it builds a header from the user's department, site and year plus
' fields cut from the COMMS/SIGNON setting, then adds a four-character length and the body from
' GetData. Send is Shared and always serializes the instance held in frmReport.PCL500. Load and
' ClearField set the same defaults. The change handlers keep the date group and account selection
' enabled to match the two combos.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucPCL500

#Region "ClearField"
    Public Sub ClearField()

        qtxtReportName.Clear()
        ' Setting the index only raises SelectedIndexChanged when it actually changes, so the
        ' enabled states are also set directly in the lines below.
        qcboSelAccts.SelectedIndex = 0  'Yes
        qcboPrintLPB.SelectedIndex = 1  'No
        ' Disabled to match the "No" default for Print LPB, even when the handler does not fire
        ' because the index was already 1.
        grpDates.Enabled = False
        'Clear all of the dates available on form 1.
        qdatEx01.ClearDate()
        qdatEx02.ClearDate()
        qdatEx03.ClearDate()
        qdatEx04.ClearDate()
        qdatEx05.ClearDate()
        qdatEx06.ClearDate()

        'Clear all of the sort fields
        UcSorts1.ClearFields()
        'Clear all of the account fields
        UcAccountSelection1.ClearFields()

        ' TabPages(2) is the Accounts page; tabSelections_SelectedIndexChanged also uses index 2
        ' for its title.
        tabSelections.TabPages(2).Enabled = True

    End Sub
#End Region


    ''' <summary>
    ''' The message is returned through the ByRef argument. It reads frmReport.PCL500, so that form
    ''' instance must exist and hold the user's entries.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' PadLeft only widens, so each value here must already fit its width (2, 2 and 4) for the
        ' header positions to hold.
        Dim strDept As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strSiteYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strUID As String = "PCL500ST.!PJSCH.!PACT         "
        Dim strSignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' The sign-on setting is cut by position: characters 1-8 user, 9-16 password, 17-24 parm,
        ' and 25-26 destination site. A missing setting gives "" and makes every piece empty.
        Dim strUserName As String = Mid(strSignOn, 1, 8)
        Dim strPassWord As String = Mid(strSignOn, 9, 8)
        Dim strParm As String = Mid(strSignOn, 17, 8)

        Dim strData As String
        Dim strDataLen As String
        Dim strToSite As String = Mid(strSignOn, 25, 2)

        strData = frmReport.PCL500.GetData()
        ' The body length is written as a four-character field padded with "0", so the receiver
        ' can know how much data follows the header.
        strDataLen = GetFixedLengthString(strData.Length, 4, "0"c, False)

        ' Header order is UID, 8 spaces, dept (2), site (4), year (2), user (8), password (8),
        ' parm (8), to-site (2), length (4), then 12 spaces before the body. Site comes before
        ' year here, unlike the declaration order above.
        msgSend = strUID & Space(8) & strDept & strSite & strSiteYear & strUserName & strPassWord & strParm & strToSite & strDataLen & Space(12) & strData

    End Sub

    ''' <summary>
    ''' Every field is appended at a fixed width, so each field's position depends on the widths of
    ''' all the fields before it. Any change to a width or to the order shifts everything after it.
    ''' </summary>
    Private Function GetData() As String

        'PCL500.PROC
        Dim tmpDate As String

        Dim sb As New System.Text.StringBuilder(2000)

        With sb 'strData Variable

            'Builds the complete data string here.
            'Build The Report Name
            .Append(GetFixedLengthString((frmReport.PCL500.qtxtReportName.Text), 30, " "c, True))

            'Build The Select Accounts and Print LPB indicators
            .Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCL500.qcboSelAccts.Text, 1), 1, " "c, True))
            ' Only the first character of each combo's text is sent, so an item such as "Yes" is
            ' written as "Y".
            .Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCL500.qcboPrintLPB.Text, 1), 1, " "c, True))

            'End Date of the first month
            'If any date is 12/31/99, change to spaces for date.
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx01.DateOnScreen.Date, "MMddyy"), 6, " "c, False))
            ' "123199" is the 12/31/99 sentinel. It is replaced by six spaces so the slot keeps
            ' its width while reading as no date.
            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'End Date of the second month
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx02.DateOnScreen.Date, "MMddyy"), 6, " "c, False))
            ' Same six-character slot and sentinel rule as the first month. The dates are written
            ' even while grpDates is disabled.
            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'End Date of the third month
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx03.DateOnScreen.Date, "MMddyy"), 6, " "c, False))
            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'End Date of the fourth month
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx04.DateOnScreen.Date, "MMddyy"), 6, " "c, False))

            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'End Date of the fifth month
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx05.DateOnScreen.Date, "MMddyy"), 6, " "c, False))

            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'End Date of the sixth month
            tmpDate = Microsoft.VisualBasic.Trim(GetFixedLengthString(Format(frmReport.PCL500.qdatEx06.DateOnScreen.Date, "MMddyy"), 6, " "c, False))
            If tmpDate = "123199" Then
                .Append(Microsoft.VisualBasic.Space(6))
            Else
                .Append(tmpDate)
            End If

            'Get the sort data
            .Append(UcSorts1.GetSortData())

            ' Fixed filler of 89 spaces between the sort data and the account ranges, keeping the
            ' account block at a fixed offset as long as the sort data has a constant length.
            .Append(Space(89))

            'Account Ranging 
            .Append(GetFixedLengthString(UcAccountSelection1.qacct01.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct02.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct03.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct04.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct05.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct06.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct07.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct08.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct09.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.qacct10.ClipText, 40, " "c, True))
            ' Twelve range rows follow. Each row is a 2-character field position, zero-padded and
            ' looked up from the first two characters of the field-name combo, then an 8-character
            ' From and an 8-character To value, so 12 x 18 = 216 characters.
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))
            .Append(GetFixedLengthString(modGlobal.GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0"c, False))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))

        End With

        Return sb.ToString()

    End Function
    ''' <summary>
    ''' The sort control's options and title are set before any defaults are applied. The form
    ''' defaults match ClearField, followed by the account control setup and its range drop-down
    ''' loading.
    ''' </summary>
    Private Sub ucPCL500_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'This section will initialize the sort user control.

        UcSorts1.ShowRollups = False
        UcSorts1.ShowBreak = False
        UcSorts1.ReportTitle = "PCL500 Sorts Selection"


        'This section will set the other form 1 fields that aren't part of a sub user control to default values.
        qcboSelAccts.SelectedIndex = 0  'Yes
        qcboPrintLPB.SelectedIndex = 1  'No
        grpDates.Enabled = False
        'Clear all of the dates available on form 1.
        qdatEx01.ClearDate()
        qdatEx02.ClearDate()
        qdatEx03.ClearDate()
        qdatEx04.ClearDate()
        qdatEx05.ClearDate()
        qdatEx06.ClearDate()

        tabSelections.TabPages(2).Enabled = True

        ' SetupAccounts runs before LoadRangeDropDowns, the same order in which the account
        ' control's initialization is called here.
        UcAccountSelection1.SetupAccounts()

        UcAccountSelection1.LoadRangeDropDowns()

    End Sub

    Private Sub qcboPrintLPB_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles qcboPrintLPB.SelectedIndexChanged

        ' Index 0 is "Yes"; only then can the six dates be edited. Disabling the group does not
        ' clear the dates, and GetData still sends them.
        If qcboPrintLPB.SelectedIndex = 0 Then
            'Enable the dates
            grpDates.Enabled = True
        Else
            'Disable the dates
            grpDates.Enabled = False
        End If


    End Sub

    Private Sub qcboSelAccts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles qcboSelAccts.SelectedIndexChanged

        ' Account selection is enabled only when the combo text is exactly "Y". This handler tests
        ' the text, whereas the Print LPB handler tests the index.
        If qcboSelAccts.Text = "Y" Then
            'Enable the account selection
            UcAccountSelection1.Enabled = True
        Else
            'Disable the account selection
            UcAccountSelection1.Enabled = False
        End If


    End Sub

    Private Sub tabSelections_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        ' The titles are refreshed on every tab switch. An asterisk marks a page whose control
        ' reports changed defaults: index 1 is Sorts and index 2 is Accounts.
        If UcSorts1.DefaultsChanged Then
            tabSelections.TabPages(1).Text = "Sorts*"
        Else
            tabSelections.TabPages(1).Text = "Sorts"

        End If
        If UcAccountSelection1.DefaultsChanged Then
            tabSelections.TabPages(2).Text = "Accounts*"
        Else
            tabSelections.TabPages(2).Text = "Accounts"
        End If
    End Sub
End Class

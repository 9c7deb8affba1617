' Collects report options and account selection criteria and packs them into one fixed-layout
' request string. On load the two update combos are set to their first entry and the embedded
' account selection control is filled. Send calls GetData on the instance held in
' frmReport.POR520, then puts a header in front of that text: an entry command, user values from
' TELTANORClass, the sign-on setting and a four-digit data length. ClearField restores the same
' defaults that Load sets. A tab change marks the Accounts tab when the account defaults have been
' altered.
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text

Public Class ucPOR520

    Private LookupNumber as string

    Private Sub ucPOR520_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Index 0 is the default choice for both combos, and ClearField restores this same state.
        qcboUpdate.SelectedIndex = 0
        qcboFYUpdate.SelectedIndex = 0
        ' The accounts are set up before the range drop-downs are loaded, and the range lists are
        ' filled in the second call.
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
    End Sub

    ''' <summary>
    ''' Fields are appended in a fixed order, and each field's position depends on every field
    ''' before it. The widths passed add up to 652: 36 for the title, user and two flags, 400 for
    ''' the ten 40-wide account values, and 216 for twelve ranges of 2 + 8 + 8. Any change to a
    ''' width or to the order shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim builder As StringBuilder = New StringBuilder(2000)

        ' The title, user and update flags come from frmReport.POR520, but the account and range
        ' fields come from this instance's UcAccountSelection1.
        builder.Append(GetFixedLengthString(frmReport.POR520.qtxtReportTitle.Text, 30, " ", True))

        ' Left keeps at most the first four characters of the user, so a longer entry is cut off
        ' before padding.
        builder.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR520.qtxtUser.Text, 4), 4, " ", True))
        ' Only the first character of the combo's text is sent, so a choice reading "Yes"
        ' contributes "Y".
        builder.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR520.qcboUpdate.Text, 1), 1, " ", True))
        builder.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR520.qcboFYUpdate.Text, 1), 1, " ", True))

        ' ClipText is used for the ten account values, not Text.
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct01.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct02.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct03.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct04.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct05.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct06.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct07.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct08.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct09.ClipText, 40, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.qacct10.ClipText, 40, " ", True))

        ' The first two characters of the field-name combo go to GetFieldPosition, and its result
        ' is filled with "0" to width 2. The pad flag here is False, while the text fields use
        ' True.
        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom01.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo01.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom02.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo02.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom03.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo03.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom04.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo04.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom05.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo05.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom06.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo06.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom07.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo07.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom08.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo08.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom09.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo09.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom10.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo10.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom11.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo11.Text, 8, " ", True))

        builder.Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0", False))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom12.Text, 8, " ", True))
        builder.Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo12.Text, 8, " ", True))

        return builder.ToString()
    End Function

    ''' <summary>
    ''' The finished message is returned through the ByRef msgSend argument. Send is Shared and
    ''' always reads the data from frmReport.POR520, whatever instance calls it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only adds zeros to short values, so "5" becomes "05". Values that are already
        ' long enough stay as they are.
        Dim di As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yr As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim re As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim EntryCommand As String = "POR520ST.!PJSCH.!PACT         "
        Dim Security As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strData As String
        strData = frmReport.POR520.GetData()
        Dim strlength As String

        ' The length of the data is filled with "0" to width 4. If the data uses the 652 from the
        ' widths in GetData, the length field reads 0652.
        strlength = GetFixedLengthString(strData.Length, 4, "0", False)

        ' The header order is command, eight blanks, UserDiNo, UserSite, UserYear, sign-on
        ' setting, then the length. The site is placed before the year, which is not the order in
        ' which they are declared above.
        msgSend = EntryCommand & Space(8) & di & re & yr & Security & strlength & strData
    End Sub

    ''' <summary>
    ''' Appends month, day and year to the text already in dateStr. Month 3 and day 7 become "03"
    ''' and "07", and the year is added with all of its digits.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)

        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If
        dateStr = dateStr & myDate.Year.ToString

    End Sub

    ''' <summary>
    ''' Empties the text boxes and puts both combos back to index 0, as Load does, then has the
    ''' account control clear its own fields.
    ''' </summary>
    Public Sub ClearField()

        qtxtUser.Clear()
        qtxtReportTitle.Clear()
        qcboUpdate.SelectedIndex = 0
        qcboFYUpdate.SelectedIndex = 0
        UcAccountSelection1.ClearFields()
    End Sub

    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)

    ''' <summary>
    ''' The marker is only checked when the selected tab changes, so the asterisk can lag behind
    ''' later edits until the user switches tabs again.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcAccountSelection1.DefaultsChanged Then
            ' TabPages(1) is taken to be the Accounts page, so reordering the tabs would put the
            ' label on a different page.
            tabSelections.TabPages(1).Text = "Accounts*"
        Else
            tabSelections.TabPages(1).Text = "Accounts"
        End If
    End Sub

End Class

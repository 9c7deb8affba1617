' Collects the parameters for the PCL400 report and flattens them into one fixed-width request
' message. The parameters are a pay range, a title, a sort option, sort data, ten accounts and
' twelve range filters. Send builds a header from the signed-on user's company, site and year plus
' a sign-on setting, then appends a four-character body length and the body that GetData returns.
' Load sets the defaults and prepares the two child selection controls. The account combo enables
' or disables the account panel, and changing tabs marks a tab caption with an asterisk when that
' child's defaults have changed.
Option Explicit On
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Public Class ucPCL400

    ''' <summary>
    ''' Returns the form to the same state Load sets up, with both combos back on item 0, so each
    ''' combo must hold at least one item.
    ''' </summary>
    Public Sub ClearField()
        qtxtPayFrom.Clear()
        qtxtPayTo.Clear()
        qtxtReportName.Clear()
        qcboSortBy.SelectedIndex = 0
        qcboSelAccts.SelectedIndex = 0
        UcSorts1.ClearFields()
        UcAccountSelection1.ClearFields()
    End Sub


    ''' <summary>
    ''' Returns its result through msgSend. The layout is the message code, eight spaces, then
    ''' 2-character company, 4-character site, 2-character year, the sign-on setting, the body
    ''' length and the body.
    ''' </summary>
    Shared Sub Send(ByRef msgSend As String)
        Dim bco As String
        Dim lyr As String
        Dim mco As String
        Dim msgCode As String
        Dim userData As String
        Dim sessionData As String
        Dim strRpt As String

        ' PadLeft only widens, so "5" becomes "05" and site "12" becomes "0012", but a longer
        ' value passes through untruncated and shifts every later field.
        bco = TELTANORClass.UserDiNo.PadLeft(2, "0")
        lyr = TELTANORClass.UserYear.PadLeft(2, "0")
        mco = TELTANORClass.UserSite.PadLeft(4, "0")
        ' The trailing spaces belong to the fixed-width code field, so keep them when editing the
        ' literal.
        msgCode = "PCL400ST.!PJSCH.!PACT         "
        userData = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        strRpt = frmReport.PCL400.GetData
        ' The body length is written into a four-character field filled with "0". The body's fixed
        ' parts total 785 characters plus whatever GetSortData returns.
        sessionData = CoreRoutines.GetFixedLengthString(strRpt.Length, 4, "0")
        msgSend = msgCode & Space(8) & bco & mco & lyr & userData & sessionData & strRpt

    End Sub

    ''' <summary>
    ''' Every field is forced to a set width so the receiver can read the body by position, so
    ''' adding, removing or resizing any field shifts all the fields after it.
    ''' </summary>
    Private Function GetData() As String
        'Called By Send( ..)
        'Purpose: Concatenates the value of the controls into one long string
        Dim strData As New System.Text.StringBuilder(2000)    'Preinit and set size

        With strData
            ' A blank or all-space pay value is sent as six spaces rather than being passed to
            ' GetFixedLengthString.
            If Trim(qtxtPayFrom.Text) <> "" Then .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL400.qtxtPayFrom.Text, 6)) Else .Append(Space(6))
            If Trim(qtxtPayTo.Text) <> "" Then .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL400.qtxtPayTo.Text, 6)) Else .Append(Space(6))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL400.qtxtReportName.Text, 30, " ", True))  'report title
            .Append(Space(1))      'spaces to match COBOL format.
            ' Only the first character of the sort-by text is sent, as a one-character code.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL400.qcboSortBy.Text, 1), 1, " ", True))
            .Append(UcSorts1.GetSortData)

            ' This filler is 125 characters wide, and the account block's offsets depend on that
            ' count.
            .Append(Space(125))      ' spaces to match COBOL format.
            'ACCOUNTS:
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct01.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct02.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct03.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct04.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct05.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct06.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct07.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct08.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct09.ClipText), 40, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((UcAccountSelection1.qacct10.ClipText), 40, " ", True))
            'Ranges
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName1.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom01.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo01.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName2.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom02.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo02.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName3.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom03.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo03.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName4.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom04.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo04.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName5.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom05.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo05.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName6.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom06.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo06.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName7.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom07.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo07.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName8.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom08.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo08.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName9.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom09.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo09.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName10.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom10.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo10.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName11.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom11.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo11.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString((GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName12.Text, 2))), 2, "0"))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom12.Text, 8, " ", True))
            .Append(CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo12.Text, 8, " ", True))


        End With
        ' The built string is returned to Send, which also measures its length for the header.
        GetData = strData.ToString

    End Function


    ''' <summary>
    ''' Lets only the digits 0 to 9 (codes 48 to 57) and backspace reach the text box. Any other key
    ''' is marked handled, so it is dropped.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'UnHandleNum Pad Period
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        'Handle backspace
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub
    ''' <summary>
    ''' Both combos start on item 0, matching the state ClearField restores.
    ''' </summary>
    Private Sub ucPCL400_Load(sender As Object, e As EventArgs) Handles Me.Load
        qcboSortBy.SelectedIndex = 0
        qcboSelAccts.SelectedIndex = 0
        ' The title is assigned before the visible sort fields are set up.
        UcSorts1.ReportTitle = "PCL400 Sorts Selection"
        UcSorts1.SetVisibleFields()
        ' The accounts are set up before the range drop-downs are filled.
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
    End Sub


    Private Sub qcboSelAccts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcboSelAccts.SelectedIndexChanged
        ' Only the exact text "Y" enables the account panel, and any other selection disables it,
        ' so the panel's first state depends on item 0 of this combo.
        If qcboSelAccts.Text = "Y" Then
            UcAccountSelection1.Enabled = True
        Else
            UcAccountSelection1.Enabled = False
        End If
    End Sub

    Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged
        ' This assumes the Sorts page is at tab index 1 and the Accounts page at index 2. Captions
        ' are refreshed only when the user switches tabs.
        If UcSorts1.DefaultsChanged = True Then
            tabSelections.TabPages(1).Text = "Sorts*"
        Else
            tabSelections.TabPages(1).Text = "Sorts"
        End If

        If UcAccountSelection1.DefaultsChanged = True Then
            tabSelections.TabPages(2).Text = "Accounts*"
        Else
            tabSelections.TabPages(2).Text = "Accounts"
        End If
    End Sub



End Class

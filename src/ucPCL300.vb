' Collects the parameters for the PCL300 report and packs them into one fixed-layout request
' string. Load fills the combo boxes from PCL300SB presets and sets up the Sorts and Account
' Selection child controls, and ClearField puts the fields back to their defaults. Send builds the
' message header from the signed-on user's company, site, year and sign-on, then calls GetData for
' the body. Send and parts of GetData read through the frmReport.PCL300 instance rather than Me,
' so that instance must exist and be loaded before Send runs. Switching tabs marks a tab title
' with an asterisk when its child control reports changed defaults.
Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPCL300
    Public Sub ClearField()
        qtxtPayFrom.Clear()
        qtxtPayTo.Clear()
        qtxtReportName.Clear()
        ' Index 0 is the default choice for both combos, and it needs at least one item in each
        ' list, or setting it raises an error.
        qcboSortBy.SelectedIndex = 0
        qcboExclude.SelectedIndex = 0

        UcSorts1.ClearFields()
        UcAccountSelection1.ClearFields()
    End Sub
    ''' <summary>
    ''' Shared, so it cannot use Me; the result comes back through msgSend. The header order is
    ''' program name, eight spaces, company, site, year, user, data length, and then the data
    ''' itself.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only widens a value and never cuts it, so a company "5" becomes "05", but a
        ' three-character value stays three characters long and shifts every later field.
        Dim strCo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strYr As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strProgramName As String = "PCL300ST.!PJSCH.!PACT         "
        ' The sign-on is not padded, so its width is whatever the COMMS/SIGNON setting holds.
        Dim strUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strData As String = frmReport.PCL300.GetData()
        ' Gives the body length as four characters filled with "0". If every GetFixedLengthString
        ' call returns exactly its requested width, the body is 785 characters plus whatever the
        ' sort data adds, so empty sort data gives "0785".
        Dim strDatalen As String = CoreRoutines.GetFixedLengthString(strData.Length(), 4, "0"c, False)
        msgSend = strProgramName & Space(8) & strCo & strSite & strYr & strUser & strDatalen & strData
    End Sub
    ''' <summary>
    ''' Builds the body in a fixed order, and the receiver depends on each position. The parts are
    ''' pay range, report name, a gap, the sort and exclude codes, sort data, 124 spaces, ten
    ''' 40-character account masks, and twelve 18-character range groups.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)
        With sb
            ' A blank or whitespace-only box sends six spaces. Any other value is filled with "0"
            ' to six characters.
            If Trim(qtxtPayFrom.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL300.qtxtPayFrom.Text, 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtxtPayTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL300.qtxtPayTo.Text, 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL300.qtxtReportName.Text, 30, " "c, True))
            .Append(Space(1))
            ' Only the first character of each combo's text is sent, so each item's text must
            ' begin with its code letter.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL300.qcboSortBy.Text, 1), 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL300.qcboExclude.Text, 1), 1, " "c, True))
            ' The sort block's length comes from UcSorts1, and every field after it moves with
            ' that length.
            .Append(UcSorts1.GetSortData())
            .Append(Space(124))
            ' Each of the ten account boxes takes a fixed 40-character slot, filled with spaces.
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct01.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct02.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct03.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct04.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct05.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct06.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct07.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct08.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct09.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.qacct10.ClipText, 40, " "c, True))
            ' Each range group has a 2-digit field position, then an 8-character from value and an
            ' 8-character to value. The position comes from GetFieldPosition, called with the
            ' first two characters of the chosen field-name text.
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(Me.UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Me.UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))
        End With
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Keeps the pay range boxes to digits. It rejects any key outside ASCII 48–57 ("0" to "9") and
    ''' then allows backspace (8) again, so the backspace test must come after the range test. Text
    ''' that is pasted in does not pass through this check.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPayFrom.KeyPress, qtxtPayTo.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' The user security display runs first. Each combo then shows its preset when one exists, or
    ''' otherwise its first item.
    ''' </summary>
    Private Sub ucPCL300_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GetUsersec()
        If PCL300SB.SortByPreset <> "" Then
            ' A non-empty preset is matched against the combo items by SelectItemByString, which
            ' is not shown.
            SelectItemByString(qcboSortBy, PCL300SB.SortByPreset, True, True, -1)
        Else
            qcboSortBy.SelectedIndex = 0
        End If
        If PCL300SB.ExcludeOpenPayables <> "" Then
            SelectItemByString(qcboExclude, PCL300SB.ExcludeOpenPayables, True, True, -1)
        Else
            qcboExclude.SelectedIndex = 0
        End If
        ' The title has to be set before SetVisibleFields runs.
        UcSorts1.ReportTitle = "PCL300 Sorts Selection"
        UcSorts1.SetVisibleFields()
        ' Accounts are set up before the range drop-downs are loaded.
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
    End Sub
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    ''' <summary>
    ''' Tab titles update only when the tab changes, not when a field is edited. The handler expects
    ''' Sorts at tab index 1 and Accounts at tab index 2.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcSorts1.DefaultsChanged Then
            Me.tabSelections.TabPages(1).Text = "Sorts*"
        Else
            Me.tabSelections.TabPages(1).Text = "Sorts"
        End If
        If Me.UcAccountSelection1.DefaultsChanged Then
            Me.tabSelections.TabPages(2).Text = "Accounts*"
        Else
            Me.tabSelections.TabPages(2).Text = "Accounts"
        End If
    End Sub
#Region "Get Field Names and Positions"
    ''' <summary>
    ''' Any exception from the security display is caught and ignored, so Load still goes on to set
    ''' up the combos and child controls.
    ''' </summary>
    Private Sub GetUsersec()
        Try
            Call frmReport.DisplayUserSec(PCL300SB.UsersecString())
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Dim LookupNumber As String
End Class

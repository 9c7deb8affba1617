' Collects the criteria for the PCL510 report and packs them into one fixed-width request: a
' payable-number range, a report name, a date range and the account selections held in
' UcAccountSelection1. Send is Shared and works through the frmReport.PCL510 instance, calling its
' GetData for the 671-character body and putting a header in front of it. Load empties both dates
' and prepares the account control, and ClearField returns the panel to that state. The key filter
' keeps the two payable boxes to digits, and the tab handler marks the Accounts tab when the
' account defaults have changed.
Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPCL510
    ''' <summary>
    ''' Resets the panel to the state Load leaves it in: blank ranges, cleared dates and the
    ''' account selections back to their defaults.
    ''' </summary>
    Public Sub ClearField()
        ' ClearField leaves the tab label alone, so an asterisk on Accounts stays until the
        ' selected tab next changes.
        qtxtPayFrom.Clear()
        qtxtPayTo.Clear()
        qtxtReportName.Clear()
        qdatFrom.ClearDate()
        qdatTo.ClearDate()

        UcAccountSelection1.ClearFields()
    End Sub
    ''' <summary>
    ''' Because this method is Shared it has no Me, so the message is built from the
    ''' frmReport.PCL510 instance. PadLeft only pads and never truncates, so a longer user value
    ''' widens the header and shifts every later position.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' District, year and site are zero-filled on the left to 2, 2 and 4 characters, so a
        ' district of "5" goes out as "05".
        Dim strCo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strYr As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The program name is 30 characters including its trailing spaces; trimming them would
        ' shift every later header field.
        Dim strProgramName As String = "PCL510ST.!PJSCH.!PACT         "
        ' The sign-on block goes in as read from the settings with no padding, so its width
        ' depends on the stored value.
        Dim strUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' GetData is private but reachable because Send belongs to the same class; calling it on
        ' the frmReport instance means that panel's fields are the ones sent.
        Dim strData As String = frmReport.PCL510.GetData()
        ' The body is 6+6+30+1+6+6+400+216 = 671 characters, so the length field reads "0671".
        Dim strDatalen As String = CoreRoutines.GetFixedLengthString(strData.Length(), 4, "0"c, False)
        ' The header is the 30-character program name, 8 spaces, 2 for district, 4 for site, 2
        ' for year, the user block, then a 4-digit data length.
        msgSend = strProgramName & Space(8) & strCo & strSite & strYr & strUser & strDatalen & strData
    End Sub
    ''' <summary>
    ''' Appends the fields in a fixed order with fixed widths, which is the layout the receiving
    ''' program reads; adding, dropping or resizing a field changes both the body length and every
    ''' later position.
    ''' </summary>
    Private Function GetData() As String
        ' 2000 is only the starting capacity; the 671-character body fits without the builder
        ' growing.
        Dim sb As New StringBuilder(2000)
        With sb
            ' The blank test reads Me while the value reads frmReport.PCL510; they are the same
            ' box because Send calls GetData on that instance.
            If Trim(qtxtPayFrom.Text) <> "" Then
                ' A filled bound is zero-filled on the left to six digits, so 42 goes out as
                ' 000042.
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.qtxtPayFrom.Text, 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtxtPayTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.qtxtPayTo.Text, 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            ' The report name is space-filled to 30 characters, then one blank filler position
            ' follows before the dates.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.qtxtReportName.Text, 30, " "c, True))
            .Append(Space(1))
            ' Dates go out as MMddyy. A date that was not entered is sent as six blanks, so the
            ' field keeps its width either way.
            If isZeroDate(frmReport.PCL510.qdatFrom.DateOnScreen) Then
                .Append(Space(6))
            Else
                ' The MMddyy pattern always yields two digits each for month, day and year, so the
                ' fixed-length call has nothing to pad.
                .Append(CoreRoutines.GetFixedLengthString(Format(frmReport.PCL510.qdatFrom.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            End If
            If isZeroDate(frmReport.PCL510.qdatTo.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(CoreRoutines.GetFixedLengthString(Format(frmReport.PCL510.qdatTo.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            End If
            ' Ten 40-character account fields, 400 in all.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct01.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct02.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct03.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct04.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct05.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct06.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct07.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct08.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct09.ClipText, 40, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.qacct10.ClipText, 40, " "c, True))
            ' Each of the twelve range rows takes 18 characters: the position GetFieldPosition
            ' returns for the first two characters of the chosen field name, zero-filled to 2,
            ' then the from and to values space-filled to 8 each, so 12 × 18 gives the 216.
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))
            ' Rows 11 and 12 follow the same pattern; the number of rows is fixed here, not by how
            ' many the user filled, so an empty row still takes its 18 characters.
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(GetFieldPosition(Strings.Left(frmReport.PCL510.UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL510.UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))
        End With
        ' The body is returned without a length check; Send measures it to build the 4-digit
        ' length field.
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Rejects every key outside the digits 0 to 9 (codes 48 to 57), so a minus sign (45) or a
    ''' decimal point (46) never reaches the payable boxes.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPayFrom.KeyPress, qtxtPayTo.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' This test runs after the first, so Backspace (8), which the first test rejected, is let
        ' through again; swapping the two tests would block it.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Both dates start empty here, the same state ClearField restores.
    ''' </summary>
    Private Sub ucPCL510_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        ' The account setup runs before the range drop-downs are loaded.
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
    End Sub
    ''' <summary>
    ''' The label is refreshed only when the selected tab changes, so the asterisk reflects
    ''' DefaultsChanged at the last tab switch; TabPages(1) is the second page, so the control needs
    ''' at least two.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        If Me.UcAccountSelection1.DefaultsChanged Then
            Me.tabSelections.TabPages(1).Text = "Accounts*"
        Else
            Me.tabSelections.TabPages(1).Text = "Accounts"
        End If
    End Sub
End Class

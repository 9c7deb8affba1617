' Provides the POX602 report criteria panel and turns its inputs into a fixed-width request
' string. On load it fills the report-type list, resets every input and widens the drop-downs. The
' twenty PO boxes filter keystrokes to digits and are normalised to six characters when focus
' leaves them. Send builds a header from the user's DiNo, site and year values and a sign-on
' setting, then appends a four-character length and the body that GetData assembles from the panel
' reached through frmReport.POX602. The body's field positions are fixed, so changing any width or
' order moves every later value.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPOX602

    ''' <summary>
    ''' Order matters here: LoadReportTypes must bind the report-type list before ClearField sets
    ''' its SelectedIndex to 0, or that index would point into an empty list.
    ''' </summary>
    Private Sub ucPOX602_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadReportTypes()
        ClearField()
        SetDroppedWidths()
    End Sub
    ''' <summary>
    ''' Builds the body by position: a 30-character title, two 6-character dates, three 1-character
    ''' codes, then twenty 6-character PO slots, which comes to 165 characters when every field fits
    ''' its width. Blank dates and blank PO boxes become spaces so every later field keeps its
    ''' offset.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(2000)
        With sb
            .Append(CoreRoutines.GetFixedLengthString(frmReport.POX602.qtxtReportTitle.Text.Trim(), 30))
            ' "MMddyy" always yields six characters, for example month 7, day 4 gives "0704" plus
            ' the last two year digits. A zero date is replaced by six spaces instead.
            Dim sDate As String = Trim(CoreRoutines.GetFixedLengthString(Format(frmReport.POX602.qdatFrom.DateOnScreen.Date, "MMddyy"), 6))
            If isZeroDate(frmReport.POX602.qdatFrom.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(sDate)
            End If
            sDate = Trim(CoreRoutines.GetFixedLengthString(Format(frmReport.POX602.qdatTo.DateOnScreen.Date, "MMddyy"), 6))
            If isZeroDate(frmReport.POX602.qdatTo.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(sDate)
            End If
            ' Takes the bound value ("1", "2" or "3" from LoadReportTypes), not the description.
            ' Sort and Message below send the first character of their displayed text instead.
            .Append(Strings.Left(frmReport.POX602.qcboReportType.SelectedValue.ToString, 1))
            .Append(Strings.Left(frmReport.POX602.qcboSort.Text, 1))
            .Append(Strings.Left(frmReport.POX602.qcboMessage.Text, 1))
            ' Each PO slot is padded or cut to six characters with '0' (character 48) as filler.
            ' An empty box sends six spaces, so the twenty slots always total 120 characters.
            If Trim(qtbPO01.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO01.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO02.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO02.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO03.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO03.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO04.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO04.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO05.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO05.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO06.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO06.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO07.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO07.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO08.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO08.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO09.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO09.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO10.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO10.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO11.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO11.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO12.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO12.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO13.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO13.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO14.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO14.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO15.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO15.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO16.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO16.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO17.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO17.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO18.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO18.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO19.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO19.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO20.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.POX602.qtbPO20.Text), 6, ChrW(48), False))
            Else
                .Append(Space(6))
            End If

        End With
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Shared, so it reaches the panel through frmReport.POX602 rather than Me and hands the
    ''' request back through msgSend. The layout is the fixed program-option text, eight spaces,
    ''' DiNo padded to 2, site to 4, user year to 2, the COMMS/SIGNON setting as stored, a
    ''' 4-character body length, then the body.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sProgOption As String = "POX602ST.!PJSCH.!PACT         "
        Dim sDINO As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sUserYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sSecurityCode As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sMsg As String = TalnoLio.frmReport.POX602.GetData()
        ' The length counts only the body, not the header. For example, a 165-character body
        ' yields a four-character field built from 165 with '0' fill.
        Dim sMsgLen As String = CoreRoutines.GetFixedLengthString(sMsg.Length, 4, ChrW(48), False)
        msgSend = sProgOption & Space(8) & sDINO & sSite & sUserYear & sSecurityCode & sMsgLen & sMsg
    End Sub
    ''' <summary>
    ''' Appends to whatever dateStr already holds (ByRef), adding a two-digit month, a two-digit day
    ''' and either the full year or, for any yearlen other than 4, the last two year digits taken by
    ''' Substring(2, 2). For example, month 7, day 4 and yearlen 2 add "0704" and two year digits.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As Date,
                               ByRef dateStr As String,
                               Optional ByVal yearlen As Integer = 4)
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
        If yearlen = 4 Then
            dateStr = dateStr & myDate.Year.ToString
        Else
            dateStr = dateStr & myDate.Year.ToString.Substring(2, 2)
        End If
    End Sub
    ''' <summary>
    ''' Message defaults to its second entry, while report type and sort default to their first.
    ''' These indexes require the lists to hold items, so LoadReportTypes has to run first for the
    ''' report-type list.
    ''' </summary>
    Public Sub ClearField()
        qcboMessage.SelectedIndex = 1
        qcboReportType.SelectedIndex = 0
        qcboSort.SelectedIndex = 0
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qtbPO01.Clear()
        qtbPO02.Clear()
        qtbPO03.Clear()
        qtbPO04.Clear()
        qtbPO05.Clear()
        qtbPO06.Clear()
        qtbPO07.Clear()
        qtbPO08.Clear()
        qtbPO09.Clear()
        qtbPO10.Clear()
        qtbPO11.Clear()
        qtbPO12.Clear()
        qtbPO13.Clear()
        qtbPO14.Clear()
        qtbPO15.Clear()
        qtbPO16.Clear()
        qtbPO17.Clear()
        qtbPO18.Clear()
        qtbPO19.Clear()
        qtbPO20.Clear()
        qtxtReportTitle.Clear()
    End Sub
    Private Sub qtbPO01_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbPO01.GotFocus, _
        qtbPO06.GotFocus, qtbPO11.GotFocus, qtbPO16.GotFocus, qtbPO02.GotFocus, qtbPO07.GotFocus, qtbPO12.GotFocus, _
        qtbPO17.GotFocus, qtbPO03.GotFocus, qtbPO08.GotFocus, qtbPO13.GotFocus, qtbPO18.GotFocus, qtbPO04.GotFocus, _
        qtbPO09.GotFocus, qtbPO14.GotFocus, qtbPO19.GotFocus, qtbPO05.GotFocus, qtbPO10.GotFocus, qtbPO15.GotFocus, _
        qtbPO20.GotFocus
        ' Selecting all the text on entry lets a typed PO number replace the old one instead of
        ' being inserted into it.
        DirectCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Rejects every typed character outside '0' to '9' by marking it handled, then re-admits
    ''' backspace (code 8) so the user can still delete.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbPO01.KeyPress, _
        qtbPO06.KeyPress, qtbPO11.KeyPress, qtbPO16.KeyPress, qtbPO02.KeyPress, qtbPO07.KeyPress, qtbPO12.KeyPress, qtbPO17.KeyPress, _
        qtbPO03.KeyPress, qtbPO08.KeyPress, qtbPO13.KeyPress, qtbPO18.KeyPress, qtbPO04.KeyPress, qtbPO09.KeyPress, _
        qtbPO14.KeyPress, qtbPO19.KeyPress, qtbPO05.KeyPress, qtbPO10.KeyPress, qtbPO15.KeyPress, qtbPO20.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        'Allow BackSpaces
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub qtbPO01_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtbPO01.Validating, _
        qtbPO06.Validating, qtbPO11.Validating, qtbPO16.Validating, qtbPO02.Validating, qtbPO07.Validating, qtbPO12.Validating, _
        qtbPO17.Validating, qtbPO03.Validating, qtbPO08.Validating, qtbPO13.Validating, qtbPO18.Validating, qtbPO04.Validating, _
        qtbPO09.Validating, qtbPO14.Validating, qtbPO19.Validating, qtbPO05.Validating, qtbPO10.Validating, qtbPO15.Validating, _
        qtbPO20.Validating
        ' On leaving a PO box, whitespace-only text becomes empty, and anything else is fixed at
        ' six characters with '0' filler, matching the format GetData sends.
        Dim myTB As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If myTB IsNot Nothing Then
            If myTB.Text.Trim = "" Then
                myTB.Text = ""
            Else
                myTB.Text = CoreRoutines.GetFixedLengthString(myTB.Text.Trim, 6, ChrW(48), False)
            End If
        End If
    End Sub

    Private Sub SetDroppedWidths()
        SetDroppedWidth(qcboMessage, True)
        SetDroppedWidth(qcboReportType, True)
        SetDroppedWidth(qcboSort, True)
    End Sub
    ''' <summary>
    ''' Builds a three-row Value/Description table and binds it to qcboReportType. Rows 1 and 2 show
    ''' a dollar threshold read from the user's security record. Any exception leaves the list
    ''' unbound.
    ''' </summary>
    Private Sub LoadReportTypes()
        Try
            Dim sDesc As String
            Dim sValue As String
            Dim returnTable As DataTable = New DataTable("POX602Table")
            Dim returnRow As DataRow
            returnTable.Columns.Add("Value", Type.GetType("System.String"))
            returnTable.Columns.Add("Description", Type.GetType("System.String"))

            ' Fallback threshold, used when the security lookup fails or its first eight
            ' characters are not a whole number.
            Dim userSecBoard As String = "1000"
            'Get at USERSEC field 1,70
            Dim sRet As String = Space(60)
            Try
                ' PadRight(60) guarantees Mid(sRet, 1, 8) has eight characters to read. If the
                ' call throws, sRet stays as 60 spaces, which is not numeric, so the 1000 default
                ' stands.
                sRet = TELTANORClass.ProcessRequestForUSERSEC("POX602", 1, 70).PadRight(60)
            Catch ex As Exception
            End Try
            Dim sUserSec As Integer
            ' IsNumeric accepts values such as decimals that Integer.TryParse rejects, so both
            ' checks must pass. For example, "00025000" becomes 25000 and the label reads
            ' "$25000".
            If IsNumeric(Mid(sRet, 1, 8)) Then
                If Integer.TryParse(Mid(sRet, 1, 8), sUserSec) Then
                    userSecBoard = Format(sUserSec, "#######0")
                End If
            End If

            sValue = "1"
            sDesc = "1 - Board (PO's >= $" & userSecBoard & ")"
            returnRow = returnTable.NewRow()
            returnRow("Value") = sValue
            returnRow("Description") = sDesc
            returnTable.Rows.Add(returnRow)

            sValue = "2"
            sDesc = "2 - Purchasing (PO's < $" & userSecBoard & ")"
            returnRow = returnTable.NewRow()
            returnRow("Value") = sValue
            returnRow("Description") = sDesc
            returnTable.Rows.Add(returnRow)

            sValue = "3"
            sDesc = "3 - Both (All PO's)"
            returnRow = returnTable.NewRow()
            returnRow("Value") = sValue
            returnRow("Description") = sDesc
            returnTable.Rows.Add(returnRow)
            With qcboReportType
                .Clear()
                .DataSource = returnTable
                .DisplayMember = "Description"
                .ValueMember = "Value"
            End With
        Catch ex As Exception
        End Try
    End Sub
End Class

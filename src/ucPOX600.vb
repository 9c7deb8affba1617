' Builds the fixed-width criteria message for the POX600 request and keeps its twenty qtbPO boxes
' limited to digits. Load resets every field through ClearField and then sets the combo drop
' widths, while the focus, key-press and validating handlers shape each qtbPO box as it is edited.
' Send, which is Shared, calls GetData on the frmReport.POX600 instance to lay out the title, date
' range, sort and message choices and the twenty qtbPO values. It then puts a report ID, user
' fields, the sign-on account and a length in front of that block. All values come from
' frmReport.POX600, so that instance must exist and be filled before Send runs.
Imports System.ComponentModel
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPOX600

    ''' <summary>
    ''' Runs once when the control loads: ClearField resets the combos, dates and boxes, and only
    ''' then are the drop widths set.
    ''' </summary>
    Private Sub ucPOX600_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ClearField()
        SetDroppedWidths()
    End Sub

    ''' <summary>
    ''' Returns the criteria block that Send measures and wraps. When every part fills its width,
    ''' the block is 30 title characters, 6 FROM, 6 TO, 1 sort, 1 message and 20 qtbPO slots of 6,
    ''' which is 164 characters. A combo with empty text adds nothing and shifts every later field
    ''' left by one.
    ''' </summary>
    Private Function GetData() As String
        Dim s As New Text.StringBuilder(2000)
        Dim tempDate As String

        With s
            .Append(GetFixedLengthString(frmReport.POX600.qtxtReportTitle.Text, 30, " "c, True))
            'date entered range
            tempDate = Trim(GetFixedLengthString(Format(frmReport.POX600.qdatFrom.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            ' An empty date still takes its six-character slot as spaces, so the TO date and every
            ' later field stay at fixed offsets.
            If (isZeroDate(frmReport.POX600.qdatFrom.DateOnScreen)) Then
                .Append(Space(6))                                               'for empty FROM date
            Else
                .Append(tempDate)
            End If
            tempDate = Trim(GetFixedLengthString(Format(frmReport.POX600.qdatTo.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            If (isZeroDate(frmReport.POX600.qdatTo.DateOnScreen)) Then
                .Append(Space(6))                                               'for empty TO date                
            Else
                .Append(tempDate)
            End If

            ' Only the first character of each combo's text is sent.
            .Append(Strings.Left(frmReport.POX600.qcboSort.Text, 1))
            .Append(Strings.Left(frmReport.POX600.qcboMessage.Text, 1))

            ' All 20 slots follow this pattern. The emptiness test reads this control's own box,
            ' but the value sent comes from frmReport.POX600's box, trimmed and passed to
            ' GetFixedLengthString at width 6 with '0' fill. A blank box sends six spaces, so slot
            ' n always starts at the same offset.
            If Trim(qtbPO01.Text) <> "" Then         '1
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO01.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))    'for empty nos.
            End If
            If Trim(qtbPO02.Text) <> "" Then         '2
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO02.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO03.Text) <> "" Then         '3
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO03.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO04.Text) <> "" Then         '4
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO04.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO05.Text) <> "" Then         '5
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO05.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO06.Text) <> "" Then         '6
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO06.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO07.Text) <> "" Then         '7
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO07.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO08.Text) <> "" Then         '8
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO08.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO09.Text) <> "" Then         '9
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO09.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO10.Text) <> "" Then         '10
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO10.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO11.Text) <> "" Then         '11
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO11.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO12.Text) <> "" Then         '12
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO12.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO13.Text) <> "" Then         '13
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO13.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO14.Text) <> "" Then         '14
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO14.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO15.Text) <> "" Then         '15
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO15.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO16.Text) <> "" Then         '16
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO16.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO17.Text) <> "" Then         '17
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO17.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO18.Text) <> "" Then         '18
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO18.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO19.Text) <> "" Then         '19
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO19.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
            If Trim(qtbPO20.Text) <> "" Then         '20
                .Append(GetFixedLengthString(frmReport.POX600.qtbPO20.Text.Trim(), 6, "0"c, False))
            Else
                .Append(Space(6))
            End If
        End With
        Return s.ToString
    End Function
    ''' <summary>
    ''' The message goes back through msgSend rather than as a return value. It is laid out as the
    ''' report ID literal, 8 spaces, DI number, site, year, the COMMS/SIGNON setting (read with ""
    ''' as the default argument), the criteria length, and then the criteria.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msg As String
        Dim userDiNumber As String
        Dim userOldSite As String
        Dim userYr As String
        Dim reportID = "POX600ST.!PJSCH.!PACT         "

        ' PadLeft only widens a value, so DI number 7 becomes 07 and site 12 becomes 0012. A
        ' longer value is kept whole and pushes every later field to the right.
        userDiNumber = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        userOldSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        userYr = TELTANORClass.UserYear.PadLeft(2, "0"c)

        ' The account is not padded or cut, so its width is whatever the setting holds.
        Dim UserAccount = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim Message = frmReport.POX600.GetData
        ' The length comes from the same string appended right after it, so it always describes
        ' those exact characters; it is passed to GetFixedLengthString at width 4 with '0' fill.
        Dim messageLen = GetFixedLengthString(Message.Length, 4, "0"c, False)
        msg = reportID & Space(8) & userDiNumber & userOldSite & userYr & UserAccount & messageLen & Message
        msgSend = msg
    End Sub
    ''' <summary>
    ''' This appends to dateStr and does not replace it. Month and day are each zero-padded to two
    ''' digits, then the year is added as four digits when yearlen is 4, or as its third and fourth
    ''' characters for any other value. For 4 July 2023 with yearlen 2, an empty dateStr becomes
    ''' 070423.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As Date, ByRef dateStr As String, Optional ByVal yearlen As Integer = 4)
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
    ''' This resets the panel on frmReport.POX600: the message combo to its second item, the sort
    ''' combo to its first, both dates, all 20 qtbPO boxes and the title. The two SelectedIndex
    ''' settings need the combos to hold at least two items and one item.
    ''' </summary>
    Public Sub ClearField()
        With frmReport.POX600
            .qcboMessage.SelectedIndex = 1
            .qcboSort.SelectedIndex = 0
            .qdatFrom.ClearDate()
            .qdatTo.ClearDate()
            .qtbPO01.Clear()
            .qtbPO02.Clear()
            .qtbPO03.Clear()
            .qtbPO04.Clear()
            .qtbPO05.Clear()
            .qtbPO06.Clear()
            .qtbPO07.Clear()
            .qtbPO08.Clear()
            .qtbPO09.Clear()
            .qtbPO10.Clear()
            .qtbPO11.Clear()
            .qtbPO12.Clear()
            .qtbPO13.Clear()
            .qtbPO14.Clear()
            .qtbPO15.Clear()
            .qtbPO16.Clear()
            .qtbPO17.Clear()
            .qtbPO18.Clear()
            .qtbPO19.Clear()
            .qtbPO20.Clear()
            .qtxtReportTitle.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Selecting all the text on focus lets a newly typed number replace the old padded value
    ''' instead of being added to it. The handler serves all 20 boxes, and CType throws if sender is
    ''' not a TELTANORTextBox.
    ''' </summary>
    Private Sub qtbPO01_GotFocus(sender As Object, e As EventArgs) Handles qtbPO01.GotFocus, _
                qtbPO02.GotFocus, qtbPO03.GotFocus, qtbPO04.GotFocus, qtbPO05.GotFocus, qtbPO06.GotFocus, qtbPO07.GotFocus, qtbPO08.GotFocus, qtbPO09.GotFocus, _
                qtbPO10.GotFocus, qtbPO11.GotFocus, qtbPO12.GotFocus, qtbPO13.GotFocus, qtbPO14.GotFocus, qtbPO15.GotFocus, qtbPO16.GotFocus, qtbPO17.GotFocus, _
                qtbPO18.GotFocus, qtbPO19.GotFocus, qtbPO20.GotFocus
        Dim b As TELTANORTextBox = CType(sender, TELTANORTextBox)
        b.SelectAll()
    End Sub

    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs) Handles qtbPO01.KeyPress, _
                qtbPO02.KeyPress, qtbPO03.KeyPress, qtbPO04.KeyPress, qtbPO05.KeyPress, qtbPO06.KeyPress, qtbPO07.KeyPress, qtbPO08.KeyPress, qtbPO09.KeyPress, _
                qtbPO10.KeyPress, qtbPO11.KeyPress, qtbPO12.KeyPress, qtbPO13.KeyPress, qtbPO14.KeyPress, qtbPO15.KeyPress, qtbPO16.KeyPress, qtbPO17.KeyPress, _
                qtbPO18.KeyPress, qtbPO19.KeyPress, qtbPO20.KeyPress
        ' Any character outside codes 48 to 57 ('0' to '9') is swallowed, including control
        ' characters such as the one Ctrl+V sends, so typing only adds digits.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (code 8) falls in the range rejected above, so this check must come after that
        ' one to let it through.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub qtbPO01_Validating(sender As Object, e As CancelEventArgs) Handles qtbPO01.Validating, _
                qtbPO02.Validating, qtbPO03.Validating, qtbPO04.Validating, qtbPO05.Validating, qtbPO06.Validating, qtbPO07.Validating, qtbPO08.Validating, _
                qtbPO09.Validating, qtbPO10.Validating, qtbPO11.Validating, qtbPO12.Validating, qtbPO13.Validating, qtbPO14.Validating, qtbPO15.Validating, qtbPO16.Validating, _
                qtbPO17.Validating, qtbPO18.Validating, qtbPO19.Validating, qtbPO20.Validating
        ' TryCast makes the handler skip any other sender without error. e.Cancel is never set, so
        ' focus can always leave the box.
        Dim b As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If b IsNot Nothing Then
            ' Whitespace-only input becomes truly empty, and GetData then sends it as six spaces.
            If b.Text.Trim = "" Then
                b.Text = ""
            Else
                ' This reformats the box with the same width and fill that GetData uses, so the
                ' box shows the form that will be sent.
                b.Text = GetFixedLengthString(b.Text.Trim, 6, "0"c, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes both combos to SetDroppedWidth with True; Load calls it after ClearField.
    ''' </summary>
    Private Sub SetDroppedWidths()
        SetDroppedWidth(qcboMessage, True)
        SetDroppedWidth(qcboSort, True)
    End Sub
End Class

Public Class ucPV0100
    Private Sub ucPV0100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        qtxtReportTitle.Clear()
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qtxtPVFrom.Clear()
        qtxtPVTo.Clear()
        ' Index 0 makes sort code 1 and batch status A the defaults.
        qcboSort.SelectedIndex = 0
        qcboBatch.SelectedIndex = 0
        qtxtBatchFrom.Clear()
        qtxtBatchTo.Clear()

    End Sub
    Private Function GetData() As String
        Dim msgSend As Text.StringBuilder = New Text.StringBuilder(2000)
        Dim strTemp As String

        ' The request is fixed-width with no separators: title 30, from date 6, to date 6, PV from
        ' 6, PV to 6, sort 1, batch status 1, batch from 4, batch to 4, for 64 characters in all.
        ' Changing any width shifts every later field.
        With msgSend
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PV0100.qtxtReportTitle.Text, 30, " "c, True))    'Title

            strTemp = Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(frmReport.PV0100.qdatFrom.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            ' A date that formats as 123199 goes out as six spaces.
            If strTemp = "123199" Then
                .Append(Space(6))
            Else
                .Append(strTemp) 'From Date
            End If

            strTemp = Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(frmReport.PV0100.qdatTo.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            If strTemp = "123199" Then
                .Append(Space(6))
            Else
                .Append(strTemp)  'To Date
            End If

            ' A blank bound goes out as spaces, not zeros, so it stays distinct from a zero-filled
            ' number such as 000042.
            If Trim(qtxtPVFrom.Text) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PV0100.qtxtPVFrom.Text, 6, "0"c, False))  '  From PV #
            Else
                .Append(Space(6))
            End If

            If Trim(qtxtPVTo.Text) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PV0100.qtxtPVTo.Text, 6, "0"c, False))  '  To PV #
            Else
                .Append(Space(6))
            End If

            ' Only the first character of the combo text is sent, so each item must keep its
            ' leading code (1 to 5, or A, C, H, R, P).
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PV0100.qcboSort.Text, 1), 1, " "c, True))  '  sort
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PV0100.qcboBatch.Text, 1), 1, " "c, True))  '  batch status

            If Trim(qtxtBatchFrom.Text) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PV0100.qtxtBatchFrom.Text, 4, "0"c, False)) ' From Batch#
            Else
                .Append(Space(4))
            End If

            If Trim(qtxtBatchTo.Text) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PV0100.qtxtBatchTo.Text, 4, "0"c, False)) ' To Batch#
            Else
                .Append(Space(4))
            End If
        End With

        Return msgSend.ToString

    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        'This builds a message to send to the mainframe.  Data is sent in the following order:
        '   1. server call (PV0100ST.!PJSCH.!PACT         )
        '   2. pre-header (8 spaces)
        '   3. userID + siteID + year                          (8 bytes, char)
        '   4. account variables (loginID/password/subacct#/P) (26 bytes, char)
        '   5. length of data variables                        (4 bytes, char)
        '   6. data variables (title, date range, PV #s, sort, batch status and batch# range)

        Dim userID As String
        Dim year As String
        Dim siteID As String
        Dim pgm As String
        Dim acct As String
        Dim dataLen As String
        Dim data As String
        ' PadLeft only widens, so user, site and year must already fit 2, 4 and 2 characters or
        ' every later field moves.
        userID = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        year = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        siteID = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        pgm = "PV0100ST.!PJSCH.!PACT         "
        acct = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Send is Shared, so it reads the panel through frmReport.PV0100.
        data = frmReport.PV0100.GetData
        ' The data length goes out as four zero-filled digits, so 64 characters gives 0064.
        dataLen = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)
        msgSend = pgm & Space(8) & userID & siteID & year & acct & dataLen & data

    End Sub
    Public Sub ClearField()
        'This sub blanks out any user-entered data on the screen.  It is called from the
        'Clear button event in case the user changes his mind on entered data.
        qtxtReportTitle.Clear()
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qtxtPVFrom.Clear()
        qtxtPVTo.Clear()
        qcboSort.SelectedIndex = 0
        qcboBatch.SelectedIndex = 0
        qtxtBatchFrom.Clear()
        qtxtBatchTo.Clear()
    End Sub
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPVFrom.KeyPress, qtxtPVTo.KeyPress, qtxtBatchFrom.KeyPress, _
    qtxtBatchTo.KeyPress

        ' Only digits and backspace (code 8) get through. The backspace test comes second so it
        ' overrides the first.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

End Class

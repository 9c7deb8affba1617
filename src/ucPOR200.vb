''' <summary>
''' A report-request panel that fills buyer and commodity combo boxes from server lookups, resets
''' the filters and turns the chosen options into a fixed-width request string. On load the combos
''' are filled before ClearField runs, so its selection resets act on populated lists. GetData
''' builds the body from the frmReport.POR200 instance's controls, and the shared Send wraps that
''' body in a header of message ID, user division, site, fiscal year, sign-on setting and a
''' four-digit body length. Each field's width is fixed, so the string layout depends on the order
''' of the Append calls.
''' </summary>
Public Class ucPOR200
    Private Sub ucPOR200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both lookups run before ClearField and SetDroppedWidths, because the resets and width
        ' settings need the combo items already in place.
        GetMyBuyerCodes()
        GetMyCommodityCodes()
        LoadDates()
        ClearField()
        SetDroppedWidths()
        ' Clears the main form's status text and closes the progress display once the panel has
        ' finished loading.
        _frmMain.DisplayStatus("")
        TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
    End Sub


    ''' <summary>
    ''' Returns the request body with this layout: fiscal year, a 30-character title, two
    ''' 10-character dates, ten 12-character commodity codes, five 4-character buyer codes, then one
    ''' sort character and one format character. With the six characters of every field after the
    ''' fiscal year filled, the body is its length plus 192.
    ''' </summary>
    Private Function GetData() As String
        Dim tmpCmtCode As String = ""
        Dim tmpcbldate As String
        Dim msg As New System.Text.StringBuilder(2000)

        With msg
            'Fiscal Yr
            .Append(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)

            'Report Title
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.POR200.qtxtReportTitle.Text, 30, " ", True))

            'Date Range
            tmpcbldate = Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(frmReport.POR200.qdatFrom.DateOnScreen.Date, "MMddyy"), 6, " ", True))
            ' A zero date becomes ten spaces, keeping the field width. Otherwise the six MMddyy
            ' characters are padded to 10, so the field holds six date characters and four spaces.
            If isZeroDate(frmReport.POR200.qdatFrom.DateOnScreen) Then
                .Append(Space(10))
            Else
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpcbldate, 10, " ", True))
            End If

            tmpcbldate = Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(frmReport.POR200.qdatTo.DateOnScreen.Date, "MMddyy"), 6, " ", True))
            If isZeroDate(frmReport.POR200.qdatTo.DateOnScreen) Then
                .Append(Space(10))
            Else
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpcbldate, 10, " ", True))
            End If

            'Commodities
            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode1)
            ' An unselected or blank commodity still uses 12 spaces, so the later fields keep
            ' their offsets whatever the user picks.
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode2)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode3)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode4)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode5)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode6)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode7)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode8)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode9)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            tmpCmtCode = GetCommodityCodeFromCombo(frmReport.POR200.qcboCommodityCode10)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 12, " ", True))
            Else
                .Append(Space(12))
            End If

            'Buyer Codes
            tmpCmtCode = GetBuyerCodeFromCombo(frmReport.POR200.qcboBuyerCode1)
            ' Buyer codes use 4-character fields, so five buyers take 20 characters, compared with
            ' 120 for the ten commodity fields.
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 4, " ", True))
            Else
                .Append(Space(4))
            End If

            tmpCmtCode = GetBuyerCodeFromCombo(frmReport.POR200.qcboBuyerCode2)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 4, " ", True))
            Else
                .Append(Space(4))
            End If

            tmpCmtCode = GetBuyerCodeFromCombo(frmReport.POR200.qcboBuyerCode3)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 4, " ", True))
            Else
                .Append(Space(4))
            End If
            tmpCmtCode = GetBuyerCodeFromCombo(frmReport.POR200.qcboBuyerCode4)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 4, " ", True))
            Else
                .Append(Space(4))
            End If
            tmpCmtCode = GetBuyerCodeFromCombo(frmReport.POR200.qcboBuyerCode5)
            If Trim(tmpCmtCode) <> "" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpCmtCode, 4, " ", True))
            Else
                .Append(Space(4))
            End If

            'Sort
            .Append(Strings.Left(frmReport.POR200.qcboSort.Text, 1))

            'Report Format
            .Append(Strings.Left(frmReport.POR200.qcboReportFormat.Text, 1))

        End With

        ' The builder's starting capacity of 2000 only presizes the buffer and does not limit the
        ' length.
        Return msg.ToString
    End Function

    ''' <summary>
    ''' Writes the full message into msgSend through the ByRef parameter and returns nothing.
    ''' Because the method is shared, it reads its body from the frmReport.POR200 instance, not from
    ''' the instance it is called on, so that form and its controls must exist.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msgID As String
        Dim diNo As String
        Dim site As String
        Dim fiscalYear As String
        Dim acctID As String
        Dim msgText As String
        Dim msgLen As String

        msgID = "POR200ST.!PJSCH.!PACT         "
        ' PadLeft only adds leading zeros and never shortens, so a division of "5" becomes "05"
        ' but a longer value keeps its length and shifts every later header field.
        diNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        site = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
        fiscalYear = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
        acctID = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        msgText = frmReport.POR200.GetData
        ' The four-character, zero-filled length lets the receiver find the end of the body, so
        ' this length must be taken from the same string that is appended below.
        msgLen = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(msgText.Length, 4, "0", False)

        ' The header parts follow a fixed order: the message ID, eight spaces, division (2), site
        ' (4), fiscal year (2), the sign-on value, the length (4) and then the body.
        msgSend = msgID & Space(8) & diNo & site & fiscalYear & acctID & msgLen & msgText
    End Sub

    ''' <summary>
    ''' Appends to whatever dateStr already holds; it does not replace it. The month and day are
    ''' each zero-padded to two digits, so a month of 7 becomes "07". The year follows with all four
    ''' digits, or with its last two when yearlen is anything other than 4.
    ''' </summary>
    Private Shared Sub GetDate(myDate As Date, ByRef dateStr As String, Optional yearlen As Integer = 4)
        If (myDate.Month.ToString.Length < 2) Then
            dateStr = dateStr & "0" + myDate.Month.ToString()
        Else
            dateStr = dateStr & myDate.Month.ToString()
        End If

        If (myDate.Day.ToString.Length < 2) Then
            dateStr = dateStr & "0" + myDate.Day.ToString()
        Else
            dateStr = dateStr & myDate.Day.ToString()
        End If

        If yearlen = 4 Then
            dateStr = dateStr & myDate.Year.ToString()
        Else
            dateStr = dateStr & myDate.Year.ToString.Substring(2, 2)
        End If
    End Sub

    ''' <summary>
    ''' Resets the panel's filters on the frmReport.POR200 instance. It reloads the fiscal-year
    ''' dates, selects the first entry in the format and sort combos, so each needs at least one
    ''' item, and clears every buyer and commodity selection to -1, meaning no item is selected.
    ''' </summary>
    Public Sub ClearField()
        With frmReport.POR200
            LoadDates()
            .qcboReportFormat.SelectedIndex = 0
            .qcboSort.SelectedIndex = 0

            .qcboBuyerCode1.SelectedIndex = -1
            .qcboBuyerCode2.SelectedIndex = -1
            .qcboBuyerCode3.SelectedIndex = -1
            .qcboBuyerCode4.SelectedIndex = -1
            .qcboBuyerCode5.SelectedIndex = -1

            .qcboCommodityCode1.SelectedIndex = -1
            .qcboCommodityCode2.SelectedIndex = -1
            .qcboCommodityCode3.SelectedIndex = -1
            .qcboCommodityCode4.SelectedIndex = -1
            .qcboCommodityCode5.SelectedIndex = -1
            .qcboCommodityCode6.SelectedIndex = -1
            .qcboCommodityCode7.SelectedIndex = -1
            .qcboCommodityCode8.SelectedIndex = -1
            .qcboCommodityCode9.SelectedIndex = -1
            .qcboCommodityCode10.SelectedIndex = -1
            .qtxtReportTitle.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Allows only the digits 0 to 9, which are character codes 48 to 57. The first check also
    ''' blocks backspace (code 8), so the second check must come after it to let backspace through.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub GetMyBuyerCodes()
        Dim lResult As TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem
        Dim myArray As GlobalServerCalls.BuyerCode()

        myArray = GlobalServerCalls.GetBuyerCodes(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)

        ' A blank entry is added first so each combo offers an empty choice. The same list item
        ' object is shared by all five buyer combos, both for this entry and for each buyer in the
        ' loop.
        lResult = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(" ", New GlobalServerCalls.BuyerCode())
        Me.qcboBuyerCode1.AddItem(lResult)
        Me.qcboBuyerCode2.AddItem(lResult)
        Me.qcboBuyerCode3.AddItem(lResult)
        Me.qcboBuyerCode4.AddItem(lResult)
        Me.qcboBuyerCode5.AddItem(lResult)

        For Each oneItem As GlobalServerCalls.BuyerCode In myArray
            ' Each entry shows the buyer's bn value and name joined by " - ", and the BuyerCode
            ' record is kept as the item's value.
            lResult = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(oneItem.bn & " - " & oneItem.BuyerName, oneItem)
            Me.qcboBuyerCode1.AddItem(lResult)
            Me.qcboBuyerCode2.AddItem(lResult)
            Me.qcboBuyerCode3.AddItem(lResult)
            Me.qcboBuyerCode4.AddItem(lResult)
            Me.qcboBuyerCode5.AddItem(lResult)
        Next
        ' The final False argument is passed for the server-filled lists, while SetDroppedWidths
        ' passes True for the sort and format combos.
        SetDroppedWidth(qcboBuyerCode1, False)
        SetDroppedWidth(qcboBuyerCode2, False)
        SetDroppedWidth(qcboBuyerCode3, False)
        SetDroppedWidth(qcboBuyerCode4, False)
        SetDroppedWidth(qcboBuyerCode5, False)
    End Sub

    Private Sub GetMyCommodityCodes()
        Dim lResult As TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem
        Dim myArray As TELTANORSystem.Databases.GLDSYS.M_COMMODITY()

        myArray = GlobalServerCalls.GetCommodityCodes(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)

        ' As with buyers, the blank commodity entry comes first and holds an M_COMMODITY built
        ' with an empty code, giving each of the ten combos a "none" choice.
        lResult = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(" ", New TELTANORSystem.Databases.GLDSYS.M_COMMODITY(""))
        Me.qcboCommodityCode1.AddItem(lResult)
        Me.qcboCommodityCode2.AddItem(lResult)
        Me.qcboCommodityCode3.AddItem(lResult)
        Me.qcboCommodityCode4.AddItem(lResult)
        Me.qcboCommodityCode5.AddItem(lResult)
        Me.qcboCommodityCode6.AddItem(lResult)
        Me.qcboCommodityCode7.AddItem(lResult)
        Me.qcboCommodityCode8.AddItem(lResult)
        Me.qcboCommodityCode9.AddItem(lResult)
        Me.qcboCommodityCode10.AddItem(lResult)

        For Each oneItem As TELTANORSystem.Databases.GLDSYS.M_COMMODITY In myArray
            ' Each entry shows the commodity's code and name joined by " - ", and the record
            ' itself is stored as the item's value.
            lResult = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(oneItem.CmtCode & " - " & oneItem.CmtName, oneItem)
            Me.qcboCommodityCode1.AddItem(lResult)
            Me.qcboCommodityCode2.AddItem(lResult)
            Me.qcboCommodityCode3.AddItem(lResult)
            Me.qcboCommodityCode4.AddItem(lResult)
            Me.qcboCommodityCode5.AddItem(lResult)
            Me.qcboCommodityCode6.AddItem(lResult)
            Me.qcboCommodityCode7.AddItem(lResult)
            Me.qcboCommodityCode8.AddItem(lResult)
            Me.qcboCommodityCode9.AddItem(lResult)
            Me.qcboCommodityCode10.AddItem(lResult)
        Next
        SetDroppedWidth(qcboCommodityCode1, False)
        SetDroppedWidth(qcboCommodityCode2, False)
        SetDroppedWidth(qcboCommodityCode3, False)
        SetDroppedWidth(qcboCommodityCode4, False)
        SetDroppedWidth(qcboCommodityCode5, False)
        SetDroppedWidth(qcboCommodityCode6, False)
        SetDroppedWidth(qcboCommodityCode7, False)
        SetDroppedWidth(qcboCommodityCode8, False)
        SetDroppedWidth(qcboCommodityCode9, False)
        SetDroppedWidth(qcboCommodityCode10, False)
    End Sub

    ''' <summary>
    ''' Sets the date range to the current fiscal year's start and end dates in
    ''' Declarations.APPDateCurFY. Both Load and ClearField call this, so a reset always brings back
    ''' the fiscal-year range.
    ''' </summary>
    Private Sub LoadDates()
        With Declarations.APPDateCurFY
            Me.qdatFrom.Value = .fy_date_beg
            Me.qdatTo.Value = .fy_date_end
        End With
    End Sub

    ''' <summary>
    ''' Only the sort and format combos get the True flag; the buyer and commodity combos are set
    ''' while they are being filled.
    ''' </summary>
    Private Sub SetDroppedWidths()
        SetDroppedWidth(qcboReportFormat, True)
        SetDroppedWidth(qcboSort, True)
    End Sub
End Class

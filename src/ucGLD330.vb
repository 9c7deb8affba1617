' Collects the GLD330 report selections and packs them into one fixed-width request string for the
' server. On load it sets up the sort control, defaults the option combos, sets the dates to the
' current fiscal year, fills the control-file grid, finds the column field position and applies
' user security. Security decides the district mode in _MultiDist, which GetData reads later. Send
' wraps GetData's result in a header made from the user's district, site, year and sign-on
' setting, plus a four-digit length. Send and GetData read the controls through frmReport.GLD330,
' so that instance must be loaded first.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.Databases.GLDSYS

Public Class ucGLD330

    ''' <summary>
    ''' 1-based position of the division field in the district's account layout, or "0" when no
    ''' field applies; GetColFieldInfo sets it and GetData sends it as the last two characters.
    ''' </summary>
    Private _ColFieldPos As String
    ''' <summary>
    ''' Fund field mnemonic and short name joined by " - ", shown as the fixed first sort.
    ''' </summary>
    Private _FundText As String
    ''' <summary>
    ''' Set by HandleUserSec: True makes GetData take the district string from UcDistricts1 and lets
    ''' the tab handler mark the Districts page; False makes it use GetDistString.
    ''' </summary>
    Private _MultiDist As Boolean = False
    ''' <summary>
    ''' Security value for GLD330SB; its second character picks the district mode, with " 0" as the
    ''' default.
    ''' </summary>
    Private _UserSec As String

#Region "Process Control File"

    ''' <summary>
    ''' Tries Resource, then SubfundLoc, then Program from the district record, and the first whose
    ''' text is neither empty nor "0" wins; e.g. Resource 0 and SubfundLoc 3 give _ColFieldPos "3"
    ''' and show the name of field id AcFieldId(2).
    ''' </summary>
    Private Sub GetColFieldInfo()

        Dim DivPos As String

        'Get Division Position from District File
        DivPos = objDistrict.Resource.ToString
        If (DivPos = CStr("")) OrElse (DivPos = CStr("0")) Then
            DivPos = objDistrict.SubfundLoc.ToString
        End If
        If (DivPos = CStr("")) OrElse (DivPos = CStr("0")) Then
            DivPos = objDistrict.Program.ToString
        End If
        If (DivPos = CStr("")) OrElse (DivPos = CStr("0")) Then
            _ColFieldPos = "0"
        Else
            _ColFieldPos = DivPos
            ' The position is 1-based while AcFieldId is indexed from 0, hence the minus one.
            qtxtColFields.Text = GetFieldName(objDistrict.AcFieldId(CInt(DivPos) - 1))
        End If

    End Sub
#End Region

#Region "Load Form and Get Data"

    ''' <summary>
    ''' Order matters: GetControlFiles fills the grid whose current row GetData reads, and
    ''' HandleUserSec must run so that _MultiDist and the district combo are ready before GetData.
    ''' </summary>
    Private Sub ucGLD330_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim objFM As TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER

        UcSorts1.BalSheetOnly = True
        UcSorts1.ShowRollups = True
        UcSorts1.ReportTitle = "GLD330 Sorts/Rollups Selection"
        UcSorts1.HasFundAsDef = True
        UcSorts1.SetVisibleFields()

        ' FundLoc is 1-based, so subtracting one gives the field id index whose field master entry
        ' labels the fund sort.
        objFM = dctMFieldMaster(objDistrict.AcFieldId(objDistrict.FundLoc - 1))
        _FundText = Trim(objFM.FieldMnemonic) & " - " & Trim(objFM.FieldNameShort)
        UcSorts1.qtxtSort01.Text = _FundText
        UcSorts1.PopRollups()

        ' These defaults match ClearField, where Apply Ref Vals also starts on its second item.
        qcboInclTrans.SelectedIndex = 0
        qcboApplyRefVals.SelectedIndex = 1
        qcboCreateOutput.SelectedIndex = 0
        qcboPrintDailyBals.SelectedIndex = 0
        qcboPrintResCols.SelectedIndex = 0
        qcboShowPennies.SelectedIndex = 0

        ' Each picker is cleared before the current fiscal year's begin and end dates are
        ' assigned.
        qdatFromDate.ClearDate()
        qdatToDate.ClearDate()
        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end

        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()

        ' Lets pending UI messages run before the control-file server call.
        Application.DoEvents()

        GetControlFiles()

        GetColFieldInfo()

        'Set up user security for column selection
        HandleUserSec()

        ' A focus failure is ignored so loading still completes.
        Try
            qdatFromDate.Focus()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds the request body, one fixed-width piece per Append, with each piece's field number in
    ''' its trailing comment. The receiver finds fields by offset, so changing any width or order
    ''' shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim msgTemp As New Text.StringBuilder(2000)
        Dim strDate As String

        With msgTemp

            'Process Page 1
            .Append(GetFixedLengthString(frmReport.GLD330.qtxtReptTitle.Text, 30, " "c, True))                  '1.01
            ' Multi-district mode sends the UcDistricts1 selection; otherwise the single combo
            ' choice is turned into a flag string.
            If _MultiDist Then
                .Append(UcDistricts1.SelectedDistrictsString)                                    '1.02
            Else
                .Append(GetDistString())                                    '1.02
            End If

            ' A date that converts to 18991231 is treated as no date and is sent as eight blanks.
            strDate = getCCYYMMDDStringFromDate(frmReport.GLD330.qdatFromDate.Value, True)          '1.03
            If strDate = "18991231" Then
                .Append(Space(8))
            Else
                .Append(strDate)
            End If

            strDate = getCCYYMMDDStringFromDate(frmReport.GLD330.qdatToDate.Value, True)            '1.04
            If strDate = "18991231" Then
                .Append(Space(8))
            Else
                .Append(strDate)
            End If

            .Append(UcSorts1.GetSortData)                                                   '1.05
            ' Each option flag is the first character of its combo text, fitted to one position.
            .Append(GetFixedLengthString(Strings.Left(frmReport.GLD330.qcboApplyRefVals.Text, 1), 1, " "c, True))       '1.29
            .Append(GetFixedLengthString(Strings.Left(frmReport.GLD330.qcboCreateOutput.Text, 1), 1, " "c, True))       '1.30
            .Append(Strings.Left(qcboInclTrans.Text, 1))                                            '1.31
            .Append(GetFixedLengthString(frmReport.GLD330.qtxtIntRate.Text, 8, " "c, True))                     '1.32
            ' The blank filler pieces total 59 spaces and keep the later fields at their offsets.
            .Append(Space(23))                                                              '1.33  blank filler
            .Append(Space(32))                                                              '1.34  blank filler
            .Append(Space(2))                                                               '1.35  blank filler
            .Append(Space(1))                                                               '1.35  blank filler
            .Append(Space(1))                                                               '1.35  blank filler
            .Append(GetFixedLengthString(Strings.Left(frmReport.GLD330.qcboPrintDailyBals.Text, 1), 1, " "c, True))     '1.60
            .Append(GetFixedLengthString(Strings.Left(frmReport.GLD330.qcboPrintResCols.Text, 1), 1, " "c, True))       '1.61
            .Append(GetFixedLengthString(Strings.Left(frmReport.GLD330.qcboShowPennies.Text, 1), 1, " "c, True))        '1.62

            'Standard Account Block one ... account block up to 260
            .Append(GetFixedLengthString(UcAccountSelection1.qacct01.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct02.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct03.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct04.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct05.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct06.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct07.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct08.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct09.ClipText, 40, " "c, True))         '1.63
            .Append(GetFixedLengthString(UcAccountSelection1.qacct10.ClipText, 40, " "c, True))         '1.63

            ' Each of the twelve range groups is a two-digit field position from the first two
            ' characters of its field combo, zero-filled (the False argument), followed by
            ' eight-character from and to values: 18 characters per group, 216 in all.
            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0", False))    '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0", False))   '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0", False))   '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))         '1.65

            .Append(GetFixedLengthString(GetFieldPosition(Strings.Left(UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0", False))   '1.64
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))       '1.65
            .Append(GetFixedLengthString(UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))         '1.65

            ' Constant zeros and blanks that fill fixed slots in the record.
            .Append("00000000")                                                             '1.69
            .Append(Space(8))                                                               '1.70  blank filler
            .Append(Space(1))                                                               '1.71
            .Append(Space(1))                                                               '1.72

            Dim strTemp As String
            ' Column 1 of the grid's current row holds the template that GetControlFiles loaded,
            ' so the grid needs a current row here.
            strTemp = qgrdControlFiles.GetCellValue(1, qgrdControlFiles.GetCurrentRow).ToString
            strTemp = GetFixedLengthString(strTemp, 30, " "c, True)
            .Append(strTemp)                                             '1.73

            .Append(Space(1))                                                               '1.74 SEQUENCE  SEQUENCE is always blank for test selections

            .Append(UcSorts1.GetRollupData)                                                 '1.75

            ' Zero-padded to two digits, e.g. "3" becomes "03" and "0" becomes "00".
            .Append(ZeroPad(_ColFieldPos, 2))                                               '1.86

        End With
        Return msgTemp.ToString

    End Function

    ''' <summary>
    ''' Builds 98 "N" characters and inserts a "Y" at the district's zero-based index, so the result
    ''' is 99 characters long; e.g. "07 - Name" gives index 6, which is six N's, a Y and then 92
    ''' N's. A non-numeric prefix makes CInt throw.
    ''' </summary>
    Private Function GetDistString() As String

        Dim Temp As New String(CChar("N"), 98)
        Dim intPos As Integer

        intPos = CInt(Strings.Left(qcboDistrict.Text, 2)) - 1
        Return Temp.Insert(intPos, "Y")

    End Function

    ''' <summary>
    ''' Shared, so it returns its result through msgSend: a 30-character program spec, 8 blanks,
    ''' 2-digit district, 4-digit site, 2-digit year, then user, password and account (8 characters
    ''' each) and a 2-character report number cut from the COMMS SIGNON setting, then the data
    ''' length and the data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim DiNo As String = UserDiNo.PadLeft(2, "0")
        Dim YrNo As String = UserYear.PadLeft(2, "0")
        Dim Site As String = UserSite.PadLeft(4, "0")
        Dim Prog As String = "GLD330ST.!PJSCH.!PACT         "
        Dim SignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim User As String = Mid(SignOn, 1, 8)
        Dim Password As String = Mid(SignOn, 9, 8)
        Dim Account As String = Mid(SignOn, 17, 8)
        ' Mid returns an empty string when the start is past the end, so a short or empty sign-on
        ' setting shortens the header.
        Dim ReportNo As String = Mid(SignOn, 25, 2)

        ' A Shared method has no instance, so the body comes from the form's GLD330 control.
        Dim msgData As String = frmReport.GLD330.GetData

        ' Zero-filled to four digits, e.g. 1500 characters gives "1500".
        Dim DataLength As String = GetFixedLengthString(msgData.Length, 4, "0", False)

        msgSend = Prog & Space(8) & DiNo & Site & YrNo & User & Password & Account & ReportNo & DataLength & msgData

    End Sub

    ''' <summary>
    ''' Appends the date to dateStr as month, day and year; single-digit parts get a leading zero,
    ''' e.g. month 3 and day 5 add "0305" before the year digits.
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

#End Region

#Region "Utility Routines"
    ''' <summary>
    ''' Restores the load-time defaults and also limits both pickers to the current fiscal year;
    ''' errors from ClearDate are ignored so the remaining resets still run.
    ''' </summary>
    Public Sub ClearField()

        qcboInclTrans.SelectedIndex = 0
        qcboApplyRefVals.SelectedIndex = 1
        qcboCreateOutput.SelectedIndex = 0
        qcboPrintDailyBals.SelectedIndex = 0
        qcboPrintResCols.SelectedIndex = 0
        qcboShowPennies.SelectedIndex = 0

        qtxtReptTitle.Clear()
        qtxtIntRate.Clear()
        qtxtColFields.Clear()

        Try
            qdatFromDate.ClearDate()
        Catch ex As Exception

        End Try

        Try
            qdatToDate.ClearDate()
        Catch ex As Exception

        End Try

        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end

        qdatFromDate.MinDate = APPDateCurFY.fy_date_beg
        qdatFromDate.MaxDate = APPDateCurFY.fy_date_end

        qdatToDate.MinDate = APPDateCurFY.fy_date_beg
        qdatToDate.MaxDate = APPDateCurFY.fy_date_end

        UcSorts1.ClearFields()
        UcAccountSelection1.ClearFields()

    End Sub

    ''' <summary>
    ''' Marks any key outside '0'-'9' as handled, then re-allows backspace (code 8) so deletions
    ''' still work.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Lets digits, '.' and backspace through unchanged; any other key has its KeyChar overwritten
    ''' before it reaches the box.
    ''' </summary>
    Private Sub qtxtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtIntRate.KeyPress

        If InStr(1, "0123456789.", e.KeyChar) <= 0 Then
            If Asc(e.KeyChar) <> 8 Then

                e.KeyChar = ""

            End If
        Else
            e.KeyChar = UCase(e.KeyChar)
        End If
    End Sub

    Private Sub qtxtAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

#End Region

#Region "Control Files Data Retrieval"

    ''' <summary>
    ''' Asks GlobalServerCalls for the "CTGLSB33.DATA" control files and adds one grid row per
    ''' entry, with format, template and updated in columns 0 to 2. A Nothing result leaves the grid
    ''' empty, and an exception stops filling but keeps the rows already added.
    ''' </summary>
    Private Sub GetControlFiles()

        Dim ctlFiles() As GlobalServerCalls.ControlFile = GlobalServerCalls.GetControlFiles("CTGLSB33.DATA")
        Application.DoEvents()

        If Not ctlFiles Is Nothing Then

            Try

                For Each ctlFile As GlobalServerCalls.ControlFile In ctlFiles

                    With qgrdControlFiles
                        .AddRow()
                        .SetCellValue(0, .RowCount - 1, ctlFile.Format)
                        .SetCellValue(1, .RowCount - 1, ctlFile.Template)
                        .SetCellValue(2, .RowCount - 1, ctlFile.Updated)
                    End With

                Next

            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Adds "*" to a page's title when its child control reports changed defaults. The Districts
    ''' page is only checked in multi-district mode because HandleUserSec removes it otherwise.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged

        If UcSorts1.DefaultsChanged Then
            tabSelections.TabPages("pageSorts").Text = "Sorts/Rollups*"
        Else
            tabSelections.TabPages("pageSorts").Text = "Sorts/Rollups"
        End If

        If UcAccountSelection1.DefaultsChanged Then
            tabSelections.TabPages("pageAccount").Text = "Accounts*"
        Else
            tabSelections.TabPages("pageAccount").Text = "Accounts"
        End If

        If _MultiDist Then
            If UcDistricts1.DefaultsChanged Then
                tabSelections.TabPages("pageDistricts").Text = "Districts*"
            Else
                tabSelections.TabPages("pageDistricts").Text = "Districts"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reformats a non-blank rate to four decimals without digit grouping.
    ''' </summary>
    Private Sub qtxtIntRate_Leave(sender As Object, e As EventArgs) Handles qtxtIntRate.Leave

        Dim P2 As String

        If qtxtIntRate.Text.Trim <> "" Then
            P2 = qtxtIntRate.Text

            Dim SrchString As String = "."
            Dim HitLocation As Integer

            HitLocation = InStr(P2, SrchString)
            ' Keeps the text from two characters before the dot onward, e.g. "123.5" (dot at 4)
            ' becomes "23.5" and then "23.5000". With the dot at position 1 or 2, Mid gets a start
            ' below 1 and throws; the catch keeps the text whole, so "5.25" becomes "5.2500".
            If HitLocation <> 0 Then
                Try
                    P2 = Mid(P2, HitLocation - 2)
                Catch ex As Exception

                End Try
            End If

            ' Non-numeric text makes FormatNumber throw; the catch leaves the text as typed.
            Try
                qtxtIntRate.Text = FormatNumber(CStr((P2)), 4, TriState.True, TriState.False, TriState.False)
            Catch ex As Exception

            End Try

        End If

    End Sub

#End Region

    ''' <summary>
    ''' A missing GLD330SB entry (the lookup throws) or a blank one falls back to " 0", and the
    ''' status line is marked "(Default)". The second character then chooses the mode, e.g. " 2"
    ''' selects multiple districts.
    ''' </summary>
    Private Sub HandleUserSec()

        Dim UseDefault As Boolean = False

        Try
            _UserSec = _SecuritySettings("GLD330SB").ToString
        Catch ex As Exception
            _UserSec = " 0"
            UseDefault = True
        End Try


        If Trim(_UserSec) = "" Then
            _UserSec = " 0"
            UseDefault = True
        End If

        If UseDefault Then
            frmReport.DisplayUserSec("GLD330SB (Default):" & _UserSec)
        Else
            frmReport.DisplayUserSec("GLD330SB:" & _UserSec)
        End If


        Select Case Mid(_UserSec, 2, 1)

            ' Fills the combo with each district whose YrNo equals UserYear as "No - Name", sorts
            ' it, preselects the user's district and removes the Districts page.
            Case "1" 'A single district for that dino

                'Make district drop down available
                qcboDistrict.Enabled = True
                _MultiDist = False

                'Remove page on tab control
                tabSelections.Controls.Remove(tabSelections.TabPages("pageDistricts"))

                Dim KVPair As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever)
                Dim strDINo As String
                Dim strName As String
                Dim strUseYear As String

                For Each KVPair In dctDistrict

                    strDINo = CType(KVPair.Value, DISTRICT).No
                    strName = Trim(CType(KVPair.Value, DISTRICT).Name)
                    strUseYear = CType(KVPair.Value, DISTRICT).YrNo

                    Try
                        If strUseYear = UserYear Then
                            qcboDistrict.AddItem(strDINo & " - " & strName, strDINo)
                        End If

                    Catch ex As Exception

                    End Try

                Next

                qcboDistrict.SortItems()

                'Try positioning the user's dino as selected
                qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)

                modGlobal.SetDroppedWidth(qcboDistrict, True)

            ' The combo is hidden but still filled. GetData takes the selection from UcDistricts1,
            ' and the Districts page stays.
            Case "2" 'Multiple districts

                _MultiDist = True
                'Set district drop down visible false.
                qcboDistrict.Visible = False
                lblDist.Visible = False

                Dim KVPair As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever)
                Dim strDINo As String
                Dim strName As String
                Dim strUseYear As String

                For Each KVPair In dctDistrict

                    strDINo = CType(KVPair.Value, DISTRICT).No
                    strName = Trim(CType(KVPair.Value, DISTRICT).Name)
                    strUseYear = CType(KVPair.Value, DISTRICT).YrNo

                    Try
                        If strUseYear = UserYear Then
                            qcboDistrict.AddItem(strDINo & " - " & strName, strDINo)
                        End If

                    Catch ex As Exception

                    End Try

                Next

                qcboDistrict.SortItems()

                'Try positioning the user's dino as selected
                qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)

                modGlobal.SetDroppedWidth(qcboDistrict, True)

            ' Any other value, including the default, offers only the user's own district in a
            ' disabled combo, so GetDistString uses the first two characters of UserDiNo.
            Case Else  'Single district for that dino                                                            

                _MultiDist = False

                'Keep district drop down NOT available
                qcboDistrict.Enabled = False

                Dim Dino As String = UserDiNo
                Dim DiName As String = Trim(UserDiName)

                qcboDistrict.AddItem(Dino & " - " & DiName, Dino)

                qcboDistrict.SelectedIndex = 0

                modGlobal.SetDroppedWidth(qcboDistrict, True)

                'remove page on tab control
                tabSelections.Controls.Remove(tabSelections.TabPages("pageDistricts"))

        End Select


    End Sub

End Class

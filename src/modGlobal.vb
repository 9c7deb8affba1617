' Stores and restores form position, form size and grid column widths as comma strings in the
' GENERAL settings section. It also turns dates, times and Yes/No flags into fixed-width text and
' back, works out fiscal-year dates, sizes and selects combo boxes, fills batch drop-downs from
' server queries, and loads per-program user security into shared module fields. Placement runs in
' two pairs: ApplySetting* reads a setting and Setup* applies it, then Save*LocSize captures the
' form and SaveSetting* writes it back. GetUsersecByPrgin loads APDCTL and BCUPDT security after
' its Select for every program, and the batch drop-downs read both. The two CheckFile routines
' share the socket task, callback handler and booValidFile.
Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Controls.SharedClasses
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Module modGlobal
    Public __currBatchEnvironment As GlobalServerCalls.BatchEnvironment
    Public __milestone As Integer

    Friend SettingsTreeBackColor As Color
    Friend SettingsTreeForeColor As Color
    Friend SettingsTreeBold As Boolean
    Friend frmReportLocSize As String
    Friend frmMainLocSize As String
    ''' <summary>
    ''' Result flag for the server file checks. CheckFileQDBI sets it True before sending and
    ''' CheckFile only reads it. Both read it after ServerResponse returns.
    ''' </summary>
    Friend booValidFile As Boolean


    ''' <summary>
    ''' Restores a form and up to two grids from saved values. Each width array is applied column by
    ''' column, then the placement string goes to SetupFormLocSize with sizing on. The two Try
    ''' blocks are separate, so a failure while setting widths still lets the form be placed.
    ''' </summary>
    Friend Sub SetupColumnsLocSize(ByRef frm As Form, ByRef qg As TELTANORGridNET, ColWidths As Integer(), LocSize As String, Optional ByRef qg2 As TELTANORGridNET = Nothing, Optional ColWidths2 As Integer() = Nothing)
        Try
            Dim i As Integer
            ' A width array needs at least two entries to be used, so the one-element array that
            ' ApplySettingFormColumnWidths builds from an empty setting is ignored here.
            If ColWidths IsNot Nothing AndAlso ColWidths.Length > 1 Then
                For i = 0 To ColWidths.Length - 1
                    With qg
                        ' Entries beyond the grid's column count are skipped, and a zero or
                        ' negative entry keeps that column's current width. A setting like
                        ' "120,,80" therefore changes only columns 0 and 2.
                        If .Columns IsNot Nothing AndAlso .Columns.Count > i Then
                            If ColWidths(i) > 0 Then
                                .Columns(i).Width = ColWidths(i)
                            End If
                        End If
                    End With
                Next i
            End If
            ' The second grid follows the same rules and is touched only when both qg2 and
            ' ColWidths2 are given.
            If qg2 IsNot Nothing AndAlso ColWidths2 IsNot Nothing AndAlso ColWidths2.Length > 1 Then
                For i = 0 To ColWidths2.Length - 1
                    With qg2
                        If .Columns IsNot Nothing AndAlso .Columns.Count > i Then
                            If ColWidths2(i) > 0 Then
                                .Columns(i).Width = ColWidths2(i)
                            End If
                        End If
                    End With
                Next i
            End If
        Catch ex As Exception
        End Try

        Try
            If LocSize IsNot Nothing Then
                SetupFormLocSize(frm, LocSize, False)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Parses a "left,top,width,height" string, the form SaveFormLocSize and
    ''' SaveColumnWidthsLocSize write, and places the form inside one screen's working area. A
    ''' string without exactly four comma parts is ignored, and a part that will not parse becomes
    ''' 0.
    ''' </summary>
    Friend Sub SetupFormLocSize(ByRef frm As Form, LocSize As String, LocOnly As Boolean)
        Try
            If LocSize Is Nothing OrElse LocSize = "" Then Exit Sub
            Dim ss As String() = Split(LocSize, ",")
            If ss.Length <> 4 Then Exit Sub
            Dim iLeft As Integer
            Integer.TryParse(ss(0), iLeft)
            Dim iTop As Integer
            Integer.TryParse(ss(1), iTop)
            Dim iWidth As Integer
            Integer.TryParse(ss(2), iWidth)
            Dim iHeight As Integer
            Integer.TryParse(ss(3), iHeight)

            ' The primary screen's working area is the default. When more than one screen exists
            ' and the saved left edge is at or past the left of the second entry in
            ' Screen.AllScreens, that screen's working area is used instead.
            Dim r As Rectangle = New Rectangle(My.Computer.Screen.WorkingArea.Left, My.Computer.Screen.WorkingArea.Top, My.Computer.Screen.WorkingArea.Size.Width, My.Computer.Screen.WorkingArea.Size.Height)
            If Screen.AllScreens.Length > 1 Then
                If iLeft >= Screen.AllScreens(1).WorkingArea.Left Then
                    r = New Rectangle(Screen.AllScreens(1).WorkingArea.Left, Screen.AllScreens(1).WorkingArea.Top, Screen.AllScreens(1).WorkingArea.Size.Width, Screen.AllScreens(1).WorkingArea.Size.Height)
                End If
            End If
            ' Width and height are cut to the area, then the origin is pulled in so the far edge
            ' fits. Example: area 0,0,1920x1040 and saved "1800,100,400,300" keep width 400 but
            ' move left to 1920-400 = 1520; top 100 stays because 100+300 fits.
            If iLeft < r.Left Then iLeft = r.Left
            If iWidth > r.Width Then iWidth = r.Width
            If iLeft + iWidth > r.Left + r.Width Then iLeft = r.Left + r.Width - iWidth
            If iTop < r.Top Then iTop = r.Top
            If iHeight > r.Height Then iHeight = r.Height
            If iTop + iHeight > r.Top + r.Height Then iTop = r.Top + r.Height - iHeight

            frm.Location = New Point(iLeft, iTop)

            ' With LocOnly the clamped position is applied but the form keeps its current size,
            ' even though the clamp used the saved width and height.
            If LocOnly Then Exit Sub

            frm.Size = New Size(iWidth, iHeight)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Captures the form's bounds and each grid's column widths into the ByRef outputs, the reverse
    ''' of SetupColumnsLocSize; callers then pass these to SaveSettingFormLocSize and
    ''' SaveSettingFormColumnWidths. Each capture has its own Try, so one failing part does not stop
    ''' the others.
    ''' </summary>
    Friend Sub SaveColumnWidthsLocSize(ByRef frm As Form, ByRef qg As TELTANORGridNET, ByRef ColWidths As Integer(), ByRef LocSize As String, Optional ByRef qg2 As TELTANORGridNET = Nothing, Optional ByRef ColWidths2 As Integer() = Nothing)
        Try
            If frm IsNot Nothing Then
                ' Same comma order that SetupFormLocSize parses: left, top, width, height.
                LocSize = frm.Left.ToString & "," & frm.Top.ToString & "," & frm.Width.ToString & "," & frm.Height.ToString
            End If
        Catch ex As Exception
        End Try

        Try
            If qg IsNot Nothing AndAlso qg.ColumnCount > 0 Then
                Dim cw As Integer() = qg.GetColumnWidths
                ' ColWidths is given a new array sized to the grid's column count and filled by
                ' CopyTo, so the caller's variable ends up pointing at a new array.
                ReDim ColWidths(cw.Length - 1)
                cw.CopyTo(ColWidths, 0)
            End If
        Catch ex As Exception
        End Try

        Try
            If qg2 IsNot Nothing AndAlso qg2.ColumnCount > 0 Then
                Dim cw As Integer() = qg2.GetColumnWidths
                ' A second grid that reports no widths ends the Sub; only ColWidths2 is then left
                ' as it was.
                If cw Is Nothing Then Exit Sub
                ReDim ColWidths2(cw.Length - 1)
                cw.CopyTo(ColWidths2, 0)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the placement string, in the same four-part format. With a Nothing form, LocSize
    ''' keeps its prior value.
    ''' </summary>
    Friend Sub SaveFormLocSize(ByRef frm As Form, ByRef LocSize As String)
        Try
            If frm IsNot Nothing Then
                LocSize = frm.Left.ToString & "," & frm.Top.ToString & "," & frm.Width.ToString & "," & frm.Height.ToString
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads a comma list from the GENERAL settings section, defaulting to empty, and rebuilds
    ''' ColWidths with one slot per item. Non-numeric items stay 0, which SetupColumnsLocSize treats
    ''' as keep-current; "90,x,150" gives {90,0,150}.
    ''' </summary>
    Friend Sub ApplySettingFormColumnWidths(ByRef ColWidths As Integer(), ColumnSettingName As String)
        Try
            Dim fcw As String = QSSXDSProxy.SettingValue("GENERAL", ColumnSettingName, "")
            Dim cws As String() = Split(fcw, ",")
            ' Split of an empty setting yields one empty item, so the array has length 1 and
            ' SetupColumnsLocSize skips it.
            ReDim ColWidths(cws.Length - 1)
            Dim i As Integer
            For i = 0 To cws.Length - 1
                If IsNumeric(cws(i)) Then ColWidths(i) = CInt(cws(i))
            Next i
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stored placement string into LocSize, falling back to sDefault. Any failure leaves
    ''' LocSize as it was.
    ''' </summary>
    Friend Sub ApplySettingFormLocSize(ByRef LocSize As String, LocSizeSettingName As String, Optional sDefault As String = "")
        Try
            LocSize = QSSXDSProxy.SettingValue("GENERAL", LocSizeSettingName, sDefault)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Joins the widths with commas and passes the text to QSSXDSProxy.AddSettingsUpdate under
    ''' GENERAL, returning that call's result. {120,0,80} becomes "120,0,80" once the trailing comma
    ''' is trimmed. A Nothing array returns Nothing, which is 0 for an Integer function.
    ''' </summary>
    Friend Function SaveSettingFormColumnWidths(ByRef ColWidths As Integer(), ColumnSettingName As String) As Integer
        If ColWidths IsNot Nothing Then
            Dim sb As New StringBuilder(ColWidths.Length)
            For i As Integer = 0 To ColWidths.Length - 1
                sb.Append(CStr(ColWidths(i)) & ",")
            Next i
            Dim ColW As String = sb.ToString.TrimEnd(","c)
            Return QSSXDSProxy.AddSettingsUpdate("GENERAL", ColumnSettingName, ColW, ColumnSettingName, False)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same save for the placement string; a Nothing string returns 0.
    ''' </summary>
    Friend Function SaveSettingFormLocSize(ByRef LocSize As String, LocSizeSettingName As String) As Integer
        If LocSize IsNot Nothing Then
            Return QSSXDSProxy.AddSettingsUpdate("GENERAL", LocSizeSettingName, LocSize, LocSizeSettingName, False)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads iTime as an eight-digit HHMMSSss value, zero-padded on the left, and emits the parts
    ''' named in sFormat, in its order, joined by colons. Tokens match hh, mm, ss and ms in any
    ''' case. Example: 9304512 pads to "09304512"; "HH:mm" gives "09:30" and "hh:mm:ss:ms" gives
    ''' "09:30:45:12".
    ''' </summary>
    Public Function HPTimetoStrMulti(iTime As Integer, Optional sFormat As String = "HH:mm:ss") As String
        Dim sb As New StringBuilder
        Try
            ' A format with no colon returns an empty string. An unknown token, a zero time or any
            ' exception returns "12:00:00" whatever the format asked for.
            If Not sFormat.Contains(":") Then
                Return ""
            End If
            Dim delim() As String = sFormat.ToLower.Split(":"c)
            Dim tList() As String = New String() {"hh", "mm", "ss", "ms"}
            Dim okay As Boolean = True
            Dim dict As New SortedList(Of String, String)
            Dim s As String = iTime.ToString
            s = s.PadLeft(8, "0"c)
            For Each ss As String In delim
                If Array.IndexOf(tList, ss) < 0 Then
                    okay = False
                End If
            Next
            If Not okay Then
                Return "12:00:00"
            End If
            If s = "00000000" Then
                Return "12:00:00"
            End If
            ' eg 21345678
            dict.Add("hh", Mid(s, 1, 2))
            dict.Add("mm", Mid(s, 3, 2))
            dict.Add("ss", Mid(s, 5, 2))
            dict.Add("ms", Mid(s, 7, 2))
            For Each ss As String In delim
                ' The dictionary lookup lets a token repeat or appear in any order, such as
                ' "mm:hh".
                sb.Append(dict(ss))
                sb.Append(":")
            Next
            Return sb.ToString.TrimEnd(":"c)
        Catch ex As Exception
            Return "12:00:00"
        End Try
    End Function

    ''' <summary>
    ''' Only 12/31/1899 counts as blank here and gives ten spaces. Other dates that isZeroDate
    ''' treats as zero, such as 1/1/1900, are formatted normally.
    ''' </summary>
    Friend Function getMMDDYYYYDateFromDate(theDate As Date) As String
        If theDate.CompareTo(CType("12/31/1899", Date)) = 0 Then
            Return Space(10)
        Else
            Return theDate.ToString("MM/dd/yyyy")
        End If
    End Function

    ''' <summary>
    ''' Eight spaces for a zero date keeps the width of the "MMddyyyy" output.
    ''' </summary>
    Friend Function getMMDDCCYYStringFromDate(theDate As Date) As String
        If isZeroDate(theDate) Then
            Return Space(8)
        Else
            Return theDate.ToString("MMddyyyy")
        End If
    End Function

    ''' <summary>
    ''' Two-digit month and day, then the last two digits of a four-digit year: 2024-03-05 gives
    ''' "030524".
    ''' </summary>
    Friend Function getMMDDYYStringFromDate(theDate As Date) As String
        If isZeroDate(theDate) Then
            Return Space(6)
        Else
            Return CoreRoutines.GetFixedLengthString(theDate.Month, 2, "0"c) _
                & CoreRoutines.GetFixedLengthString(theDate.Day, 2, "0"c) _
                & theDate.Year.ToString.Substring(2, 2)
        End If
    End Function

    ''' <summary>
    ''' Zero dates become "00000000" by default or eight spaces on request. This is the fixed-width
    ''' form that getDateFromCCYYMMDDString reads back.
    ''' </summary>
    Friend Function getCCYYMMDDStringFromDate(theDate As Date, Optional ReturnSpaceForZeroDate As Boolean = False) As String
        If isZeroDate(theDate) Then
            If ReturnSpaceForZeroDate Then
                Return Space(8)
            Else
                Return New String("0"c, 8)
            End If
        Else
            Return theDate.ToString("yyyyMMdd")
        End If
    End Function

    ''' <summary>
    ''' Returns ZERO_DATE unless the text parses as a date that is not a zero date and falls after
    ''' ZERO_DATE. Nothing, "abc" and any date at or before ZERO_DATE therefore all map to
    ''' ZERO_DATE.
    ''' </summary>
    Friend Function getDateFromDateString(theString As String) As Date
        If theString Is Nothing Then Return TELTANORDateTimePicker2.ZERO_DATE
        If IsDate(theString) AndAlso Not isZeroDate(CType(theString, Date)) _
                AndAlso CType(theString, Date).CompareTo(TELTANORDateTimePicker2.ZERO_DATE) > 0 Then
            Return CType(theString, Date)
        Else
            Return TELTANORDateTimePicker2.ZERO_DATE
        End If
    End Function

    ''' <summary>
    ''' Only the first eight characters are read, so "20240315XYZ" gives 2024-03-15. Nothing, empty
    ''' or short text returns ZERO_DATE. "00000000" or an invalid date such as "20241340" returns
    ''' the default New Date instead, which isZeroDate also treats as zero.
    ''' </summary>
    Friend Function getDateFromCCYYMMDDString(theString As String) As Date
        If theString Is Nothing Then Return TELTANORDateTimePicker2.ZERO_DATE
        If String.IsNullOrEmpty(theString) Then Return TELTANORDateTimePicker2.ZERO_DATE
        If theString.Length < 8 Then Return TELTANORDateTimePicker2.ZERO_DATE
        theString = theString.Substring(0, 8)
        Dim retDate As Date
        If theString <> "00000000" Then
            Try
                retDate = New Date(CInt(theString.Substring(0, 4)), CInt(theString.Substring(4, 2)), CInt(theString.Substring(6, 2)))
            Catch ex As Exception
            End Try
        End If
        Return retDate
    End Function
    ''' <summary>
    ''' A date counts as empty when it equals 1/1/1900, Date.MinValue, the picker's ZERO_DATE or a
    ''' default New Date. The comparisons are exact, so 1/1/1900 with a time part is not zero.
    ''' </summary>
    Public Function isZeroDate(myDate As Date) As Boolean
        Dim retVal As Boolean = False
        If DateTime.Compare(myDate, #1/1/1900#) = 0 _
                OrElse DateTime.Compare(myDate, Date.MinValue) = 0 _
                OrElse DateTime.Compare(myDate, TELTANORDateTimePicker2.ZERO_DATE) = 0 _
                OrElse DateTime.Compare(myDate, New Date) = 0 Then
            retVal = True
        Else
            retVal = False
        End If
        Return retVal
    End Function

    Friend Property __IsQDBI As Boolean

    ''' <summary>
    ''' Decides whether the user may work in district theDistNo. With no CHGDI security text, only
    ''' the user's own district (UserDiNo) is allowed. Otherwise the CHGDI text holds one-character
    ''' flags, one per district, and the flag at position distNum is read through HPYesNoToBoolean.
    ''' Example: district "03" reads the third character, so CHGDI "NNY" allows it.
    ''' </summary>
    Friend Function IsDistrictAllowed(theDistNo As String) As Boolean
        Dim distNum As Integer = -1
        Dim userDistNum As Integer
        Dim CHGDIreply As String = _SecuritySettings("CHGDI").ToString
        Dim distAllowed As Boolean
        Try
            ' A non-numeric district number, in either the argument or UserDiNo, denies access.
            distNum = CInt(theDistNo)
            userDistNum = CInt(UserDiNo)
        Catch ex As Exception
            Return False
        End Try
        If String.IsNullOrEmpty(CHGDIreply) Then
            Try
                If distNum = userDistNum Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End If
        ' District 0 has no flag position and is denied. A district past the end of the CHGDI
        ' text, or a negative one, makes Substring throw, which also denies.
        If distNum = 0 Then
            Return False
        End If
        distAllowed = False
        Try
            distAllowed = HPYesNoToBoolean(CHGDIreply.Substring(distNum - 1, 1))
        Catch ex As Exception
            Return False
        End Try
        Return distAllowed
    End Function

    ''' <summary>
    ''' Unknown names return 0 instead of throwing.
    ''' </summary>
    Friend Function GetFieldPosition(ValueIn As String) As Integer
        Dim retVal As Integer = 0
        If _FieldPositions.TryGetValue(ValueIn, retVal) = False Then
            retVal = 0
        End If
        Return retVal
    End Function

    ''' <summary>
    ''' Same lookup against _FieldSizes, returning 0 when the name is missing.
    ''' </summary>
    Friend Function GetFieldSize(ValueIn As String) As Integer
        Dim retVal As Integer = 0
        If _FieldSizes.TryGetValue(ValueIn, retVal) = False Then
            retVal = 0
        End If
        Return retVal
    End Function

    ''' <summary>
    ''' Left-pads with zeros up to LenIn and never truncates: ZeroPad("42", 5) is "00042", while
    ''' ZeroPad("123456", 4) stays "123456".
    ''' </summary>
    Public Function ZeroPad(NumIn As String, LenIn As Integer) As String
        NumIn = CStr(NumIn)
        Dim Disp As Integer = LenIn - Len(NumIn)
        If Disp > 0 Then
            ZeroPad = New String("0"c, Disp) & NumIn
        Else
            ZeroPad = NumIn
        End If
    End Function

    ''' <summary>
    ''' year must be non-blank and numeric to proceed. The bounds compared are APPDateCurFY's begin
    ''' and end dates, both inclusive.
    ''' </summary>
    Public Function IsDateInFiscalYear(year As String, d As Date) As Boolean
        If String.IsNullOrEmpty(Trim(year)) Then Return False
        If Not IsNumeric(year) Then Return False
        Dim fedate As Date = APPDateCurFY.fy_date_end
        Dim fsdate As Date = APPDateCurFY.fy_date_beg
        Return d >= fsdate And d <= fedate
    End Function

    ''' <summary>
    ''' Wraps CoreRoutines.getFullYear so a failure returns Nothing instead of throwing. The
    ''' fiscal-year helpers below then fail on that value and fall into their own Catch.
    ''' </summary>
    Friend Function getFullYear(value As String) As String
        Try
            Return CoreRoutines.getFullYear(value)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Expects a two-digit, zero-padded month such as "03"; "3" or "13" gives an empty string.
    ''' </summary>
    Public Function AbbrFromMonth(MonthIn As String) As String
        Select Case MonthIn
            Case "01" : Return "JAN"
            Case "02" : Return "FEB"
            Case "03" : Return "MAR"
            Case "04" : Return "APR"
            Case "05" : Return "MAY"
            Case "06" : Return "JUN"
            Case "07" : Return "JUL"
            Case "08" : Return "AUG"
            Case "09" : Return "SEP"
            Case "10" : Return "OCT"
            Case "11" : Return "NOV"
            Case "12" : Return "DEC"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' The fiscal year named by year starts on July 1 of the previous calendar year, so if
    ''' getFullYear gives 2024 the start is 2023-07-01. On failure the function ends without a
    ''' Return and yields the default Date.
    ''' </summary>
    Public Function FiscalYearBegDate(year As String) As Date
        Try
            Dim y As Integer = CInt(getFullYear(year)) - 1
            Return New Date(y, 7, 1)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' The matching end is June 30 of the named year, 2024-06-30 in the same example, with the same
    ''' default Date on failure.
    ''' </summary>
    Public Function FiscalYearEndDate(year As String) As Date
        Try
            Dim y As Integer = CInt(getFullYear(year))
            Return New Date(y, 6, 30)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Places month within the fiscal year: July to December belong to the prior calendar year,
    ''' January to June to the named one. With year 2024, month 2 gives 2024-02-29 (the first of
    ''' March minus a day) and month 12 gives 2023-12-31. Month 12 is handled on its own because
    ''' month + 1 would be 13.
    ''' </summary>
    Public Function LastDayofMonth(year As String, month As Integer) As Date
        Try
            Dim y As Integer = CInt(getFullYear(year)) - 1
            If month < 7 Then y += 1
            If month = 12 Then
                Return New Date(y, 12, 31)
            End If
            Dim d As Date = New Date(y, month + 1, 1)
            Return d.AddDays(-1)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Cuts each buffer into RecordLen-character records and gathers them into one array in buffer
    ''' order. Nothing or all-blank buffers add nothing, and the result is Nothing when no record is
    ''' found. Mid is 1-based, so c starts at 1 for each buffer and advances by RecordLen.
    ''' </summary>
    Public Function SplitRecords(RecordBuffers() As String, RecordLen As Integer) As String()
        Dim i As Integer = 0
        Dim sArrayBuffers As String() = Nothing
        Dim s As String

        Dim c As Integer = 1
        For m As Integer = LBound(RecordBuffers) To UBound(RecordBuffers)
            c = 1
            If RecordBuffers(m) IsNot Nothing Then
                ' The record count rounds up, so a 250-character buffer with RecordLen 100 gives 3
                ' records, and the last holds the 50 leftover characters.
                For n As Integer = 0 To CInt(Math.Ceiling(RecordBuffers(m).Length / RecordLen)) - 1
                    If RecordBuffers(m) IsNot Nothing Then
                        If RecordBuffers(m).Trim <> "" Then
                            i += 1
                            ' The array grows by one slot per record, keeping the earlier records.
                            ReDim Preserve sArrayBuffers(i - 1)
                            s = Mid(RecordBuffers(m), c, RecordLen)
                            sArrayBuffers(i - 1) = Mid(RecordBuffers(m), c, RecordLen)
                            c += RecordLen
                        End If
                    End If
                Next n
            End If
        Next m
        Return sArrayBuffers
    End Function

#Region "Partial folder functions"

    ''' <summary>
    ''' Measures each item's text in the combo's font, using a Graphics from the control, and
    ''' returns the widest in pixels rounded by CInt. An empty list returns 0.
    ''' </summary>
    Friend Function GetLongestItem(qdd As TELTANORComboBox) As Integer
        Dim maxwidth As Single
        Dim sz As SizeF
        Using g As Graphics = qdd.CreateGraphics
        Dim s As String
        For t As Integer = 0 To qdd.Items.Count - 1
            s = qdd.Items(t).ToString
            sz = g.MeasureString(New String(s.ToCharArray), qdd.Font)
            If sz.Width > maxwidth Then
                maxwidth = sz.Width
            End If
        Next t
        End Using
        Return CInt(maxwidth)
    End Function

    ''' <summary>
    ''' Measures one DataTable column instead of Items. A non-empty ColumnName overrides
    ''' ColumnIndex, and a missing table or column returns 0. Any other error, including a Nothing
    ''' table with no ColumnName, also returns 0 through the Catch.
    ''' </summary>
    Friend Function GetLongestItem(qdd As TELTANORComboBox, tbl As DataTable, Optional ColumnName As String = "", Optional ColumnIndex As Integer = 0) As Integer
        Try
            If ColumnName <> "" Then
                If tbl Is Nothing Then Return 0 '' error
                If Not tbl.Columns.Contains(ColumnName) Then Return 0 '' error
                ColumnIndex = tbl.Columns(ColumnName).Ordinal
            End If
            '' get width per datasource
            Dim maxwidth As Single
            Dim sz As SizeF
            Using g As Graphics = qdd.CreateGraphics
            Dim s As String
            For r As Integer = 0 To tbl.Rows.Count - 1
                ' DBNull values pass this check and measure as an empty string.
                If tbl.Rows(r).Item(ColumnIndex) IsNot Nothing Then
                    s = tbl.Rows(r).Item(ColumnIndex).ToString
                    sz = g.MeasureString(New String(s.ToCharArray), qdd.Font)
                    If sz.Width > maxwidth Then
                        maxwidth = sz.Width
                    End If
                End If
            Next
            End Using
            Return CInt(maxwidth)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Adds 20 pixels to the widest item and widens the drop-down only when that total exceeds the
    ''' control's width. With WidenControl the control grows to match. Example: widest item 150 and
    ''' control 120 give a drop-down of 170.
    ''' </summary>
    Friend Sub SetDroppedWidth(qdd As TELTANORComboBox, Optional WidenControl As Boolean = False)
        Try
            Const extrawidth As Integer = 20
            Dim gridWidth As Integer = GetLongestItem(qdd) + extrawidth

            With qdd
                If gridWidth > 0 AndAlso gridWidth > .Width Then
                    .DropDownWidth = gridWidth
                    If WidenControl Then .Width = gridWidth
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Overload for a combo bound to a DataTable. DirectCast throws for any other DataSource, and
    ''' the Catch then leaves both widths unchanged.
    ''' </summary>
    Friend Sub SetDroppedWidth(qdd As TELTANORComboBox, ColumnName As String, Optional ColumnIndex As Integer = 0, Optional WidenControl As Boolean = False)
        Try
            Const extrawidth As Integer = 20
            Dim tbl As DataTable = DirectCast(qdd.DataSource, DataTable)
            Dim gridWidth As Integer = GetLongestItem(qdd, tbl, ColumnName, ColumnIndex) + extrawidth

            With qdd
                If gridWidth > 0 AndAlso gridWidth > .Width Then
                    .DropDownWidth = gridWidth
                    If WidenControl Then .Width = gridWidth
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A selected list item yields the bn of its BuyerCode tag. Otherwise the first four characters
    ''' of the typed text, trimmed, are taken as the code.
    ''' </summary>
    Friend Function GetBuyerCodeFromCombo(ByRef qcb As TELTANORComboBox) As String
        Dim li As TELTANORListItem = TryCast(qcb.SelectedItem, TELTANORListItem)
        If li Is Nothing Then
            Return Trim(Mid(qcb.Text, 1, 4)) ' bug QR#102773 was not parsing user entered/selected bad value for buyer code
        End If
        Return CType(li.ListItemTag, GlobalServerCalls.BuyerCode).bn
    End Function

    ''' <summary>
    ''' Without a selected list item the commodity code is empty. The item's tag must be an
    ''' M_COMMODITY for the cast to succeed.
    ''' </summary>
    Friend Function GetCommodityCodeFromCombo(ByRef qcb As TELTANORComboBox) As String
        Dim li As TELTANORListItem = TryCast(qcb.SelectedItem, TELTANORListItem)
        If li Is Nothing Then Return ""
        Return CType(li.ListItemTag, Databases.GLDSYS.M_COMMODITY).CmtCode
    End Function

    ''' <summary>
    ''' Searches items in order and selects the first hit. With leading, an item matches when it
    ''' starts with s; without it, the whole text must equal s. An exact-case comparison is always
    ''' tried, and nocase adds a case-insensitive one, so with nocase the prefix "ab" matches "ABC
    ''' Corp".
    ''' </summary>
    Friend Sub SelectItemByString(ByRef qdd As TELTANORComboBox, s As String, Optional nocase As Boolean = True, Optional leading As Boolean = True, Optional IndexToSelectIfNotFound As Integer = -1)
        Try
            With qdd
                Dim found As Boolean
                Dim itemp As Integer
                ' For Nothing or empty s no search runs, and IndexToSelectIfNotFound is selected;
                ' its default of -1 clears the selection.
                If s IsNot Nothing AndAlso s > "" Then
                    For itemp = 0 To .Items.Count - 1
                        If leading Then
                            If (nocase AndAlso Left(.Items(itemp).ToString, s.Length).ToLower = s.ToLower _
                                        OrElse Left(.Items(itemp).ToString, s.Length) = s) Then
                                found = True
                                Exit For
                            End If
                        Else
                            If (nocase AndAlso .Items(itemp).ToString.ToLower = s.ToLower _
                                        OrElse .Items(itemp).ToString = s) Then
                                found = True
                                Exit For
                            End If
                        End If
                    Next itemp
                End If
                If found Then
                    .SelectedIndex = itemp
                Else
                    .SelectedIndex = IndexToSelectIfNotFound
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Counts the balance-sheet flags set to "Y" among entries 0 to 15 of the district's
    ''' AcFieldBalsheet.
    ''' </summary>
    Friend Function GetBalSheetFieldCount() As Integer
        Dim fieldCount As Integer = 0
        For i As Integer = 0 To 15
            If objDistrict.AcFieldBalsheet(i) = "Y" Then
                fieldCount += 1
            End If
        Next i
        Return fieldCount
    End Function

    ''' <summary>
    ''' Unknown field IDs give an empty name instead of throwing.
    ''' </summary>
    Friend Function GetFieldName(FieldID As String) As String
        If dctMFieldMaster.ContainsKey(FieldID) Then
            Return CType(dctMFieldMaster(FieldID), Databases.GLDSYS.M_FIELD_MASTER).FieldName
        Else
            Return ""
        End If
    End Function

#End Region

#Region "APDCTL User Security stuff"

    ''' <summary>
    ''' Each field holds the parsed security settings for one program. The matching Get...Security
    ''' routine fills it and copies its ToString into the global of the same name without the
    ''' leading underscore.
    ''' </summary>
    Friend _APDCTLUserSec As New APDCTL
    Friend _APPV10UserSec As New APPV10
    Friend _APCL10UserSec As New APCL10
    Friend _BCUPDTUserSec As New BCUPDT
    Friend _AFTSUBUserSec As New AFTSUB
    Friend _ARRISEUserSec As New ARRISE
    Friend _TFIMSEUserSec As New TFIMSE
    Friend _TGIMSEUserSec As New TGIMSE
    Friend _VE0322UserSec As New VE0322Security
    Friend _DC0300UserSec As New DC0300Security
    Friend _E542SBUserSec As New E542SB
    Friend _PCL300SBUserSec As New PCL300SB
    Friend _BO0100UserSec As New BO0100
    Friend _ACN010UserSec As New ACN010
    Friend _PREMNTUserSec As New PREMNT
    Friend _POBORDOUUserSec As New POBORDOU
    Friend _WARBRDOUUserSec As New WARBRDOU
    Friend _RQR930UserSec As New RQR930
    Friend _SFTREQUserSec As New SFTREQ
    Friend _CBTREQUserSec As New CBTREQ
    Friend _APY330UserSec As New APY330
    Friend _CLSACCTUserSec As New CLSACCTSecurity
    Friend _POBSUBUserSec As New POBSUB
    Friend _APKE00UserSec As New APKE00

    ''' <summary>
    ''' Sends a file name to the server for checking. The routine points the shared task at
    ''' GLD/GENERAL, sets up the QFINANCE/RPTFIN channel, attaches ProcessGLServerCommands, sends
    ''' command 38/01 with the name padded to 30 characters, and waits in ServerResponse.
    ''' booValidFile, which this routine does not set, decides the result; when it is True, Specs is
    ''' built from the last record received.
    ''' </summary>
    Friend Function CheckFile(strFileName As String, Optional ByRef Specs As GlobalServerCalls.CheckFileSpecs = Nothing) As Boolean
        With _TaskInformation
            .Task_App = "GLD"
            .Task_Module = "GLD"
            .Task_Task = "GENERAL"
        End With
        _QStartup.SetupComms(_TaskInformation, "QFINANCE", "RPTFIN")
        _MySocketProxy = TELTANORStartup.ClientSocket
        _MySocketProxy.TaskInfo = _TaskInformation
        ' Every call adds a handler, so each exit path removes it again. Otherwise handlers would
        ' accumulate and run once for each earlier call.
        AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        Dim parms As String = CoreRoutines.GetFixedLengthString(strFileName, 30, " "c, True)

        ' The flag is reset before sending and passed to ServerResponse, so a value left from an
        ' earlier command does not carry over.
        booServerResponse = False
        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, "38", "01", "00", "N", parms))

        If ServerResponse(booServerResponse) = True Then
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
            If booValidFile Then
                Specs = New GlobalServerCalls.CheckFileSpecs(_MySocketProxy.GetLastRecordReceived)
                Return True
            Else
                Return False
            End If
        End If
        RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
    End Function

    ''' <summary>
    ''' Runs the same exchange with command 38/02 for several names; booValidFile starts True and is
    ''' returned after the reply. The parameters are strparms, then a four-digit count, then each
    ''' name padded to 20. Two names give strparms &amp; "0002" followed by 40 characters.
    ''' </summary>
    Friend Function CheckFileQDBI(strparms As String, ByVal strFileName() As String) As Boolean
        booValidFile = True
        'Connect to server
        With _TaskInformation
            .Task_App = "GLD"
            .Task_Module = "GLD"
            .Task_Task = "GENERAL"
        End With
        _QStartup.SetupComms(_TaskInformation, "QFINANCE", "RPTFIN")
        _MySocketProxy = TELTANORStartup.ClientSocket
        _MySocketProxy.TaskInfo = _TaskInformation
        'Attach callbacks
        AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        Dim parms As String = strparms
        parms += strFileName.Length.ToString.PadLeft(4, "0"c)
        For Each s As String In strFileName
            parms += CoreRoutines.GetFixedLengthString(s, 20, " "c, True)
        Next
        'Send command
        booServerResponse = False
        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, "38", "02", "00", "N", parms))
        'Run callbacks
        If ServerResponse(booServerResponse) = True Then
            RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
            Return booValidFile
        End If
        RemoveHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
    End Function

    ''' <summary>
    ''' Numeric text goes through GetFixedLengthString at the box's MaxLength with '0' fill, other
    ''' text with space fill. The box shows the trimmed result while the padded form is returned to
    ''' the caller.
    ''' </summary>
    Public Function FormatNumericTextBox(qtb As TELTANORTextBox) As String
        Dim maxlen As Integer = qtb.MaxLength
        Dim sTemp As String = Trim(qtb.Text)
        If IsNumeric(sTemp) Then
            sTemp = CoreRoutines.GetFixedLengthString(sTemp, maxlen, "0"c)
        Else
            sTemp = CoreRoutines.GetFixedLengthString(sTemp, maxlen, " "c, True) 'takes care of Long values
        End If
        qtb.Text = Trim(sTemp) 'Displays Blank is value = 0
        Return sTemp
    End Function

    ''' <summary>
    ''' Case-insensitive: "y", "Yes", "t" and "TRUE" are True; anything else, including Nothing and
    ''' "", is False.
    ''' </summary>
    Public Function HPYesNoToBoolean(YesNo As String) As Boolean
        If YesNo Is Nothing Then Return False
        Select Case UCase(YesNo)
            Case "Y", "YES", "T", "TRUE" : Return True
            Case Else : Return False
        End Select
    End Function
    ''' <summary>
    ''' Blank or Nothing input returns defaultResponse, since VB Trim turns Nothing into "". Other
    ''' text uses the same four true spellings untrimmed, so " Y" with a leading space is False.
    ''' </summary>
    Public Function HPYesNoToBoolean(YesNo As String, defaultResponse As Boolean) As Boolean
        If String.IsNullOrEmpty(Trim(YesNo)) Then
            Return defaultResponse
        Else
            Select Case UCase(YesNo)
                Case "Y", "YES", "T", "TRUE" : Return True
                Case Else : Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' Inverse of HPYesNoToBoolean: "Y" for True, and "N" or a single space for False.
    ''' </summary>
    Public Function BooleanToHPYesNo(b As Boolean, Optional useSpaceForFalse As Boolean = False) As String
        If b Then
            Return "Y"
        Else
            If useSpaceForFalse Then
                Return Space(1)
            Else
                Return "N"
            End If
        End If
    End Function

    ''' <summary>
    ''' Fills a combo with the open batches of one district and fiscal year that this user may pick.
    ''' AltDiNo defaults to UserDiNo, and every entry passes the 9xxx, batch-type and hi/lo filters
    ''' below.
    ''' </summary>
    Friend Sub PopulateBatchesDropDown(ByRef qcbBatchNumber As TELTANORComboBox, ByRef _currBatchEnvironment As GlobalServerCalls.BatchEnvironment, _CurrFY2 As String, _
                                       CanUse9xxx As Boolean, Optional AltDiNo As String = "")
        qcbBatchNumber.Clear()
        If AltDiNo = "" Then AltDiNo = UserDiNo
        ' The environment is ByRef, so one fetched here (the first from GetBatchEnvironments) goes
        ' back to the caller for reuse. A failed fetch leaves Nothing and the list stays empty.
        If _currBatchEnvironment Is Nothing Then
            Try
                _currBatchEnvironment = GlobalServerCalls.GetBatchEnvironments(_MySocketProxy, New GlobalServerCalls.GetBatchEnvironmentParms(AltDiNo, _CurrFY2))(0)
            Catch ex As Exception
                _currBatchEnvironment = Nothing
            End Try
        End If
        'GLIA00 uses a combination of enums and specified strings to determine batchtypes...ugly
        If _currBatchEnvironment IsNot Nothing AndAlso _currBatchEnvironment.BatchType <> GlobalServerCalls.BatchEnvironment.BatchTypes.NONE Then
            Dim onlyRevolve As Boolean = _currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.StandardRevolving ' True = "Allow changes to standard batch">
            Dim allBatches() As GlobalServerCalls.BatchMetaData = GlobalServerCalls.GetOpenBatches(_MySocketProxy, New GlobalServerCalls.GetOpenBatchesParms(AltDiNo, _CurrFY2))
            If allBatches IsNot Nothing Then
                Dim hils, hile As Integer
                ' hils comes from HiBatch and is the upper bound; hile comes from LoBatch and is
                ' the lower bound. Each applies only when above 0 and when UseHiLoBatch_flag is
                ' "Y". HiBatch "5000" with LoBatch "1000" drops batches 0500 and 6000 and keeps
                ' 2500.
                Integer.TryParse(_BCUPDTUserSec.HiBatch, hils)
                Integer.TryParse(_BCUPDTUserSec.LoBatch, hile)
                ' The blank first item lets the user clear the selection, so real batches start at
                ' index 1.
                qcbBatchNumber.AddItem(" ") ' for clearing selection
                Dim c As Integer = -1
                For Each b As GlobalServerCalls.BatchMetaData In allBatches
                    c += 1
                    ' Batch numbers are brought to four digits, which also start the display text,
                    ' such as "0123 - PAYROLL".
                    Dim s As String = CoreRoutines.GetFixedLengthString(b.BatchNumber, 4, "0"c)
                    Dim nBatchNumber As Integer = 0
                    Integer.TryParse(s, nBatchNumber)
                    ' Batches above 8999 are listed only for callers passing CanUse9xxx.
                    If nBatchNumber <= 8999 OrElse CanUse9xxx Then
                        Select Case b.BatchType
                            ' Type "R" batches appear only when the environment is
                            ' StandardRevolving. Type "X" with a non-zero number appears only if
                            ' APDCTL security allows a non-zero revolving batch, so
                            ' GetAPDCTLSecurity must have run first.
                            Case "R" : If Not onlyRevolve Then Continue For ' Rev batch can be used for transfers only
                            Case "X" : If nBatchNumber > 0 AndAlso _APDCTLUserSec.Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = False Then Continue For
                                ' If Not, then is revolving batch
                            Case Else
                        End Select
                        If _BCUPDTUserSec.UseHiLoBatch_flag = "Y" Then
                            If hils > 0 AndAlso nBatchNumber > hils Then
                                Continue For
                            End If
                            If hile > 0 AndAlso nBatchNumber < hile Then
                                Continue For
                            End If
                        End If
                        Dim sComplete As String = s & " - " & Trim(b.Description)
                        ' Each entry carries its BatchMetaData as the item tag.
                        qcbBatchNumber.AddItem(sComplete, b)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filtering as PopulateBatchesDropDown, but for the following fiscal year. The two-digit
    ''' year is advanced ("24" becomes "25" if getFullYear gives 2024) and used for both server
    ''' queries. An environment passed in is used as is; only a Nothing one is fetched, with the
    ''' advanced year.
    ''' </summary>
    Friend Sub PopulateBatchesDropDownForNextYear(ByRef qcbBatchNumber As TELTANORComboBox, ByRef _currBatchEnvironment As GlobalServerCalls.BatchEnvironment, _CurrFY2 As String, _
                                      CanUse9xxx As Boolean, Optional AltDiNo As String = "")
        qcbBatchNumber.Clear()
        If AltDiNo = "" Then AltDiNo = UserDiNo
        Dim nextCYFY As Integer
        ' If the year cannot be advanced, _CurrFY2 keeps its value and that year's batches are
        ' loaded.
        Try
            nextCYFY = CInt(getFullYear(_CurrFY2)) + 1
            _CurrFY2 = nextCYFY.ToString.Substring(2, 2)
        Catch ex As Exception
        End Try
        If _currBatchEnvironment Is Nothing Then
            Try
                _currBatchEnvironment = GlobalServerCalls.GetBatchEnvironments(_MySocketProxy, New GlobalServerCalls.GetBatchEnvironmentParms(AltDiNo, _CurrFY2))(0)
            Catch ex As Exception
                _currBatchEnvironment = Nothing
            End Try
        End If
        'GLIA00 uses a combination of enums and specified strings to determine batchtypes...ugly
        If _currBatchEnvironment IsNot Nothing AndAlso _currBatchEnvironment.BatchType <> GlobalServerCalls.BatchEnvironment.BatchTypes.NONE Then
            Dim onlyRevolve As Boolean = _currBatchEnvironment.BatchType = GlobalServerCalls.BatchEnvironment.BatchTypes.StandardRevolving ' True = "Allow changes to standard batch">
            Dim allBatches() As GlobalServerCalls.BatchMetaData = GlobalServerCalls.GetOpenBatches(_MySocketProxy, New GlobalServerCalls.GetOpenBatchesParms(AltDiNo, _CurrFY2))
            If allBatches IsNot Nothing Then
                Dim hils, hile As Integer
                Integer.TryParse(_BCUPDTUserSec.HiBatch, hils)
                Integer.TryParse(_BCUPDTUserSec.LoBatch, hile)
                qcbBatchNumber.AddItem(" ") ' for clearing selection
                Dim c As Integer = -1
                For Each b As GlobalServerCalls.BatchMetaData In allBatches
                    c += 1
                    Dim s As String = CoreRoutines.GetFixedLengthString(b.BatchNumber, 4, "0"c)
                    Dim nBatchNumber As Integer = 0
                    Integer.TryParse(s, nBatchNumber)
                    If nBatchNumber <= 8999 OrElse CanUse9xxx Then
                        Select Case b.BatchType
                            Case "R" : If Not onlyRevolve Then Continue For ' Rev batch can be used for transfers only
                            Case "X" : If nBatchNumber > 0 AndAlso _APDCTLUserSec.Allow_a_Non_Zero_Batch_to_be_the_Revolving_Batch = False Then Continue For
                                ' If Not, then is revolving batch
                            Case Else
                        End Select
                        If _BCUPDTUserSec.UseHiLoBatch_flag = "Y" Then
                            If hils > 0 AndAlso nBatchNumber > hils Then
                                Continue For
                            End If
                            If hile > 0 AndAlso nBatchNumber < hile Then
                                Continue For
                            End If
                        End If
                        Dim sComplete As String = s & " - " & Trim(b.Description)
                        qcbBatchNumber.AddItem(sComplete, b)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Normalizes a From/To pair. Each box holding an integer is padded to its MaxLength with '0';
    ''' a box that does not is zero-filled or cleared, per PutZerosForBlankEntry. The order is
    ''' checked only when both parse: From 500 and To 20 return False with a message, and focus can
    ''' move to the To box.
    ''' </summary>
    Public Function ValidateWholeNumberRange(qtbFrom As TELTANORTextBox, qtbTo As TELTANORTextBox, PutZerosForBlankEntry As Boolean, PutFocusOnBadField As Boolean, ByRef msgOUT As String) As Boolean
        Dim fromNum As Integer
        Dim toNum As Integer
        Dim bothNumbers As Boolean = True
        Try

            msgOUT = ""
            ' This case sets msgOUT but still reaches Return True, and a non-numeric side also
            ' returns True. Only a reversed numeric range returns False, so callers check msgOUT
            ' as well.
            If qtbFrom Is Nothing OrElse qtbTo Is Nothing Then
                msgOUT = "One control or the other is Nothing"
                Exit Try
            End If
            With qtbFrom
                If Integer.TryParse(Trim(.Text), fromNum) Then
                    .Text = CoreRoutines.GetFixedLengthString(Trim(.Text), .MaxLength, "0"c)
                Else
                    ' Value is not a number
                    If PutZerosForBlankEntry Then
                        bothNumbers = False
                        .Text = CoreRoutines.GetFixedLengthString(0, .MaxLength, "0"c)  ' pad with zeroes
                    Else
                        bothNumbers = False
                        .Clear()
                    End If
                End If
            End With
            With qtbTo
                If Integer.TryParse(Trim(.Text), toNum) Then
                    .Text = CoreRoutines.GetFixedLengthString(Trim(.Text), .MaxLength, "0"c)
                Else
                    ' Value is not a number
                    If PutZerosForBlankEntry Then
                        bothNumbers = False
                        .Text = CoreRoutines.GetFixedLengthString(0, .MaxLength, "0"c)  ' pad with zeroes
                    Else
                        bothNumbers = False
                        .Clear()
                    End If
                End If
            End With
            If bothNumbers AndAlso toNum < fromNum Then
                msgOUT = "Range 'From' value cannot be larger than 'To' value"
                If PutFocusOnBadField AndAlso qtbTo.CanFocus Then
                    Try
                        qtbTo.Focus()
                    Catch ex As Exception
                    End Try
                End If
                Return False
            End If
        Catch ex As Exception
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The APDCTL key is the program name plus the user's district, unlike the other loaders.
    ''' ProcessRequestForUSERSEC is called with 1 and 70 throughout.
    ''' </summary>
    Friend Sub GetAPDCTLSecurity()
        _APDCTLUserSec.LoadUserSecAPDCTL(ProcessRequestForUSERSEC("APDCTL" & UserDiNo, 1, 70))
        APDCTLUserSec = _APDCTLUserSec.ToString
    End Sub

    Friend Sub GetAPPV10Security()
        _APPV10UserSec.LoadUserSecAPPV10(ProcessRequestForUSERSEC("APPV10", 1, 70))
        APPV10UserSec = _APPV10UserSec.ToString
    End Sub

    Friend Sub GetAPCL10Security()
        _APCL10UserSec.LoadUserSecAPCL10(ProcessRequestForUSERSEC("APCL10", 1, 70))
        APCL10UserSec = _APCL10UserSec.ToString
    End Sub

    Friend Sub GetBCUPDTSecurity()
        _BCUPDTUserSec.LoadUserSecBC(ProcessRequestForUSERSEC("BCUPDT", 1, 70))
        BCUPDTUserSec = _BCUPDTUserSec.ToString
    End Sub

    Friend Sub GetAFTSUBSecurity()
        _AFTSUBUserSec.LoadUserSecAFTSUB(ProcessRequestForUSERSEC("AFTSUB", 1, 70))
        AFTSUBUserSec = _AFTSUBUserSec.ToString
    End Sub

    ''' <summary>
    ''' The request key here is "ARISE", and the same text is passed again to the loader.
    ''' </summary>
    Friend Sub GetARRISESecurity()
        _ARRISEUserSec.LoadUserSecARRISE(ProcessRequestForUSERSEC("ARISE", 1, 70), "ARISE")
        ARRISEUserSec = _ARRISEUserSec.ToString
    End Sub

    Friend Sub GetTFIMSESecurity()
        _TFIMSEUserSec.LoadUserSecTFIMSE(ProcessRequestForUSERSEC("TFIMSE", 1, 70))
        TFIMSEUserSec = _TFIMSEUserSec.ToString
    End Sub

    Friend Sub GetTGIMSESecurity()
        _TGIMSEUserSec.LoadUserSecTGIMSE(ProcessRequestForUSERSEC("TGIMSE", 1, 70))
        TGIMSEUserSec = _TGIMSEUserSec.ToString
    End Sub

    Friend Sub GetVE0322Security()
        _VE0322UserSec.LoadUserSecVE0322(ProcessRequestForUSERSEC("VE0322", 1, 70))
        VE0322UserSec = _VE0322UserSec.ToString
    End Sub

    Friend Sub GetDC0300Security()
        _DC0300UserSec.LoadUserSecDC0300(ProcessRequestForUSERSEC("DC0300", 1, 70))
        DC0300UserSec = _DC0300UserSec.ToString
    End Sub

    ''' <summary>
    ''' Loads the extra security a program needs, chosen by prgin. The long first Case lists
    ''' programs that need none, and unlisted names also load nothing through Case Else. APDCTL and
    ''' BCUPDT are loaded after the Select for every program; the batch drop-down filters read both.
    ''' </summary>
    Public Sub GetUsersecByPrgin(prgin As String)
        Select Case prgin
            Case "apy250ra", "apy250ou", "apy250lh", "apy900", "btr100" _
            , "zapepln", "pcl100" _
            , "pcl200", "pcl400", "pcl500", "pcl510" _
            , "por510", "por520", "pcl920" _
            , "pc0100", "pv0100", "tn0100" _
            , "fas070", "por200", "por210" _
            , "pox600", "pox602" _
            , "pox700", "pox800" _
            , "pox705", "pox805" _
            , "pox905" _
            , "pox086" _
            , "glia00" _
            , "gld330" _
            , "rfq300" _
            , "farsbl" _
            , "ve0900" _
            , "glic55", "glic00" _
            , "fd0110" _
            , "generic" _
            , "apybrp", "apybrplo" _
            , "warbrdsc", "pobordsc", "e542rs", "e542kl", "e542rp" _
            , "pqu010", "pqu020" _
              , "apfloat" _
            , "poxext" _
            , "apvsub" _
            , "gldaftmn" _
            , "utrcoa" _
            , "utrsp" _
            , "utrpy" _
            , "poc100" _
            , "pmtest", "eomfinlu" _
            , "gldsb45n" _
            , "apyupd" _
            , "apy105", "apy485" _
            , "apy255" _
            , "apyopc" _
            , "vld100" _
            , "vldupd" _
            , "glxprt" _
            , "baxprt", "pyxprt", "vexprt" _
            , "apyudi", "vldudi" _
            , "operpt", "opeupd" _
            , "apbvcm"

            Case "pcl300" : GetPCL300SBSecurity()
            Case "warbrdou" : GetWARBRDOUSecurity()
            Case "e542sb" : GetE542SBSecurity()
            Case "apy330" : GetAPY330Security() '' Rev 13n requires APY330 security to alter "Update Invoice Prod Class" option in ToolStrip
            Case "apy331" : GetAPY331Security()
            Case "appv15" : GetAPPV10Security()
            Case "apcl00" : GetAPCL10Security()
            Case "aft100" : GetAFTSUBSecurity()
            Case "arrise", "arxgtrse" : GetARRISESecurity()
            Case "tfimse", "arigtrse" : GetTFIMSESecurity()
            Case "tgimse", "ardgtrse" : GetTGIMSESecurity()
            Case "bo0100" : GetBO0100Security()
            Case "appv10" : GetAPPV10Security()
            Case "acn010", "acn100", "acn200", "acn205", "acn210" : GetACN010Security()
            Case "pobordcs" : GetPOBSUBSecurity()
            Case "premnt" : GetPREMNTSecurity()
            Case "sft100" : GetSFT100Security()
            Case "rqr930" : GetRQR930Security()
            ' This program loads both the POBSUB and POBORDOU records.
            Case "pobordou" : GetPOBSUBSecurity() : GetPOBORDOUSecurity()
            Case "apke00" : GetAPKE00Security()
            Case "cbt100" : GetCBT100Security()
            Case "ve0322" : GetVE0322Security()
            Case "clsacct" : GetCLSACCTSecurity()
            Case "openacct" : GetCLSACCTSecurity()
            Case "dc0300" : GetDC0300Security() '' pc1920 is copied from gold20, so program ID doesn't match

            Case Else
        End Select
        GetAPDCTLSecurity()
        GetBCUPDTSecurity()
    End Sub

    Friend Sub GetE542SBSecurity()
        _E542SBUserSec.LoadUserSecE542SB(ProcessRequestForUSERSEC("E542SB", 1, 70))
        E542SBUserSec = _E542SBUserSec.ToString
    End Sub

    Friend Sub GetPCL300SBSecurity()
        _PCL300SBUserSec.LoadUserSecPCL300SB(ProcessRequestForUSERSEC("PCL300SB", 1, 70))
        PCL300SBUserSec = _PCL300SBUserSec.ToString
    End Sub

    Friend Sub GetBO0100Security()
        _BO0100UserSec.LoadUserSecBO0100(ProcessRequestForUSERSEC("BO0100", 1, 70))
        BO0100UserSec = _BO0100UserSec.ToString
    End Sub

    Friend Sub GetACN010Security()
        _ACN010UserSec.LoadUserSecACN010(ProcessRequestForUSERSEC("ACN010", 1, 70))
        ACN010UserSec = _ACN010UserSec.ToString
    End Sub

    Friend Sub GetPREMNTSecurity()
        _PREMNTUserSec.LoadUserSecPREMNT(ProcessRequestForUSERSEC("PREMNT", 1, 70))
        PREMNTUserSec = _PREMNTUserSec.ToString
    End Sub

    Friend Sub GetPOBORDOUSecurity()
        _POBORDOUUserSec.LoadUserSecPOBORDOU(ProcessRequestForUSERSEC("POBORDOU", 1, 70))
        POBORDOUUserSec = _POBORDOUUserSec.ToString
    End Sub

    Friend Sub GetWARBRDOUSecurity()
        _WARBRDOUUserSec.LoadUserSecWARBRDOU(ProcessRequestForUSERSEC("WARBRDOU", 1, 70))
        WARBRDOUUserSec = _WARBRDOUUserSec.ToString
    End Sub

    Friend Sub GetRQR930Security()
        _RQR930UserSec.LoadUserSecRQR930(ProcessRequestForUSERSEC("RQR930", 1, 70))
        RQR930UserSec = _RQR930UserSec.ToString
    End Sub

    Friend Sub GetSFT100Security()
        _SFTREQUserSec.LoadUserSecSFTREQ(ProcessRequestForUSERSEC("SFTREQ", 1, 70))
        SFTREQUserSec = _SFTREQUserSec.ToString
    End Sub

    Friend Sub GetCBT100Security()
        _CBTREQUserSec.LoadUserSecCBTREQ(ProcessRequestForUSERSEC("CBTREQ", 1, 70))
        CBTREQUserSec = _CBTREQUserSec.ToString
    End Sub

    Friend Sub GetAPY330Security()
        _APY330UserSec.LoadUserSecAPY330(ProcessRequestForUSERSEC("APY330", 1, 70))
        APY330UserSec = _APY330UserSec.ToString
    End Sub

    ''' <summary>
    ''' APY331 reuses the APY330 holder and global, so APY330UserSec holds whichever of the two
    ''' loaded last.
    ''' </summary>
    Friend Sub GetAPY331Security()
        _APY330UserSec.LoadUserSecAPY330(ProcessRequestForUSERSEC("APY331", 1, 70))
        APY330UserSec = _APY330UserSec.ToString
    End Sub

    Friend Sub GetCLSACCTSecurity()
        _CLSACCTUserSec.LoadUserSecCLSACCT(ProcessRequestForUSERSEC("CLSACCT", 1, 70))
        CLSACCTUserSec = _CLSACCTUserSec.ToString
    End Sub

#End Region

    ''' <summary>
    ''' Walks every nested control and resets the known input types. On Error Resume Next keeps one
    ''' failing control from stopping the rest. Types are matched exactly through GetType Is, so
    ''' subclasses of these controls are left alone. With skipIfUnEditable, controls that cannot be
    ''' edited keep their values.
    ''' </summary>
    Public Sub ClearConrolsOnForm(theControl As UserControl, skipIfUnEditable As Boolean)
        On Error Resume Next
        Dim myList As ArrayList = getAllControlsOnControl(theControl)
        For Each c As Control In myList
            If c.GetType Is GetType(TELTANORDateTimePicker) Then
                With CType(c, TELTANORDateTimePicker)
                    If skipIfUnEditable AndAlso Not .Editable Then Continue For
                    With CType(c, TELTANORDateTimePicker)
                        If .Value = Date.Today Then
                            Dim d As Date = DateAdd(DateInterval.Day, 1, Date.Today)
                            .Value = d
                        End If
                        .ClearDate()
                    End With
                End With
            ElseIf c.GetType Is GetType(TELTANORDateTimePicker2) Then
                With CType(c, TELTANORDateTimePicker2)
                    If skipIfUnEditable AndAlso Not .Editable Then Continue For
                    With CType(c, TELTANORDateTimePicker2)
                        If .Value = Date.Today Then
                            Dim d As Date = DateAdd(DateInterval.Day, 1, Date.Today)
                            .Value = d
                        End If
                        .ClearDate()
                    End With
                End With
            ElseIf c.GetType Is GetType(TELTANORTextBox) Then
                If skipIfUnEditable AndAlso Not DirectCast(c, TELTANORTextBox).Editable Then Continue For
                CType(c, TELTANORTextBox).Clear()
            ElseIf c.GetType Is GetType(TELTANORComboBox) Then
                If skipIfUnEditable AndAlso Not DirectCast(c, TELTANORComboBox).Editable Then Continue For
                CType(c, TELTANORComboBox).SelectedIndex = -1
            ElseIf c.GetType Is GetType(TELTANORGridNET) Then
                If skipIfUnEditable AndAlso Not DirectCast(c, TELTANORGridNET).Editable Then Continue For
                CType(c, TELTANORGridNET).ClearGrid()
            ElseIf c.GetType Is GetType(TELTANORCheckBox) Then
                If skipIfUnEditable AndAlso Not DirectCast(c, TELTANORCheckBox).Editable Then Continue For
                CType(c, TELTANORCheckBox).Checked = False
            ElseIf c.GetType Is GetType(RadioButton) Then
                ' RadioButton has no Editable property, so Enabled decides the skip. MaskedTextBox
                ' below uses ReadOnly instead.
                If skipIfUnEditable AndAlso Not DirectCast(c, RadioButton).Enabled Then Continue For
                CType(c, RadioButton).Checked = False
            ElseIf c.GetType Is GetType(MaskedTextBox) Then
                With CType(c, MaskedTextBox)
                    If skipIfUnEditable AndAlso .ReadOnly Then Continue For
                    .Clear()
                End With
            End If
        Next
    End Sub

    Public Function getAllControlsOnControl(theControl As UserControl) As ArrayList
        ' Passing reset True starts a fresh list for each top-level call.
        Return getAllControlsOnContainer(theControl, True)
    End Function

    ' This routine gets all controls including ones embedded in other containers
    Public Function getAllControlsOnContainer(container As Control, reset As Boolean) As ArrayList
        ' The Static list is shared by all calls. reset True replaces it with a new list, while
        ' the recursive calls pass False and keep appending to it. A parent is added before its
        ' children, so a panel comes before the controls inside it. A list already returned is not
        ' touched by a later call with reset True.
        Static myAL As ArrayList = New ArrayList()

        If reset Then myAL = New ArrayList()

        For Each c As Control In container.Controls
            If c.Controls.Count = 0 Then
                myAL.Add(c)
            Else
                myAL.Add(c)
                getAllControlsOnContainer(c, False)
            End If
        Next
        Return myAL
    End Function

    Friend Sub GetPOBSUBSecurity()
        _POBSUBUserSec.LoadUserSecPOBSUB(ProcessRequestForUSERSEC("POBSUB", 1, 70))
        POBSUBUserSec = _POBSUBUserSec.ToString
    End Sub

    ''' <summary>
    ''' Calls EndEdit on each row that still holds a Proposed version, committing the pending edit
    ''' so the row's state reflects it. A Nothing table, or a failure, ends the routine without
    ''' further changes.
    ''' </summary>
    Friend Sub DataTableForceChangedRowsToUpdate(dt As DataTable)
        Try
            ' bug #117850 when value is set to Zero, then back to Original value without exiting the form, row remains Modified not Unchanged
            If dt Is Nothing Then Exit Sub
            For i As Integer = 0 To dt.Rows.Count - 1
                If dt.Rows(i).HasVersion(DataRowVersion.Proposed) Then
                    dt.Rows(i).EndEdit()
                End If
            Next i
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub GetAPKE00Security()
        _APKE00UserSec.LoadUserSecAPKE00(ProcessRequestForUSERSEC("APKE00", 1, 70))
        APKE00UserSec = _APKE00UserSec.ToString
    End Sub

End Module

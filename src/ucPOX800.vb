' Builds the fixed-width request message for the POX800 report program and resets the panel's
' inputs. Send, which is Shared, pads the user's DI number, site and year, takes the sign-on
' setting, and calls GetData on the frmReport.POX800 instance for the body. It then puts a
' four-digit length before the body and hands the whole string back through its ByRef argument.
' ClearField and LoadDates reset the panel, and Load runs both when the control first appears. A
' non-modal site-selection dialog can fill the ten site boxes, and its event handlers are removed
' when it reports back or closes.
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPOX800

    ''' <summary>
    ''' ClearField already calls LoadDates and then clears qdatPOPrint on frmReport.POX800. When
    ''' that is this same instance, the date would be left blank, so the second LoadDates call here
    ''' is what leaves today's date showing.
    ''' </summary>
    Private Sub ucPOX800_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
        Call LoadDates()
        _frmMain.DisplayStatus("")
        CloseProgress()
    End Sub

    ''' <summary>
    ''' Builds the body as a sequence of fixed-width fields with no separators, so each field is
    ''' known only by its offset. If every GetFixedLengthString call yields the width it is asked
    ''' for, the body is 230 characters: 43 header, 40 sites, 20 buyers, 30 requisitions, 30 POs, 31
    ''' blanks, 1 line-up, 2 format, 13 blanks and 20 type codes. Changing any width moves every
    ''' later field.
    ''' </summary>
    Private Function GetData() As String
        Dim lstrItemValue As String = ""
        Dim sb As New Text.StringBuilder(2000)

        'Print Date
        sb.Append(Space(31))
        ' The date is read through frmReport.POX800, as are all fields here, so the message
        ' reflects that instance's controls and not necessarily Me.
        Dim lstrDate As String = Trim(GetFixedLengthString(Format(frmReport.POX800.qdatPOPrint.DateOnScreen.Date, "MMddyy"), 6, , True))
        ' The date has already been formatted MMddyy, so month 3, day 5 gives 0305 followed by the
        ' two-digit year. When isZeroDate reports that no date was entered, six spaces go out in
        ' its place, so the field is six wide in both cases.
        If isZeroDate(frmReport.POX800.qdatPOPrint.DateOnScreen) Then
            'date was not entered.
            sb.Append(Space(6))
        Else
            sb.Append(GetFixedLengthString(lstrDate, 6, , True))
        End If

        ' These five one-character fields are always spaces here; they hold the positions for page
        ' number, end-page indicator, fill and two item-type positions, so the site fields start
        ' at a fixed offset.
        sb.Append(Space(2)) 'page#
        sb.Append(Space(1)) 'end page indicator
        sb.Append(Space(1)) 'fill
        sb.Append(Space(1)) 'Item type
        sb.Append(Space(1)) 'Item type

        'sites
        lstrItemValue = frmReport.POX800.qtxtSite01.Text
        ' Each of the ten site slots is four characters wide. A blank or whitespace-only box
        ' becomes four spaces rather than being skipped, so slot position and not content tells
        ' the receiver which site is which.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite02.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite03.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite04.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite05.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite06.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite07.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite08.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite09.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtSite10.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If

        'buyers
        lstrItemValue = frmReport.POX800.qtxtBuyr01.Text
        ' The five buyer slots are four wide, 20 characters in all. Buyer boxes are not covered by
        ' NumericKeyPressCheck, so they can hold letters.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtBuyr02.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtBuyr03.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtBuyr04.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If
        lstrItemValue = frmReport.POX800.qtxtBuyr05.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 4))
        Else
            sb.Append(Space(4))
        End If

        'req numbers
        lstrItemValue = frmReport.POX800.qtxtReq01.Text
        ' The five requisition slots are six wide, 30 characters in all, and are padded with
        ' GetFixedLengthString's default fill and alignment.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtReq02.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtReq03.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtReq04.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtReq05.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If

        'po numbers
        lstrItemValue = frmReport.POX800.qtxtPO01.Text
        ' The five PO slots use the same six-wide rule as the requisition numbers, again 30
        ' characters.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtPO02.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtPO03.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtPO04.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If
        lstrItemValue = frmReport.POX800.qtxtPO05.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 6))
        Else
            sb.Append(Space(6))
        End If

        ' One space and five six-character blank fields, 31 characters in all, fill the positions
        ' between the PO numbers and the line-up indicator.
        sb.Append(Space(1))
        sb.Append(Space(6))
        sb.Append(Space(6))
        sb.Append(Space(6))
        sb.Append(Space(6))
        sb.Append(Space(6))

        lstrItemValue = frmReport.POX800.qtxtLineUp.Text
        ' Unlike the other fields, line-up has no blank check. It always goes through
        ' GetFixedLengthString with width 1, a "0" fill character and the alignment flag False.
        sb.Append(GetFixedLengthString(lstrItemValue, 1, "0", False))

        ' special format
        lstrItemValue = frmReport.POX800.qtxtFormat.Text
        ' The special format is two characters, passed with the alignment flag True, the same call
        ' shape as the type codes.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If

        ' Thirteen spaces reserve the positions ahead of the type codes.
        sb.Append(Space(13))


        'type codes
        lstrItemValue = frmReport.POX800.qtxtType01.Text
        ' The ten type-code slots are two wide, 20 characters in all, and close the body. These
        ' boxes are not digit-filtered.
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType02.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType03.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType04.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType05.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType06.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType07.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType08.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType09.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If
        lstrItemValue = frmReport.POX800.qtxtType10.Text
        If Trim(lstrItemValue) <> "" Then
            sb.Append(GetFixedLengthString(lstrItemValue, 2, , True))
        Else
            sb.Append(Space(2))
        End If

        ' Assigning to the function name returns the built string.
        GetData = sb.ToString
    End Function

    ''' <summary>
    ''' This is Shared, but it builds the body from the frmReport.POX800 instance. The result comes
    ''' back through msgSend.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim header As String
        ' The 30-character program field includes its trailing spaces; trimming them would shift
        ' the whole message.
        header = "POX800ST.!PJSCH.!PACT         "
        Dim lstrDINumber As String = TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim lstrSiteID As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim lstrYearID As String = TELTANORClass.UserYear.PadLeft(2, "0")
        ' The sign-on setting is appended as it is, with no padding. Its length therefore fixes
        ' where the length prefix and body begin.
        Dim lstrLoginID As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim lstrData As String = frmReport.POX800.GetData()
        ' Counts only the body. A 230-character body gives "0230".
        Dim lstrMsgLen As String = GetFixedLengthString(lstrData.Length, 4, "0", False)
        ' The order is DI number, site and then year, which differs from the order the values are
        ' computed in above.
        msgSend = header & Space(8) & lstrDINumber & lstrSiteID & lstrYearID & lstrLoginID & lstrMsgLen & lstrData
    End Sub

    ''' <summary>
    ''' Appends to dateStr rather than replacing it: two-digit month, two-digit day, then the year.
    ''' Month 7 and day 9 append "0709". yearlen 4 keeps the full year text; any other value takes
    ''' characters 2 and 3 of it, which needs a year text of at least four digits.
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
    ''' Purpose: Reset form to initial state
    ''' </summary>
    Public Sub ClearField()
        ' Every control reset here belongs to frmReport.POX800, but LoadDates sets this instance's
        ' print date first. Where the two are the same, the ClearDate call that follows leaves the
        ' date blank.
        With frmReport.POX800
            Call LoadDates()
            .qdatPOPrint.ClearDate()
            .qtxtLineUp.Clear()
            .qtxtFormat.Clear()
            .qtxtBuyr01.Clear()
            .qtxtBuyr02.Clear()
            .qtxtBuyr03.Clear()
            .qtxtBuyr04.Clear()
            .qtxtBuyr05.Clear()
            .qtxtReq01.Clear()
            .qtxtReq02.Clear()
            .qtxtReq03.Clear()
            .qtxtReq04.Clear()
            .qtxtReq05.Clear()
            .qtxtPO01.Clear()
            .qtxtPO02.Clear()
            .qtxtPO03.Clear()
            .qtxtPO04.Clear()
            .qtxtPO05.Clear()
            .qtxtType01.Clear()
            .qtxtType02.Clear()
            .qtxtType03.Clear()
            .qtxtType04.Clear()
            .qtxtType05.Clear()
            .qtxtType06.Clear()
            .qtxtType07.Clear()
            .qtxtType08.Clear()
            .qtxtType09.Clear()
            .qtxtType10.Clear()
            .qtxtSite01.Clear()
            .qtxtSite02.Clear()
            .qtxtSite03.Clear()
            .qtxtSite04.Clear()
            .qtxtSite05.Clear()
            .qtxtSite06.Clear()
            .qtxtSite07.Clear()
            .qtxtSite08.Clear()
            .qtxtSite09.Clear()
            .qtxtSite10.Clear()
        End With
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object,
                                      ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                      Handles qtxtPO05.KeyPress,
                                      qtxtPO04.KeyPress,
                                      qtxtPO03.KeyPress,
                                      qtxtPO02.KeyPress,
                                      qtxtPO01.KeyPress,
                                      qtxtReq05.KeyPress,
                                      qtxtReq04.KeyPress,
                                      qtxtReq03.KeyPress,
                                      qtxtReq02.KeyPress,
                                      qtxtReq01.KeyPress,
                                      qtxtSite10.KeyPress,
                                      qtxtSite09.KeyPress,
                                      qtxtSite08.KeyPress,
                                      qtxtSite07.KeyPress,
                                      qtxtSite06.KeyPress,
                                      qtxtSite05.KeyPress,
                                      qtxtSite04.KeyPress,
                                      qtxtSite03.KeyPress,
                                      qtxtSite02.KeyPress,
                                      qtxtSite01.KeyPress,
                                      qtxtLineUp.KeyPress

        ' Any key outside '0' to '9' is marked handled so it is dropped. The second check then
        ' re-allows backspace (code 8), so entries can still be erased; the order of the two
        ' checks matters.
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then e.Handled = True
        If (Asc(e.KeyChar) = 8) Then e.Handled = False

    End Sub

    Private Sub LoadDates()

        ' Today carries a zero time portion, so only the date part is set.
        Dim ldatPODate As Date = Today()
        qdatPOPrint.Value = ldatPODate

    End Sub

#Region "Site Selection"
    ''' <summary>
    ''' Holds the most recently opened selection dialog; earlier dialogs are still reachable through
    ''' their own FormClosed sender.
    ''' </summary>
    Private _SelForm As frmSiteSel
    ''' <summary>
    ''' Each click opens a new non-modal dialog and replaces _SelForm. SelFormReturn reads the latest
    ''' dialog; SelFormClosed unhooks the one that closed.
    ''' </summary>
    Private Sub qbtnSiteSelect_Click(sender As System.Object, e As System.EventArgs) Handles qbtnSiteSelect.Click
        ' Each dialog is seeded with the current ten site values in slot order before it is shown
        ' non-modally.
        _SelForm = New frmSiteSel
        _SelForm.Data = GetSites()
        AddHandler _SelForm.DataReturned, AddressOf SelFormReturn
        AddHandler _SelForm.FormClosed, AddressOf SelFormClosed
        _SelForm.Show()
    End Sub

    ''' <summary>
    ''' The order Site01 to Site10 matches the indexes LoadSelectedSites reads, so a dialog that
    ''' returns its data unchanged restores the same boxes.
    ''' </summary>
    Private Function GetSites() As String()
        Dim lstrSites As String()
        lstrSites = New String() {qtxtSite01.Text, qtxtSite02.Text, qtxtSite03.Text, qtxtSite04.Text, qtxtSite05.Text,
                                  qtxtSite06.Text, qtxtSite07.Text, qtxtSite08.Text, qtxtSite09.Text, qtxtSite10.Text}
        Return lstrSites
    End Function

    ''' <summary>
    ''' Detaches itself first so that a later DataReturned from the same dialog does not reload the
    ''' sites; any exception from the removal is swallowed.
    ''' </summary>
    Private Sub SelFormReturn()
        Try
            RemoveHandler _SelForm.DataReturned, AddressOf SelFormReturn
        Catch ex As Exception
        End Try
        LoadSelectedSites(_SelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Casting sender rather than using _SelForm unhooks both handlers from exactly the dialog that
    ''' raised FormClosed. Each removal has its own Try, so a failure on the first does not skip the
    ''' second.
    ''' </summary>
    Private Sub SelFormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs)
        Dim lfrmClosed As frmSiteSel = CType(sender, frmSiteSel)
        Try
            RemoveHandler lfrmClosed.DataReturned, AddressOf SelFormReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler lfrmClosed.FormClosed, AddressOf SelFormClosed
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 goes to qtxtSite01 through index 9 to qtxtSite10. The array needs at least ten
    ''' elements, or the indexing throws partway through and leaves only the earlier boxes updated.
    ''' </summary>
    Private Sub LoadSelectedSites(pstrData As String())
        qtxtSite01.Text = pstrData(0)
        qtxtSite02.Text = pstrData(1)
        qtxtSite03.Text = pstrData(2)
        qtxtSite04.Text = pstrData(3)
        qtxtSite05.Text = pstrData(4)
        qtxtSite06.Text = pstrData(5)
        qtxtSite07.Text = pstrData(6)
        qtxtSite08.Text = pstrData(7)
        qtxtSite09.Text = pstrData(8)
        qtxtSite10.Text = pstrData(9)
    End Sub
#End Region

End Class

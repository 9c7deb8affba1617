' Collects the parameters for a purchase-order report and packs them into a fixed-layout request
' string. Send builds a header from a program name, the user's site, year and user codes, and the
' stored sign-on, then appends GetData's field block and its four-character length. GetData reads
' the text fields from the panel on My.Forms.frmReport and the fund, category and type lists from
' its own child controls. On load the panel clears its fields, fills in the header file name and
' applies any default sort. The key-press and validation handlers keep the PO and vendor range
' boxes numeric and zero-padded to six digits.
Imports System.Text

Public Class ucPOBORDOU

    ''' <summary>
    ''' Resets every user-entered field except the header file name, and puts the sort back on its
    ''' first entry.
    ''' </summary>
    Public Sub ClearField()

        qtxtReportTitle.Clear()

        qtbBoardMeetingDateText.Clear()

        qcboSort.SelectedIndex = (0)


        qtbPORangeFrom.Clear()
        qtbPORangeTo.Clear()

        qdpPODateEnteredRangeFrom.ClearDate()
        qdpPODateEnteredRangeTo.ClearDate()

        qtbVendorRangeFrom.Clear()
        qtbVendorRangeTo.Clear()

        qtbVendorNameRangeFrom.Clear()
        qtbVendorNameRangeTo.Clear()

        UcPOFund1.ClearField()
        UcVendorCategory1.ClearField()
        UcVendorType1.ClearField()

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strProgName As String
        Dim strWSid As String
        Dim strUserCode As String
        Dim strPass As String
        Dim strPRTID As String
        Dim strDataLength As String
        Dim strData As String

        strProgName = "POBORDST.!PJSCH.!PACT         "
        ' The user code is padded to two characters, and the workstation id is the site padded to
        ' four plus the year padded to two, six characters in all.
        strUserCode = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        strWSid = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0") & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
        Dim strSignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' The first 24 characters of the sign-on setting are the password and the next two are the
        ' printer id; Mid returns a shorter or empty string when the setting is short, so the
        ' later header fields shift left.
        strPass = Mid(strSignOn, 1, 24)
        strPRTID = Mid(strSignOn, 25, 2)

        strData = My.Forms.frmReport.POBORDOU.GetData()
        ' The length of the data block, written as four characters padded with zeros, tells the
        ' receiver how much data follows the header.
        strDataLength = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strData.Length, 4, "0", False)
        msgSend = strProgName & Strings.Space(8) & strUserCode & strWSid & strPass & strPRTID & strDataLength & strData

    End Sub

    'be sure to verify the parameters before the print
    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)
        With My.Forms.frmReport.POBORDOU

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtxtReportTitle.Text), 30, " "c, True))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbBoardMeetingDateText.Text), 20, " "c, True))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbHeaderTextFileName.Text), 30, " "c, True))
            ' The sort code is only the first character of the combo text; with empty text nothing
            ' is appended, and every later field moves one position left.
            sb.Append(Strings.Mid(.qcboSort.Text, 1, 1)) 'parse the first character from our sort text
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbPORangeFrom.Text), 6, "0", False))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbPORangeTo.Text), 6, "0", False))
            sb.Append(getMMDDYYStringFromDate(.qdpPODateEnteredRangeFrom.DateOnScreen))
            ' Each date is followed by four spaces of filler.
            sb.Append(Strings.Space(4))
            sb.Append(getMMDDYYStringFromDate(.qdpPODateEnteredRangeTo.DateOnScreen))
            sb.Append(Strings.Space(4))

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbVendorRangeFrom.Text), 6, "0", False))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbVendorRangeTo.Text), 6, "0", False))

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbVendorNameRangeFrom.Text), 15, " "c, True))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbVendorNameRangeTo.Text), 15, " "c, True))

            Dim sPOFunds() As String = UcPOFund1.GetValues
            ' There are always exactly five fund slots of eight characters each. Missing slots are
            ' filled with spaces and values past the fifth are dropped, so two funds give two
            ' padded values and then 24 spaces. An empty array has an upper bound of -1, so all
            ' five slots are blank.
            For i As Integer = 0 To 4
                If sPOFunds.GetUpperBound(0) >= i Then
                    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(sPOFunds(i)), 8, " "c, True))
                Else
                    sb.Append(Strings.Space(8))
                End If
            Next i


            Dim sVendorCategory() As String = UcVendorCategory1.GetValues
            ' The same five-slot rule applies here with four characters per category.
            For i As Integer = 0 To 4
                If sVendorCategory.GetUpperBound(0) >= i Then
                    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(sVendorCategory(i)), 4, " "c, True))
                Else
                    sb.Append(Strings.Space(4))
                End If
            Next i

            Dim sVendorType() As String = UcVendorType1.GetValues
            ' The same five-slot rule applies here with two characters per vendor type.
            For i As Integer = 0 To 4
                If sVendorType.GetUpperBound(0) >= i Then
                    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(sVendorType(i)), 2, " "c, True))
                Else
                    sb.Append(Strings.Space(2))
                End If
            Next i


        End With
        Return sb.ToString
    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbPORangeFrom.KeyPress, qtbPORangeTo.KeyPress, qtbVendorRangeFrom.KeyPress, qtbVendorRangeTo.KeyPress
        'this is a routine that handles the keypress event so that the user may only enter numbers in a text field
        'that has its KeyPress event set to this routine, to actually catch the entry, first
        'set the form's KeyPreview property to True.
        If Strings.Asc(e.KeyChar) < 48 Or Strings.Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' Backspace (code 8) is the only key let back through after the digit check.
        If Strings.Asc(e.KeyChar) = 8 Then
            'allow backspace
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' ClearField first sets the sort to index 0, and DefaultSort then overrides it. DefaultSort is
    ''' one-based, so "3" selects index 2; a non-numeric or out-of-range value raises an error and
    ''' falls back to index 0.
    ''' </summary>
    Private Sub ucAPY250_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearField()
        qtbHeaderTextFileName.Text = POBSUB.HeaderTextFilename

        qdpPODateEnteredRangeFrom.ClearDate()
        qdpPODateEnteredRangeTo.ClearDate()

        If POBORDOU.DefaultSort <> "" Then
            Try
                qcboSort.SelectedIndex = CInt((POBORDOU.DefaultSort)) - 1
            Catch ex As Exception
                qcboSort.SelectedIndex = 0
            End Try
        End If


    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbVendorNameRangeFrom.Enter, qtbVendorNameRangeTo.Enter, qtbHeaderTextFileName.Enter, qtbBoardMeetingDateText.Enter, qtbPORangeFrom.Enter, qtbPORangeTo.Enter, qtbVendorRangeFrom.Enter, qtbVendorRangeTo.Enter
        Try
            ' Selects the whole contents when the box is entered, so typing replaces the old
            ' value; senders of any other type are ignored.
            CType(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox).SelectAll()
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Public Sub SetValuesFromString(ByVal WhichValues As String, ByVal values As String)
        ' Only the keys "POFUNDS", "VENCATS" and "VENTYPES" are recognised; any other key changes
        ' nothing.
        Select Case WhichValues
            Case "POFUNDS"
                UcPOFund1.SetValuesFromString(values)
            Case "VENCATS"
                UcVendorCategory1.SetValuesFromString(values)
            Case "VENTYPES"
                UcVendorType1.SetValuesFromString(values)
        End Select
    End Sub

    Public Function GetValuesAsString(ByVal WhichValues As String) As String
        Dim retval As String
        Select Case WhichValues
            Case "POFUNDS"
                retval = UcPOFund1.GetValuesAsString
            Case "VENCATS"
                retval = UcVendorCategory1.GetValuesAsString
            Case "VENTYPES"
                retval = UcVendorType1.GetValuesAsString
            ' An unrecognised key returns an empty string.
            Case Else
                retval = ""
        End Select

        Return retval
    End Function

    Private Sub qtbPORangeFrom_Validated(sender As Object, e As EventArgs) Handles qtbVendorRangeTo.Validated, qtbVendorRangeFrom.Validated, qtbPORangeTo.Validated, qtbPORangeFrom.Validated
        Try
            Dim qBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
            If qBox Is Nothing Then Exit Sub
            ' Text that gets past the key filter, such as pasted text, is checked here.
            ' Non-numeric text is cleared, and numeric text goes through CInt and is padded to six
            ' digits, so "42" becomes "000042" and "1.5" rounds to 2 and becomes "000002". A value
            ' too large for CInt raises an error that is swallowed, which leaves the text
            ' unchanged.
            If IsNumeric(qBox.Text) = False Then
                qBox.Text = ""
                Exit Sub
            End If
            qBox.Text = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CInt(qBox.Text), 6, "0", False)
        Catch ex As Exception
        End Try
    End Sub
End Class

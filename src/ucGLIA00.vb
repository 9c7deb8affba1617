' Collects the parameters for an interest allocation transfer and packs them into one fixed-width
' request message. Load seeds the dates from the current fiscal year, sets up the account entry
' and account selection controls, then applies the user's security string. That string can close
' the parent form, lock district choice and preset the transaction filter, update mode and
' break-by-fund values. Send writes a header and a four-digit length, then appends the record from
' GetData, which reads every control through frmReport.GLIA00 rather than Me. The lookup button
' opens the external account lookup, and a background worker polls for its answer and hands it
' back to the UI thread.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.GLDSYS

Public Class ucGLIA00

    Private arrayDisName(1000) As String
    ''' <summary>
    ''' Set True only when the second character of the security string is "1"; otherwise the
    ''' district combo is locked to the user's own district.
    ''' </summary>
    Dim _DistrictSelection As Boolean
    ''' <summary>
    ''' Security string, read by character position: 1 = access ("N" denies), 2 = district
    ''' selection, 4 = transaction filter, 5 = update mode, 6 = break by fund.
    ''' </summary>
    Dim _UserSec As String

    Private Sub ucGLIA00_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Index 1 is only a starting value, because HandleUserSec later sets the combo's Text from
        ' the security string.
        qcboInclTrans.SelectedIndex = 1
        qdatFromDate.ClearDate()
        qdatToDate.ClearDate()
        qdatPosting.ClearDate()

        ' Date defaults come from the current fiscal year and the application date; ClearField
        ' also applies the fiscal-year Min/Max limits, which Load does not.
        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end
        qdatPosting.Value = APPDateCurFY.App_date

        SetupAcct()
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()

        ' Security runs last so that its presets override the defaults set above.
        HandleUserSec()

        ' Focus is wrapped in a Try so that a failure to focus cannot abort loading.
        Try
            qdatFromDate.Focus()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HandleUserSec()

        Dim boolGoDefault As Boolean = False
        Try
            ' A missing "GLIA00" entry throws, and the catch falls back to the default string.
            _UserSec = EntryPoint._SecuritySettings.Item("GLIA00").ToString
        Catch ex As Exception
            _UserSec = "Y0 ANN"
            boolGoDefault = True
        End Try

        ' A blank entry is treated like a missing one.
        If Trim(_UserSec) = "" Then
            _UserSec = "Y0 ANN"
            boolGoDefault = True
        End If

        ' Worked example with the default "Y0 ANN": access is allowed, the district is locked
        ' ("0"), the filter is Approved Only ("A"), update mode is "N" and break by fund is "N".
        If boolGoDefault Then
            frmReport.DisplayUserSec("GLIA00 (Default):" & _UserSec)
        Else
            frmReport.DisplayUserSec("GLIA00:" & _UserSec)
        End If

        ' After closing the parent form the method keeps running, so the remaining controls are
        ' still set.
        If Microsoft.VisualBasic.Left(_UserSec, 1).ToUpper = "N" Then
            MsgBox("You do not have access to run this report", MsgBoxStyle.Critical, "Interest Allocation Transfer")
            Me.ParentForm.Close()
        End If

        ' Mid is 1-based, so this reads the second character of the security string.
        If Mid(_UserSec, 2, 1) = "1" Then
            _DistrictSelection = True
            qcboDistrict.Enabled = True
            qcboDistrict.Clear()
            ' Only districts whose year matches the user's year are listed, as "No - Name" with
            ' the number as the item value.
            For Each dis As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In dctDistrict
                Dim thisDistrictNo As String = CType(dis.Value, DISTRICT).No
                Dim thisDistrictName As String = CType(dis.Value, DISTRICT).Name
                Dim thisYear As String = CType(dis.Value, DISTRICT).YrNo
                Try

                    If thisYear = TELTANORClass.UserYear Then
                        qcboDistrict.AddItem(thisDistrictNo & " - " & thisDistrictName, thisDistrictNo)
                    End If

                Catch ex As Exception

                End Try


            Next

            qcboDistrict.SortItems()
            ' Preselects the user's own district by matching its number against the start of the
            ' item text.
            qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORClass.UserDiNo)

        Else
            _DistrictSelection = False
            qcboDistrict.Enabled = False
            ' GetDistString later reads the first two characters of this text, so it must start
            ' with the two-digit district number.
            qcboDistrict.Text = TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName
        End If


        ' Any character other than "B" or "U" in position 4, blank included, falls back to
        ' Approved Only.
        If Mid(_UserSec, 4, 1).ToUpper = "B" Then
            qcboInclTrans.Text = "B - Both Approved and Unapproved"

        ElseIf Mid(_UserSec, 4, 1).ToUpper = "U" Then
            qcboInclTrans.Text = "U - Unapproved Only"

        Else
            qcboInclTrans.Text = "A - Approved Only"
        End If


        If Mid(_UserSec, 5, 1).ToUpper = "Y" Then
            qcboUpdateMode.Text = "Y"
        Else
            qcboUpdateMode.Text = "N"
        End If

        If Mid(_UserSec, 6, 1).ToUpper = "Y" Then
            qcboBreakByFund.Text = "Y"
        Else
            qcboBreakByFund.Text = "N"
        End If

    End Sub

    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)
        Dim tempDate As String

        With sb
            .Append(GetFixedLengthString(frmReport.GLIA00.qtxtPostDesc.Text, 30, " ", True))   'position 1-30

            .Append(GetDistString)

            ' An empty date, or one that converts to "18991231", is sent as eight blanks rather
            ' than a CCYYMMDD value.
            If isZeroDate(frmReport.GLIA00.qdatFromDate.DateOnScreen) Then
                .Append(Space(8))
            Else

                tempDate = getCCYYMMDDStringFromDate(frmReport.GLIA00.qdatFromDate.Value, True)
                If tempDate = "18991231" Then
                    .Append(Space(8))
                Else
                    .Append(tempDate)
                End If

            End If

            If isZeroDate(frmReport.GLIA00.qdatToDate.DateOnScreen) Then
                .Append(Space(8))
            Else

                tempDate = getCCYYMMDDStringFromDate(frmReport.GLIA00.qdatToDate.Value, True)
                If tempDate = "18991231" Then
                    .Append(Space(8))
                Else
                    .Append(tempDate)
                End If

            End If

            .Append(Space(58))
            ' Sends only the code letter from items such as "B - Both Approved and Unapproved".
            .Append(Microsoft.VisualBasic.Left(frmReport.GLIA00.qcboInclTrans.Text, 1))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct01.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct02.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct03.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct04.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct05.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct06.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct07.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct08.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct09.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.qacct10.ClipText, 40, " ", True))

            ' Each range group sends the position returned by GetFieldPosition for the
            ' two-character field code, zero-filled to 2, followed by 8-character from and to
            ' values. This block repeats for selections 1 to 12.
            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom01.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo01.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom02.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo02.Text, 8, " ", True))


            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom03.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo03.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom04.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo04.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom05.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo05.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom06.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo06.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom07.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo07.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom08.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo08.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom09.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo09.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom10.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo10.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom11.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo11.Text, 8, " ", True))

            .Append(GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(frmReport.GLIA00.UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeFrom12.Text, 8, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.UcAccountSelection1.txtRangeTo12.Text, 8, " ", True))


            ' Blank filler that keeps the fields after it at fixed offsets.
            .Append(Space(53))


            .Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.GLIA00.qcboBreakByFund.Text, 1), 1, " ", True))

            If isZeroDate(frmReport.GLIA00.qdatPosting.DateOnScreen) Then
                .Append(Space(8))
            Else

                tempDate = getCCYYMMDDStringFromDate(frmReport.GLIA00.qdatPosting.Value, True)
                If tempDate = "18991231" Then
                    .Append(Space(8))
                Else
                    .Append(tempDate)
                End If

            End If
            ' qtxtMaxLines accepts only digits on entry and is range-checked to 2–500 when focus
            ' leaves it.
            .Append(GetFixedLengthString(frmReport.GLIA00.qtxtMaxLines.Text, 3, " ", True))
            .Append(GetFixedLengthString(frmReport.GLIA00.qacctAccount.ClipText, 40, " ", True))
            .Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.GLIA00.qcboUpdateMode.Text, 1), 1, " ", True))

            ' The Leave handler formats the amount as currency, so "$" and "," are removed here;
            ' for example "$1,234.50" is sent as "1234.50".
            Dim tempYTDField As String = frmReport.GLIA00.qtxtAmount.Text 'remove comma and $ sign
            tempYTDField = Replace(tempYTDField, "$", "")
            tempYTDField = Replace(tempYTDField, ",", "")
            .Append(GetFixedLengthString(tempYTDField, 15, " ", True))

        End With

        Return sb.ToString()


    End Function

    ''' <summary>
    ''' Returns a flag string with "Y" inserted before the district's position in 98 "N" characters.
    ''' Because Insert adds a character, the result is 99 long: district "05" gives index 4, so the
    ''' string is four "N", then "Y", then 94 "N".
    ''' </summary>
    Private Function GetDistString() As String

        Dim str As String
        str = New String(CType("N", Char), 98)
        Dim indexStart As Integer
        ' CInt throws when the combo text does not start with a number, for example when the combo
        ' is empty.
        indexStart = CInt(Microsoft.VisualBasic.Left(qcboDistrict.Text, 2)) - 1
        str = str.Insert(indexStart, "Y")

        Return str
    End Function

    ''' <summary>
    ''' Header order is: program id literal, 8 blanks, district (2), site (4), year (2), the sign-on
    ''' command from settings, then the data length as 4 zero-filled digits, followed by the data. A
    ''' 941-character record gives a length field of "0941".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim str As String


        Dim tempdinumber As String
        Dim tempyear As String
        Dim tempsite As String
        Dim tempprogid As String
        Dim tempcommand As String
        Dim tempDataLength As String

        tempdinumber = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        tempyear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        tempsite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        tempprogid = "GLIA10ST.!PJSCH.!PACT         "
        tempcommand = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        ' The method is Shared, so it reaches the data through the frmReport.GLIA00 instance.
        str = frmReport.GLIA00.GetData()
        tempDataLength = GetFixedLengthString(str.Length, 4, "0", False)

        msgSend = tempprogid & Space(8) & tempdinumber & tempsite & tempyear & tempcommand & tempDataLength & str
    End Sub

    ''' <summary>
    ''' Appends month and day, each zero-padded to two digits, and then the year to the existing
    ''' dateStr. For example month 3 and day 7 add "0307" followed by the year.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As DateTime, ByRef dateStr As String)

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
    
    ''' <summary>
    ''' Resets the screen to its defaults, then reapplies security. That can again close the form,
    ''' or preset values blanked here.
    ''' </summary>
    Public Sub ClearField()
        qcboInclTrans.SelectedIndex = 1

        ' Each ClearDate is guarded separately so that one failure does not skip the rest of the
        ' reset.
        Try
            qdatFromDate.ClearDate()
        Catch ex As Exception

        End Try

        Try
            qdatToDate.ClearDate()
        Catch ex As Exception

        End Try

        Try

            qdatPosting.ClearDate()

        Catch ex As Exception

        End Try

        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end

        ' Limits both range dates to the current fiscal year.
        With qdatFromDate
            .MinDate = APPDateCurFY.fy_date_beg
            .MaxDate = APPDateCurFY.fy_date_end

        End With

        With qdatToDate

            .MinDate = APPDateCurFY.fy_date_beg
            .MaxDate = APPDateCurFY.fy_date_end

        End With


        qdatPosting.Value = APPDateCurFY.App_date

        qtxtPostDesc.Clear()

        ' Left blank here because HandleUserSec below fills these from the security string.
        qcboBreakByFund.Text = ""

        ' 500 is the upper limit that qtxtMaxLines_Leave accepts.
        qtxtMaxLines.Text = "500"

        qcboUpdateMode.Text = ""

        qtxtAmount.Clear()

        UcAccountSelection1.ClearFields()
             

        HandleUserSec()

    End Sub

    ''' <summary>
    ''' Lets through only ASCII digits 48–57 and backspace (8).
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtMaxLines.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    Public Sub New()

        InitializeComponent()

    End Sub

    Private Sub btnLookup_Click(sender As Object, e As EventArgs) Handles btnLookup.Click
        LaunchAccountLookup()
    End Sub

    ''' <summary>
    ''' Opens the external account lookup and starts the worker that waits for the chosen account.
    ''' </summary>
    Private Sub LaunchAccountLookup()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        _frmMain.DisplayStatus("Loading account lookup")
        ' DoEvents lets the status text and wait cursor paint before the lookup loads.
        Application.DoEvents()

        GLLookupWrapper.DontReturnAcct = False

        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite
        ' The data name is built from the user's district and year.
        GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORClass.UserDiNo & TELTANORClass.UserYear

        ' A nonzero result from InitLookup is treated as the lookup already being open.
        If (GLLookupWrapper.InitLookup() <> 0) Then

            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")

        Else

            Try
                _frmMain.DisplayStatus("")
                GLLookupWrapper.ShowLookUp(Nothing)
                ' The worker is not restarted if an earlier poll is still running.
                If Not (BackgroundWorker1.IsBusy) Then
                    'Start a new thread
                    BackgroundWorker1.RunWorkerAsync()
                End If
            Catch exObjGL As Exception

            End Try
        End If

        _frmMain.DisplayStatus("")
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' This method and BackgroundWorker1_DoWork_1 both handle BackgroundWorker1.DoWork, so both
    ''' run, one after the other, for each RunWorkerAsync. Each polls every 100 ms with no time
    ''' limit until AccountReturned is non-blank.
    ''' </summary>
    Private Sub Backgroundworker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Dim tempReturnedAccount As String = ""
            While (tempReturnedAccount.Trim.Length <= 0)
                tempReturnedAccount = GLLookupWrapper.AccountReturned
                Threading.Thread.Sleep(100)
            End While
            UpdateAccountClass(tempReturnedAccount)

        Catch exObjGL As Exception

        End Try
    End Sub

    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    Private Sub UpdateAccountClass(ByVal clipText As String)
        ' The worker thread must not touch the control directly, so BeginInvoke queues
        ' UpdateClipText onto the UI thread.
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), New Object() {clipText})
        Application.DoEvents()

    End Sub

    Private Sub UpdateClipText(ByVal clipText As String)
        qacctAccount.ClipText = clipText
    End Sub

    ''' <summary>
    ''' Same polling loop as Backgroundworker1_DoWork, attached to the same event.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork_1(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Dim tempReturnedAccount As String = ""
            While (tempReturnedAccount.Trim.Length <= 0)
                tempReturnedAccount = GLLookupWrapper.AccountReturned
                Threading.Thread.Sleep(100)
            End While
            UpdateAccountClass(tempReturnedAccount)

        Catch exObjGL As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Allows digits, "." and backspace. Any other key is replaced with Chr(0) instead of being
    ''' marked Handled.
    ''' </summary>
    Private Sub qtxtAmount_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtAmount.KeyPress

        If InStr(1, "0123456789.", e.KeyChar) <= 0 Then
            If Asc(e.KeyChar) <> 8 Then
                e.KeyChar = Chr(0)
            End If
        Else
            e.KeyChar = UCase(e.KeyChar)
        End If

    End Sub

    ''' <summary>
    ''' Reformats a valid amount as currency in the current culture. Text that CDec rejects is left
    ''' as typed because the exception is swallowed.
    ''' </summary>
    Private Sub qtxtAmount_Leave(sender As Object, e As System.EventArgs) Handles qtxtAmount.Leave

        If Trim(qtxtAmount.Text) <> "" Then
            Try
                qtxtAmount.Text = Format(CDec(qtxtAmount.Text), "c")
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Configures the account entry mask from the district's account layout: field lengths,
    ''' delimiters, and numeric or alphanumeric type.
    ''' </summary>
    Private Sub SetupAcct()
        With qacctAccount
            .AllowQuestionMark = True
            .AllowLookUp = False
            .AllowDropList = False
            .ClearAcctInfo()
            .AcctTitle = objDistrict.AcctTitle
            .AssociateLabelText = objDistrict.AcctTitle
            .FldCount = objDistrict.AcNoFields

            ' The loop runs from 0 to AcNoFields inclusive, so it sets AcNoFields + 1 entries.
            For i = 0 To objDistrict.AcNoFields
                .FldLen(i) = objDistrict.AcFieldLen(i)
                .FldDelimiter(i) = CChar(objDistrict.AcFieldDelim(i))
                .FldDefaultFillChar(i) = "?"c
                If UCase(objDistrict.AcFieldType(i)) = "A" Then
                    .FldNumeric(i) = False
                Else
                    .FldNumeric(i) = True
                End If
            Next i

            Dim myFlds As String = ""
            ' Presets every position to "?"; for example, an AcctclassLen of 10 gives
            ' "??????????".
            myFlds = myFlds.PadRight(objDistrict.AcctclassLen, "?"c)
            .FldPresetAllFields = myFlds
            .Setup()
        End With

    End Sub

    ''' <summary>
    ''' Warns and returns focus when the value is outside 2–500. Non-numeric text makes CInt throw,
    ''' and that exception is swallowed without a message.
    ''' </summary>
    Private Sub qtxtMaxLines_Leave(sender As Object, e As EventArgs) Handles qtxtMaxLines.Leave
        Try
            If CInt(qtxtMaxLines.Text) > 500 Or CInt(qtxtMaxLines.Text) < 2 Then

                frmReport.DisplayMsg("Max Lines per Transaction value should be between 2 and 500.")

                Try
                    qtxtMaxLines.Focus()
                Catch ex As Exception

                End Try
            End If

        Catch myException As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The "*" marker on the second tab shows that the account selection defaults were changed; it
    ''' is refreshed only when the tab selection changes.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcAccountSelection1.DefaultsChanged Then
            tabSelections.TabPages(1).Text = "Accounts*"
        Else
            tabSelections.TabPages(1).Text = "Accounts"
        End If
    End Sub

End Class

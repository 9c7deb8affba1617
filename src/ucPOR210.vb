' Collects report settings for POR210 and packs them into a request message. The settings are a
' title, a date range, up to five buyer codes, four dollar ranges, and the sort and format
' choices. On load, the buyer combos are filled from a server call, then every field is reset
' (dates to the current fiscal year), then dropdown widths are set. GetData lays the settings out
' as one positional string. The shared Send prefixes that string with a header built from user
' settings and the COMMS sign-on value. Both read the form through frmReport.POR210 rather than
' Me, so that instance must be the loaded one.
Option Strict Off
Option Explicit On

#Region "Imports..."

Imports System.Text

#End Region

Public Class ucPOR210

#Region "Form control routines..."

    Private Sub ucPOR210_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' Buyer codes are loaded first so that the blank entry at index 0 exists when ClearField
        ' sets SelectedIndex = 0 on the buyer combos.
        GetMyBuyerCodes()
        ClearField()
        SetDroppedWidths()

    End Sub

#End Region

#Region "Special routines..."

    ''' <summary>
    ''' The string is built in this order: year, title fitted to 30 characters, from and to dates at
    ''' 10 characters each, five 4-character buyer slots, any non-blank dollar values, then one
    ''' character each for sort, sort type and format.
    ''' </summary>
    Private Function GetData() As String

        Dim sTemp As String = ""
        Dim sData As New StringBuilder(2000)
        Dim sDate As String

        With sData
            .Append(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.POR210.qtxtReportTitle.Text, 30, " "c, True))

            ' A date of 5 June 2024 formats as "060524" and is then fitted to 10 characters. A
            ' zero date gives 10 spaces instead, so later fields keep their offsets.
            sDate = Format(frmReport.POR210.qdatFrom.DateOnScreen.Date, "MMddyy")
            If isZeroDate(frmReport.POR210.qdatFrom.DateOnScreen) Then .Append(Space(10)) Else .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sDate, 10, " "c, True))

            sDate = Format(frmReport.POR210.qdatTo.DateOnScreen.Date, "MMddyy")
            If isZeroDate(frmReport.POR210.qdatTo.DateOnScreen) Then .Append(Space(10)) Else .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sDate, 10, " "c, True))

            sTemp = GetBuyerCodeFromCombo(frmReport.POR210.qcboBuyerCode1)
            ' An empty buyer selection still takes 4 spaces, so the five buyer slots always use 20
            ' characters.
            If Trim(sTemp) <> "" Then .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sTemp, 4, " "c, True)) Else .Append(Space(4))

            sTemp = GetBuyerCodeFromCombo(frmReport.POR210.qcboBuyerCode2)
            If Trim(sTemp) <> "" Then .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sTemp, 4, " "c, True)) Else .Append(Space(4))

            sTemp = GetBuyerCodeFromCombo(frmReport.POR210.qcboBuyerCode3)
            If Trim(sTemp) <> "" Then .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sTemp, 4, " "c, True)) Else .Append(Space(4))

            sTemp = GetBuyerCodeFromCombo(frmReport.POR210.qcboBuyerCode4)
            If Trim(sTemp) <> "" Then .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sTemp, 4, " "c, True)) Else .Append(Space(4))

            sTemp = GetBuyerCodeFromCombo(frmReport.POR210.qcboBuyerCode5)
            If Trim(sTemp) <> "" Then .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sTemp, 4, " "c, True)) Else .Append(Space(4))

            ' Dollar values have no fixed width and are left out entirely when blank, so the
            ' offsets of the three trailing choice codes depend on what was entered.
            If Trim(qmbDollarFrom1.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarFrom1.UnformattedValue)
            If Trim(qmbDollarTo1.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarTo1.UnformattedValue)

            If Trim(qmbDollarFrom2.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarFrom2.UnformattedValue)
            If Trim(qmbDollarTo2.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarTo2.UnformattedValue)

            If Trim(qmbDollarFrom3.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarFrom3.UnformattedValue)
            If Trim(qmbDollarTo3.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarTo3.UnformattedValue)

            If Trim(qmbDollarFrom4.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarFrom4.UnformattedValue)
            If Trim(qmbDollarTo4.UnformattedValue) <> "" Then .Append(frmReport.POR210.qmbDollarTo4.UnformattedValue)

            ' Only the first character of each option's text is sent, so that character is what
            ' tells the choices apart.
            .Append(Strings.Left(frmReport.POR210.qcboSort.Text, 1))
            .Append(Strings.Left(frmReport.POR210.qcboSortType.Text, 1))
            .Append(Strings.Left(frmReport.POR210.qcboReportFormat.Text, 1))

        End With

        Return sData.ToString

    End Function

#End Region

#Region "Public routines..."

    ''' <summary>
    ''' The message is built from a fixed 30-character prefix, 8 spaces, division, site and year,
    ''' then user, pass, account, act and event from the sign-on setting, then a 4-character body
    ''' length, then the GetData body.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        '                          Person  Processing Server
        '          Transactn ID    ID      node       node       User        User        Even    User   Pass   Act   Error PLIN  text length
        '          1234567890      12      1234       1234       12345678    12345678    12      123456 123456 12345 2     4     4

        Const sData_Common As String = "POR210ST.!PJSCH.!PACT         "

        ' PadLeft only adds zeros and never truncates, so "5" becomes "05" while a longer value is
        ' kept whole.
        Dim sDiNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sSignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Mid returns fewer characters, or an empty string, when the sign-on value is shorter than
        ' 26 characters, and the fields after it then move left.
        Dim sUser As String = Mid(sSignOn, 1, 8)
        Dim sPass As String = Mid(sSignOn, 9, 8)
        Dim sAcct As String = Mid(sSignOn, 17, 7)
        Dim sActNo As String = Mid(sSignOn, 24, 1)
        Dim sEvent As String = Mid(sSignOn, 25, 2)

        Dim sData As String = frmReport.POR210.GetData()
        ' The length counts characters of the whole GetData string, including its variable-length
        ' dollar part.
        Dim sDataLen As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sData.Length, 4, "0"c, False)

        'Person  Processing Server
        'ID      node       node       User        User        Even    User   Pass   Act   Error PLIN  text length
        '        1234       1234       12345678    12345678    12      123456 123456 12345 2     4     4

        msgSend = sData_Common & Space(8) & sDiNo & sSite & sYear & sUser & sPass & sAcct & sActNo & sEvent & sDataLen & sData

    End Sub

    ''' <summary>
    ''' Appends the date to whatever dateStr already holds, with month and day zero-padded. For
    ''' example, 3 July 2024 with yearlen 2 appends "070324". Any yearlen other than 4 gives the
    ''' last two year digits.
    ''' </summary>
    Private Shared Sub GetDate(myDate As Date, ByRef dateStr As String, Optional yearlen As Integer = 4)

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
    ''' Restores the defaults used on load: fiscal-year dates, the blank buyer entry, the first item
    ''' of each option combo, empty dollar boxes and an empty title.
    ''' </summary>
    Public Sub ClearField()

        ' Clear run date(s)
        LoadDates()

        'Default report parameters
        qcboBuyerCode1.SelectedIndex = 0
        qcboBuyerCode2.SelectedIndex = 0
        qcboBuyerCode3.SelectedIndex = 0
        qcboBuyerCode4.SelectedIndex = 0
        qcboBuyerCode5.SelectedIndex = 0

        qcboReportFormat.SelectedIndex = 0
        qcboSort.SelectedIndex = 0
        qcboSortType.SelectedIndex = 0

        ' Empty dollar boxes are skipped by GetData, so clearing them drops them from the request
        ' body.
        qmbDollarFrom1.ClipText = ""
        qmbDollarFrom2.ClipText = ""
        qmbDollarFrom3.ClipText = ""
        qmbDollarFrom4.ClipText = ""

        qmbDollarTo1.ClipText = ""
        qmbDollarTo2.ClipText = ""
        qmbDollarTo3.ClipText = ""
        qmbDollarTo4.ClipText = ""

        qtxtReportTitle.Clear()

    End Sub

#End Region

#Region "Miscellaneous GUI routines..."

    ''' <summary>
    ''' Only digit keys (codes 48 to 57) and Backspace (8) get through. The first check cancels
    ''' Backspace too, and the second check re-allows it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs) Handles qmbDollarFrom1.KeyPress, qmbDollarTo1.KeyPress, qmbDollarFrom2.KeyPress, qmbDollarTo2.KeyPress, qmbDollarFrom3.KeyPress, qmbDollarTo3.KeyPress, qmbDollarFrom4.KeyPress, qmbDollarTo4.KeyPress

        Dim nKeyAsc As Integer

        ' get the value of the key pressed and check it
        nKeyAsc = Asc(e.KeyChar)
        If nKeyAsc < 48 Or nKeyAsc > 57 Then ' if the text is not numeric
            e.Handled = True ' Then cancel the keypress.
        End If

        If nKeyAsc = 8 Then ' is a Backspace
            e.Handled = False  ' and allow the keypress
        End If

    End Sub

#End Region

#Region "Data routines..."

    ' Loads the tables to be used populating and the combo
    Private Sub GetMyBuyerCodes()

        ' Retrieve data
        Dim codes As GlobalServerCalls.BuyerCode() = GlobalServerCalls.GetBuyerCodes(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
        ' One shared blank item with an empty BuyerCode is placed first in all five combos, and
        ' ClearField selects it as "no buyer".
        Dim blankItem As TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(" ", New GlobalServerCalls.BuyerCode())
        Dim li As TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem

        qcboBuyerCode1.AddItem(blankItem)
        qcboBuyerCode2.AddItem(blankItem)
        qcboBuyerCode3.AddItem(blankItem)
        qcboBuyerCode4.AddItem(blankItem)
        qcboBuyerCode5.AddItem(blankItem)

        For Each Code As GlobalServerCalls.BuyerCode In codes
            'add the combo entry
            li = New TELTANORSystem.GUI.Controls.SharedClasses.TELTANORListItem(Code.bn + " - " + Code.BuyerName, Code)
            qcboBuyerCode1.AddItem(li)
            qcboBuyerCode2.AddItem(li)
            qcboBuyerCode3.AddItem(li)
            qcboBuyerCode4.AddItem(li)
            qcboBuyerCode5.AddItem(li)
        Next

        ' Widths are set after filling, once all entries are present.
        SetDroppedWidth(qcboBuyerCode1, False)
        SetDroppedWidth(qcboBuyerCode2, False)
        SetDroppedWidth(qcboBuyerCode3, False)
        SetDroppedWidth(qcboBuyerCode4, False)
        SetDroppedWidth(qcboBuyerCode5, False)

    End Sub

    ' Loads the latest fiscal year dates
    Private Sub LoadDates()

        ' The current fiscal year's begin and end dates become the default report range.
        Dim start As Date = APPDateCurFY.fy_date_beg
        Dim [end] As Date = APPDateCurFY.fy_date_end

        qdatFrom.Value = start
        qdatTo.Value = [end]

    End Sub

#End Region

    Private Sub SetDroppedWidths()

        ' The three option combos are passed True, unlike the buyer combos, which GetMyBuyerCodes
        ' sets with False after loading.
        SetDroppedWidth(qcboReportFormat, True)
        SetDroppedWidth(qcboSort, True)
        SetDroppedWidth(qcboSortType, True)

    End Sub

End Class

' A WinForms user control that collects the POX086 report options and turns them into one
' fixed-width request string. On load it sets the cancel-post date, resets every field and clears
' the status and progress display. Send builds a header from a transaction constant, the user's
' UserDiNo, site and year, the COMMS sign-on setting and a four-digit body length, then appends
' the body from GetData. GetData and ClearField work on the shared frmReport.POX086 instance, not
' Me, so that instance must exist and be the control the user filled in.
Imports TELTANORSystem.helpers.WinFormHelpers
Imports TELTANORSystem.ConstantsAndStructures

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines


Public Class ucPOX086

    Private Sub ucPOX086_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LoadDates()
        ClearField()
        _frmMain.DisplayStatus("")
        CloseProgress()
    End Sub

    ''' <summary>
    ''' The body is laid out in order: title 30, sort 1, mode 1, FY 2, ten sites of 4, cancel type
    ''' 1, cancel-post date 8. That is 83 characters when each combo has text and each helper call
    ''' returns its requested width.
    ''' </summary>
    Private Function GetData() As String
        Dim myMode As String = ""

        Dim msgSend As System.Text.StringBuilder = New Text.StringBuilder(2000)

        Dim cancelpost As String

        With msgSend
            .Append(GetFixedLengthString(frmReport.POX086.qtxtReportTitle.Text, 30, " "c, True))
            .Append(Strings.Left(frmReport.POX086.qcboSort.Text, 1))
            .Append(Strings.Left(frmReport.POX086.qcboMode.Text, 1))

            myMode = frmReport.POX086.qtxtFY.Text
            ' A blank FY becomes two spaces rather than zero padding, so "" sends "  " but "5" is
            ' padded with zeros.
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 2, "0"c))
            Else
                .Append(Space(2))
            End If

            ' Every site slot is written even when empty, as four spaces, so the cancel type and
            ' date after the ten slots stay at fixed offsets.
            myMode = frmReport.POX086.qtxtSite01.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite02.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite03.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite04.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite05.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite06.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite07.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite08.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite09.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            myMode = frmReport.POX086.qtxtSite10.Text
            If Trim$(myMode) <> "" Then
                .Append(GetFixedLengthString(myMode, 4, " "c, True))
            Else
                .Append(Space(4))
            End If

            ' Strings.Left gives "" for an empty combo, which would shift the date field one place
            ' left.
            .Append(Strings.Left(frmReport.POX086.qcboCancelType.Text, 1))
            ' yyyyMMdd always yields eight digits. A zero date is sent as eight spaces instead of
            ' its formatted value.
            cancelpost = Format(frmReport.POX086.qdatCancelPost.DateOnScreen.Date, "yyyyMMdd")
            cancelpost = Trim$(GetFixedLengthString(cancelpost, 8, " "c, True))
            If isZeroDate(frmReport.POX086.qdatCancelPost.DateOnScreen) Then
                .Append(Space(8))
            Else
                .Append(GetFixedLengthString(cancelpost, 8, " "c, True))
            End If

        End With

        Return msgSend.ToString
    End Function

    ''' <summary>
    ''' The result comes back through the ByRef msgSend. The header is the constant, which already
    ''' ends in nine spaces, then eight more spaces, UserDiNo padded to 2, site to 4, year to 2, the
    ''' sign-on account and the body length. A body of 83 characters gives the length field "0083".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Const POXTRANS As String = "POX086ST.!PJSCH.!PACT" + "         "

        Dim t As String = POXTRANS
        Dim di As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim year As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        ' The sign-on setting defaults to "", and its width is not fixed, so the length and body
        ' start wherever it ends.
        Dim signonaccount As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim temp1 As String = frmReport.POX086.GetData()
        Dim length As String = GetFixedLengthString(temp1.Length, 4, "0"c)

        msgSend = t + Space(8) + di + site + year + signonaccount + length + temp1
    End Sub

    ''' <summary>
    ''' Appends month and day as two digits each, then the year. A yearlen of 4 gives the full year;
    ''' any other value keeps characters 3 and 4 of it, so month 3, day 7 begin the string as
    ''' "0307".
    ''' </summary>
    Private Shared Sub GetDate(myDate As Date, ByRef dateStr As String, Optional yearlen As Integer = 4)
        If myDate.Month.ToString.Length < 2 Then
            dateStr &= "0" & myDate.Month.ToString
        Else
            dateStr &= myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            dateStr &= "0" & myDate.Day.ToString
        Else
            dateStr &= myDate.Day.ToString
        End If

        If yearlen = 4 Then
            dateStr &= myDate.Year.ToString
        Else
            dateStr &= myDate.Year.ToString.Substring(2, 2)
        End If
    End Sub

    ''' <summary>
    ''' Resets every input on frmReport.POX086: text boxes emptied, combos back to their first item,
    ''' date cleared.
    ''' </summary>
    Public Sub ClearField()
        Dim u As ucPOX086 = frmReport.POX086
        LoadDates()
        With u
            .qtxtReportTitle.Clear()
            .qcboSort.SelectedIndex = 0
            .qcboMode.SelectedIndex = 0
            .qtxtFY.Clear()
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
            .qcboCancelType.SelectedIndex = 0
            .qdatCancelPost.ClearDate()

        End With
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtSite02.KeyPress, qtxtSite04.KeyPress, qtxtSite06.KeyPress, qtxtSite08.KeyPress, qtxtSite10.KeyPress, qtxtSite01.KeyPress, qtxtSite03.KeyPress, qtxtSite05.KeyPress, qtxtSite07.KeyPress, qtxtSite09.KeyPress, qtxtFY.KeyPress
        ' Only digits (codes 48 to 57) and backspace (code 8) reach the box. Any other key,
        ' including other control keys, is discarded.
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Puts the start date of the current fiscal year from APPDateCurFY into the cancel-post date
    ''' control.
    ''' </summary>
    Private Sub LoadDates()
        Dim dteDateOnly As Date = APPDateCurFY.fy_date_beg
        qdatCancelPost.Value = dteDateOnly
    End Sub


End Class

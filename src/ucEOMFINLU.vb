' Holds the month-end entry panel: calendar month and year, a derived fiscal-month label, and the
' from/to date range. Validation handlers pad the month and year to two digits, reject months
' outside 1–12, and refill the label and both dates whenever either field changes. The shared Send
' reads from the panel instance on frmReport. It prefixes that panel's GetData text with a
' fixed-width header taken from the logged-in user and the COMMS sign-on setting.
Imports QSSNETShared.QCheck.Mainfrm
Imports TalnoLio.modGlobal
Imports TELTANORSystem.TELTANORNetBase
Imports System.ComponentModel

Public Class ucEOMFINLU

    Private Sub ucBTR100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
    End Sub

    ''' <summary>
    ''' Builds the complete outbound message into msgSend; the caller must have filled the month,
    ''' year and dates on frmReport.EOMFINLU first.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim SRC, DEST, DI, SL, USERNAME, PASSWORD, ACCOUNT, IV, DATA, DTALEN As String
        ' The trailing spaces belong to the fixed-width source field, so the literal must not be
        ' trimmed.
        SRC = "EOMFINLU.!PJSCH.!PACT         "
        DEST = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, CChar("0"))
        SL = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, CChar("0"))
        DI = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, CChar("0"))
        Dim SIGNON As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' The sign-on setting is split at fixed offsets: three 8-character fields followed by a
        ' 2-character field.
        USERNAME = Mid(SIGNON, 1, 8)
        PASSWORD = Mid(SIGNON, 9, 8)
        ACCOUNT = Mid(SIGNON, 17, 8)
        IV = Mid(SIGNON, 25, 2)

        DATA = frmReport.EOMFINLU.GetData()
        DTALEN = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(DATA.Length, 4, CChar("0"), False)

        ' Header order is source, eight spaces, DEST, SL, DI, the sign-on parts, then the
        ' four-character data length ahead of the data itself.
        msgSend = SRC & Space(8) & DEST & SL & DI & USERNAME & PASSWORD & ACCOUNT & IV & DTALEN & DATA

    End Sub

    Private Function GetData() As String

        Dim STB As New System.Text.StringBuilder(2000)

        Dim ctrl As ucEOMFINLU
        ctrl = frmReport.EOMFINLU

        STB.Append(getFullYear(qtxtYear.Text))
        ' Fiscal month counts from July, so calendar 9 gives "03" and calendar 3 gives "09".
        If CInt(qtxtMonth.Text) > 6 Then
            STB.Append((CInt(qtxtMonth.Text) - 6).ToString.PadLeft(2, "0"c))
        Else
            STB.Append((CInt(qtxtMonth.Text) + 6).ToString.PadLeft(2, "0"c))
        End If
        ' After the fiscal month come the month abbreviation, the calendar month, and then both
        ' dates as CCYYMMDD.
        STB.Append(AbbrFromMonth(qtxtMonth.Text.PadLeft(2, "0"c)))
        STB.Append(qtxtMonth.Text.PadLeft(2, "0"c))
        STB.Append(getCCYYMMDDStringFromDate(ctrl.qdateDateFrom.DateOnScreen, False))
        STB.Append(getCCYYMMDDStringFromDate(ctrl.qdateDateTo.DateOnScreen, False))

        ctrl = Nothing
        Return STB.ToString

    End Function

    Public Sub ClearField()
        qtxtMonth.Text = ""
        qtxtYear.Text = ""
        qtxtFMDisplay.Text = ""
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
    End Sub

    ''' <summary>
    ''' Runs after either field validates, so the derived label and dates always follow the latest
    ''' month and year.
    ''' </summary>
    Private Sub qtxtYear_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtMonth.Validated, qtxtYear.Validated
        If qtxtYear.Text.Length > 0 AndAlso qtxtMonth.Text.Length > 0 Then
            Dim FY As String = ""
            If CInt(qtxtMonth.Text) > 6 Then
                FY = (CInt(qtxtMonth.Text) - 6).ToString.PadLeft(2, "0"c)
            Else
                FY = (CInt(qtxtMonth.Text) + 6).ToString.PadLeft(2, "0"c)
            End If
            FY &= AbbrFromMonth(qtxtMonth.Text)
            qtxtFMDisplay.Text = FY
            ' Both fields present: the label shows the fiscal month plus the abbreviation, and
            ' DateTo becomes the last day of that month.
            qdateDateTo.Value = LastDayofMonth(qtxtYear.Text, CInt(qtxtMonth.Text))

        End If

        If qtxtYear.Text.Length > 0 Then
            ' Only the year decides DateFrom, so it is set even while the month is blank.
            qdateDateFrom.Value = FiscalYearBegDate(qtxtYear.Text)

        Else
            qdateDateFrom.ClearDate()
            qdateDateTo.ClearDate()

        End If

        If qtxtMonth.Text.Length = 0 Then
            qdateDateTo.ClearDate()
            qtxtFMDisplay.Text = ""
        End If

    End Sub

    Private Sub qtxtYear_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtYear.Validating

        frmReport.DisplayMsg("")
        If Me.qtxtYear.Text.Length > 0 Then
            ' Padding makes "5" become "05" before Validated derives the dates from it.
            Me.qtxtYear.Text = Me.qtxtYear.Text.PadLeft(2, "0"c)

        End If
    End Sub

    Private Sub qtxtMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtMonth.Validating

        frmReport.DisplayMsg("")
        If Me.qtxtMonth.Text.Length > 0 Then
            Me.qtxtMonth.Text = Me.qtxtMonth.Text.PadLeft(2, "0"c)
            ' An out-of-range month is cleared rather than cancelled, so focus can still leave the
            ' field and Validated then clears DateTo.
            If CInt(qtxtMonth.Text) > 12 OrElse CInt(qtxtMonth.Text) < 1 Then
                frmReport.DisplayMsg("Calendar Month must be between 1 and 12")
                qtxtMonth.Text = ""
            End If
        End If
    End Sub

End Class

''' <summary>
''' Collects the options for the POR510 report on a user control and turns them into one fixed-width
''' request string. Load and ClearField put both flag combos back on their first entry and have the
''' account-selection control set up or clear its own fields. GetData packs the title, user, flags,
''' ten account values and twelve field/range triples in a fixed order. The shared Send takes that
''' record from the frmReport.POR510 instance and wraps it in a header carrying user number, site,
''' year, a sign-on setting and a four-digit data length. The tab handler marks the Accounts tab
''' when the account defaults have changed.
''' </summary>
Public Class ucPOR510

  ''' <summary>
  ''' Starts both flag combos on their first entry, the same state ClearField returns to, then lets
  ''' the account control set up its accounts before loading its range drop-downs.
  ''' </summary>
  Private Sub ucPOR510_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    qcboUpdate.SelectedIndex = 0
    qcboFYUpdate.SelectedIndex = 0
    UcAccountSelection1.SetupAccounts()
    UcAccountSelection1.LoadRangeDropDowns()
  End Sub

  ''' <summary>
  ''' The header fields are read from frmReport.POR510, but the account part comes from this
  ''' instance's UcAccountSelection1. Send calls this method on frmReport.POR510, so there both
  ''' parts come from the same control.
  ''' </summary>
  Private Function GetData() As String

    Dim myInfo As New System.Text.StringBuilder(2000)

    ' The title is fixed at 30 characters with space fill. Left cuts the user to 4 characters
    ' before the width is applied. Each combo gives only its first character, so an item "Y - Yes"
    ' is written as "Y".
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.POR510.qtxtReportTitle.Text, 30, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR510.qtxtUser.Text, 4), 4, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR510.qcboUpdate.Text, 1), 1, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.POR510.qcboFYUpdate.Text, 1), 1, " "c, True))

    'set account numbers
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct01.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct02.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct03.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct04.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct05.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct06.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct07.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct08.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct09.ClipText, 40, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.qacct10.ClipText, 40, " "c, True))
    ' After the ten accounts at 40 characters each come twelve triples. Each triple starts with
    ' the first two characters of a field-name combo, mapped by GetFieldPosition and written two
    ' wide with '0' fill and the False flag used for numbers here. The from and to values follow
    ' at 8 characters each.
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetFieldPosition(Microsoft.VisualBasic.Left(UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0"c, False))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))
    myInfo.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))

    ' Worked length: 36 + 10×40 + 12×(2+8+8) = 652 characters, provided each call yields its
    ' requested width; Send then writes the length as "0652".
    Return myInfo.ToString
  End Function

  ''' <summary>
  ''' The result is returned only through ByRef msgSend, replacing whatever it held. The order is
  ''' the header literal, 8 spaces, user number, site, year, sign-on tail, length, then data; site
  ''' is placed before year although it is read after it.
  ''' </summary>
  Public Shared Sub Send(ByRef msgSend As String)

    ' PadLeft only widens a value, so "7" becomes "07". A value already longer than the width is
    ' kept whole and shifts every later field in the message.
    Dim userNum As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
    Dim userYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
    Dim userSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
    Dim msgHead As String = "POR510ST.!PJSCH.!PACT         "
    ' The sign-on tail defaults to an empty string. In that case it adds nothing, and the length
    ' field directly follows the user year.
    Dim msgTail As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
    Dim msgData As String = frmReport.POR510.GetData
    ' The length counts msgData only and is written four wide with '0' fill, so 652 becomes
    ' "0652".
    Dim lengthData As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(msgData.Length, 4, "0"c, False)

    msgSend = msgHead & Microsoft.VisualBasic.Space(8) & userNum & userSite & userYear & msgTail & lengthData & msgData

  End Sub

  ''' <summary>
  ''' Appends month, day and year as MMDDYYYY to whatever dateStr already holds, so a caller wanting
  ''' a bare date must pass an empty string. For example, 5 March 2024 appends "03052024". Month and
  ''' day are zero-padded by checking their string length, but the year is written as is, so year
  ''' 987 adds only three digits.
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
  ''' Brings the control back to the state Load leaves it in: both text boxes are emptied, the
  ''' combos return to their first entry, and the account control clears its fields. The Accounts
  ''' tab caption is not touched here, so an asterisk stays until the next tab change.
  ''' </summary>
  Public Sub ClearField()

    qtxtUser.Clear()
    qtxtReportTitle.Clear()

    qcboUpdate.SelectedIndex = 0
    qcboFYUpdate.SelectedIndex = 0

    UcAccountSelection1.ClearFields()

  End Sub

  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

  End Sub

  ''' <summary>
  ''' The second page (index 1) gets an asterisk when the account control reports changed defaults.
  ''' The caption is refreshed only when the selected tab changes, and the handler needs at least
  ''' two tab pages to exist.
  ''' </summary>
  Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged
    If UcAccountSelection1.DefaultsChanged Then
      tabSelections.TabPages(1).Text = "Accounts*"
    Else
      tabSelections.TabPages(1).Text = "Accounts"
    End If
  End Sub
End Class

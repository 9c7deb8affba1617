' Builds a report-request screen whose inputs are turned into a fixed-width request message. On
' load it fills a status dropdown, then applies defaults from the user's "APYPRE" security string,
' which sets status, From, To and the sort checkbox. GetData lays the screen values out as a
' fixed-width payload. The shared Send wraps that payload in a header with user district, site and
' year, the sign-on setting and a four-digit payload length.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Behaviors

Public Class ucAPYBRPLO
    Private _UserSec As String
    ''' <summary>
    ''' Backs the status combo; its Key column supplies the one-character status code that GetData
    ''' writes into the request.
    ''' </summary>
    Private dtStatus As New DataTable

    Private Sub ucAPYBRPLO_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' The combo must be bound before HandleUserSec sets SelectedValue; ClearField then calls
        ' HandleUserSec again, so the security defaults are what the user finally sees.
        LoadDropDown()
        HandleUserSec()
        ClearField()
        _frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()
    End Sub

    Private Function LoadDropDown() As String

        With dtStatus
            Try
                .Columns.Clear()
            Catch ex As Exception

            End Try
            .Columns.Add("Key")
            .Columns.Add("Description")

            Dim dr As DataRow

            dr = .NewRow
            dr("Key") = "A"
            dr("Description") = "All"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "C"
            dr("Description") = "Closed"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "H"
            dr("Description") = "Held for Audit"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "O"
            dr("Description") = "Open"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "R"
            dr("Description") = "Released for Payment"
            .Rows.Add(dr)

        End With

        With Me.qcboStatus
            .DataSource = dtStatus

            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' All is only the starting choice; HandleUserSec replaces it from the security string.
            .SelectedValue = "A"
        End With

        Return ""

    End Function

    Private Function GetData() As String

        Dim myScreen As ucAPYBRPLO
        Dim TrnsBuffer As New Text.StringBuilder(2000)

        myScreen = frmReport.APYBRPLO

        ' Payload is two spaces, 30-character title, one-character status, four-character From and
        ' To, then a Y/N sort flag, so 42 characters if each field comes back at its stated width.
        TrnsBuffer.Append(Space(2))
        TrnsBuffer.Append(GetFixedLengthString(myScreen.qtxtReportTitle.Text, 30, " "c, True))
        TrnsBuffer.Append(GetFixedLengthString(myScreen.qcboStatus.SelectedValue.ToString, 1, " "c, True))
        TrnsBuffer.Append(GetFixedLengthString(myScreen.qtxtFrom.Text, 4, "0"c, False))
        TrnsBuffer.Append(GetFixedLengthString(myScreen.qtxtTo.Text, 4, "0"c, False))
        If qchkSortByObject.Checked Then
            TrnsBuffer.Append("Y")
        Else
            TrnsBuffer.Append("N")
        End If
        Return TrnsBuffer.ToString


    End Function

    ''' <summary>
    ''' Reads the shared frmReport.APYBRPLO instance rather than an instance of its own, so that
    ''' screen must be loaded before Send is called.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim TrnsHeader As String
        Dim SignOn As String
        Dim UserDiNo As String, UserSite As String
        Dim UserYear As String
        Dim TrnsComplete As String
        Dim MessageLength As String

        TrnsHeader = "APYBRPLO.!PJSCH.!PACT         "
        ' PadLeft only lengthens, so a user value longer than 2, 4 or 2 characters is kept whole
        ' and shifts the rest of the message.
        UserDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        UserSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        UserYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        SignOn = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        TrnsComplete = frmReport.APYBRPLO.GetData
        ' The payload length goes in as four digits, for example 0042 for a 42-character payload.
        MessageLength = GetFixedLengthString(TrnsComplete.Length, 4, "0"c, False)

        msgSend = TrnsHeader & Space(8) & _
                UserDiNo & UserSite & UserYear & _
                SignOn & MessageLength & TrnsComplete

    End Sub

    Public Sub ClearField()
        Dim myScreen As ucAPYBRPLO
        myScreen = frmReport.APYBRPLO

        With myScreen

            With .qtxtReportTitle
                .Clear()
            End With
            ' These reset values are overwritten straight away by the HandleUserSec call below.
            Me.qcboStatus.SelectedValue = "A"
            With .qtxtFrom
                .Clear()
            End With
            With .qtxtTo
                .Clear()
            End With


            HandleUserSec()

        End With

    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress

        ' Any key outside 0 to 9 is swallowed, including backspace (code 8), so the next check
        ' lets backspace through again.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False       '  allow the backspace
        End If

    End Sub

    Private Sub HandleUserSec()

        Dim TempNonexisting As Boolean = False

        Try
            _UserSec = _SecuritySettings("APYPRE").ToString
        Catch ex As Exception
            _UserSec = "A00009999YNNYN"
            TempNonexisting = True
        End Try

        If Trim(_UserSec) = "" Then
            _UserSec = "A00009999YNNYN"
            TempNonexisting = True
        End If
        If TempNonexisting = True Then
            frmReport.DisplayUserSec("APYPRE (Default):" & _UserSec)
        Else
            frmReport.DisplayUserSec("APYPRE:" & _UserSec)
        End If


        ' Character 1 is the status; if it matches no key, SelectedValue reads back as Nothing and
        ' All is used.
        Me.qcboStatus.SelectedValue = Mid(_UserSec, 1, 1)
        If Me.qcboStatus.SelectedValue Is Nothing Then
            Me.qcboStatus.SelectedValue = "A"
        End If

        With qtxtFrom
            ' Characters 2 to 5 give From and 6 to 9 give To; the default yields 0000 and 9999.
            .Text = Trim(Mid(_UserSec, 2, 4))
        End With

        With qtxtTo
            .Text = Trim(Mid(_UserSec, 6, 4))
        End With

        ' The default string has 14 characters, so Mid returns an empty string at position 17 and
        ' the checkbox stays unchecked.
        If Mid(_UserSec, 17, 1) = "Y" Then
            qchkSortByObject.Checked = True
        Else
            qchkSortByObject.Checked = False
        End If

    End Sub

End Class

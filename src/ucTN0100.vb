' Gathers the report's parameters and builds a fixed-width request message from them. Send is
' Shared, so it reaches the form's fields through frmReport.TN0100. It joins a header of padded
' district, site and year values, the program name and a sign-on setting with a 4-character length
' prefix and the body from GetData. On load, the security setting decides whether the
' all-districts checkbox can be changed.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucTN0100
    Private _UserSec As String

    '--------------------
    ' Clear Form fields.
    '--------------------
    Public Sub ClearField()

        qtxtReportName.Clear()
        qchkAllDistricts.Checked = False

        qcmbVendorType.SelectedIndex = 0


    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        '-----------------------------------------------
        ' Receives Parent's message to be sent.
        '-----------------------------------------------
        Dim strDistNo As String

        Dim AcctYear As String

        Dim SiteCode As String

        Dim ProgramName As String

        Dim UserName As String

        Dim InputLen As String

        Dim InputStr As String

        ' PadLeft only pads and never truncates, so "5" becomes "05" but a longer value keeps its
        ' full length.
        strDistNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)

        AcctYear = TELTANORClass.UserYear.PadLeft(2, "0"c)

        SiteCode = TELTANORClass.UserSite.PadLeft(4, "0"c)

        ProgramName = "TN0100ST.!PJSCH.!PACT         "

        UserName = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        InputStr = frmReport.TN0100.GetData

        ' The body's length goes into a 4-character field padded with "0", placed just before the
        ' body.
        InputLen = CoreRoutines.GetFixedLengthString(InputStr.Length, 4, "0"c, False)

        '-----------------------------------------------

        msgSend = ProgramName & Space(8) & strDistNo & SiteCode &
            AcctYear & UserName & InputLen & InputStr
    End Sub
    Private Function GetData() As String
        Dim StrToSend As New System.Text.StringBuilder(2000)


        With StrToSend
            .Append(CoreRoutines.GetFixedLengthString(frmReport.TN0100.qtxtReportName.Text, 30, " "c, True))
            ' The body is laid out as a 30-character name, 25 spaces, a 3-character flag and a
            ' 1-character vendor code.
            .Append(Space(25))

            If qchkAllDistricts.Checked Then
                .Append("YES")
            Else
                ' The trailing space keeps this flag three characters wide, the same as "YES".
                .Append("NO ")
            End If

            ' PadRight(1) makes Substring(0, 1) safe for empty item text, which then yields one
            ' space.
            .Append(qcmbVendorType.Items(qcmbVendorType.SelectedIndex).ToString.PadRight(1).Substring(0, 1))

        End With


        Return StrToSend.ToString
    End Function


    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only the digits 0 to 9 (codes 48 to 57) pass; backspace is allowed again below.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucTN0100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call HandleUserSec()
        qcmbVendorType.SelectedIndex = 0
    End Sub


    Private Sub HandleUserSec()
        Dim blnNoSec As Boolean = False
        Try
            ' A lookup that throws falls back to "N" and is reported as the default.
            _UserSec = _SecuritySettings("TN0100ST").ToString()
        Catch ex As Exception
            _UserSec = "N"
            blnNoSec = True
        End Try
        If Trim(_UserSec) = "" Then
            _UserSec = "N"
            blnNoSec = True
        End If
        If blnNoSec Then
            Call frmReport.DisplayUserSec("TN0100ST (Default):" & _UserSec)

        Else
            Call frmReport.DisplayUserSec("TN0100ST:" & _UserSec)
        End If

        ' Only the first character counts, so any value starting with "Y" enables the checkbox.
        Select Case Mid(_UserSec, 1, 1)

            Case "Y"
                qchkAllDistricts.Enabled = True

            Case Else
                qchkAllDistricts.Enabled = False

        End Select

    End Sub

End Class

' Builds a request message from a report title and file name typed by the user. On load,
' ClearField empties both boxes, prefills "OP" for the OPEUPD or OPERPT selection and moves the
' caret after it. Send chooses a program ID from the same selection and appends padded user
' fields, a sign-on setting, a zero-padded data length and GetData's output.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetRestClients
Imports System.Text

Public Class ucOPEUPD
    Private Sub ucAPY485_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ClearField()
    End Sub
    Public Sub ClearField()
        qtxtReportTitle.Text = ""
        qtxtFileName.Text = ""
        Select Case frmReport.selTree.ToUpper
            Case "OPEUPD"
                qtxtFileName.Text = "OP"
            Case "OPERPT"
                qtxtFileName.Text = "OP"
        End Select
        qtxtFileName.Focus()
        Try
            ' Any exception from Select is ignored, so loading still finishes.
            qtxtFileName.Select(qtxtFileName.Text.Length + 1, 1)
        Catch ex As Exception

        End Try

    End Sub
    Private Function GetData() As String
        Dim sBuilder As New System.Text.StringBuilder(2000)

        ' Reads the shared frmReport.OPEUPD instance, not Me.
        sBuilder.Append(GetFixedLengthString(frmReport.OPEUPD.qtxtReportTitle.Text, 30, " "c, True))

        sBuilder.Append(frmReport.OPEUPD.qtxtFileName.Text)
        Return sBuilder.ToString

    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim prgID As String = ""
        ' If neither name matches, prgID stays empty, so the message starts with just eight
        ' spaces.
        Select Case frmReport.selTree.ToUpper
            Case "OPEUPD"
                prgID = "OPEUPDNL.!PJSCH.!PACT         "
            Case "OPERPT"
                prgID = "OPERPTNL.!PJSCH.!PACT         "
        End Select
        ' PadLeft only widens; longer values pass through unchanged.
        Dim DINo As String = UserDiNo.PadLeft(2, "0")
        Dim SiteId As String = UserSite.PadLeft(4, "0")
        Dim Yr As String = UserYear.PadLeft(2, "0")
        Dim sPsswd As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sginfo As String = frmReport.OPEUPD.GetData
        ' The length uses four zero-padded characters; for example, 32 characters of data gives
        ' "0032".
        Dim DataLen As String = GetFixedLengthString(sginfo.Length, 4, "0"c, False)
        msgSend = prgID & Space(8) & DINo & SiteId & Yr & sPsswd & DataLen & sginfo
    End Sub
End Class

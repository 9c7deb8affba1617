' Takes a numeric request value from the user and packs it, together with the signed-on user's
' district, site and year, into a fixed-layout outgoing message.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucZAPEPLN

#Region " Class Variables "

#End Region

    Public Sub ClearField()

        Me.qtxtReq.Clear()

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)

        Dim SiteDi As String = TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim SiteYR As String = TELTANORClass.UserYear.PadLeft(2, "0")
        Dim md As String = "ZAPEPLN.!PJSCH.!PACT      "
        Dim lr As String = "0017"
        Dim user As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0")

        ' This reads the text box of the form's ZAPEPLN instance, not this one. The header is cut
        ' or padded to exactly 30 characters, but the user value is not padded, so its length
        ' shifts every field after it.
        msgSend = md.PadRight(30).Substring(0, 30) + Space(8) + SiteDi + site + SiteYR + user + lr + "NN" + SiteDi + SiteYR + GetFixedLengthString(frmReport.ZAPEPLN.qtxtReq.Text, 6, "0"c, False) + "Y"

    End Sub

#Region " Number only Testbox "

    Private Sub NumericKeyPressCheck(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtReq.KeyPress

        ' Only the digits 0 to 9 and backspace (code 8) get through.
        If Asc(e.KeyChar) < 48 _
            Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False

    End Sub

#End Region

End Class

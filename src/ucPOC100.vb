Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Public Class ucPOC100

    Public Sub ClearField()

        qtxtReportTitle.Clear()
        dtpFrom.ClearDate()
        dtpTo.ClearDate()
        qcboSort.SelectedIndex = 0

        UcMFPOType1.ClearField()

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only adds zeros: "5" becomes "05". Longer values are not cut.
        Dim divNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim userYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim siteNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim MsgSubject As String

        ' Message subject: the 30-character program field.
        MsgSubject = "POC100ST.!PJSCH.!PACT         "

        'Message body: the user block.
        Dim stUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        'period
        Dim stPeriod As String = frmReport.POC100.GetData()

        ' The length of the data is sent as a 4-character field filled with "0"; the body is
        ' 30+8+2+8+2+1+20 = 71 characters, so it reads "0071".
        Dim stDataLength As String = _
                CoreRoutines.GetFixedLengthString(stPeriod.Length, 4, "0"c, False)

        ' Layout: 30-char subject, 8 spaces, district (2), site (4), year (2), user block, 4-char
        ' data length, then the data. Field order and widths must match what the back end expects.
        msgSend = MsgSubject & Space(8) & divNo & siteNo & userYear & stUser & stDataLength & stPeriod

    End Sub


    Private Function GetData() As String
        Dim sbData As New StringBuilder(2000)
        With frmReport.POC100
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtReportTitle.Text, 30, " "c, True))
            ' Dates go out as MMDDCCYY; a date that was not entered is eight spaces.
            sbData.Append(getMMDDCCYYStringFromDate(.dtpFrom.DateOnScreen))
            sbData.Append(Space(2))
            sbData.Append(getMMDDCCYYStringFromDate(.dtpTo.DateOnScreen))
            sbData.Append(Space(2))
            ' Only the first character is sent, the digit at the start of the item text, so items
            ' must keep their "n - " prefix.
            sbData.Append(Mid(.qcboSort.Text, 1, 1))

            Dim varReturn As String()
            varReturn = .UcMFPOType1.GetValues(True)

            Dim cntr As Integer
            ' GetValues must return at least 10 entries; each is sent as a 2-char field, 20 chars
            ' in all.
            For cntr = 0 To 9
                sbData.Append(CoreRoutines.GetFixedLengthString(varReturn(cntr).ToString, 2, " "c, True))
            Next

        End With

        Return sbData.ToString

    End Function

    Private Sub ucPOC100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        qcboSort.SelectedIndex = 0
        dtpFrom.ClearDate()
        dtpTo.ClearDate()
    End Sub

End Class

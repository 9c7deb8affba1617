' Collects a single date and builds a request message for a report transaction in the same layout
' as ucAPVSUB: transaction code, eight spaces, zero-padded user division, site and year, sign-on
' setting, four-character payload length, then the date text from GetData.
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text

Public Class ucAPY105

    Private Sub ucAPY105_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
    End Sub

    Public Sub ClearField()
        qdatAPDate.ClearDate()
    End Sub

    Private Function GetData() As String
        Dim sb As StringBuilder = New StringBuilder(2000)
        With frmReport.APY105
            sb.Append(getMMDDYYStringFromDate(.qdatAPDate.DateOnScreen))
        End With
        Return sb.ToString()
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim userDiNo, userSite, userYear, userPass, userTrx As String

        userTrx = "APY105NL.!PJSCH.!PACT         "
        userDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        userSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        userYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        userPass = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Reads from the frmReport.APY105 instance because Send is Shared and has no instance of
        ' its own.
        Dim strArrayData = frmReport.APY105.GetData()
        Dim strSize As String = CoreRoutines.GetFixedLengthString(strArrayData.Length, 4, "0"c, False)

        msgSend = (userTrx + Space(8) + userDiNo & userSite & userYear & userPass & strSize & strArrayData)
    End Sub

End Class

' Builds an outgoing request message from one user-chosen date: loading clears the date, and the
' shared Send reads it through the frmReport.APYUPD instance and puts a fixed header in front of
' it.
Imports TELTANORSystem.GUI.FontAndColor
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.FontAndColor.TELTANORColorConstants
Imports System.Text
Imports System.Data.SqlClient
Imports TELTANORSystem.QSSNETDatabases.BaseTables
Imports TELTANORSystem.QSSNETDatabases.HCTables
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.QSSNETShared
Imports TELTANORSystem.GUI.MessageBox


Public Class ucAPYUPD

#Region " Windows Form Designer generated code "
    Private Sub ucAPYUPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
    End Sub


    Sub ClearField()
        qdatAPDate.ClearDate()
    End Sub

    Private Function GetData() As String
        Dim sData As New StringBuilder(2000)

        ' Reads the date from the frmReport.APYUPD instance rather than from Me, so the payload is
        ' whatever that form's control shows.
        sData.Append(getMMDDYYStringFromDate(frmReport.APYUPD.qdatAPDate.DateOnScreen))

        Return sData.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim sTransCode As String = "APYUPDST.!PJSCH.!PACT         "
        ' PadLeft only widens short values, so site "12" becomes "0012", while longer values stay
        ' as they are and shift every later field.
        Dim sUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sUserYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sIdField As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sData As String = frmReport.APYUPD.GetData()
        ' update file will need dates in mm/dd/yy format

        Dim sLength As String = GetFixedLengthString(sData.Length, 4, "0"c, False)

        ' Header order is code, eight spaces, division, site, year, sign-on value, length, then
        ' the data.
        msgSend = sTransCode _
        & Space(8) _
        & sUserDiNo _
        & sUserSite _
        & sUserYear _
        & sIdField _
        & sLength _
        & sData

    End Sub

#End Region

End Class

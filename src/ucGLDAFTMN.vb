' A user control that collects a report title and a date range and turns them into a fixed-width
' request message. On load both dates are cleared and the title is filled from
' SFTREQ.Report_Title. The shared Send method reads the fields through the frmReport.GLDAFTMN
' instance via GetData and adds a header in front. ClearField empties all three inputs.
Imports System.Data
Imports System.Text
Imports QSSSystem
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Imports QSSSystem.ConstantsAndStructures.QSSMailClasses
Imports QSSSystem.GUI.ClientFormRoutines
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase.CoreRoutines
Imports QSSSystem.QSSNetDatabases.DBAccess

Public Class ucGLDAFTMN

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Private Sub ucSFT100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qtxtBxRpTitle.Text = SFTREQ.Report_Title
    End Sub

    ''' <summary>
    ''' The data block is a 30-character title, an 8-character CCYYMMDD from-date, 2 spaces, an
    ''' 8-character to-date and 2 spaces, which makes 50 characters in all.
    ''' </summary>
    Private Function GetData() As String
        Dim sBuilder As New StringBuilder(4000)
        With frmReport.GLDAFTMN
            sBuilder.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, ChrW(32), True))
            sBuilder.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, False), 8, ChrW(32), True))
            sBuilder.Append(Space(2))
            sBuilder.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, False), 8, ChrW(32), True))
            sBuilder.Append(Space(2))
        End With
        Return sBuilder.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft adds leading zeros, so a division of "5" becomes "05".
        Dim sDivision As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim sYear As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        Dim sSite As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        Dim sProgramID As String = "gldaftmn.!pjsch.!pact         "
        Dim sUsernamePassword As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        '' Create the message text
        Dim sMsgText As String = frmReport.GLDAFTMN.GetData()

        ' The data length is written as four characters padded with zeros and placed just before
        ' the data block, after the program ID, eight spaces, division, site, year and sign-on
        ' value.
        Dim sMsgLength As String = GetFixedLengthString(sMsgText.Length, 4, "0"c, False)

        '' assemble the message to be send
        msgSend = sProgramID & Space(8) & sDivision & sSite & sYear & sUsernamePassword & sMsgLength & sMsgText
    End Sub


    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
    End Sub

End Class

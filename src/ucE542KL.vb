' Builds a fixed-layout request string from 1099 report criteria entered on this control. On load
' the three dropdowns are widened and ClearField sets the defaults. Send then reads the shared
' form's control through GetData and wraps the data in a header: a padded program ID, the user's
' identifiers, the sign-on setting and a four-digit length.
Option Strict On
Option Explicit On

Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase

Public Class ucE542KL

    Public Sub ClearField()
        ' The flag lists default to their second entry and the name list to its first.
        qcbSelectVendorsBy1099Flag.SelectedIndex = 1
        qcbSelectPaymentsBy1099Flag.SelectedIndex = 1
        qcbSelectVendorsBy1099Name.SelectedIndex = 0

        ' The default range covers the current calendar year, January 1 to December 31.
        qdtFrom.Value = DateSerial(Now.Year(), 1, 1)
        qdtTo.Value = DateSerial(Now.Year(), 12, 31)
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim UserDiNo As String          ' LL
        Dim UserYear As String          ' YY
        Dim UserSiteNo As String        ' SSSS
        Dim UserProgramID As String
        Dim UserSignon As String        ' USERNAME + PASSWORD + ACCOUNT
        Dim appData As String           ' Program Data
        Dim appDataLength As String     ' nnnn

        ' Source: TELTANORNetBase.TELTANORClass
        UserDiNo = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        UserYear = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        UserSiteNo = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        UserProgramID = "E542KLST.!PJSCH.!PACT         "       ' spaces at the end here, are significant, DO NOT DELETE

        UserSignon = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        appData = TalnoLio.frmReport.E542KL.GetData()
        ' The payload length is written as four zero-padded characters, for example 53 becomes
        ' 0053.
        appDataLength = GetFixedLengthString(appData.Length, 4, "0"c, False)

        ' The site number comes before the year here, unlike the order of the declarations above.
        msgSend = UserProgramID & Space(8) & UserDiNo & UserSiteNo & UserYear & UserSignon & appDataLength & appData
    End Sub

    Private Function GetData() As String
        Dim oString As New StringBuilder(53)
        With TalnoLio.frmReport.E542KL
            oString.Append(GetFixedLengthString(Trim(qtxtReportName.Text), 30, " "c, True))
            oString.Append(getMMDDCCYYStringFromDate(.qdtFrom.DateOnScreen))
            oString.Append(Space(2))
            oString.Append(getMMDDCCYYStringFromDate(.qdtTo.DateOnScreen))
            oString.Append(Space(2))
            ' Only the first character of each selection is sent, and an empty Text would make
            ' Substring throw.
            oString.Append(.qcbSelectVendorsBy1099Flag.Text.Substring(0, 1))
            oString.Append(.qcbSelectPaymentsBy1099Flag.Text.Substring(0, 1))
            oString.Append(.qcbSelectVendorsBy1099Name.Text.Substring(0, 1))
        End With
        Return oString.ToString()
    End Function

    Private Sub ucE542KL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetDroppedWidth(qcbSelectVendorsBy1099Flag, True)
        SetDroppedWidth(qcbSelectPaymentsBy1099Flag, True)
        SetDroppedWidth(qcbSelectVendorsBy1099Name, True)

        ClearField()
    End Sub
End Class

' Builds the same header layout as the E542RP request, but with the E542RS transaction code. This
' control collects no options, so it has nothing to reset.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORConstants

Public Class ucE542RS

    Public Sub ClearField()

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sUserDiNo As String, sUserYear As String, sUserSite As String
        Dim sTransactionMask As String, sTelexRefNo As String
        Dim sAcntng As String, sRecLeng As String

        sUserDiNo = UserDiNo.PadLeft(2, "0"c)
        sUserYear = UserYear.PadLeft(2, "0"c)
        sUserSite = UserSite.PadLeft(4, "0"c)
        sTransactionMask = "E542RSST.!PJSCH.!PACT         "
        sTelexRefNo = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        sAcntng = frmReport.E542RS.GetData

        sRecLeng = GetFixedLengthString(sAcntng.Length, 4, "0"c, False)

        msgSend = sTransactionMask & Space(8) & sUserDiNo & sUserSite & sUserYear _
                        & sTelexRefNo & sRecLeng & sAcntng

    End Sub

    Private Function GetData() As String

        ' The payload is a single space, so Send always derives the record-length field from a
        ' length of 1.
        GetData = " "

    End Function
End Class

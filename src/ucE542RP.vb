' Collects report options from three drop-downs and a report-name box, then builds a fixed-layout
' request message for the E542RP transaction. Load sizes the drop-downs and applies the default
' selections. Send reads the instance held on frmReport.E542RP and prefixes that control's GetData
' result with a header of user, sign-on and record-length fields.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORConstants

Public Class ucE542RP

    Public Sub ClearField()
        ' SelectedIndex 1 requires at least two items in each list, and run mode defaults to its
        ' first entry.
        qcbSelectReportedStatus.SelectedIndex = 1
        qcbSelectBy542Flag.SelectedIndex = 1
        qcbRunMode.SelectedIndex = 0

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sUserDiNo As String, sUserYear As String, sUserSite As String
        Dim sTransactionMask As String, sTelexRefNo As String
        Dim sAcntng As String, sRecLeng As String

        ' PadLeft only widens, so "5" becomes "05", but a longer value passes through untouched
        ' and shifts every later header field.
        sUserDiNo = UserDiNo.PadLeft(2, "0"c)
        sUserYear = UserYear.PadLeft(2, "0"c)
        sUserSite = UserSite.PadLeft(4, "0"c)
        sTransactionMask = "E542RPST.!PJSCH.!PACT         "
        sTelexRefNo = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        sAcntng = frmReport.E542RP.GetData

        ' The length of the options payload, written as four characters with '0' fill.
        sRecLeng = GetFixedLengthString(sAcntng.Length, 4, "0"c, False)

        msgSend = sTransactionMask & Space(8) & sUserDiNo & sUserSite & sUserYear & sTelexRefNo & sRecLeng & sAcntng

    End Sub

    Private Function GetData() As String
        Dim oStringBuilder As New System.Text.StringBuilder(53)
        Dim ucLoc1 As ucE542RP

        ucLoc1 = frmReport.E542RP
        With ucLoc1
            oStringBuilder.Append(GetFixedLengthString(Trim(qtxtReportName.Text), 30, " "c, True))
            ' Only the first character of each drop-down's text is sent; an empty Text makes
            ' Substring throw.
            oStringBuilder.Append(.qcbSelectReportedStatus.Text.Substring(0, 1))
            oStringBuilder.Append(.qcbSelectBy542Flag.Text.Substring(0, 1))
            oStringBuilder.Append(.qcbRunMode.Text.Substring(0, 1))
        End With
        ucLoc1 = Nothing

        Return oStringBuilder.ToString
    End Function

    Private Sub ucE542RP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set drop-down width for combo-boxes
        SetDroppedWidth(qcbSelectReportedStatus, True)
        SetDroppedWidth(qcbSelectBy542Flag, True)
        SetDroppedWidth(qcbRunMode, True)

        ClearField()
    End Sub
End Class

Public Class ucVLDUPD

    Private Sub ucVLDUPD_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        'Clear fields when control is loaded on screen.
        ClearField()

    End Sub

    'Clear all fields on this control except command buttons 
    Public Sub ClearField()

        '********************************************************************
        qdatVLDDate.ClearDate()

    End Sub

    'Get all fields value from screen.
    Private Function GetData() As String

        Dim dataString As New System.Text.StringBuilder(2000)

        ' The date is read from frmReport.VLDUPD, not from Me, and it is the whole data part.
        dataString.Append(getMMDDYYStringFromDate(frmReport.VLDUPD.qdatVLDDate.DateOnScreen))

        Return dataString.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim tmpStr As String
        'tree selection NM.!PX99.!PACT(cc)
        Dim teltanorHeader As String = "VLDUPDST.!PJSCH.!PACT         "
        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim calYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim s8 As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        'data must be kept before get fixed length string
        Dim tmpData As String = frmReport.VLDUPD.GetData
        ' The count covers only the date string returned by GetData.
        Dim fieldLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpData.Length, 4, "0"c, False)

        tmpStr = teltanorHeader & _
        Space(8) & _
        diNo & _
        site & _
        calYear & _
        s8 & _
        fieldLength & _
        tmpData
        msgSend = tmpStr

    End Sub

End Class

' Collects a from/to date range and turns it into a fixed-layout request message for a report
' transaction. Send is Shared, so it reads the dates through the frmReport.APVSUB instance via
' GetData. It then puts a transaction code, eight spaces, zero-padded user division, site and year
' values, a sign-on setting and a four-character length field in front of them. Load and
' ClearField both reset the two date pickers.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Public Class ucAPVSUB
    Private Sub ucPAF100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
    End Sub

    ''' <summary>
    ''' Zero-pads month and day to two digits each, then appends the year unpadded, so month 3 and
    ''' day 7 give "0307" followed by every digit of the year.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim strDate As String = ""
        If myDate.Month.ToString.Length < 2 Then
            strDate = strDate & "0" & myDate.Month.ToString
        Else
            strDate = strDate & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            strDate = strDate & "0" & myDate.Day.ToString
        Else
            strDate = strDate & myDate.Day.ToString
        End If
        strDate = strDate & myDate.Year.ToString
        Return strDate
    End Function
    Private Function GetData() As String

        Dim sb As StringBuilder = New Text.StringBuilder(4000)
        With frmReport.APVSUB

            ' Each date adds exactly six characters, so the payload is always 12 characters long.
            sb.Append(.qdateDateFrom.DateOnScreen.ToString("MMddyy"))
            sb.Append(.qdateDateTo.DateOnScreen.ToString("MMddyy"))
        End With
        Return sb.ToString()
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim userDiNo, userSite, userYear, userPass, userTrx As String

        userDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        userYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        userSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        userTrx = "apv100st.!pjsch.!pact         "
        userPass = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strArrayData = frmReport.APVSUB.GetData()
        Dim strSize As String = CoreRoutines.GetFixedLengthString(strArrayData.Length, 4, "0"c, False)


        msgSend = userTrx & Space(8) & userDiNo & userSite & userYear & userPass & strSize & strArrayData

    End Sub

    Public Sub ClearField()

        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
    End Sub
End Class

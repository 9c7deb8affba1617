Imports TELTANORSystem.TELTANORNetBase
Imports System.Text

Public Class ucBTR100
    Private _UserSec As String

#Region "Cleanup Functions"

    ''' <summary>
    ''' Resets the panel to the state Load leaves it in. Index 0 is the first item of each combo:
    ''' report only, approved transfers only, and reversals created unapproved.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportTitle.Clear()
        qcboRunMode.SelectedIndex = 0
        qdatOrigPosting.ClearDate()
        qtxtOrigDesc.Clear()
        qcboTransStatus.SelectedIndex = 0
        qdatAuditDate.ClearDate()
        qdatReversal.ClearDate()
        qtxtPostDesc.Clear()
        qcboCreateBTAs.SelectedIndex = 0
    End Sub

#End Region

#Region "Send to Mainframe"

    ''' <summary>
    ''' Builds the request into msgSend: the 30-character program field, 8 spaces, district, site,
    ''' year, the user block, a 4-digit data length, then the fields from GetData. Send is Shared,
    ''' so it reads the panel through frmReport.BTR100.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strDiNo As String
        Dim strYear As String
        Dim strSite As String
        Dim strProgram As String = "BTR100ST.!PJSCH.!PACT         "
        Dim strUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strData As String
        Dim strLen As String
        ' PadLeft only widens. A value longer than 2 or 4 characters goes in whole and shifts
        ' every later header field.
        strDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        strYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        strSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strData = frmReport.BTR100.GetData
        ' The fields total 30+1+8+30+1+8+8+30+1 = 117 characters, so this is "0117".
        strLen = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)
        msgSend = strProgram & Space(8) & strDiNo & strSite & strYear & strUser & strLen & strData
    End Sub

    ''' <summary>
    ''' Builds the fixed-width body in the order the fields are saved as presets. Dates go out as
    ''' CCYYMMDD and a date that was not entered as eight spaces, so every field keeps its width.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)
        With sb
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BTR100.qtxtReportTitle.Text, 30, " "c, True))
            ' Only the leading code of each combo item is sent, so the items keep their "X - "
            ' prefix.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.BTR100.qcboRunMode.Text, 1), 1, " "c, True))
            ' Budget transfers to reverse: their original posting date, description, status and
            ' audit date.
            .Append(getCCYYMMDDStringFromDate(frmReport.BTR100.qdatOrigPosting.DateOnScreen, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BTR100.qtxtOrigDesc.Text, 30, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.BTR100.qcboTransStatus.Text, 1), 1, " "c, True))
            .Append(getCCYYMMDDStringFromDate(frmReport.BTR100.qdatAuditDate.DateOnScreen, True))
            ' The reversing transfers: their posting date, description and the status they are
            ' created with.
            .Append(getCCYYMMDDStringFromDate(frmReport.BTR100.qdatReversal.DateOnScreen, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BTR100.qtxtPostDesc.Text, 30, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.BTR100.qcboCreateBTAs.Text, 1), 1, " "c, True))
        End With
        Return sb.ToString
    End Function

#End Region

#Region "Other Methods"

    Private Sub ucBTR100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call HandleUserSec()
        Call ClearField()
    End Sub

    ''' <summary>
    ''' Shows the BTR100 security string read at start-up. A missing or blank string is shown as
    ''' the default.
    ''' </summary>
    Private Sub HandleUserSec()
        Dim blnNoSec As Boolean = False
        Try
            _UserSec = _SecuritySettings("BTR100").ToString()
        Catch ex As Exception
            _UserSec = ""
            blnNoSec = True
        End Try
        If Trim(_UserSec) = "" Then
            _UserSec = ""
            blnNoSec = True
        End If
        If blnNoSec Then
            Call frmReport.DisplayUserSec("BTR100 (Default):" & _UserSec)
        Else
            Call frmReport.DisplayUserSec("BTR100:" & Trim(_UserSec))
        End If
    End Sub

#End Region

End Class

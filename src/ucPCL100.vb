Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem
Imports System.Text
Imports TELTANORSystem.GUI.Controls

Public Class ucPCL100

#Region "Cleanup Functions"

    Public Sub ClearField()
        ' Main Report
        qtxtReportName.Clear()
        qtxtRefFrom.Clear()
        qtxtRefTo.Clear()
        qtxtPayFrom.Clear()
        qtxtPayTo.Clear()
        ' Index 0 is sort "1", the same default that Load sets.
        qcboSortBy.SelectedIndex = 0
    End Sub

#End Region

#Region "Send to Mainframe"

    ''' <summary>
    ''' Builds the request into msgSend: the 30-character transaction code, 8 spaces, district,
    ''' site, year, the user block, a 4-digit message length, then the fields from GetData.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserID As String
        Dim strYear, strSiteID As String
        Dim strMessage As String
        Dim strLen As String
        Dim strTrans As String = "PCL100ST.!PJSCH.!PACT         "
        Dim strUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' PadLeft only widens. A value longer than 2 or 4 characters goes in whole and shifts
        ' every later header field.
        strUserID = TELTANORClass.UserDiNo.PadLeft(2, CChar("0"))
        strYear = TELTANORClass.UserYear.PadLeft(2, CChar("0"))
        strSiteID = TELTANORClass.UserSite.PadLeft(4, CChar("0"))
        strMessage = frmReport.PCL100.GetData
        ' The fields total 30+6+6+6+6+1 = 55 characters, so this is "0055".
        strLen = CoreRoutines.GetFixedLengthString(strMessage.Length, 4, CChar("0"), False)
        msgSend = strTrans.ToString & Space(8) & strUserID & strSiteID & strYear & strUser & strLen & strMessage
    End Sub

    Private Function GetData() As String
        Dim strBuilder As New System.Text.StringBuilder(2000)
        With strBuilder

            'Field 1 - Report name
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL100.qtxtReportName.Text, 30, CChar(" "), True))    ' Align extreem left

            'Field 2 - PO / Reference Numbers
            ' A blank bound goes out as six spaces, so it stays distinct from a zero-filled number.
            If Trim(qtxtRefFrom.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL100.qtxtRefFrom.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If

            If Trim(qtxtRefTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL100.qtxtRefTo.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If

            'Field 4 - Payable Numbers
            If Trim(qtxtPayFrom.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL100.qtxtPayFrom.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If

            If Trim(qtxtPayTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL100.qtxtPayTo.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If

            'Field 6 - Sort
            ' Only the leading code of the item is sent, so each item keeps its "n - " prefix.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL100.qcboSortBy.Text, 1), 1, CChar(" "), True))   'Align extreem left

        End With
        Return strBuilder.ToString
    End Function

#End Region

#Region "Other Methods"
    'New routine to filter out negative numbers and decimls
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRefFrom.KeyPress, qtxtRefTo.KeyPress, _
                                        qtxtPayFrom.KeyPress, qtxtPayTo.KeyPress
        ' Only digits 0-9 pass here. Backspace (8) is re-allowed below, so that test must stay
        ' after this one.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucPCL100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qcboSortBy.SelectedIndex = 0
    End Sub
#End Region

End Class

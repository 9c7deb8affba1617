' Collects report options on a user control and turns them into one fixed-width request string for
' a mainframe transaction. Send builds the header from the signed-on user's number, site, year and
' COMMS sign-on setting, then appends the length and body produced by GetData. GetData reads the
' control instance held by frmReport, so that form must already host a loaded PCL200 control
' before Send runs. Load and ClearField reset the inputs, and a shared key handler keeps the four
' number boxes to digits only.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem
Imports System.Text
Imports TELTANORSystem.QSSNETShared
Imports TELTANORSystem.GUI.Controls

Public Class ucPCL200

#Region "Cleanup Functions"

    ''' <summary>
    ''' Resets every input, including the report name and the four number boxes, which Load leaves
    ''' alone.
    ''' </summary>
    Public Sub ClearField()
        ' Main Report
        qtxtReportName.Clear()
        qdatPOFrom.ClearDate()
        qdatPOTo.ClearDate()
        qtxtPayFrom.Clear()
        qtxtPayTo.Clear()
        qcboSortBy.SelectedIndex = 0
        qcboBatchStatus.SelectedIndex = 0
        qtxtBatchFrom.Clear()
        qtxtBatchTo.Clear()
    End Sub

#End Region

#Region "Send to Mainframe"

    ''' <summary>
    ''' Shared, so it reaches the live control through frmReport.PCL200 and returns the result by
    ''' reference in msgSend.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserID As String
        Dim strYear, strSiteID As String
        Dim strMessage As String
        Dim strLen As String
        Dim strTrans As String = "PCL200ST.!PJSCH.!PACT         "
        Dim strUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' PadLeft only widens, so a value longer than the target width passes through uncut.
        strUserID = TELTANORClass.UserDiNo.PadLeft(2, CChar("0"))
        strYear = TELTANORClass.UserYear.PadLeft(2, CChar("0"))
        strSiteID = TELTANORClass.UserSite.PadLeft(4, CChar("0"))
        strMessage = frmReport.PCL200.GetData
        ' Gives a four-digit, zero-filled length of the body, for example 64 characters becoming
        ' "0064", assuming right alignment as for the other False calls.
        strLen = CoreRoutines.GetFixedLengthString(strMessage.Length, 4, CChar("0"), False)
        ' Site comes before year here, unlike the declaration order, and the body length is placed
        ' directly ahead of the body.
        msgSend = strTrans.ToString & Space(8) & strUserID & strSiteID & strYear & strUser & strLen & strMessage
    End Sub

    ''' <summary>
    ''' The body is positional: 30 for the name, then 6 and 6 for dates, 6 and 6 for numbers, 1 for
    ''' sort, 1 for status, and 4 and 4 for batches, with blanks filling any empty field.
    ''' </summary>
    Private Function GetData() As String
        Dim strBuilder As New System.Text.StringBuilder(2000)
        With strBuilder

            'Field 1 - Report name
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL200.qtxtReportName.Text, 30, CChar(" "), True))    ' Align extreem left

            'Field 2 - Date Entered Range
            Dim strDate = Trim(CoreRoutines.GetFixedLengthString(Format(frmReport.PCL200.qdatPOFrom.DateOnScreen.Date, "MMddyy"), 6, CChar(" "), False))
            ' A date that formats as 123199 is sent as six spaces instead of a date.
            If strDate = "123199" Then
                .Append(Space(6))
            Else
                .Append(strDate)
            End If

            strDate = Trim(CoreRoutines.GetFixedLengthString(Format(frmReport.PCL200.qdatPOTo.DateOnScreen.Date, "MMddyy"), 6, CChar(" "), False))
            If strDate = "123199" Then
                .Append(Space(6))
            Else
                .Append(strDate)
            End If

            'Field 4 - EP Numbers 
            If Trim(qtxtPayFrom.Text) <> "" Then
                ' Right-aligned and zero-filled, so "42" goes out as "000042".
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL200.qtxtPayFrom.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If


            If Trim(qtxtPayTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL200.qtxtPayTo.Text, 6, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(6))
            End If

            'Field 6 - Sort
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL200.qcboSortBy.Text, 1), 1, CChar(" "), True))   'Align extreem left

            'Field 7 - Batch Status
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCL200.qcboBatchStatus.Text, 1), 1, CChar(" "), True))   'Align extreem left

            'Field 8 - Batch From
            If Trim(qtxtBatchFrom.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL200.qtxtBatchFrom.Text, 4, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(4))
            End If

            'Field 9 - Batch To
            If Trim(qtxtBatchTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PCL200.qtxtBatchTo.Text, 4, CChar("0"), False)) ' Align extreem Right zero fill
            Else
                .Append(Space(4))
            End If

        End With
        Return strBuilder.ToString
    End Function

#End Region

#Region "Other Methods"
    'New routine to filter out negative numbers and decimls
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPayFrom.KeyPress, qtxtPayTo.KeyPress, _
                                        qtxtBatchTo.KeyPress, qtxtBatchFrom.KeyPress
        ' Blocks every key outside '0' to '9', so minus signs and decimal points never reach the
        ' box.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' Runs after the digit check so that backspace is allowed again and editing still works.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Starts both combos on their first entry and clears both dates, matching part of ClearField.
    ''' </summary>
    Private Sub ucPCL200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qcboSortBy.SelectedIndex = 0
        qcboBatchStatus.SelectedIndex = 0
        qdatPOFrom.ClearDate()
        qdatPOTo.ClearDate()
    End Sub
#End Region

End Class

' Collects a fiscal year, a report type and a report name, and turns them into a fixed-format
' request message. On load, the report-type combo is filled with the user's own district, plus an
' "All Districts" choice when BO0100.Allow_All_Districts is set, and focus goes to the first
' editable field. Send puts a header (transaction id, eight spaces, padded district, site and
' year, the sign-on setting and a four-character body length) in front of the body built by
' GetData. Both Send and GetData read the controls through frmReport.BO0100 rather than the
' current instance, so that instance must be the loaded one.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Imports TELTANORSystem.TELTANORNetBase



Public Class ucBO0100

    Public Sub ClearField()
        qtbReportName.Clear()
        ' Index 0 is always the own-district "0" row, because Load adds it first.
        qcbReportType.SelectedIndex = 0
        qtbFY.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
    End Sub


    Public Shared Sub Send(ByRef msgSend As String)

        ' PadLeft pads but never shortens, so "5" becomes "05" and a three-digit value stays three
        ' characters.
        Dim userDisNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim userFY As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim userSiteNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)


        Dim msgTransId As String = "BO0100ST.!PJSCH.!PACT         "

        Dim msgAccess As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        Dim msgData As String = frmReport.BO0100.GetData()
        ' The body's length goes into a four-character field filled with "0"; a 35-character body
        ' gives "0035".
        Dim msgLen As String = CoreRoutines.GetFixedLengthString(msgData.Length, 4, "0"c, False)


        ' Field order here is the header layout, so reordering shifts every later field.
        msgSend = msgTransId & Space(8) + userDisNo + userSiteNo + userFY + msgAccess + msgLen + msgData
    End Sub

    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)

        sb.Append(TELTANORClass.UserDiNo.PadLeft(2, "0"c))
        sb.Append(CoreRoutines.GetFixedLengthString(Trim(frmReport.BO0100.qtbFY.Text), 2, "0"c, False))
        ' SelectedValue is "0" (own district) or "1" (all districts), taken from the table built
        ' in Load.
        sb.Append(CoreRoutines.GetFixedLengthString(frmReport.BO0100.qcbReportType.SelectedValue.ToString(), 1, " "c, True))
        sb.Append(CoreRoutines.GetFixedLengthString(frmReport.BO0100.qtbReportName.Text, 30, " "c, True))

        Return sb.ToString
    End Function


#Region "Input Control Object events"
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbFY.KeyPress
        ' Allow only the 0-9 numbers and the backspace key (for correct input)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            ' Ignore the key press, allow only the 0-9 keys and the backspace key
            e.Handled = True
        End If

        ' Allow any characters if the user presses the backspace character.
        If Asc(e.KeyChar) = 8 Then e.Handled = False

    End Sub



    Private Sub ucBO0100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim ChoiceTable As New DataTable("Choices") ' table to hold master file list
        Dim ValuesDataColumn As New DataColumn("Value", Type.GetType("System.String"))
        Dim DescriptionDataColumn As New DataColumn("Description", Type.GetType("System.String"))
        Dim RowCols(1) As DataColumn
        Try
            RowCols(0) = ValuesDataColumn
            RowCols(1) = DescriptionDataColumn
            ChoiceTable.Columns.AddRange(RowCols) 'add the columns to the master file table
            Dim NewRow As DataRow
            NewRow = ChoiceTable.NewRow() 'add the row to table
            NewRow.Item("Value") = "0"

            NewRow.Item("Description") = "District " & UserDiNo
            ChoiceTable.Rows.Add(NewRow)  'add the row to master file table
            If BO0100.Allow_All_Districts Then
                NewRow = ChoiceTable.NewRow()
                NewRow.Item("Value") = "1"
                NewRow.Item("Description") = "All Districts"
                ChoiceTable.Rows.Add(NewRow)
                ' The combo is opened for input only when a second choice exists.
                qcbReportType.Editable = True
                qcbReportType.Enabled = True
                qcbReportType.TabStop = True
            End If
            ChoiceTable.AcceptChanges() 'accept the changes


            qcbReportType.DataSource = ChoiceTable
            qcbReportType.DisplayMember = "Description"
            qcbReportType.ValueMember = "Value"
            SetDroppedWidth(qcbReportType, "Description", 0, True)
            qcbReportType.SelectedValue = "0"
            Me.qtbFY.Text = UserYear

            'Set the focus to the first editable control
            If ChoiceTable.Rows.Count = 1 Then
                ' With a single choice there is nothing to pick, so focus skips to the name and
                ' the combo is locked.
                qtbReportName.Focus()
                qcbReportType.Editable = False
                qcbReportType.TabStop = False
            Else
                qcbReportType.Focus()
            End If
            frmReport.DisplayUserSec(BO0100.UsersecString())

        Catch ex As Exception
            ' A setup failure is shown in the status bar instead of being raised, and the control
            ' may be left partly filled.
            frmMain.DisplayStatus("BO0100 exception:" & ex.Message)
        End Try
    End Sub

#End Region
End Class

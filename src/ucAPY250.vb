Imports System.Text

''' <summary>
''' Request additional detailed warrant registers. The menu key APY250RA shows this panel; the
''' request goes to the APY250 program.
''' </summary>
Public Class ucAPY250

    Private dtSort As New DataTable

    Private Sub ucAPY250_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sort list must be bound before ClearField selects its key.
        LoadDropDown()
        ClearField()
        EntryPoint._frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()
    End Sub

    Private Function LoadDropDown() As String
        With dtSort
            .Columns.Clear()
            .Columns.Add("Key")
            .Columns.Add("Description")

            Dim newRow As DataRow
            newRow = .NewRow
            newRow("Key") = "1"
            newRow("Description") = "Warrant"
            .Rows.Add(newRow)

            newRow = .NewRow
            newRow("Key") = "2"
            newRow("Description") = "Vendor Name"
            .Rows.Add(newRow)
        End With

        With qcboSort
            .DataSource = dtSort
            .DisplayMember = "Description"
            .ValueMember = "Key"
            .SelectedValue = "1"
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Builds the fixed-width request body: title 30, warrant date from 10 and to 10, warrant
    ''' number from 8 and to 8, sort key 1, so 67 characters in all. A date is MMddyyyy plus two
    ''' spaces, or 10 spaces when none is set; a warrant number is zero-filled, or 8 spaces when
    ''' blank.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)
        With frmReport.APY250
            sb.Append(CoreRoutines.GetFixedLengthString(.qtxtReptTitle.Text, 30, " "c, True))

            If isZeroDate(.qdatFrom.DateOnScreen) Then
                sb.Append(Space(10))
            Else
                sb.Append(Format(.qdatFrom.DateOnScreen.Date, "MMddyyyy"))
                sb.Append(Space(2))
            End If

            If isZeroDate(.qdatTo.DateOnScreen) Then
                sb.Append(Space(10))
            Else
                sb.Append(Format(.qdatTo.DateOnScreen.Date, "MMddyyyy"))
                sb.Append(Space(2))
            End If

            If .qtxtFrom.Text.Trim = "" Then
                sb.Append(Space(8))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtFrom.Text.Trim, 8, "0"c, False))
            End If

            If .qtxtTo.Text.Trim = "" Then
                sb.Append(Space(8))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtTo.Text.Trim, 8, "0"c, False))
            End If

            ' Sort keys are one character, so the body keeps its length.
            sb.Append(.qcboSort.SelectedValue.ToString)
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sMsgId As String = "APY250ST.!PJSCH.!PACT         "
        Dim sUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sPassword As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sMsg As String = frmReport.APY250.GetData()
        ' Four-character, zero-filled body length: 67 becomes "0067".
        Dim sLen As String = CoreRoutines.GetFixedLengthString(sMsg.Length, 4, "0"c, False)

        msgSend = sMsgId & Space(8) & sUserDiNo & sSite & sYear & sPassword & sLen & sMsg
    End Sub

    Public Sub ClearField()
        qtxtReptTitle.Clear()
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qtxtFrom.Clear()
        qtxtTo.Clear()
        qcboSort.SelectedValue = "1"
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        ' Only digits pass; backspace (8) is let through again after the first test.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

End Class

Imports System.Text

''' <summary>
''' APY detailed warrant registers (OU). Like the other OU panels it sends its own layout to the
''' base program, here APY250. ucAPY250LH is this panel under its own code.
''' </summary>
Public Class ucAPY250OU

    Private dtSort As New DataTable

    Private Sub ucAPY250OU_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            Dim drNewRow As DataRow
            ' Rows are in display order; the Key is the code sent to the host, not the row
            ' position.
            drNewRow = .NewRow()
            drNewRow.Item("Key") = "3"
            drNewRow.Item("Description") = "Fund/Warrant"
            .Rows.Add(drNewRow)

            drNewRow = .NewRow()
            drNewRow.Item("Key") = "4"
            drNewRow.Item("Description") = "Fund/Vendor Name"
            .Rows.Add(drNewRow)

            drNewRow = .NewRow()
            drNewRow.Item("Key") = "1"
            drNewRow.Item("Description") = "Warrant"
            .Rows.Add(drNewRow)

            drNewRow = .NewRow()
            drNewRow.Item("Key") = "2"
            drNewRow.Item("Description") = "Vendor Name"
            .Rows.Add(drNewRow)
        End With

        Me.qcboSort.DataSource = Me.dtSort
        Me.qcboSort.DisplayMember = "Description"
        Me.qcboSort.ValueMember = "Key"
        Me.qcboSort.SelectedValue = "1"
        Return ""
    End Function

    ''' <summary>
    ''' Builds the fixed-width request body, 68 characters: title 30, warrant number from 8 and to
    ''' 8 (zero-filled, or spaces when blank), warrant date from 10 and to 10 (MMddyyyy plus two
    ''' spaces, or 10 spaces when no date is set), sort key 1, include-voided flag Y/N 1.
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As New StringBuilder(2000)
        With Me
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtReptTitle.Text, 30, " "c, True))

            If .qtxtFrom.Text.Trim = "" Then
                sbData.Append(Space(8))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtFrom.Text.Trim, 8, "0"c, False))
            End If

            If .qtxtTo.Text.Trim = "" Then
                sbData.Append(Space(8))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtTo.Text.Trim, 8, "0"c, False))
            End If

            If isZeroDate(.qdatFrom.DateOnScreen) Then
                sbData.Append(Space(10))
            Else
                sbData.Append(Format(.qdatFrom.DateOnScreen.Date, "MMddyyyy"))
                sbData.Append(Space(2))
            End If
            If isZeroDate(.qdatTo.DateOnScreen) Then
                sbData.Append(Space(10))
            Else
                sbData.Append(Format(.qdatTo.DateOnScreen.Date, "MMddyyyy"))
                sbData.Append(Space(2))
            End If

            sbData.Append(.qcboSort.SelectedValue.ToString)
            sbData.Append(IIf(.qchkIncVoided.Checked = True, "Y", "N"))
        End With
        Return sbData.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        msgSend = Request(frmReport.APY250OU)
    End Sub

    ''' <summary>The job server request for the given panel's fields.</summary>
    Protected Shared Function Request(ByVal panel As ucAPY250OU) As String
        Dim TransCode As String = "APY250ST.!PJSCH.!PACT         "
        Dim DiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim Site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Year As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim UserName As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        Dim Data As String = panel.GetData
        ' Body length as 4 zero-filled digits: 68 gives "0068".
        Dim DataLength As String = CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)
        Return TransCode & Space(8) & DiNo & Site & Year & UserName & DataLength & Data
    End Function

    Public Sub ClearField()
        qtxtReptTitle.Clear()
        qtxtFrom.Clear()
        qtxtTo.Clear()
        qdatFrom.ClearDate()
        qdatTo.ClearDate()
        qcboSort.SelectedValue = "1"
        qchkIncVoided.Checked = False
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        ' Only digits pass; backspace (8) is let through again after the first test.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

End Class

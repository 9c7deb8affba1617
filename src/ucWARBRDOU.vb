' Builds a fixed-layout request string from the report criteria on this screen and puts a
' transaction header in front of it. On load, the sort combo is bound to a four-row table and
' every input is reset. Send reads the live instance frmReport.WARBRDOU through GetData, so that
' instance must be loaded and filled in before Send is called. GetData joins padded fields in a
' fixed order, and Send adds user identity and a four-digit length ahead of that payload.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem

Public Class ucWARBRDOU

#Region " Private Variables "

    ''' <summary>
    ''' Backing table for the sort combo; LoadDropDown fills it and binds it as the DataSource.
    ''' </summary>
    Dim dtSort As New DataTable

#End Region
    Private Sub ucAPY900_Load(	ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combo must be bound before ClearField runs, because ClearField sets its
        ' SelectedValue.
        LoadDropDown()

        'Clear texts on screen
        ClearField()

        EntryPoint._frmMain.DisplayStatus("")

        TELTANORGlobal.CloseProgress()

    End Sub

    Private Function LoadDropDown() As String

        ' Rows are added in display order, not key order, so the combined sorts are listed first;
        ' each key is the one character sent in the payload.
        With Me.dtSort
            .Columns.Clear()
            .Columns.Add("Key")
            .Columns.Add("Description")
            Dim drNewRow As DataRow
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
        ' Key "1" is the fallback. A DefaultSort that matches no key leaves SelectedValue as
        ' Nothing, which is set back to "1". An exception during the assignment is swallowed and
        ' leaves the earlier selection.
        Me.qcboSort.SelectedValue = "1"
        If WARBRDOU.DefaultSort <> "" Then
            Try
                Me.qcboSort.SelectedValue = WARBRDOU.DefaultSort
                If Me.qcboSort.SelectedValue Is Nothing Then Me.qcboSort.SelectedValue = "1"
            Catch ex As Exception

            End Try
        End If
        Return ""

    End Function

    Private Function GetData() As String

        ' Layout: title 30, meeting date text 20, header file name 30, from and to numbers 8 each,
        ' from and to dates 10 each, sort key 1, then two Y/N flags. That gives 119 characters
        ' when every field has the width requested here.
        Dim sbData As New System.Text.StringBuilder(2000)

        'Title, Board Meeting Date, and Header Text File Names
        With frmReport.WARBRDOU

            sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtReptTitle.Text, 30, " "c, True)) '30
            sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbBoardMeetingDateText.Text), 20, " "c, True)) '20
            sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(.qtbHeaderTextFileName.Text), 30, " "c, True)) '30

            ' A blank number becomes 8 spaces; otherwise it is zero-padded on the left, so "123"
            ' becomes "00000123". PadLeft never truncates, so an entry longer than 8 digits widens
            ' the field and shifts every later field.
            If .qtxtFrom.Text.Trim = "" Then
                sbData.Append(Space(8))
            Else
                sbData.Append(.qtxtFrom.Text.PadLeft(8, "0"c))
            End If

            If .qtxtTo.Text.Trim = "" Then
                sbData.Append(Space(8))
            Else
                sbData.Append(.qtxtTo.Text.PadLeft(8, "0"c))
            End If

            ' Each date takes 10 columns: the 8 digits of MMddyyyy followed by 2 spaces, or 10
            ' spaces when no date is set.
            If isZeroDate(.qdatFrom.DateOnScreen) Then
                sbData.Append(Space(10))
            Else
                sbData.Append(Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(Me.qdatFrom.DateOnScreen.Date, "MMddyyyy"), 8, " "c, True))) '8
                sbData.Append(Space(2)) '2
            End If
            If isZeroDate(.qdatTo.DateOnScreen) Then
                sbData.Append(Space(10))
            Else
                sbData.Append(Trim(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Format(Me.qdatTo.DateOnScreen.Date, "MMddyyyy"), 8, " "c, True))) '8
                sbData.Append(Space(2)) '2
            End If
            sbData.Append(.qcboSort.SelectedValue.ToString) '1
            ' The two flags are single Y or N characters, so the payload ends at a fixed offset.
            sbData.Append(IIf(.qchkIncVoided.Checked = True, "Y", "N"))
            sbData.Append(IIf(.qchkIncRefDetail.Checked = True, "Y", "N"))

        End With

        Return sbData.ToString

    End Function


#Region "Overridden Methods"

    Public Shared Sub Send(ByRef msgSend As String)

        ' The fixed transaction code comes first, then 8 spaces, then DiNo (2), Site (4) and Year
        ' (2), each zero-padded.
        Dim TransCode As String = "WARBRDST.!PJSCH.!PACT         "
        Dim DiNo As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim Site As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Year As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim UserName As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        Dim Data As String = frmReport.WARBRDOU.GetData
        ' The length is taken after GetData, so it counts the actual payload; for example, 119
        ' gives "0119".
        Dim DataLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)
        ' msgSend is ByRef, so the caller receives the complete message through it.
        msgSend = TransCode & Space(8) & DiNo & Site & Year & UserName & DataLength & Data

    End Sub

    Public Sub ClearField()

        'Clear texts on screen
        With frmReport.WARBRDOU
            .qtxtReptTitle.Clear()
            .qchkIncVoided.Checked = False
            .qchkIncRefDetail.Checked = False
            .qdatFrom.ClearDate()
            .qdatTo.ClearDate()
            ' Uses the same fallback as LoadDropDown, so a reset restores the default sort.
            .qcboSort.SelectedValue = "1"
            If WARBRDOU.DefaultSort <> "" Then
                Try
                    .qcboSort.SelectedValue = WARBRDOU.DefaultSort
                    If .qcboSort.SelectedValue Is Nothing Then .qcboSort.SelectedValue = "1"
                Catch ex As Exception

                End Try
            End If
            .qtxtFrom.Clear()
            .qtxtTo.Clear()
            .qtbBoardMeetingDateText.Clear()
            .qtbHeaderTextFileName.Clear()
        End With

    End Sub


#End Region

#Region "Control Events "

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        ' Only the digits 0 to 9 (codes 48 to 57) are accepted; backspace (code 8) is allowed
        ' again so entries can be corrected.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

#End Region
End Class

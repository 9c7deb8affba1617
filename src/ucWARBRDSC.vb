' A user control collects report parameters (title, account-detail flag, date range, numeric
' from/to range and sort order) and packs them into a fixed-width request message. On load it
' fills the sort list and then resets the inputs. Send is shared, so it reads the inputs through
' the frmReport.WARBRDSC instance rather than Me. It builds a header from the user's settings and
' the COMMS/SIGNON setting, then appends a length field and the parameter block from GetData.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Public Class ucWARBRDSC
    ''' <summary>
    ''' Backing table for the sort combo. Key "1" is Warrant and "2" is Vendor Name, and the
    ''' selected key becomes the last character of the parameter block.
    ''' </summary>
    Private dtSort As New DataTable

    ''' <summary>
    ''' The sort list is filled before ClearField so that resetting the selection to "1" finds a
    ''' matching item.
    ''' </summary>
    Private Sub ucAPY900_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadDropDown()
        Call ClearField()
        EntryPoint._frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()
    End Sub

    Private Function LoadDropDown() As String
        With dtSort
            ' Columns are cleared first because adding a column name that already exists would
            ' throw if this runs again.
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
            ' ValueMember is set before this line so that "1" is matched against the Key column.
            .SelectedValue = "1"
        End With

        Return ""
    End Function

    ''' <summary>
    ''' The layout is a 30-character title, a Y/N flag, two 10-character date fields, two
    ''' 8-character number fields and one sort key. With only the sort chosen, that gives
    ''' 30+1+10+10+8+8+1 = 68 characters.
    ''' </summary>
    Private Function GetData() As String
        Dim str As New StringBuilder(2000)
        With frmReport.WARBRDSC
            str.Append(CoreRoutines.GetFixedLengthString(.qtxtReptTitle.Text, 30, " "c, True))
            str.Append(IIf(.qchkIncAccountDetail.Checked = True, "Y", "N"))
            ' An unset date becomes 10 spaces. A set date becomes MMddyyyy plus two spaces, so
            ' both cases are 10 characters wide.
            If isZeroDate(.qdatFrom.DateOnScreen) Then
                str.Append(Space(10))
            Else
                str.Append(Trim(CoreRoutines.GetFixedLengthString(Format(qdatFrom.DateOnScreen.Date, "MMddyyyy"), 8, " "c, True)))
                str.Append(Space(2))
            End If

            If isZeroDate(.qdatTo.DateOnScreen) Then
                str.Append(Space(10))
            Else
                str.Append(Trim(CoreRoutines.GetFixedLengthString(Format(qdatTo.DateOnScreen.Date, "MMddyyyy"), 8, " "c, True)))
                str.Append(Space(2))
            End If

            If .qtxtFrom.Text.Trim = "" Then
                str.Append(Space(8))
            Else
                ' Zero-padded on the left, so "123" becomes "00000123".
                str.Append(.qtxtFrom.Text.PadLeft(8, "0"c))
            End If

            If .qtxtTo.Text.Trim = "" Then
                str.Append(Space(8))
            Else
                str.Append(.qtxtTo.Text.PadLeft(8, "0"c))
            End If

            str.Append(.qcboSort.SelectedValue.ToString())
        End With

        Return str.ToString
    End Function

    ''' <summary>
    ''' The finished message is handed back through the ByRef msgSend parameter.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim ProgID As String = "WARBRDST.!PJSCH.!PACT         "
        Dim SiteNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim DeptNo As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim UserNo As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim Ident As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim SendData As String = frmReport.WARBRDSC.GetData
        ' The data length becomes a four-character field filled with zeros, so a 68-character
        ' block gives a field holding 68.
        Dim DataLen As String = CoreRoutines.GetFixedLengthString(SendData.Length, 4, "0"c, False)

        ' Construct the Message
        msgSend = ProgID & Space(8) & SiteNo & DeptNo & UserNo & Ident & _
                    DataLen & SendData

    End Sub

    ''' <summary>
    ''' Every input is reset, and the sort goes back to key 1 (Warrant).
    ''' </summary>
    Public Sub ClearField()
        With frmReport.WARBRDSC
            .qtxtReptTitle.Clear()
            .qchkIncAccountDetail.Checked = False
            .qdatFrom.ClearDate()
            .qdatTo.ClearDate()
            .qcboSort.SelectedValue = "1"
            .qtxtFrom.Clear()
            .qtxtTo.Clear()
        End With
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        ' Only digits 0-9 and backspace (code 8) reach the text box. The second check re-allows
        ' backspace after the first check has rejected it.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
End Class

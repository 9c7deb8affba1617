Imports System.Text

''' <summary>
''' Accounts payable sampling report.
''' </summary>
Public Class ucAPY900

    ''' <summary>
    ''' The APY900 security string read at start-up; it is shown on the status strip.
    ''' </summary>
    Dim _UserSec As String
    Private dtSort As New DataTable

    Private Sub ucAPY900_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sort list must be bound before ClearField selects its key.
        Call LoadDropDown()
        Call HandleUserSec()
        Call ClearField()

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

    Private Sub HandleUserSec()
        Dim isDefault As Boolean = False

        Try
            ' A missing entry throws and is caught here; a blank one is caught below.
            _UserSec = _SecuritySettings("APY900").ToString
        Catch ex As Exception
            _UserSec = ""
            isDefault = True
        End Try

        If Trim(_UserSec) = "" Then
            isDefault = True
        End If

        If isDefault Then
            frmReport.DisplayUserSec("APY900 (Default):" & Trim(_UserSec))
        Else
            frmReport.DisplayUserSec("APY900:" & Trim(_UserSec))
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed-width request body: title 30, warrant date from 10 and to 10, warrant
    ''' number from 8 and to 8, sort key 1, so 67 characters in all. A date is MMddyyyy plus two
    ''' spaces, or 10 spaces when none is set; a warrant number is zero-filled, or 8 spaces when
    ''' blank.
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As New StringBuilder(2000)
        With frmReport.APY900
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtReptTitle.Text, 30, " "c, True))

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

            sbData.Append(.qcboSort.SelectedValue.ToString)
        End With
        Return sbData.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strProcess As String = "APY900ST.!PJSCH.!PACT         "
        Dim sDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sAppPass As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sData As String = frmReport.APY900.GetData
        ' Body length as four digits, e.g. 67 gives "0067".
        Dim sRecLen As String = CoreRoutines.GetFixedLengthString(sData.Length, 4, "0"c, False)

        msgSend = strProcess & Space(8) & sDiNo & sSite & sYear & sAppPass & sRecLen & sData
    End Sub

    Public Sub ClearField()
        With frmReport.APY900
            .qtxtReptTitle.Clear()
            .qdatFrom.ClearDate()
            .qdatTo.ClearDate()
            .qtxtFrom.Clear()
            .qtxtTo.Clear()
            .qcboSort.SelectedValue = "1"
        End With
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        ' Only digits 0-9 and Backspace (code 8) reach the box.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

End Class

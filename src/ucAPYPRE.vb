' Collects AP report criteria (a title, a status picked from a fixed list, and a four-digit
' From/To range) and builds the outbound request message from them. On load, the status list is
' filled before the security string is read, because HandleUserSec selects a status by its key and
' the list must already hold those keys. The security string supplies the starting status, the
' range and one extra character. GetData packs the screen values into a fixed-width record, and
' Send wraps that record in a header that carries a zero-padded length. ClearField reruns
' HandleUserSec, so clearing restores the security defaults instead of leaving the fields blank.
Imports TELTANORSystem.TELTANORNetBase, TELTANORSystem.GUI.Controls, TELTANORSystem.DAL, System.Data.SqlClient

''' ***************************************************************************************
'''   Class Name: ucAPYPRE
'''
'''   Purpose:    AP Dynamic Report
'''
'''   Notes:      This class file contains the code to handle data  screens.
'''
'''
''' Modification History
''' **********************
''' Date        Reason
''' 11/12/2004  Initial Code(CDP 400)
''' 09/11/2011  Enhanced menu's format for reporting to fit 1024 X 768 screen (task 30190)
''' ***************************************************************************************
Public Class ucAPYPRE

    ''' <summary>
    ''' Security string for this screen. Character 1 sets the status, characters 2 to 5 set From, 6
    ''' to 9 set To, and character 10 is copied into the data record.
    ''' </summary>
    Dim _UserSec As String
    Private Sub ucAPY900_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call LoadDropDown()
        Call HandleUserSec()
        Call ClearField()

        frmMain.DisplayStatus("")
        CloseProgress()

    End Sub

    Dim dtStatus As New DataTable

    ''' <summary>
    ''' Builds the in-memory table bound to qcboStatus. Key is the one-letter code sent in the
    ''' record and Description is the text shown. Always returns an empty string.
    ''' </summary>
    Private Function LoadDropDown() As String
        With dtStatus
            Try
                ' The Try discards any failure from clearing the columns, so the two columns are
                ' then defined again from scratch.
                .Columns.Clear()
            Catch ex As Exception

            End Try
            .Columns.Add("Key")
            .Columns.Add("Description")
            Dim dr As DataRow

            dr = .NewRow
            dr.Item("Key") = "A"
            dr.Item("Description") = "All"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "C"
            dr.Item("Description") = "Closed"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "H"
            dr.Item("Description") = "Held for Audit"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "O"
            dr.Item("Description") = "Open"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "R"
            dr.Item("Description") = "Released for Payment"
            .Rows.Add(dr)

            qcboStatus.DataSource = dtStatus
            qcboStatus.ValueMember = "Key"
            qcboStatus.DisplayMember = "Description"
            qcboStatus.SelectedValue = "A"

        End With
        Return ""
    End Function

    ''' <summary>
    ''' Packs the criteria in this order: 2 filler spaces, the title (30, space-filled), the status
    ''' key (1), From (4, zero-filled), To (4, zero-filled), and character 10 of the security string
    ''' (1). That totals 42 characters when each call yields its stated width. Values are read from
    ''' the controls of frmReport.APYBRP.
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As System.Text.StringBuilder = New System.Text.StringBuilder(2000)

        With frmReport.APYBRP

            sbData.Append(Space(2))                                              'filler

            sbData.Append(GetFixedLengthString(.qtxtReportTitle.Text, 30, " ", True))

            sbData.Append(GetFixedLengthString(.qcboStatus.SelectedValue.ToString, 1, " ", True))
            sbData.Append(GetFixedLengthString(.qtxtFrom.Text, 4, "0", False))
            sbData.Append(GetFixedLengthString(.qtxtTo.Text, 4, "0", False))

            ' With the default security string, this character is Y.
            sbData.Append(GetFixedLengthString(Mid(_UserSec, 10, 1), 1, "0", False))

        End With
        Return sbData.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        '************************************************************************************************
        ' Sender Sub
        '************************************************************************************************

        Dim strProcess As String = "APYBRPST.!PJSCH.!PACT         "
        ' PadLeft only widens a value, so 7 becomes 07, while longer values pass through
        ' unshortened.
        Dim sDiNo As String = UserDiNo.PadLeft(2, "0"c)
        Dim sInsti As String = UserSite.PadLeft(4, "0"c)
        Dim sYear As String = UserYear.PadLeft(2, "0"c)
        Dim sAppPass As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sData As String = frmReport.APYBRP.GetData
        ' The data length as four zero-filled digits, so 42 gives 0042.
        Dim sRecLen As String = GetFixedLengthString(sData.Length, 4, "0", False)

        ' Header order is the process name, 8 spaces, the padded user fields, the sign-on setting,
        ' the length, and then the data. The result is handed back through the ByRef argument.
        msgSend = strProcess & Space(8) & sDiNo & sInsti & sYear & sAppPass & sRecLen & sData

    End Sub

    Public Sub ClearField()
        With frmReport.APYBRP
            .qtxtReportTitle.Clear()
            ' HandleUserSec below overwrites this status reset and also refills From and To.
            Me.qcboStatus.SelectedValue = "A"
            .qtxtFrom.Clear()
            .qtxtTo.Clear()
            HandleUserSec()
        End With
    End Sub

    ''' <summary>
    ''' Only digits 0 to 9 (codes 48 to 57) and backspace (code 8) reach the From and To boxes.
    ''' Every other key is marked handled and discarded.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        qtxtFrom.KeyPress, qtxtTo.KeyPress
        '*****************************************************************************************
        'To force it to accept only numeric keys
        '*****************************************************************************************
        If (Asc(e.KeyChar) < 48 Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        'If the user wants to go back, send keypress back to handler again, not an easy job!
        If Asc(e.KeyChar) = 8 Then
            ' Backspace lies outside 48 to 57, so the check above has just blocked it; unblocking
            ' it here lets the user delete.
            e.Handled = False
        End If

    End Sub

    Private Sub HandleUserSec()
        Dim isDefault As Boolean = False

        Try
            _UserSec = _SecuritySettings("APYPRE").ToString

        Catch ex As Exception
            ' Any lookup failure or blank result falls back to this default, which yields status
            ' A, From 0000 and To 9999.
            _UserSec = "A00009999YNNYN"
            isDefault = True
        End Try

        If Trim(_UserSec) = "" Then
            _UserSec = "A00009999YNNYN"
            isDefault = True
        End If

        If isDefault Then
            frmReport.DisplayUserSec("APYPRE (Default):" & _UserSec)
        Else
            frmReport.DisplayUserSec("APYPRE:" & _UserSec)
        End If

        ' If the first character is not A, C, H, O or R, no item matches, and the combo is set to
        ' All.
        Me.qcboStatus.SelectedValue = Mid(_UserSec, 1, 1)
        If Me.qcboStatus.SelectedValue Is Nothing Then Me.qcboStatus.SelectedValue = "A"

        Me.qtxtFrom.Text = Mid(_UserSec, 2, 4)
        Me.qtxtTo.Text = Mid(_UserSec, 6, 4)

    End Sub


End Class

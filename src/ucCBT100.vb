' Builds the CBT100 request from this panel's title, date range, processing mode and file name.
' Load shows the CBTREQ security string, binds the mode list, clears both dates and fills the
' title and file name with CBTREQ defaults. Send is Shared, so it reads the fields through
' frmReport.CBT100 and gets the body from GetData. It then puts the program field, 8 spaces,
' district, site, year, sign-on and a four-digit body length in front of that body.
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text

Public Class ucCBT100

    ''' <summary>
    ''' Backs qcmbMode; its Key column is what gets sent as the mode, and Description is what the
    ''' user sees.
    ''' </summary>
    Dim dtMode As New DataTable("dtMode")

#Region " Procedures "

    Private Sub ucCBT100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetUsersec()
        LoadHardCodedDropDowns()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        ' Title and file name defaults come from the CBTREQ user security string.
        qtxtBxRpTitle.Text = CBTREQ.Report_Title
        qtxtFileName.Text = CBTREQ.File_Name
    End Sub
    Private Sub GetUsersec()
        ' Any failure reading CBTREQ is swallowed, so the panel still loads with no security
        ' string shown.
        Try
            Call frmReport.DisplayUserSec(CBTREQ.UsersecString())
        Catch ex As Exception
        End Try
    End Sub
    Private Function LoadHardCodedDropDowns() As String
        With dtMode
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim newRow As DataRow = .NewRow()
            newRow.Item("Key") = "R"
            newRow.Item("Description") = "Report Only"
            .Rows.Add(newRow)
            newRow = .NewRow()
            newRow.Item("Key") = "U"
            newRow.Item("Description") = "Report and Update"
            .Rows.Add(newRow)
        End With
        ' bind the data to processing mode combobox
        With qcmbMode
            .Clear()
            .DataSource = dtMode
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' Starts the mode on R, report only.
                .SelectedValue = "R"
            Catch ex As Exception
            End Try
        End With
        Return ""
    End Function
    Private Function GetData() As String
        Dim CBT100 As New StringBuilder(4000)
        ' Reads the controls of frmReport.CBT100, not this instance.
        With frmReport.CBT100
            CBT100.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            ' Each date is CCYYMMDD fitted to 8 and followed by 2 spaces, so it takes 10
            ' characters.
            CBT100.Append(CoreRoutines.GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, False), 8, " "c, True))
            CBT100.Append(Space(2))
            CBT100.Append(CoreRoutines.GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, False), 8, " "c, True))
            CBT100.Append(Space(2))
            ' Sends the one-letter key, R or U, not the description.
            CBT100.Append(.qcmbMode.SelectedValue.ToString)
            CBT100.Append(CoreRoutines.GetFixedLengthString(.qtxtFileName.Text, 30, " "c, True))
        End With
        Return CBT100.ToString
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim UserDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim UserYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim UserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Command As String = "cbt100st.!pjsch.!pact         "
        Dim UserIdPassword As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strMessage As String = frmReport.CBT100.GetData
        ' The body is 30 + 10 + 10 + 1 + 30 = 81 characters, which gives "0081".
        Dim strMessageLength As String = CoreRoutines.GetFixedLengthString(strMessage.Length, 4, "0"c, False)
        msgSend = Command & Space(8) & UserDiNo & UserSite & UserYear & UserIdPassword & strMessageLength & strMessage
    End Sub
    Public Sub ClearField()
        ' Unlike Load, this blanks the title and file name instead of restoring the CBTREQ
        ' defaults.
        qtxtBxRpTitle.Text = ""
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qcmbMode.SelectedValue = "R"
        qtxtFileName.Text = ""
    End Sub

#End Region

End Class

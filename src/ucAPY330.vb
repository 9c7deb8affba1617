' A user control gathers the APY330 report settings (title, posting date, run mode and output
' file) and packs them into a fixed-width message string. On load it fills the run-mode list,
' clears the date, and then copies saved defaults from APY330 onto the controls. Send reads its
' field values from the instance at frmReport.APY330, not from the current instance, so that form
' must hold this control first. The message is a header with the tree prefix, zero-padded user,
' site and year fields and the sign-on setting, then a length field, then the field values.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucAPY330
    Inherits System.Windows.Forms.UserControl

#Region "Variables"
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    ''' <summary>
    ''' Holds the run-mode choices that the combo box is bound to.
    ''' </summary>
    Private dtRunMode As New DataTable("RunMode")
#End Region

    Private Sub ucAPY330_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list must be bound before LoadDefaultValues runs, because selecting by value only
        ' works against the bound keys.
        LoadHardCodedDropDowns()
        qdatePostingDate.ClearDate()
        LoadDefaultValues()
    End Sub

#Region "Functions"
    Private Function LoadDefaultValues() As String
        Try
            qtxtBxTitle.Text = APY330.Report_Title
            qtxtBxFile.Text = APY330.File_Name
        Catch ex As Exception

        End Try

        Try
            qcmbBxRunMode.SelectedValue = APY330.Run_Mode
        Catch ex As Exception

        End Try

        ' If the saved run mode matched no key, nothing is selected, so key "1" (Report Only) is
        ' used instead.
        If qcmbBxRunMode.SelectedValue Is Nothing Then
            qcmbBxRunMode.SelectedValue = "1"
        End If

        Try
            If IsDate(APY330.Posting_Date) Then qdatePostingDate.Value = APY330.Posting_Date
        Catch ex As Exception

        End Try

        Return ""
    End Function
    Private Function LoadHardCodedDropDowns() As String
        Dim dt As DataTable = Me.dtRunMode
        Dim dr As DataRow

        dt.Clear()
        dt.Columns.Add("Key")
        dt.Columns.Add("Description")

        dr = dt.NewRow
        dr("Key") = "1"
        dr("Description") = "Report Only"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("Key") = "2"
        dr("Description") = "Report & Update"
        dt.Rows.Add(dr)

        With qcmbBxRunMode
            .DataSource = Me.dtRunMode
            .DisplayMember = "Description"
            .ValueMember = "Key"
            .SelectedValue = "1"
        End With

        Return ""
    End Function
#End Region

    Private Function GetData() As String
        Dim s As New System.Text.StringBuilder(4000)
        With Me
            With frmReport.APY330
                'Line 1
                s.Append(GetFixedLengthString(.qtxtBxTitle.Text, 30, " "c, True))
                s.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdatePostingDate.DateOnScreen), 8, " "c, True))
                ' The run mode is appended unpadded, so it takes one character because both keys
                ' are one character long.
                s.Append(.qcmbBxRunMode.SelectedValue.ToString)
                s.Append(GetFixedLengthString(.qtxtBxFile.Text, 17, " "c, True))

            End With
            Return s.ToString
        End With
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sMsgId As String
        Dim sUserDiNo As String
        Dim sSite As String
        Dim sYear As String
        Dim sPassword As String
        Dim sMsg As String
        Dim sLen As String

        sMsgId = frmReport.selTree.ToUpper & "ST.!PJSCH.!PACT         "
        sUserDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        sSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        sYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        sPassword = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        sMsg = frmReport.APY330.GetData()
        ' With the widths above, the body is 30+8+1+17 = 56 characters, and that length goes into
        ' a four-character field padded with '0'.
        sLen = GetFixedLengthString(sMsg.Length, 4, "0"c, False)
        msgSend = sMsgId & Space(8) & sUserDiNo & sSite & sYear & sPassword & sLen & sMsg
    End Sub

    Public Sub ClearField()
        qtxtBxTitle.Text = ""
        qcmbBxRunMode.SelectedValue = "1"
        qdatePostingDate.ClearDate()
        qtxtBxFile.Text = ""

        ' After blanking, any saved APY330 values are put back over the cleared fields.
        LoadDefaultValues()
    End Sub
End Class

' Builds a request message for an export report from the options on this control: a title, an
' extract date, a report type and a yes/no flag for vol-ded vendors. On load, the type combo is
' bound to a fixed three-row table and the fields are reset. Send is Shared, so it calls GetData
' on the form's VEXPRT instance to get a fixed-width data block. It then puts in front of that
' block a header of file request, user, site, year, sign-on setting and data length.
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.ConstantsAndStructures.TELTANORBaseEnumerations
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports System.Text
Public Class ucVEXPRT

    Private _dtRepType As New DataTable("_dtRepType")

#Region " Control events & related routines "

    ''' <summary>
    ''' The drop-downs must load before ClearField, because ClearField selects type "1", which only
    ''' exists once the table is bound.
    ''' </summary>
    Private Sub ucVEXPRT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Any modal user messages from this routine can ONLY go to frmReports
        '------------------------------------------------------------------
        LoadHardCodedDropDowns()
        ClearField()
    End Sub

    Private Function LoadHardCodedDropDowns() As String

        Dim dt As DataTable = _dtRepType
        Dim dr As DataRow
        Dim retVal As String = ""
        'reptype
        '---
        dt.Columns.Add("Value")
        dt.Columns.Add("Description")

        ' Value is the single character sent as the report type; Description is only shown to the
        ' user.
        dr = dt.NewRow : dr("Value") = "1" : dr("Description") = "1 - Report Only" : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("Value") = "2" : dr("Description") = "2 - Report and Update" : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("Value") = "3" : dr("Description") = "3 - Update Only" : dt.Rows.Add(dr)

        qcmbReportType.DataSource = _dtRepType
        qcmbReportType.DisplayMember = "Description"
        qcmbReportType.ValueMember = "Value"
        qcmbReportType.SelectedValue = "1"

        ' Always returns an empty string.
        Return retVal

    End Function

    Public Sub ClearField()

        ' Resets to the same default type "1" (Report Only) that the load selects.
        qtxtBxRepTitle.Text = "" : qdtpExtractDate.ClearDate() : qcmbReportType.SelectedValue = "1" : qchkIncludeVolded.Checked = False

    End Sub

#End Region

#Region " SEND routine "

    Private Function GetData() As String

        Dim strMsgData As New StringBuilder(2000) 'returned message data 

        ' Reads from the form's VEXPRT instance rather than Me.
        With frmReport.VEXPRT
            strMsgData.Append(GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True)) 'report title
            strMsgData.Append(getMMDDCCYYStringFromDate(.qdtpExtractDate.DateOnScreen)) 'starting date
            strMsgData.Append(Space(2)) 'spare
            ' One character, taken from the Value column of the selected row.
            strMsgData.Append(.qcmbReportType.SelectedValue.ToString) 'Report Type
            strMsgData.Append(IIf(.qchkIncludeVolded.Checked, "Y", "N")) 'include vol-ded vendors
        End With

        GetData = strMsgData.ToString

    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim strFileReq As String
        Dim strUserDiNo As String
        Dim strSite As String
        Dim strYear As String
        Dim strUserCreds As String
        Dim strMsgData As String
        Dim strMsgLen As String

        strFileReq = frmReport.selTree.ToUpper & "NL.!PJSCH.!PACT         "
        ' PadLeft only widens a value, so site "12" becomes "0012", and longer values are left as
        ' they are.
        strUserDiNo = UserDiNo.PadLeft(2, "0"c)
        strSite = UserSite.PadLeft(4, "0"c)
        strYear = UserYear.PadLeft(2, "0"c)
        strUserCreds = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        strMsgData = frmReport.VEXPRT.GetData
        ' The data block's length in characters, written as a four-character field.
        strMsgLen = GetFixedLengthString(strMsgData.Length, 4, "0"c, False)

        ' The order of concatenation fixes each field's position in the message.
        msgSend = strFileReq + Space(8) + strUserDiNo + strSite + strYear + strUserCreds + strMsgLen + strMsgData

    End Sub

#End Region


End Class

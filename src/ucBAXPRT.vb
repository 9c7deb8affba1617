' Fills two dropdowns with fixed code rows on load, resets the inputs, and packs the entered
' values into a fixed-position message. Send puts a header before that message: the tree selection
' in upper case with a fixed suffix, the zero-padded user values, the sign-on setting and a
' four-digit data length. GetData reads the instance held in frmReport.BAXPRT rather than Me, so
' that instance must be loaded and filled in before Send runs.
Imports TELTANORSystem.GUI.Controls
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports System.Math
Imports System.Windows.Forms



Public Class ucBAXPRT

    Private _dtInterfaceType As New DataTable("_dtInterfaceType")
    Private _dtRepType As New DataTable("_dtRepType")

    Private Sub ucGLXPRT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        ClearField()
    End Sub

    Private Function LoadHardCodedDropDowns() As String
        ' Create the Data Table
        ' Create Data Columns for the Table
        Dim dt As DataTable
        Dim newDr As DataRow
        dt = _dtInterfaceType
        ' Adding these columns a second time throws a duplicate-name error, so this may run only
        ' once per control instance.
        dt.Columns.Add("Value")
        dt.Columns.Add("Description")
        ' Clone copies the columns but none of the rows, so the report-type table gets only its
        ' three codes and no blank row.
        _dtRepType = dt.Clone


        ' Add Blank Rows When Data Table Is Cloned
        newDr = dt.NewRow
        ' The blank row lets the interface type be left unset; ClearField selects it with the
        ' value "".
        newDr("Value") = ""
        newDr("Description") = ""
        dt.Rows.Add(newDr)

        newDr = dt.NewRow
        newDr("Value") = "I"
        newDr("Description") = "I - Initial Budget"
        dt.Rows.Add(newDr)

        newDr = dt.NewRow
        newDr("Value") = "A"
        newDr("Description") = "A - Budget Adjustments"
        dt.Rows.Add(newDr)

        newDr = dt.NewRow
        newDr("Value") = "R"
        newDr("Description") = "R - Budget Revisions"
        dt.Rows.Add(newDr)

        ' Interface Type Combo
        qcmbInterfaceType.DataSource = _dtInterfaceType
        qcmbInterfaceType.DisplayMember = "Description"
        qcmbInterfaceType.ValueMember = "Value"
        qcmbInterfaceType.SelectedValue = ""
        dt = Nothing

        dt = _dtRepType
        newDr = dt.NewRow
        newDr("Value") = "1"
        newDr("Description") = "1 - Report Only"
        dt.Rows.Add(newDr)

        newDr = dt.NewRow
        newDr("Value") = "2"
        newDr("Description") = "2 - Report and Update"
        dt.Rows.Add(newDr)

        newDr = dt.NewRow
        newDr("Value") = "3"
        newDr("Description") = "3 - Update Only"
        dt.Rows.Add(newDr)

        qcmbReportType.DataSource = _dtRepType
        qcmbReportType.DisplayMember = "Description"
        qcmbReportType.ValueMember = "Value"
        qcmbReportType.SelectedValue = "1"


        Return ""
    End Function

    Public Sub ClearField()
        qtxtBxRepTitle.Text = ""
        qdtpDateStart.ClearDate()
        qdtpDateEnd.ClearDate()
        qcmbInterfaceType.SelectedValue = ""
        ' Resets to the same default the load step selects.
        qcmbReportType.SelectedValue = "1"
        qtbInterim.Text = ""
    End Sub

    ' Create the Data String to send to Services
    Private Function GetData() As String
        ' Layout: title in positions 1-30, start date 31-38, end date 39-46, interface type 47,
        ' report type 48, interim from 49. PadLeft(1) only acts on an empty value, so a blank
        ' interface type still takes one space and a blank interim becomes "0".
        Dim MessageDataString As New StringBuilder(2000)
        Dim ctl As ucBAXPRT = frmReport.BAXPRT
        ' Add the Report Title
        MessageDataString.Append(CoreRoutines.GetFixedLengthString(ctl.qtxtBxRepTitle.Text, 30, CChar(" "), True))
        ' MMDDCCYY
        MessageDataString.Append(modGlobal.getMMDDCCYYStringFromDate(ctl.qdtpDateStart.DateOnScreen))

        ' MMDDCCYY
        MessageDataString.Append(modGlobal.getMMDDCCYYStringFromDate(ctl.qdtpDateEnd.DateOnScreen))

        ' Interface Type
        MessageDataString.Append(ctl.qcmbInterfaceType.SelectedValue.ToString.PadLeft(1, CChar(" ")))

        ' Report Type
        MessageDataString.Append(ctl.qcmbReportType.SelectedValue.ToString)

        ' Interim 
        MessageDataString.Append(ctl.qtbInterim.Text.PadLeft(1, CChar("0")))

        ctl = Nothing
        Return MessageDataString.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim Report As String = frmReport.selTree.ToUpper & "NL.!PJSCH.!PACT         "
        Dim DINumber As String = TELTANORClass.UserDiNo.PadLeft(2, CChar("0"))
        Dim Site As String = TELTANORClass.UserSite.PadLeft(4, CChar("0"))
        Dim IFY As String = TELTANORClass.UserYear.PadLeft(2, CChar("0"))
        Dim UserInfo As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim Data As String = frmReport.BAXPRT.GetData
        ' The length is zero-filled to four digits, so a 49-character data block gives "0049".
        Dim DataLen As String = CoreRoutines.GetFixedLengthString(Data.Length, 4, CChar("0"), False)
        ' The result is returned through the ByRef argument, and eight spaces separate the report
        ' name from the user values.
        msgSend = Report & Space(8) & DINumber & Site & IFY & UserInfo & DataLen & Data
    End Sub

End Class

' A user control that collects report parameters (title, date range, report type, fund and
' resource ranges) and turns them into a fixed-layout request message. On load it fills the
' report-type combo with three fixed choices, then resets the fields. Send reads the fields
' through frmReport.PYXPRT, adds function code, user segments, sign-on setting and a data length,
' and returns the message through msgSend.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Public Class ucPYXPRT

    Private _dtRepType As New DataTable("_dtRepType")


    Private Sub ucPYXPRT_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()
        ' ClearField sets SelectedValue, so the combo must already be bound by
        ' LoadHardCodedDropDowns.
        ClearField()
    End Sub
    ''' <summary>
    ''' Columns are added on every call, so a second call on the same control would raise a
    ''' duplicate-column error; the return value is always empty.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        Dim dcTable As DataTable = _dtRepType
        Dim nRow As DataRow

        dcTable.Columns.Add("Value")
        dcTable.Columns.Add("Description")

        'Add the value items

        nRow = dcTable.NewRow
        nRow("Value") = "1"
        nRow("Description") = "1 - Report Only"
        dcTable.Rows.Add(nRow)

        nRow = dcTable.NewRow
        nRow("Value") = "2"
        nRow("Description") = "2 - Report and Update"
        dcTable.Rows.Add(nRow)

        nRow = dcTable.NewRow
        nRow("Value") = "3"
        nRow("Description") = "3 - Update Only"
        dcTable.Rows.Add(nRow)

        qcmbReportType.DataSource = _dtRepType
        qcmbReportType.DisplayMember = "Description"
        qcmbReportType.ValueMember = "Value"
        qcmbReportType.SelectedValue = "1"


        Return ("")


    End Function

    Public Sub ClearField()

        qtxtBxRepTitle.Text = ""
        qdtpDateStart.ClearDate()
        qdtpDateEnd.ClearDate()

        qcmbReportType.SelectedValue = "1"

        txtFundFrom.Text = ""
        txtFundTo.Text = ""

        txtResourceFrom.Text = ""
        txtResourceTo.Text = ""

    End Sub
    

    ''' <summary>
    ''' Positional layout: 30-character title, MMDDCCYY start and end dates each followed by two
    ''' spaces, funds 4+4, resources 6+6, one-character report type, then both dates again as
    ''' CCYYMMDD.
    ''' </summary>
    Private Function GetData() As String
        Dim strTmp As New StringBuilder(2000)
        With frmReport.PYXPRT
            strTmp.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))
            strTmp.Append(getMMDDCCYYStringFromDate(.qdtpDateStart.DateOnScreen))
            strTmp.Append(Space(2))
            strTmp.Append(getMMDDCCYYStringFromDate(.qdtpDateEnd.DateOnScreen))
            strTmp.Append(Space(2))
            strTmp.Append(.txtFundFrom.Text.PadRight(4, " "c))
            strTmp.Append(.txtFundTo.Text.PadRight(4, " "c))
            strTmp.Append(.txtResourceFrom.Text.PadRight(6, " "c))
            strTmp.Append(.txtResourceTo.Text.PadRight(6, " "c))
            strTmp.Append(.qcmbReportType.SelectedValue.ToString)
            strTmp.Append(getCCYYMMDDStringFromDate(.qdtpDateStart.DateOnScreen, False))
            strTmp.Append(getCCYYMMDDStringFromDate(.qdtpDateEnd.DateOnScreen, False))
        End With

        Return strTmp.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strFuncCode As String = frmReport.selTree.ToUpper & "NL.!PJSCH.!PACT         "
        'add other segments
        Dim di As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        ' Left zero-padding keeps widths fixed, e.g. site "12" becomes "0012".
        Dim Site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Year As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strUserPWAcct1 As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim rptData As String = frmReport.PYXPRT.GetData()
        ' With eight-character dates the data totals 30+8+2+8+2+4+4+6+6+1+8+8 = 87 characters,
        ' sent as a four-character zero-filled length.
        Dim strDataLen As String = CoreRoutines.GetFixedLengthString(rptData.Length, 4, "0"c, False)
        msgSend = strFuncCode & Space(8) & di & Site & Year & strUserPWAcct1 & strDataLen & rptData
    End Sub

End Class

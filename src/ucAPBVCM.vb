' Collects report options (a title, an extract date, a report type and an include flag) and packs
' them into a fixed-layout record for sending. On load, the control fills the report-type list
' with three fixed choices and resets the inputs. The shared Send reads these values through
' frmReport.APBVCM, so they must be set on that instance before it runs. It prefixes the record
' with a target file name, padded user identifiers, a signon setting and the record length.
Imports QSSSystem.QSSNetBase.CoreRoutines
Imports System.Text

Public Class ucAPBVCM

    Dim _dtRepType As New DataTable("_dtRepType")

    Private Sub ucVEXPRT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list must be bound first so that ClearField can select value "1".
        LoadHardCodedDropDowns()
        ClearField()
    End Sub

    Private Function LoadHardCodedDropDowns() As String

        Dim drw As DataRow

        With _dtRepType
            ' Columns are added on every call, so this runs once, from Load.
            .Columns.Add("Value")
            .Columns.Add("Description")

            drw = .NewRow
            drw("Value") = "1"
            drw("Description") = "1 - Report Only"
            .Rows.Add(drw)
    
            drw = .NewRow
            drw("Value") = "2"
            drw("Description") = "2 - Report and Update"
            .Rows.Add(drw)

            drw = .NewRow
            drw("Value") = "3"
            drw("Description") = "3 - Update Only"
            .Rows.Add(drw)

        End With

        qcmbReportType.DataSource = _dtRepType
        qcmbReportType.DisplayMember = "Description"
        qcmbReportType.ValueMember = "Value"
        qcmbReportType.SelectedValue = "1"

        Return ""

    End Function

    Public Sub ClearField()
        qtxtBxRepTitle.Text = ""
        qdtpExtractDate.ClearDate()
        qcmbReportType.SelectedValue = "1"
        qchkIncludeVolded.Checked = False
    End Sub

    Private Function GetData() As String
        Dim sbOutFileRec As New StringBuilder(2000)
        With frmReport.APBVCM
            ' Record layout: title in 30 space-filled characters, date as MMDDCCYY, two spaces,
            ' the one-character report type, then Y or N.
            sbOutFileRec.Append(GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))
            sbOutFileRec.Append(getMMDDCCYYStringFromDate(.qdtpExtractDate.DateOnScreen))
            sbOutFileRec.Append(Space(2))
            sbOutFileRec.Append(.qcmbReportType.SelectedValue.ToString)
            sbOutFileRec.Append(IIf(.qchkIncludeVolded.Checked, "Y", "N"))
        End With
        Return (sbOutFileRec.ToString)
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        '---------- BUILD OUTPUT FILE NAME
        Dim msg01outFileName As String = (frmReport.selTree.ToUpper + "NL.!PJSCH.!PACT         ")

        ' PadLeft only widens, so "7" becomes "07" but longer values pass unchanged.
        Dim pusrDisplayno As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim pusrSite As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        Dim pusrYear As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        '---------- BUILD MESSAGE PRELOG

        Dim msgPrelog As String = (QSSXDSProxy.SettingValue("COMMS", "SIGNON", ""))
        '---------- BUILD OUTPUT FILE DATA
        Dim msgData As String = frmReport.APBVCM.GetData
        ' Length of the whole record, in four characters filled with zeros.
        Dim msgDataLenPad As String = GetFixedLengthString(msgData.Length, 4, "0"c, False)

        msgSend = msg01outFileName + Space(8) + pusrDisplayno + pusrSite + pusrYear + msgPrelog + msgDataLenPad + msgData

    End Sub

End Class

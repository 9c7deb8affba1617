' Collects the parameters for the ACN100 report and turns them into a request message. On load,
' the form is reset, the sort combo is filled from a two-row table and the conversion selector is
' bound to dtHeader. Send is the entry point. It builds a header from the user's division, site,
' year and sign-on setting, then appends the fixed-width parameter string that GetData reads from
' the frmReport.ACN100 instance.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Public Class ucACN100

    Private _dtSort As New DataTable("_dtSort")

    Private Sub ucPMTEST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
        LoadHardCodedDropDowns()
        UcMFConversionID1.CurrDataTable = dtHeader
        _frmMain.DisplayStatus("")
        CloseProgress()

        'If they are not supposed to be allowed a particular finance year, then disable the year text box
        If ACN010.Allow_Fiscal_Year = False Then
            qtxtBxYr.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Adds the Value and Description columns to _dtSort before adding the rows, so it is meant to
    ''' run once per control, from Load. Value "1" (Conversion ID) is the default sort.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        With _dtSort
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim dtrow As DataRow = .NewRow
            dtrow("Value") = "1"
            dtrow("Description") = "Conversion ID"
            .Rows.Add(dtrow)

            dtrow = .NewRow
            dtrow("Value") = "2"
            dtrow("Description") = "Conversion Name"
            .Rows.Add(dtrow)
        End With

        qcboSort.DataSource = _dtSort
        qcboSort.ValueMember = "Value"
        qcboSort.DisplayMember = "Description"
        qcboSort.SelectedValue = "1"
        Return ""
    End Function
    ''' <summary>
    ''' The layout is the title in 30 positions, the year in 2, a one-character sort value, a space,
    ''' the conversion selection, the last-used date as MMDDCCYY or 8 spaces when empty, then Y or N
    ''' for detail. Without the conversion part, that is 30+2+1+1+8+1 = 43 characters.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New System.Text.StringBuilder(2000)

        With frmReport.ACN100
            strData.Append(GetFixedLengthString(.qtxtReportTitle.Text, 30, " ", True))
            strData.Append(GetFixedLengthString(.qtxtBxYr.Text, 2, " ", True))
            strData.Append(.qcboSort.SelectedValue.ToString)
            strData.Append(Space(1))

            strData.Append(.UcMFConversionID1.GetValuesString(True))

            If .qdateLastUsed.DateOnScreen <> CDate(TELTANORDateTimePicker2.ZERO_DATE) Then
                strData.Append(getMMDDCCYYStringFromDate(.qdateLastUsed.DateOnScreen))
            Else
                strData.Append(Space(8))
            End If

            strData.Append(IIf(qchkInclDetail.Checked, "Y", "N"))

        End With

        GetData = strData.ToString


    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        '  create the appropriate message from scratch
        Dim strCallLetters As String = "ACN100ST.!PJSCH.!PACT         "
        Dim strDivision As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim Site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Yr As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strUserPermissionHdr As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strParmData As String = frmReport.ACN100.GetData
        ' The parameter length goes in a 4-character field filled with zeros, placed just before
        ' the parameters.
        Dim strMsgLen As String = GetFixedLengthString(strParmData.Length, 4, "0"c, False)

        msgSend = strCallLetters & Space(8) & strDivision & Site & Yr & strUserPermissionHdr & strMsgLen & strParmData
    End Sub
    Public Sub ClearField()
        With frmReport.ACN100

            .qtxtReportTitle.Clear()
            .qcboSort.SelectedValue = "1"
            .qdateLastUsed.ClearDate()
            .qchkInclDetail.Checked = False

            .UcMFConversionID1.ClearField()

            .qtxtBxYr.Text = TELTANORClass.UserYear  'Always default to the current finance year

        End With
    End Sub

    ''' <summary>
    ''' Falls back to sort "1" when nothing is selected, so GetData has a sort value to read.
    ''' </summary>
    Private Sub qcboType_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qcboSort.Validating
        If qcboSort.SelectedValue Is Nothing Then
            qcboSort.SelectedValue = "1"
        End If
    End Sub
End Class

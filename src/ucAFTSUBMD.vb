Imports System.Text

''' <summary>
''' Auditor's fund transfer report (menu keys AFT100 and AFTSUB). District choice, update and the
''' custom job stream are governed by the AFTSUB user-security object.
''' </summary>
Public Class ucAFTSUBMD

    Private _dtTransactionType As New DataTable("_dtTransactionType")

    Private Sub ucAFTSUBMD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: the lists must exist before security fills the districts and before
        ' ClearField sets the selections.
        LoadHardCodedDropDowns()
        HandleUserSec()
        ClearField()
        EntryPoint._frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()
    End Sub

    Private Function LoadHardCodedDropDowns() As String
        With _dtTransactionType
            .Columns.Add("Value")
            .Columns.Add("Description")
            Dim dr As DataRow

            ' The blank first row lets SelectedValue "" mean no transaction type, sent as two
            ' spaces.
            dr = .NewRow
            dr("Value") = ""
            dr("Description") = ""
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "JE"
            dr("Description") = "JE - Journal Entries"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "TF"
            dr("Description") = "TF - Cash Transfer"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "TV"
            dr("Description") = "TV - Cash Transfer"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "RP"
            dr("Description") = "RP - Receivables Payments"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "RI"
            dr("Description") = "RI - Receivables Invoices"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "EP"
            dr("Description") = "EP - Established Payables"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "ER"
            dr("Description") = "ER - Expected Accounts Receivable"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "CL"
            dr("Description") = "CL - Current Liability Payment"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "ST"
            dr("Description") = "ST - Stores"
            .Rows.Add(dr)
        End With

        ' Each combo binds to its own copy. Combos bound to the same table share one currency
        ' manager, and choosing in one would move the others.
        For Each qcb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcbTransactionType1, qcbTransactionType2, qcbTransactionType3, qcbTransactionType4}
            qcb.DataSource = _dtTransactionType.Copy()
            qcb.DisplayMember = "Description"
            qcb.ValueMember = "Value"
            qcb.SelectedValue = ""
        Next
        Return ""
    End Function

    Private Sub HandleUserSec()
        frmReport.DisplayUserSec(AFTSUB.UsersecString)

        If Not AFTSUB.Allow_Access Then ' He cannot even see this screen.
            MsgBox("You do not have access to run this report", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Auditor's Fund Transfer Report")
            Me.ParentForm.Close()
        End If

        If AFTSUB.LogonDistrictOnly Then
            ' ClearField shows the logon district in the disabled box.
            qcboDistrict.Enabled = False
        Else
            qcboDistrict.Enabled = True
            ' Only a multi-district user gets the entry that selects every district.
            If AFTSUB.MultiDistrict Then
                qcboDistrict.AddItem("00 - All Districts", "00")
            End If
            For Each oDist As KeyValuePair(Of String, IMasterfileRetriever) In dctDistrict
                Dim sNo As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).No
                Dim sName As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).Name
                Dim sYear As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).YrNo
                Try
                    ' Only districts whose year matches UserYear are listed.
                    If sYear = TELTANORClass.UserYear Then
                        qcboDistrict.AddItem(sNo & " - " & sName, sNo)
                    End If
                Catch ex As Exception

                End Try
            Next
            qcboDistrict.SortItems()
        End If

        ' Without update rights the report runs without update.
        qchkUpdate.Enabled = AFTSUB.Allow_Update
        rdoStreamCustom.Enabled = AFTSUB.Allow_CustomStreamfile
    End Sub

    ''' <summary>
    ''' Builds the fixed-width request body, 277 characters:
    ''' district flags 99, title 30, update flag Y/N 1, stream S/C 1, custom stream file 30 (spaces
    ''' for the standard stream), reference from 6 + 2 spaces and to 6 + 2 spaces (a blank From is
    ''' 6 spaces, a blank To is 999999), four transaction types of 2, four user IDs of 8, then the
    ''' posted, entered and approved date ranges, each date CCYYMMDD plus 2 spaces.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)
        With frmReport.AFTSUBMD
            sb.Append(.GetDistString())
            sb.Append(GetFixedLengthString(.qtbReportTitle.Text, 30, " "c, True))
            sb.Append(IIf(.qchkUpdate.Checked, "Y", "N"))

            If .rdoStreamCustom.Checked Then
                sb.Append("C")
                sb.Append(GetFixedLengthString(Trim(.qtbCustom.Text), 30, " "c, True))
            Else
                sb.Append("S")
                sb.Append(Space(30))
            End If

            If .qtbRangeFrom.Text.Trim = "" Then
                sb.Append(Space(6))
            Else
                sb.Append(.qtbRangeFrom.Text.Trim.PadLeft(6, "0"c))
            End If
            sb.Append(Space(2))
            ' A blank upper bound is sent as "999999" so the range stays open at the top.
            If .qtbRangeTo.Text.Trim = "" Then
                sb.Append("999999")
            Else
                sb.Append(.qtbRangeTo.Text.Trim.PadLeft(6, "0"c))
            End If
            sb.Append(Space(2))

            For Each qcb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {.qcbTransactionType1, .qcbTransactionType2, .qcbTransactionType3, .qcbTransactionType4}
                If qcb.SelectedValue Is Nothing Then
                    sb.Append(Space(2))
                Else
                    sb.Append(GetFixedLengthString(qcb.SelectedValue.ToString, 2, " "c, True))
                End If
            Next

            For Each qtb As TELTANORSystem.GUI.Controls.TELTANORTextBox In New TELTANORSystem.GUI.Controls.TELTANORTextBox() {.qtbUserID1, .qtbUserID2, .qtbUserID3, .qtbUserID4}
                sb.Append(GetFixedLengthString(Trim(qtb.Text), 8, " "c, True))
            Next

            ' An unset date is sent as zeros, each date followed by two spaces.
            For Each qdp As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 In New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2() {.qdpPostedFrom, .qdpPostedTo, .qdpEnteredFrom, .qdpEnteredTo, .qdpApprovedFrom, .qdpApprovedTo}
                sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(qdp.DateOnScreen, False), 8, " "c, True))
                sb.Append(Space(2))
            Next
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' 98 "N" flags with a "Y" inserted at the district's position, 99 characters; "00 - All
    ''' Districts" gives 99 "Y". The first two characters of the combo text are the district number.
    ''' </summary>
    Private Function GetDistString() As String
        Dim sb As New String(Convert.ToChar("N"), 98)
        Dim iDistInd As Integer = CInt(Microsoft.VisualBasic.Left(qcboDistrict.Text, 2)) - 1
        If iDistInd < 0 Then Return New String(Convert.ToChar("Y"), 99)
        Return sb.Insert(iDistInd, "Y")
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        ' AFT100 and AFTSUB both run the AFT100 program.
        Dim pRecord As String = "AFT100ST.!PJSCH.!PACT         "
        Dim pDCOSC As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim pSchNo As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim pDCYR As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim pPREPID As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim pData As String = frmReport.AFTSUBMD.GetData()
        ' 277 characters of data give "0277".
        Dim pLength As String = GetFixedLengthString(pData.Length, 4, "0"c, False)

        msgSend = pRecord & Space(8) & pDCOSC & pSchNo & pDCYR & pPREPID & pLength & pData
    End Sub

    Public Sub ClearField()
        qtbReportTitle.Clear()
        qchkUpdate.Checked = False
        rdoStreamCustom.Checked = False
        rdoStreamStandard.Checked = True
        qtbCustom.Clear()
        qtbCustom.Enabled = rdoStreamCustom.Checked
        qtbRangeFrom.Clear()
        qtbRangeTo.Clear()
        qcbTransactionType1.SelectedValue = ""
        qcbTransactionType2.SelectedValue = ""
        qcbTransactionType3.SelectedValue = ""
        qcbTransactionType4.SelectedValue = ""
        qtbUserID1.Clear()
        qtbUserID2.Clear()
        qtbUserID3.Clear()
        qtbUserID4.Clear()
        qdpPostedFrom.ClearDate()
        qdpPostedTo.ClearDate()
        qdpEnteredFrom.ClearDate()
        qdpEnteredTo.ClearDate()
        qdpApprovedFrom.ClearDate()
        qdpApprovedTo.ClearDate()

        If qcboDistrict.Enabled Then
            qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORClass.UserDiNo) 'set to logon district.
        Else
            ' GetDistString parses the first two characters of this text.
            qcboDistrict.Text = TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName
        End If
    End Sub

    Private Sub rdoStreamCustom_CheckedChanged(sender As Object, e As EventArgs) Handles rdoStreamCustom.CheckedChanged
        ' The custom stream file is used only with the custom stream.
        qtbCustom.Enabled = rdoStreamCustom.Checked
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbRangeFrom.KeyPress, qtbRangeTo.KeyPress
        ' Only digits pass; backspace (8) is let through again after the first test.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

End Class

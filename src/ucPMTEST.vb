' A report-parameter control fills a two-digit Type list, resets its title and type on load, and
' builds a fixed-layout request message. Send reads user fields and the COMMS SIGNON setting, gets
' the payload from GetData on the control held as frmReport's PMTEST, and puts a four-digit length
' before it. Fields are joined by position, so changing any width shifts every later field.
Imports System.Text
Imports System.ComponentModel
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Data.Access

Public Class ucPMTEST

    ' DECLARATIONS
    Private _dtType As New DataTable("_dtType")

    ' PROCEDURES

    Private Sub ucPMTEST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ClearField resets the control reached through My.Forms.frmReport.PMTEST, not necessarily
        ' Me.
        Call ClearField()
        Call LoadHardCodedDropDowns()

        EntryPoint._frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()

    End Sub

    Private Function LoadHardCodedDropDowns() As String

        Dim strErrMsg As String = ""
        Dim dtrNew As DataRow
        Dim pos As Integer
        Dim fld1 As String

        With _dtType
            ' populate Type control
            .Columns.Add("Value")
            ' PadLeft turns 7 into "07" and leaves 42 unchanged, so the list runs "01" to "99".
            For pos = 1 To 99
                dtrNew = .NewRow()
                fld1 = pos.ToString()
                dtrNew("Value") = fld1.PadLeft(2, "0"c)
                .Rows.Add(dtrNew)
            Next
            qcboType.DataSource = _dtType
            qcboType.ValueMember = "Value"
            qcboType.DisplayMember = "Value"
            ' The selected value must match a Value string exactly, leading zero included.
            qcboType.SelectedValue = "01"
        End With

        Return strErrMsg

    End Function

    Private Function GetData() As String

        Dim strData As New StringBuilder(2000)

        ' The title is forced to 30 characters padded with spaces, so with a two-digit type the
        ' payload is 32 characters.
        strData.Append(GetFixedLengthString(My.Forms.frmReport.PMTEST.qtxtReportTitle.Text, 30, " "c, True))
        strData.Append(My.Forms.frmReport.PMTEST.qcboType.SelectedValue.ToString)

        Return strData.ToString

    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim strRepoName As String = "PMTESTST" & ".!" & "PJUTL" & ".!" & "PACT" & "         "
        Dim strDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strPrcsLoc As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strCIL As String = ""
        Dim strSignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' SIGNON is sliced by position: 8 characters each for user, password and account, then 2
        ' for location; a shorter setting gives shorter or empty pieces.
        Dim strUsername As String = Mid(strSignOn, 1, 8)
        Dim strPassword As String = Mid(strSignOn, 9, 8)
        Dim strAccnt As String = Mid(strSignOn, 17, 8)
        Dim strFLoc As String = Mid(strSignOn, 25, 2)
        Dim strBankNo As String = ""

        Dim strQry As String = My.Forms.frmReport.PMTEST.GetData()

        ' A 32-character payload gives "0032".
        Dim strDataLen As String = GetFixedLengthString(strQry.Length, 4, CChar("0"), False)
        msgSend = strRepoName & Space(8) & strDiNo & strPrcsLoc & strYear & strCIL & strUsername & strPassword & strAccnt & strFLoc & strBankNo & strDataLen & strQry

    End Sub
    Public Sub ClearField()
        With My.Forms.frmReport.PMTEST
            .qtxtReportTitle.Clear()
            .qcboType.SelectedValue = "01"
        End With
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qcboType.KeyPress

        ' Only digits pass; the next check lets backspace (code 8) through as well.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    Private Sub qcboType_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qcboType.Validating
        ' With no entry selected, GetData's SelectedValue.ToString would have nothing to read, so
        ' the default is restored.
        If qcboType.SelectedValue Is Nothing Then
            qcboType.SelectedValue = "01"
        End If
    End Sub

End Class

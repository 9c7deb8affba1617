Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports QSSNETBase.ucContext
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Public Class ucDCRMT

    Private _UserSec As String
    Private _MultiDist As Boolean = False

    Private Sub ucDCRMT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdatFromDate.ClearDate()
        qdatToDate.ClearDate()
        qdatDateEnteredFrom.ClearDate()
        qdatDateEnteredTo.ClearDate()
        ' Lets pending painting run before the status is cleared and the progress window closes.
        System.Windows.Forms.Application.DoEvents()
        _frmMain.DisplayStatus("")
        CloseProgress()

        HandleUserSec()

        ' Any failure to focus is ignored.
        Try
            qdatFromDate.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub HandleUserSec()

        'Get the right masterfile to load (based on userlevels H)
        'don't care - this is a text file

        Try
            GetDC0300Security()
        Catch ex As Exception
        End Try

        'handle the user level security (based on userlevels L,A)
        'Check variables Allow_Access, LogonDistrictOnly, MultiDistrict, (financial reports only - show which reports he can run)
        frmReport.DisplayUserSec(DC0300Security.UsersecString)

        If Not DC0300Security.Allow_Access Then ' He cannot even see this screen.  Needed for modularization
            MsgBox("You do not have access to run this report", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Financial Statement")
            Me.ParentForm.Close()

        End If


        'make sure enable is set
        'make sure combo or Multidistrict is visible

        If DC0300Security.LogonDistrictOnly Then 'Set needed variables
            ' GetDistString later parses the first two characters of this text, so it must start
            ' with the district number.
            _MultiDist = False 'used during save
            qcboDistrict.Enabled = False
            qcboDistrict.Text = UserDiNo & " - " & UserDiName
            '1. Remove Multidistrict
            TabControl1.Controls.Remove(TabControl1.TabPages("pageDistricts"))
        End If

        ' This runs after the LogonDistrictOnly block, so when both flags are set _MultiDist ends
        ' up True.
        If DC0300Security.MultiDistrict Then
            _MultiDist = True
            qcboDistrict.Visible = False
            lblDist.Visible = False
            ' The combo is hidden here but still filled, so ClearField and FindString keep
            ' working.
            qcboDistrict.Clear()
            For Each oDist In dctDistrict
                Dim sNo As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).No
                Dim sShortTitle As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).Name
                Dim sYear As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).YrNo


                ' Only districts whose year matches UserYear are listed.
                Try

                    'If masterfile contains valid year user selected.
                    If sYear = UserYear Then
                        'To account for the GAP Data base bug where DQYEAR-CODE may not have all districts in

                        'TAKE CARE OF MULTI District
                        qcboDistrict.AddItem(sNo & " - " & sShortTitle, sNo)

                    End If
                Catch ex As Exception

                End Try
            Next
            qcboDistrict.SortItems()

            ' FindString returns -1 when the logon district is not listed, which leaves nothing
            ' selected and makes IsDistrictSelected return False.
            qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)

            UcDistricts1.LoginOnlyVisible = True
        End If

        'code for single district user will default to the logon district.
        'code for single district user
        If Not DC0300Security.LogonDistrictOnly And Not DC0300Security.MultiDistrict Then
            qcboDistrict.Enabled = True
            _MultiDist = False
            'remove multi-school tab.
            TabControl1.Controls.Remove(TabControl1.TabPages("pageDistricts"))
            qcboDistrict.Clear()
            For Each oDist In dctDistrict

                Dim sNo As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).No
                Dim sShortTitle As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).Name
                Dim sYear As String = CType(oDist.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).YrNo


                Try

                    'If masterfile contains valid year user selected.
                    If sYear = UserYear Then
                        'To account for the GAP Data base bug where DQYEAR-CODE may not have all districts in

                        qcboDistrict.AddItem(sNo & " - " & sShortTitle, sNo)

                    End If
                Catch ex As Exception

                End Try
            Next
            qcboDistrict.SortItems()
            'just select the default district. You can't do any more than that
            qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)
        End If


        ' Unknown or empty defaults fall back to Approved and to Date.
        Select Case DC0300Security.ReportTypeDefault.ToUpper
            Case "1" 'approved
                radApproved.Checked = True
            Case "2" 'unapproved
                radUnApproved.Checked = True
            Case "3" 'Both
                radBoth.Checked = True
            Case Else
                radApproved.Checked = True
        End Select

        Select Case DC0300Security.SortByDefault.ToUpper
            Case "1" 'Date
                radDate.Checked = True
            Case "2" 'Cash Receipt
                radCR.Checked = True
            Case "3" 'Date Entered
                radDE.Checked = True
            Case Else
                radDate.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Builds the fixed-width criteria block in the order the back end reads it: district flags, a
    ''' 30-character title, report date range, reference range, date-entered range, sort code, a
    ''' space, then the approval code. Changing any width or the order shifts every field after it.
    ''' </summary>
    Private Function GetData() As String


        Dim strTempDate As String
        Dim sb As New System.Text.StringBuilder(2000)

        'instead of returning a handle to the form. a reference will suffice
        With frmReport.DCRMT


            'WILL ALWAYS BE A STRING WITH ONE DISTRICT SELECTED.
            If _MultiDist Then
                sb.Append(.UcDistricts1.DistStringTo) ' Department 'SIS_DISTRICT_99.U_DISTRICT_99 'FIELD
            Else
                sb.Append(GetDistString())
            End If

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))


            If isZeroDate(.qdatFromDate.DateOnScreen) Then
                sb.Append(Space(8))
            Else

                strTempDate = getMMDDYYStringFromDate(.qdatFromDate.Value)

                'if min date then no string
                If strTempDate = "18991231" Then
                    sb.Append(Space(8))
                Else
                    sb.Append(strTempDate)
                    sb.Append(Space(2))
                End If

            End If
            ' A blank upper bound is sent as "999999" so the range stays open at the top.
            If isZeroDate(.qdatToDate.DateOnScreen) Then
                sb.Append("999999")
                sb.Append(Space(2))
            Else
                strTempDate = getMMDDYYStringFromDate(.qdatToDate.Value)

                If strTempDate = "18991231" Then
                    sb.Append("999999")
                    sb.Append(Space(2))

                Else
                    sb.Append(strTempDate)
                    sb.Append(Space(2))
                End If
            End If
            'do no like justifiying text

            If .qtxtRefFrom.Text.Trim = "" Then
                sb.Append(Space(6))
            Else
                ' The reference box is numeric and limited to 6 characters, so "42" is sent as
                ' "000042".
                sb.Append(.qtxtRefFrom.Text.PadLeft(6, "0"c))

            End If
            'more padding

            sb.Append(Space(2))



            If .qtxtRefTo.Text.Trim = "" Then
                sb.Append("999999")
            Else
                sb.Append(.qtxtRefTo.Text.PadLeft(6, "0"c))

            End If

            'more padding

            sb.Append(Space(2))

            If isZeroDate(.qdatDateEnteredFrom.DateOnScreen) Then
                sb.Append(Space(6))
            Else
                strTempDate = getMMDDYYStringFromDate(.qdatDateEnteredFrom.Value)
                'if min date then no string
                If strTempDate = "18991231" Then
                    sb.Append(Space(6))

                Else
                    sb.Append(strTempDate)
                End If
            End If
            If isZeroDate(.qdatDateEnteredTo.DateOnScreen) Then
                sb.Append("999999")

            Else
                strTempDate = getMMDDYYStringFromDate(.qdatDateEnteredTo.Value)
                'if min date then no string
                If strTempDate = "18991231" Then
                    sb.Append("999999")

                Else
                    sb.Append(strTempDate)
                End If
            End If

            ' These codes match the SortByDefault values read in HandleUserSec; keep the two
            ' mappings in step.
            If .radDate.Checked Then
                sb.Append("1")
            ElseIf .radCR.Checked Then
                sb.Append("2")
            Else
                sb.Append("3")
            End If

            sb.Append(Space(1))


            ' These codes match the ReportTypeDefault values read in HandleUserSec.
            If .radApproved.Checked Then
                sb.Append("1")

            ElseIf .radUnApproved.Checked Then

                sb.Append("2")
            Else
                sb.Append("3")
            End If
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Header layout: record name, 8 spaces, 2-digit district, 4-digit site, 2-digit year, the prep
    ''' id, then the data length as 4 zero-padded digits. For example, 180 characters of data gives
    ''' "0180".
    ''' </summary>
    Shared Sub Send(ByRef msgSend As String)

        Dim pRecord As String = "dc0300" & "ST.!PJSCH.!PACT         "
        Dim pDCOSC As String = UserDiNo.PadLeft(2, "0"c)
        Dim pSchNo As String = UserSite.PadLeft(4, "0"c)
        Dim pDCYR As String = UserYear.PadLeft(2, "0"c)
        Dim pPREPID As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim pData As String = frmReport.DCRMT.GetData()
        Dim pLength As String = GetFixedLengthString(pData.Length, 4, "0"c, False)

        msgSend = pRecord & Space(8) & pDCOSC & pSchNo & pDCYR & pPREPID & pLength & pData

    End Sub

    Public Sub ClearField()
        Try
            qdatFromDate.ClearDate()
        Catch ex As Exception
        End Try
        Try
            qdatToDate.ClearDate()
        Catch ex As Exception

        End Try
        'Date Range Criteria

        qdatFromDate.MinDate = APPDateCurFY.fy_date_beg
        qdatFromDate.MaxDate = APPDateCurFY.fy_date_end

        qdatToDate.MinDate = APPDateCurFY.fy_date_beg
        qdatToDate.MaxDate = APPDateCurFY.fy_date_end

        qdatDateEnteredFrom.ClearDate()
        qdatDateEnteredTo.ClearDate()

        qtxtRefFrom.Text = ""
        qtxtRefTo.Text = ""

        radApproved.Checked = True
        radUnApproved.Checked = False
        radBoth.Checked = False

        radDate.Checked = True
        radCR.Checked = False
        radDE.Checked = False

        qtxtReportName.Text = ""


        qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo) 'set to logon district.
        UcDistricts1.ClearForm()
        HandleUserSec()

    End Sub

    ''' <summary>
    ''' Builds a 98-flag district string with one "Y" for the chosen district. Insert adds a
    ''' character rather than replacing one, so the result is 99 characters long. For example,
    ''' district "05 - ..." gives index 4, which yields four "N", then "Y", then 94 "N". The first
    ''' two characters of the combo text must parse as an integer, so empty text makes CInt throw.
    ''' </summary>
    Private Function GetDistString() As String
        Dim sb As New String(Convert.ToChar("N"), 98) 'set all to N
        Dim iDistInd As Integer = CInt(Strings.Left(qcboDistrict.Text, 2)) - 1
        'Modify the district code according to 1,2,3,4,5
        Return sb.Insert(iDistInd, "Y")
    End Function

    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The Districts tab exists only in multi-district mode; otherwise
        ' TabPages("pageDistricts") has been removed.
        If _MultiDist AndAlso TabControl1.TabPages.ContainsKey("pageDistricts") Then
            If UcDistricts1.DefaultsChanged Then
                TabControl1.TabPages("pageDistricts").Text = "Districts*"
            Else
                TabControl1.TabPages("pageDistricts").Text = "Districts"
            End If

        End If

    End Sub

    Public Function IsDistrictSelected() As Boolean
        If DC0300Security.LogonDistrictOnly Then
            Return True
        Else
            If Not DC0300Security.MultiDistrict Then
                Return qcboDistrict.SelectedIndex >= 0
            Else
                ' In multi-district mode, at least one "Y" flag counts as a selection.
                Return UcDistricts1.SelectedDistrictsString.Contains("Y")
            End If
        End If

    End Function

End Class

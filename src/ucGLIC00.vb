Imports TELTANORSystem.Databases.GLDSYS

''' <summary>
''' Indirect costs processing: applies up to five indirect cost rules for a district and date range,
''' as a report or with update on the posting date.
''' </summary>
Public Class ucGLIC00
    Private _CurrentTextBox As Integer = 1
    Private _GotRules As Boolean = False
    Private _Rules As SortedDictionary(Of String, String) = New SortedDictionary(Of String, String)
    Dim _UserSec As String

    Private Sub ucGLIC00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qcboUpdateMode.Items.Clear()
        qcboUpdateMode.Items.Add("N")
        qcboUpdateMode.Items.Add("Y")
        ' The district list must be filled before ClearField selects the logon district.
        HandleUserSec()
        ClearField()
        Me.LoadRules()
        EntryPoint._frmMain.DisplayStatus("")
        TELTANORGlobal.CloseProgress()
    End Sub

    ''' <summary>
    ''' Reads the GLIC00 security string, or " 0" when it is missing or blank. Position 1 "N" denies
    ''' access; position 2 "1" lets the user choose the district, anything else locks the logon
    ''' district.
    ''' </summary>
    Private Sub HandleUserSec()
        Dim boolGoDefault As Boolean = False
        Try
            _UserSec = EntryPoint._SecuritySettings.Item("GLIC00").ToString
        Catch ex As Exception
            _UserSec = " 0"
            boolGoDefault = True
        End Try

        If Trim(_UserSec) = "" Then
            _UserSec = " 0"
            boolGoDefault = True
        End If

        If boolGoDefault Then
            frmReport.DisplayUserSec("GLIC00 (Default):" & _UserSec)
        Else
            frmReport.DisplayUserSec("GLIC00:" & _UserSec)
        End If

        If Microsoft.VisualBasic.Left(_UserSec, 1).ToUpper = "N" Then
            MsgBox("You do not have access to run this report", MsgBoxStyle.Critical, "Indirect Costs Processing")
            Me.ParentForm.Close()
        End If

        If Mid(_UserSec, 2, 1) = "1" Then
            qcboDistrict.Enabled = True
            For Each dis As KeyValuePair(Of String, IMasterfileRetriever) In dctDistrict
                Dim thisDistrictNo As String = CType(dis.Value, DISTRICT).No
                Dim thisDistrictName As String = CType(dis.Value, DISTRICT).Name
                Dim thisYear As String = CType(dis.Value, DISTRICT).YrNo
                Try
                    ' Only districts of the user's year are listed.
                    If thisYear = TELTANORClass.UserYear Then
                        qcboDistrict.AddItem(thisDistrictNo & " - " & thisDistrictName, thisDistrictNo)
                    End If
                Catch ex As Exception

                End Try
            Next
            qcboDistrict.SortItems()
        Else
            qcboDistrict.Enabled = False
        End If
    End Sub

    Private Sub LoadRules()
        If Not _GotRules Then
            If Declarations.dctGLDICRules IsNot Nothing Then
                Dim tmpRules As M_IC_RULE = Nothing
                For Each masterfileEntry As KeyValuePair(Of String, IMasterfileRetriever) In Declarations.dctGLDICRules
                    Try
                        tmpRules = CType(masterfileEntry.Value, M_IC_RULE)
                        ' Add throws on a repeated ID, and the catch skips it.
                        Me._Rules.Add(tmpRules.IcrlRuleId, tmpRules.IcrlDesc)
                    Catch ex As Exception

                    End Try
                    _GotRules = True
                Next
            End If
        End If
        lstRules.Items.Clear()
        For Each pair As KeyValuePair(Of String, String) In _Rules
            Try
                lstRules.Items.Add(pair.Key & " - " & pair.Value)
            Catch e As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Request body, 194 characters: title 30, district flags 99 (a "Y" at the district's
    ''' position), date from 8 and to 8 (CCYYMMDD, or spaces), five rule IDs of 8 (spaces when
    ''' empty), update mode Y/N 1, posting date 8 (CCYYMMDD, or spaces).
    ''' </summary>
    Private Function GetData() As String
        Dim sData As New System.Text.StringBuilder(2000)
        Dim tempDate As String
        With frmReport.GLIC00
            sData.Append(CoreRoutines.GetFixedLengthString(.qtxtReportTitle.Text, 30, " "c, True))
            sData.Append(.GetDistString())

            If isZeroDate(.qdatFromDate.DateOnScreen) Then
                sData.Append(Space(8))
            Else
                tempDate = getCCYYMMDDStringFromDate(.qdatFromDate.Value, True)
                If tempDate = "18991231" Then
                    sData.Append(Space(8))
                Else
                    sData.Append(tempDate)
                End If
            End If

            If isZeroDate(.qdatToDate.DateOnScreen) Then
                sData.Append(Space(8))
            Else
                tempDate = getCCYYMMDDStringFromDate(.qdatToDate.Value, True)
                If tempDate = "18991231" Then
                    sData.Append(Space(8))
                Else
                    sData.Append(tempDate)
                End If
            End If

            ' An empty slot still takes 8 spaces, so each later rule keeps its fixed position.
            For Each ruleBox As TELTANORSystem.GUI.Controls.TELTANORTextBox In New TELTANORSystem.GUI.Controls.TELTANORTextBox() {.qtxtRule1, .qtxtRule2, .qtxtRule3, .qtxtRule4, .qtxtRule5}
                If ruleBox.Text <> "" Then
                    sData.Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(ruleBox.Text), 8, " "c, True))
                Else
                    sData.Append(Space(8))
                End If
            Next

            sData.Append(CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(.qcboUpdateMode.Text, 1), 1, " "c, True))

            If isZeroDate(.qdatPosting.DateOnScreen) Then
                sData.Append(Space(8))
            Else
                tempDate = getCCYYMMDDStringFromDate(.qdatPosting.Value, True)
                If tempDate = "18991231" Then
                    sData.Append(Space(8))
                Else
                    sData.Append(tempDate)
                End If
            End If
        End With

        Return sData.ToString
    End Function

    ''' <summary>
    ''' Builds the district flag string: 98 "N" with a "Y" inserted at the district's index, 99
    ''' characters. The first two characters of qcboDistrict.Text must be the district number.
    ''' </summary>
    Private Function GetDistString() As String
        Dim str As String = New String(CType("N", Char), 98)
        Dim indexStart As Integer = CInt(Microsoft.VisualBasic.Left(qcboDistrict.Text, 2)) - 1
        Return str.Insert(indexStart, "Y")
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strGLIC00ST_prefix As String = "GLIC00ST.!PJSCH.!PACT         "
        Dim strGLIC00ST_diNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strGLIC00ST_site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strGLIC00ST_userYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strGLIC00ST_temp As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strGLIC00ST_data As String = frmReport.GLIC00.GetData()
        ' 194 characters of data give "0194".
        Dim strGLIC00ST_dataLen As String = CoreRoutines.GetFixedLengthString(strGLIC00ST_data.Length, 4, "0"c, False)
        msgSend = strGLIC00ST_prefix & Space(8) & strGLIC00ST_diNo & strGLIC00ST_site & strGLIC00ST_userYear & strGLIC00ST_temp & strGLIC00ST_dataLen & strGLIC00ST_data
    End Sub

    ''' <summary>
    ''' Resets the screen to the current fiscal year's defaults: the date range is the fiscal year
    ''' and limited to it, the posting date is the application date, update mode is N and the
    ''' district is the logon district.
    ''' </summary>
    Public Sub ClearField()
        With frmReport.GLIC00
            .qtxtReportTitle.Clear()
            .qtxtRule1.Clear()
            .qtxtRule2.Clear()
            .qtxtRule3.Clear()
            .qtxtRule4.Clear()
            .qtxtRule5.Clear()
            _CurrentTextBox = 1

            Try
                .qdatFromDate.ClearDate()
                .qdatToDate.ClearDate()
                .qdatPosting.ClearDate()
            Catch ex As Exception
            End Try
            .qdatFromDate.Value = APPDateCurFY.fy_date_beg
            .qdatToDate.Value = APPDateCurFY.fy_date_end
            With .qdatFromDate
                .MinDate = APPDateCurFY.fy_date_beg
                .MaxDate = APPDateCurFY.fy_date_end
            End With
            With .qdatToDate
                .MinDate = APPDateCurFY.fy_date_beg
                .MaxDate = APPDateCurFY.fy_date_end
            End With
            .qdatPosting.Value = APPDateCurFY.App_date

            .qcboUpdateMode.SelectedIndex = .qcboUpdateMode.FindStringExact("N")

            If .qcboDistrict.Enabled Then
                ' FindString matches by prefix, so this selects the entry starting with the user's
                ' district number.
                .qcboDistrict.SelectedIndex = .qcboDistrict.FindString(TELTANORClass.UserDiNo)
            Else
                ' Same "No - Name" layout as the list entries, because GetDistString reads the
                ' district number from the first two characters.
                .qcboDistrict.Text = TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName
            End If
        End With
    End Sub

    Private Sub qbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnAdd.Click
        DoAdd()
    End Sub

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnRemove.Click
        DoRemove()
    End Sub

    Private Sub DoRemove()
        ' This clears the box that last had focus, then repacks the rest.
        CType(GetControlByName(Me.grpRules, "qtxtRule" & _CurrentTextBox), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
        ReorderBoxes()
    End Sub

    Private Sub DoAdd()
        Dim intOpenTextBox As Integer = FindFirstOpenTextBox()
        If intOpenTextBox = -1 Then Exit Sub ' if they are all used, exit the sub.
        ' With no selection, SelectedIndex is -1 and nothing is added.
        If lstRules.SelectedIndex >= 0 Then
            ' Text already in a box is not added twice.
            If Not IsValueAlreadyLoaded(lstRules.SelectedItem.ToString) Then
                CType(GetControlByName(Me.grpRules, "qtxtRule" & intOpenTextBox), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = lstRules.SelectedItem.ToString()
            End If
        End If
        ReorderBoxes()
        lstRules.Focus()
    End Sub

    Private Function FindFirstOpenTextBox() As Integer
        Dim intOpenTextBox As Integer = -1 ' -1 = they are all full
        For i As Integer = 1 To 5
            If Len(Trim(CType(GetControlByName(grpRules, "qtxtRule" & i), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text)) = 0 Then
                intOpenTextBox = i
                Exit For
            End If
        Next
        Return intOpenTextBox
    End Function

    Private Function GetControlByName(ByVal pobjParent As Control, ByVal pstrCtlName As String) As Control
        ' Only direct children are searched, so the rule boxes must stay inside grpRules.
        For Each Ctl As Control In pobjParent.Controls
            If Ctl.Name = pstrCtlName Then Return Ctl
        Next
        Return Nothing
    End Function

    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        For i As Integer = 1 To 5
            If Trim(pstrData) = Trim(CType(GetControlByName(grpRules, "qtxtRule" & i), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text) Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub ReorderBoxes()
        Dim AL As New ArrayList
        For i As Integer = 1 To 5
            Dim tbName As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(GetControlByName(grpRules, "qtxtRule" & i), TELTANORSystem.GUI.Controls.TELTANORTextBox)
            If Len(tbName.Text) > 0 Then
                AL.Add(tbName.Text)
            End If
        Next
        AL.Sort()
        For i As Integer = 1 To 5
            CType(GetControlByName(grpRules, "qtxtRule" & i), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
        Next
        _CurrentTextBox = 1
        ' The boxes fill from 1 upward, so the rules end up in ascending text order with no gaps.
        For Each entry As Object In AL
            CType(GetControlByName(grpRules, "qtxtRule" & FindFirstOpenTextBox()), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = entry.ToString
        Next
    End Sub

    Private Function ReturnRuleID(ByVal RuleText As String) As String
        ' List entries are built as "Id - Desc", so the part before the first " - " is the rule ID.
        Return RuleText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtRule5.GotFocus, qtxtRule4.GotFocus, qtxtRule3.GotFocus, qtxtRule2.GotFocus, qtxtRule1.GotFocus
        Dim tbName As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        ' Each box name ends with its number 1 to 5.
        _CurrentTextBox = CInt(Microsoft.VisualBasic.Right(tbName.Name, 1))
    End Sub

End Class

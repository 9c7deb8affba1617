' Builds a report request from a title and up to five rule IDs picked from a list. The load
' handler fills lstRules from the rule masterfile. The Add and Remove buttons move entries into or
' out of five numbered rule boxes, and ReorderBoxes keeps those boxes sorted and packed from box
' 1. Send reads the boxes through GetData and wraps the fixed-width record in a header.
Imports TELTANORSystem.Databases.GLDSYS
Imports QSSSystem.QSSNetBase
Public Class ucGLIC55
    ''' <summary>
    ''' Number (1 to 5) of the rule box that last got focus; DoRemove clears this box.
    ''' </summary>
    Private _CurrentTextBox As Integer = 1
    ''' <summary>
    ''' Set once at least one dictionary entry is walked, so the masterfile is read only once while
    ''' it has entries.
    ''' </summary>
    Private _GotRules As Boolean = False
    Private _Rules As SortedDictionary(Of String, String) = New SortedDictionary(Of String, String)

    Private Sub ucGLIC55_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearField()
        Me.LoadRules()
        EntryPoint._frmMain.DisplayStatus("")
        QSSGlobal.CloseProgress()
    End Sub

    ''' <summary>
    ''' Entries that fail the cast or repeat an existing rule ID make Add throw, and are skipped
    ''' without notice. The SortedDictionary keeps the list ordered by rule ID. The list is always
    ''' rebuilt, so calling this again does not duplicate items.
    ''' </summary>
    Private Sub LoadRules()
        If Not _GotRules Then
            If Declarations.dctGLDICRules IsNot Nothing Then
                Dim tmpRules As M_IC_RULE = Nothing
                For Each masterfileEntry As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In Declarations.dctGLDICRules
                    Try
                        tmpRules = CType(masterfileEntry.Value, M_IC_RULE)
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
    ''' Return the built string that defines this report.
    ''' Server end of report will parse this string to build report.
    ''' </summary>

    Private Function GetData() As String
        ' Layout is the title in 30 characters, then five rule IDs in 8 characters each. An empty
        ' box writes 8 spaces, so every slot keeps its position and the record is 70 characters.
        Dim sData As New System.Text.StringBuilder(2000)
        With sData
            .Append(CoreRoutines.GetFixedLengthString(frmReport.GLIC55.qtxtReportTitle.Text, 30, " "c, True))
            If frmReport.GLIC55.qtxtRule1.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(frmReport.GLIC55.qtxtRule1.Text), 8, " "c, True))
            Else
                .Append(Space(8))
            End If

            If frmReport.GLIC55.qtxtRule2.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(frmReport.GLIC55.qtxtRule2.Text), 8, " "c, True))
            Else
                .Append(Space(8))
            End If

            If frmReport.GLIC55.qtxtRule3.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(frmReport.GLIC55.qtxtRule3.Text), 8, " "c, True))
            Else
                .Append(Space(8))
            End If

            If frmReport.GLIC55.qtxtRule4.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(frmReport.GLIC55.qtxtRule4.Text), 8, " "c, True))
            Else
                .Append(Space(8))
            End If

            If frmReport.GLIC55.qtxtRule5.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnRuleID(frmReport.GLIC55.qtxtRule5.Text), 8, " "c, True))
            Else
                .Append(Space(8))
            End If

        End With

        Return sData.ToString
    End Function

    ''' <summary>
    ''' Send the report.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' Each part is zero-padded to a fixed width; for example, a site of "7" becomes "0007".
        Dim strGLO10ST_prefix As String = "GLIC55ST.!PJSCH.!PACT         "
        Dim strGLO10ST_diNo As String = QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim strGLO10ST_site As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim strGLO10ST_userYear As String = QSSClass.UserYear.PadLeft(2, "0"c)
        Dim strGLO10ST_temp As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strGLO10ST_data As String = frmReport.GLIC55.GetData()
        ' The 4-character length field lets the receiving end find where the data record ends.
        Dim strGLO10ST_dataLen As String = CoreRoutines.GetFixedLengthString(strGLO10ST_data.Length, 4, "0"c, False)
        '' Need to add 8 spaces before the Junk (DC Symbols) fields for Legacy AP object
        msgSend = strGLO10ST_prefix & Space(8) & strGLO10ST_diNo & strGLO10ST_site & strGLO10ST_userYear & strGLO10ST_temp & strGLO10ST_dataLen & strGLO10ST_data

    End Sub

    Public Sub ClearField()
        With frmReport.GLIC55
            .qtxtReportTitle.Clear()
            .qtxtRule1.Clear()
            .qtxtRule2.Clear()
            .qtxtRule3.Clear()
            .qtxtRule4.Clear()
            .qtxtRule5.Clear()
        End With
    End Sub

    Private Sub qbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnAdd.Click
        DoAdd()
    End Sub

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnRemove.Click
        DoRemove()
    End Sub

    Private Sub DoRemove()
        ' Clears the box that last had focus, or box 1 if none has; the reorder then shifts the
        ' later entries up to fill the gap.
        CType(GetControlByName(Me.grpRules, "qtxtRule" & _CurrentTextBox), QSSSystem.GUI.Controls.QSSTextBox).Text = ""
        ReorderBoxes()
    End Sub

    Private Sub DoAdd()
        Dim intOpenTextBox As Integer = FindFirstOpenTextBox()
        If intOpenTextBox = -1 Then Exit Sub ' if they are all used, exit the sub. 
        Dim i As Integer
        For i = 0 To lstRules.Items.Count - 1
            ' If nothing is selected, SelectedIndex is -1, no index matches, and nothing is added.
            If i = lstRules.SelectedIndex Then
                ' The whole "ID - description" text is compared, so the same rule cannot fill two
                ' boxes.
                If Not IsValueAlreadyLoaded(lstRules.Items(i).ToString) Then
                    CType(GetControlByName(Me.grpRules, "qtxtRule" & FindFirstOpenTextBox), QSSSystem.GUI.Controls.QSSTextBox).Text = lstRules.Items(i).ToString()
                End If
                Exit For
            End If
        Next
        ReorderBoxes()
        lstRules.Focus()
    End Sub

    Private Function FindFirstOpenTextBox() As Integer
        Dim intOpenTextBox As Integer = -1 ' -1 = they are all full
        Dim i As Integer
        For i = 1 To 5
            ' Whitespace-only text counts as empty.
            If Len(Trim(CType(GetControlByName(grpRules, "qtxtRule" & i), QSSSystem.GUI.Controls.QSSTextBox).Text)) = 0 Then
                intOpenTextBox = i
                Exit For
            End If
        Next
        Return intOpenTextBox
    End Function

    Private Sub ClearBoxes()
        For i As Integer = 1 To 5
            With CType(GetControlByName(Me.grpRules, "qtxtRule" & i), QSSSystem.GUI.Controls.QSSTextBox)
                .Text = ""
                ' Resets the highlight that BoxGotFocus sets on the focused box.
                .BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
            End With
        Next
        _CurrentTextBox = 1
    End Sub


    Private Function GetControlByName(ByVal pobjParent As Control, ByVal pstrCtlName As String) As Control
        ' Only direct children are searched, so the rule boxes must sit directly in grpRules; a
        ' missing name gives Nothing.
        For Each Ctl As Control In pobjParent.Controls
            If Ctl.Name = pstrCtlName Then Return Ctl
        Next
        Return Nothing
    End Function

    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        Dim blnAnswer As Boolean
        Dim strTmp As String = pstrData
        Dim i As Integer
        For i = 1 To 5
            With CType(GetControlByName(grpRules, "qtxtRule" & i), QSSSystem.GUI.Controls.QSSTextBox)
                ' blnAnswer starts as False, so it stays False when no box matches.
                If Trim(strTmp) = Trim(.Text) Then
                    blnAnswer = True
                    Exit For
                End If
            End With
        Next
        Return blnAnswer
    End Function

    ''' <summary>
    ''' Example: boxes holding "B - x", "", "A - y" end as "A - y", "B - x" in boxes 1 and 2.
    ''' Sorting the full text orders the entries by rule ID first.
    ''' </summary>
    Private Sub ReorderBoxes()
        Dim i As Integer
        Dim AL As New ArrayList
        For i = 1 To 5
            Dim tbName As QSSSystem.GUI.Controls.QSSTextBox = CType(GetControlByName(grpRules, "qtxtRule" & i), QSSSystem.GUI.Controls.QSSTextBox)
            If Len(tbName.Text) > 0 Then
                AL.Add(tbName.Text)
            End If
        Next
        AL.Sort()
        ' ClearBoxes also sets _CurrentTextBox back to 1.
        ClearBoxes()
        For Each entry As Object In AL
            ' Because the boxes were just cleared, each call returns the next box in turn.
            Dim tbName As QSSSystem.GUI.Controls.QSSTextBox = CType(GetControlByName(grpRules, "qtxtRule" & FindFirstOpenTextBox()), QSSSystem.GUI.Controls.QSSTextBox)
            tbName.Text = entry.ToString
        Next
    End Sub

    Private Function ReturnRuleID(ByVal RuleText As String) As String
        ' "R01 - Desc" gives "R01". Text is only passed here when it is non-empty, so index 0
        ' exists.
        Return RuleText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtRule5.GotFocus, qtxtRule4.GotFocus, qtxtRule3.GotFocus, qtxtRule2.GotFocus, qtxtRule1.GotFocus
        Dim tbName As QSSSystem.GUI.Controls.QSSTextBox = CType(sender, QSSSystem.GUI.Controls.QSSTextBox)
        ' "qtxtRule3" gives 3; this works only while there are no more than nine boxes.
        _CurrentTextBox = CInt(Microsoft.VisualBasic.Right(tbName.Name.ToString, 1)) ' Since each textbox name ends with it's number, I can use that. 
        tbName.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class

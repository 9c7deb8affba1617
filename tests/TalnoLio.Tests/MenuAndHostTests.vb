Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

''' <summary>
''' The main menu (frmMain: tree, preferences, copy node text, about, close) and the report host's own
''' jobs (frmReport: preset save / clear / retrieve, print screen, job script, status).
''' </summary>
Public Class MenuAndHostTests

#Region "Helpers"

    Private Shared Function ShownReport() As frmReport
        ' Returns the first visible report host. A hidden one is skipped, and Nothing means that
        ' no report window is showing.
        Return Application.OpenForms.OfType(Of frmReport)().FirstOrDefault(Function(f) f.Visible)
    End Function

    Private Shared Function TreeNode(ByVal menu As frmMain, ByVal tag As String) As TreeNode
        ' Only the children of the tree's first root node are searched, and nodes are matched by
        ' Tag, not by text. First throws when no node carries the tag.
        Return menu.tvFinance.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Tag.ToString = tag)
    End Function

#End Region

#Region "Main menu"

    <Fact>
    Public Sub EveryTreeNodeOpensItsReportPanelThroughTheSelectButton()
        ' An empty command line starts the main menu without an input-file code.
        ProgramRun.Run(Of frmMain)("", AddressOf OpenEveryNode)
    End Sub

    Private Shared Sub OpenEveryNode(ByVal menu As frmMain)
        Dim failures As New List(Of String)
        ' Every message box raised during the loop is answered and its text added to this list, so
        ' no box can stall the walk over the nodes.
        Dim boxes As List(Of String) = ProgramRun.AnswerEveryMessageBox()
        ' Failures are collected and not asserted one by one, so a single run reports every
        ' failing node instead of stopping at the first.
        For Each node As TreeNode In menu.tvFinance.Nodes(0).Nodes
            ' The count taken before the click tells which boxes belong to this node.
            Dim boxesBefore As Integer = boxes.Count
            menu.tvFinance.SelectedNode = node
            menu.tlStrpBttnSelect.PerformClick()
            ' Pump lets the Select button's work and the opening of the report window finish
            ' before the test looks for it.
            ProgramRun.Pump(50)
            Dim report As frmReport = ShownReport()
            ' A box raised for a node counts as a failure even if its report still opened, and the
            ' last box's text says why.
            If boxes.Count > boxesBefore Then failures.Add(node.Tag.ToString & ": " & boxes.Last())
            If report Is Nothing Then
                ' The menu's status text is kept in the failure because it may say why no window
                ' opened.
                failures.Add(node.Tag.ToString & ": no report window (" & menu.tslStatus.Text & ")")
                Continue For
            End If
            ' The report must show a visible panel, not merely open.
            If Not report.Controls.OfType(Of UserControl)().Any(Function(p) p.Visible) Then failures.Add(node.Tag.ToString & ": no panel")
            ' The report is closed before the next node so that ShownReport finds the next node's
            ' window and not this one.
            report.tlStrpBttnClose.PerformClick()
            ProgramRun.Pump(50)
        Next
        Assert.Empty(failures)
    End Sub

    <Fact>
    Public Sub DoubleClickingATreeNodeOpensItsReport()
        ProgramRun.Run(Of frmMain)("", AddressOf DoubleClickPcl200)
    End Sub

    Private Shared Sub DoubleClickPcl200(ByVal menu As frmMain)
        Dim node As TreeNode = TreeNode(menu, "pcl200")
        ' OnNodeMouseDoubleClick is protected on TreeView, so it is reached by reflection. It
        ' raises NodeMouseDoubleClick as a real double click would, here with the left button, two
        ' clicks and the point 0,0.
        Dim raise As Reflection.MethodInfo = GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        raise.Invoke(menu.tvFinance, New Object() {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 2, 0, 0)})
        ProgramRun.Pump(200)
        Dim report As frmReport = ShownReport()
        Assert.NotNull(report)
        ' The PCL200 panel must sit directly in the report window.
        Assert.Same(report, report.PCL200.Parent)
        Assert.Contains("(PCL200)", report.Text)
    End Sub

    <Fact>
    Public Sub PreferencesOkColoursTheMenuTree()
        ProgramRun.Run(Of frmMain)("", AddressOf ChooseTreeColours)
    End Sub

    Private Shared Sub ChooseTreeColours(ByVal menu As frmMain)
        Dim colourAnswered As Boolean = False
        Dim boldAtOpen As Boolean = False
        ' Each of two windows blocks the click that opens it: the preferences form opened from the
        ' menu, and the colour dialog opened from preferences. Each timer answers one of them from
        ' inside that blocked click.
        Dim colourTimer As New Timer With {.Interval = 100}
        AddHandler colourTimer.Tick,
            Sub()
                ' The preferences form is found even when it is not visible. The dialog is any
                ' other visible modal form that is neither preferences nor the menu.
                Dim prefs As frmPreferences = Application.OpenForms.OfType(Of frmPreferences)().FirstOrDefault()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f IsNot prefs AndAlso f IsNot menu AndAlso f.Modal)
                ' Until both windows are open, the tick waits for the next one.
                If prefs Is Nothing OrElse dialog Is Nothing Then Return
                colourTimer.Stop()
                ' The colour is set on the preferences form's ColorDialog1 before OK is pressed on
                ' the dialog window.
                prefs.ColorDialog1.Color = Color.Navy
                colourAnswered = True
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        Dim prefsTimer As New Timer With {.Interval = 100}
        AddHandler prefsTimer.Tick,
            Sub()
                Dim prefs As frmPreferences = Application.OpenForms.OfType(Of frmPreferences)().FirstOrDefault(Function(f) f.Visible)
                If prefs Is Nothing Then Return
                prefsTimer.Stop()
                ' The box's state is read before anything changes, so the test knows the tree
                ' started out bold.
                boldAtOpen = prefs.chkMainTreeBold.Checked
                ' The colour timer must start before the colour button is clicked, because that
                ' click does not return while the colour dialog is open.
                colourTimer.Start()
                prefs.btnMainTreeBackColor.PerformClick()
                ' Unchecking the box is what should make the tree font lose bold.
                prefs.chkMainTreeBold.Checked = False
                ' OK applies both choices to the menu and closes preferences, which lets the click
                ' on tsmMainTreeColor return.
                prefs.btnOK.PerformClick()
            End Sub
        prefsTimer.Start()
        menu.tsmMainTreeColor.PerformClick()

        ' colourAnswered proves the colour dialog was actually found and answered, not skipped.
        Assert.True(colourAnswered)
        Assert.True(boldAtOpen)
        Assert.Equal(Color.Navy.ToArgb(), menu.tvFinance.BackColor.ToArgb())
        Assert.False(menu.tvFinance.Font.Bold)
    End Sub

    <Fact>
    Public Sub CopyNodeTextPutsTheSelectedNodeOnTheClipboard()
        ProgramRun.Run(Of frmMain)("", AddressOf CopyNodeText)
    End Sub

    Private Shared Sub CopyNodeText(ByVal menu As frmMain)
        Dim node As TreeNode = TreeNode(menu, "GLIC55")
        menu.tvFinance.SelectedNode = node
        ' The context menu is shown over the tree before its item is read, and the item text is
        ' expected to name the selected node.
        menu.ContextMenuStrip1.Show(menu.tvFinance, New Point(20, 20))
        Assert.Equal("Copy '" & node.Text & "' to the clipboard", menu.cmsCopyText.Text)
        menu.cmsCopyText.PerformClick()
        ' The menu is closed so it is not left open while the clipboard is read.
        menu.ContextMenuStrip1.Close()
        ' The clipboard must hold the node text alone, without the quotes used in the menu item.
        Assert.Equal(node.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AboutMenuItemShowsTheAboutBox()
        ProgramRun.Run(Of frmMain)("", AddressOf ShowAbout)
    End Sub

    Private Shared Sub ShowAbout(ByVal menu As frmMain)
        ' The about text appears in a message box that is answered automatically, and its text
        ' lands in boxes.
        Dim boxes As List(Of String) = ProgramRun.AnswerNextMessageBox()
        menu.AboutTELTANORToolStripMenuItem.PerformClick()
        Assert.Single(boxes)
        Assert.Contains("Version", boxes(0))
    End Sub

    ''' <summary>
    ''' Closing the menu ends the process (frmMain_FormClosed calls End), which would end the test host:
    ''' the close is let run through the menu's own FormClosing, which saves the settings, and then
    ''' cancelled; a second start shows that the size and tree settings came back.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheMenuKeepsItsSizeAndTreeColoursForTheNextStart()
        ProgramRun.Run(Of frmMain)("", AddressOf ResizeColourAndClose)
        ' The second Run starts a fresh menu, which must show what the first menu's closing saved.
        ProgramRun.Run(Of frmMain)("", AddressOf SizeAndColourCameBack)
    End Sub

    Private Shared Sub ResizeColourAndClose(ByVal menu As frmMain)
        menu.Size = New Size(900, 650)
        ' The tree colour is set through modGlobal and the size on the form, and the close is what
        ' must save both.
        modGlobal.SettingsTreeBackColor = Color.LightYellow
        ' The cancelling handler is added after the menu's own handling, and FormClosing handlers
        ' run in the order they were added. The menu therefore saves its settings before the close
        ' is cancelled, and a cancelled close raises no FormClosed.
        AddHandler menu.FormClosing, AddressOf CancelClose
        menu.tlStrpBttnClose.PerformClick()
        ' The handler is removed so it cannot stop a later close of this form.
        RemoveHandler menu.FormClosing, AddressOf CancelClose
        ' The menu is still visible, which proves the close was cancelled and the test host kept
        ' running.
        Assert.True(menu.Visible)
    End Sub

    Private Shared Sub CancelClose(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        e.Cancel = True
    End Sub

    Private Shared Sub SizeAndColourCameBack(ByVal menu As frmMain)
        Assert.Equal(New Size(900, 650), menu.Size)
        Assert.Equal(Color.LightYellow.ToArgb(), menu.tvFinance.BackColor.ToArgb())
    End Sub

#End Region

#Region "Report host"

    <Fact>
    Public Sub SavedPresetComesBackAfterClearScreen()
        ProgramRun.Run(Of frmReport)("input-file=pcl200", AddressOf SaveClearRetrieve)
    End Sub

    Private Shared Sub SaveClearRetrieve(ByVal screen As frmReport)
        With screen.PCL200
            ' Several kinds of input are saved in one preset: a name, a pay range, a sort choice
            ' and a batch start.
            .qtxtReportName.Text = "PRESET PAYMENTS"
            .qtxtPayFrom.Text = "100"
            .qtxtPayTo.Text = "900"
            .qcboSortBy.SelectedIndex = 1
            .qtxtBatchFrom.Text = "12"
        End With
        ' Save stores the preset before Clear empties the panel.
        screen.tlStrpBttnSave.PerformClick()
        screen.tlStrpBttnClear.PerformClick()
        Assert.Equal("", screen.PCL200.qtxtReportName.Text)
        Assert.Equal("", screen.PCL200.qtxtPayFrom.Text)
        ' Clear resets the sort combo to its first entry, index 0, not to having no selection.
        Assert.Equal(0, screen.PCL200.qcboSortBy.SelectedIndex)

        ' Retrieve must bring every saved value back, including sort index 1.
        screen.tlStrpBttnRetrieve.PerformClick()
        With screen.PCL200
            Assert.Equal("PRESET PAYMENTS", .qtxtReportName.Text)
            Assert.Equal("100", .qtxtPayFrom.Text)
            Assert.Equal("900", .qtxtPayTo.Text)
            Assert.Equal(1, .qcboSortBy.SelectedIndex)
            Assert.Equal("12", .qtxtBatchFrom.Text)
        End With
    End Sub

    <Fact>
    Public Sub PrintScreenPrintsTheReportWindow()
        ProgramRun.Run(Of frmReport)("input-file=pcl200", AddressOf PrintScreen)
    End Sub

    Private Shared Sub PrintScreen(ByVal screen As frmReport)
        Dim log As String = Path.Combine(ProgramRun.WorkFolder, "printouts", "print.log")
        ' The log may not exist before the first print, in which case the line count starts at 0.
        Dim before As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        screen.tlStrpBttnPrtScreen.PerformClick()
        Dim lines As String() = File.ReadAllLines(log)
        ' Each print adds exactly one line to the log.
        Assert.Equal(before + 1, lines.Length)
        ' A log line is split on the | character. Field 2 names the form that was printed and
        ' field 4 the printout file kept in the same folder.
        Dim fields As String() = lines.Last().Split("|"c)
        Assert.Equal("frmReport", fields(2))
        Assert.True(File.Exists(Path.Combine(ProgramRun.WorkFolder, "printouts", fields(4))))
    End Sub

    <Fact>
    Public Sub JobScriptShowsTheServersAnswerToTheLastSubmit()
        ProgramRun.Run(Of frmReport)("input-file=pcl200", AddressOf SubmitThenViewJobScript)
    End Sub

    Private Shared Sub SubmitThenViewJobScript(ByVal screen As frmReport)
        screen.PCL200.qtxtReportName.Text = "JOB SCRIPT CHECK"
        screen.tlStrpBttnSubmit.PerformClick()
        Dim answer As String = ProgramRun.StatusMessage(screen)
        ' The status bar answer to Submit carries a six-digit job number.
        Assert.Matches("JOB \d{6} SUBMITTED", answer)
        screen.ViewJobScriptToolStripMenuItem.PerformClick()
        Dim script As frmJobScript = Application.OpenForms.OfType(Of frmJobScript)().FirstOrDefault(Function(f) f.Visible)
        Assert.NotNull(script)
        ' The job script window must show the server's full answer to the last submit.
        Assert.Contains(answer, script.RichTextBox1.Text)
    End Sub

    ''' <summary>
    ''' The one submit the stand-in job server refuses that a user can reach: preset category maintenance's
    ''' Create Report opens frmReport for prd100, which has no panel, so Submit sends an empty request.
    ''' </summary>
    <Fact>
    Public Sub SubmitTheJobServerRefusesShowsItsReasonAndQueuesNothing()
        ProgramRun.Run(Of frmPREMNT)("input-file=premnt", AddressOf SubmitEmptyRequest)
    End Sub

    Private Shared Sub SubmitEmptyRequest(ByVal maintenance As frmPREMNT)
        ' The Report button on the maintenance screen opens a report window for prd100.
        maintenance.tlsbReport.PerformClick()
        ProgramRun.Pump(200)
        Dim report As frmReport = ShownReport()
        ' The queue length is taken only after the report window is open, so only the submit can
        ' change it.
        Dim before As Integer = ProgramRun.JobQueue().Length
        report.tlStrpBttnSubmit.PerformClick()
        ' The refusal reason shows in the status bar, and the queue length stays as it was.
        Assert.Equal("EMPTY REQUEST - NOTHING TO SUBMIT", ProgramRun.StatusMessage(report))
        Assert.Equal(before, ProgramRun.JobQueue().Length)
    End Sub

    <Fact>
    Public Sub ShowStatusReportsTheClientServerStatus()
        ProgramRun.Run(Of frmReport)("input-file=pcl200", AddressOf ShowStatus)
    End Sub

    Private Shared Sub ShowStatus(ByVal screen As frmReport)
        screen.mnuShowStatus.PerformClick()
        ' Only the last line of status.log in the work folder is checked, and it must end with the
        ' status title.
        Assert.EndsWith("Client-Server Status", File.ReadAllLines(Path.Combine(ProgramRun.WorkFolder, "status.log")).Last())
    End Sub

#End Region

End Class

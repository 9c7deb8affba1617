Imports System.Windows.Forms
Imports TalnoLio
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub MainMenuShowsTheTreeOfReportPrograms()
        ' The command line is empty, so main gets no arguments; the steps run on the first visible
        ' frmMain once the program's message loop is idle.
        ProgramRun.Run(Of frmMain)("", AddressOf MainMenuSteps)
    End Sub

    ''' <summary>
    ''' Shared, because the steps delegate crosses into the program's own application domain.
    ''' </summary>
    Private Shared Sub MainMenuSteps(ByVal menu As frmMain)
        Dim nodes As New List(Of String)
        ' Depth-first walk that adds each node before its children.
        Dim walk As Action(Of TreeNodeCollection) = Sub(c)
                                                        For Each n As TreeNode In c
                                                            nodes.Add(n.Text) : walk(n.Nodes)
                                                        Next
                                                    End Sub
        walk(menu.tvFinance.Nodes)
        Assert.Contains(nodes, Function(n) n.Contains("(POX905)"))
        Assert.Contains(nodes, Function(n) n.Contains("( GLIC55 )"))
    End Sub

    <Fact>
    Public Sub ReportStartedByInputFileSubmitsToTheJobServer()
        ' Split on spaces, this command line becomes the single argument input-file=pcl200.
        ProgramRun.Run(Of frmReport)("input-file=pcl200", AddressOf SubmitPcl200)
    End Sub

    Private Shared Sub SubmitPcl200(ByVal screen As frmReport)
        ' The queue file stays in the same work folder for the whole test process, so only the
        ' growth from this submit is checked.
        Dim before As Integer = ProgramRun.JobQueue().Length
        screen.PCL200.qtxtReportName.Text = "OPEN PURCHASE ORDERS"
        screen.tlStrpBttnSubmit.PerformClick()
        Dim queue As String() = ProgramRun.JobQueue()
        Assert.Equal(before + 1, queue.Length)
        ' The newest request is the last line of the queue file.
        Assert.StartsWith("PCL200ST.!PJSCH.!PACT", queue.Last())
        Assert.Contains("OPEN PURCHASE ORDERS", queue.Last())
        Assert.Matches("JOB \d{6} SUBMITTED", ProgramRun.StatusMessage(screen))
    End Sub
End Class

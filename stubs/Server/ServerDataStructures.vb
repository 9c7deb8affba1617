' Stand-in for the maker's framework library: the structures that describe a task and a command sent
' through the socket proxy to the GL/job server (see TELTANORSocketProxy.vb and StandInServer.vb).

Namespace TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

    ''' <summary>
    ''' The application, module and task on whose behalf commands go to the server, e.g. GLD/GLD/GENERAL
    ''' for the GL server or QCC/QJS/GENERAL for the job server. A structure: a declared variable can be
    ''' filled field by field without New.
    ''' </summary>
    Public Structure ServerTaskInfo
        Public Property Task_App As String
        Public Property Task_Module As String
        Public Property Task_Task As String

        Public Sub New(ByVal taskApp As String, ByVal taskModule As String, ByVal taskTask As String)
            Task_App = taskApp
            Task_Module = taskModule
            Task_Task = taskTask
        End Sub
    End Structure

    ''' <summary>
    ''' One command for the server: the command group (e.g. "60"), its option ("01", "02"), the action
    ''' within the option ("00", "01", "02", "03"), the flag ("Y" for a job submission, else "N") and the
    ''' command data. Save commands also carry the number and size of the records in Data.
    ''' </summary>
    Public Structure ServerCommandInfo
        Public Property TaskInfo As ServerTaskInfo
        Public Property Command As String
        Public Property CommandOption As String
        Public Property Action As String
        Public Property Flag As String
        Public Property Data As String
        Public Property DatabaseName As String
        Public Property NumberOfRecords As String
        Public Property RecordSize As String

        Public Sub New(ByVal taskInfo As ServerTaskInfo, ByVal command As String, ByVal commandOption As String,
                       ByVal action As String, ByVal flag As String, ByVal data As String)
            Me.TaskInfo = taskInfo
            Me.Command = command
            Me.CommandOption = commandOption
            Me.Action = action
            Me.Flag = flag
            Me.Data = data
        End Sub
    End Structure

End Namespace

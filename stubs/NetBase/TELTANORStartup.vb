' Stand-in for the maker's framework library: the start of a framework program (sign-in, the connection
' to the GL/job server through the socket proxy, the request for the user's settings). The server is the
' in-process stand-in (stubs/Server); its name and record layout are the COMMS settings SERVER and
' SERVERDATATYPE of data/settings.txt.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Enum TELTANORControlCenterCommands
        NotInitialized
    End Enum

    Public Class TELTANORStartup

        ''' <summary>The proxy to the GL/job server that SetupComms set up.</summary>
        Public Shared Property ClientSocket As TELTANORSocketProxy

        ''' <summary>Starts the framework for the program: signs the user in (data/signin.txt).</summary>
        Public Shared Sub TELTANORStartUp(ByVal a1 As Boolean, ByVal controlCenterCommand As TELTANORControlCenterCommands, ByVal a3 As Integer)
            TELTANORClass.SignIn()
        End Sub

        ''' <summary>The stand-in has no control center to connect to.</summary>
        Public Shared Sub SetupQCC()
        End Sub

        ''' <summary>
        ''' Sets up the connection to the server for a task: creates the client socket on first use and
        ''' points it at the server named in the settings.
        ''' </summary>
        Public Sub SetupComms(ByVal taskInfo As ServerTaskInfo, ByVal systemName As String, ByVal programName As String)
            If ClientSocket Is Nothing Then ClientSocket = New TELTANORSocketProxy
            ClientSocket.TaskInfo = taskInfo
            ClientSocket.Server = TELTANORXDSProxy.SettingValue("COMMS", "SERVER", "")
            ClientSocket.ServerDataType = TELTANORXDSProxy.SettingValue("COMMS", "SERVERDATATYPE", "")
        End Sub

        ''' <summary>
        ''' Asks the XDS service for the user's settings of a system and program; they arrive through the
        ''' message loop in DoneGettingSettings of the registered XDS callback.
        ''' </summary>
        Public Shared Sub GetSettings(ByVal userName As String, ByVal systemName As String, ByVal programName As String, ByVal group As String, ByVal a5 As String, ByVal a6 As Boolean, ByVal a7 As Boolean)
            XDSMessageLoop.Post(
                Sub()
                    Dim entries As SettingsEntryNET() = TELTANORXDSProxy.LoadSettings(userName, systemName, programName)
                    If TELTANORGlobal.XDSCallBack IsNot Nothing Then TELTANORGlobal.XDSCallBack.ReportDoneGettingSettings(Nothing, entries)
                End Sub)
        End Sub

    End Class

End Namespace

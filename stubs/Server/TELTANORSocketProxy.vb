' Stand-in for the maker's framework library: the socket proxy to the GL/job server. There is no
' socket: SendCommand hands the command to the in-process stand-in server (StandInServer.vb) and
' delivers its reply through the message loop to the registered socket callback, the way the
' replies of a socket arrive.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORSocketProxy

        ''' <summary>
        ''' The header of a server reply: the command group and option it answers, the status (1 and 2
        ''' in progress, 3 complete, 4 failed or not found), the record size and the record count.
        ''' </summary>
        Public Class MessageHeaderNET
            Public Property strCmd As Long
            Public Property strOption As Integer
            Public Property strStatus As Integer
            Public Property strRec_Size As Integer
            Public Property strNum_Recs As Integer
        End Class

        ''' <summary>The state of a request as the reply reports it (the reply status 1 to 4).</summary>
        Public Enum ServerRequestStatus
            RequestAccepted = 1
            RequestInProgress = 2
            RequestComplete = 3
            RequestFailed = 4
        End Enum

        ' One hidden control per thread that sends: replies are posted to it and run when that thread's
        ' message loop (Application.Run or DoEvents) takes them, in the order they were sent.
        <ThreadStatic> Private Shared _MessageLoopControl As Control

        Private _LastRecordReceived As String = ""

        Public Property TaskInfo As ServerTaskInfo
        Public Property CommandInfo As ServerCommandInfo
        ''' <summary>Name of the host the proxy talks to.</summary>
        Public Property Server As String
        ''' <summary>The record layout the server uses for database records, given to FromString/AsString/GetSize.</summary>
        Public Property ServerDataType As String

        ''' <summary>The reply text of the last reply delivered through this proxy (for a one-record reply, the record).</summary>
        Public ReadOnly Property GetLastRecordReceived As String
            Get
                Return _LastRecordReceived
            End Get
        End Property

        Public Sub SendCommand(ByVal commandInfo As ServerCommandInfo)
            SendCommand(TaskInfo, commandInfo)
        End Sub

        ''' <summary>
        ''' Sends the command to the server. The reply comes later, through the message loop: to
        ''' NotifyProcessCommand of the registered socket callback, or, when it caches records, into its
        ''' Records and NotifyReceiveComplete. A command the server does not serve gets no reply and ends
        ''' in NotifyServerTimeout.
        ''' </summary>
        Public Sub SendCommand(ByVal taskInfo As ServerTaskInfo, ByVal commandInfo As ServerCommandInfo)
            Dim reply As ServerReply = StandInServer.Execute(Me, taskInfo, commandInfo)
            If reply Is Nothing Then
                PostToMessageLoop(Sub() DeliverTimeout())
            Else
                PostToMessageLoop(Sub() DeliverReply(commandInfo, reply))
            End If
        End Sub

        Private Shared Sub PostToMessageLoop(ByVal delivery As MethodInvoker)
            If _MessageLoopControl Is Nothing OrElse _MessageLoopControl.IsDisposed Then
                _MessageLoopControl = New Control
                _MessageLoopControl.CreateControl()
                Dim handle As IntPtr = _MessageLoopControl.Handle
            End If
            _MessageLoopControl.BeginInvoke(delivery)
        End Sub

        Private Sub DeliverReply(ByVal commandInfo As ServerCommandInfo, ByVal reply As ServerReply)
            Dim MH As New MessageHeaderNET
            MH.strCmd = CLng(Val(commandInfo.Command))
            MH.strOption = CInt(Val(commandInfo.CommandOption))
            MH.strStatus = reply.Status
            MH.strNum_Recs = reply.Records.Count
            If reply.Records.Count > 0 Then MH.strRec_Size = reply.Records(0).Length

            _LastRecordReceived = reply.Info

            Dim callBack As MySocketCallBack = TELTANORGlobal.SocketCallBack
            If callBack IsNot Nothing Then
                callBack.ReceiveReply(Me, MH, String.Concat(reply.Records), reply.Info, CType(reply.Status, ServerRequestStatus))
            End If
        End Sub

        Private Sub DeliverTimeout()
            Dim callBack As MySocketCallBack = TELTANORGlobal.SocketCallBack
            If callBack IsNot Nothing Then callBack.ReceiveTimeout(Me)
        End Sub

    End Class

End Namespace

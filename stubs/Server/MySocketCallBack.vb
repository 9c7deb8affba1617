' Stand-in for the maker's framework library: the callback object through which the socket proxy
' hands the replies of the GL/job server (here the in-process StandInServer.vb) to the program.

Namespace TELTANORSystem.TELTANORNetBase

    Public Class MySocketCallBack

        Public Enum CACHING_MODE
            NO_CACHING
            CACHE_RECORDS
        End Enum

        Private _Records As New List(Of String)

        ''' <summary>
        ''' NO_CACHING: each reply raises NotifyProcessCommand. CACHE_RECORDS: the records of each reply
        ''' are added to Records and NotifyReceiveComplete is raised.
        ''' </summary>
        Public Property Caching As CACHING_MODE = CACHING_MODE.NO_CACHING

        ''' <summary>The record buffers received since the last ResetRecords, one buffer per reply.</summary>
        Public ReadOnly Property Records As String()
            Get
                Return _Records.ToArray
            End Get
        End Property

        Public Event NotifyProcessCommand(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Public Event NotifyReceiveComplete(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Public Event NotifyServerTimeout(ByVal sender As Object)

        Public Sub ResetRecords()
            _Records.Clear()
        End Sub

        ''' <summary>Raised by the socket proxy when a reply arrives; the caching mode at that moment decides the event.</summary>
        Friend Sub ReceiveReply(ByVal sender As Object, ByVal MH As TELTANORSocketProxy.MessageHeaderNET, ByVal recordBuffer As String,
                                ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
            If Caching = CACHING_MODE.CACHE_RECORDS Then
                If recordBuffer <> "" Then _Records.Add(recordBuffer)
                RaiseEvent NotifyReceiveComplete(sender, MH, strInfo, ServerReqStatus)
            Else
                RaiseEvent NotifyProcessCommand(sender, MH, strInfo, ServerReqStatus)
            End If
        End Sub

        ''' <summary>Raised by the socket proxy when the server gives no answer.</summary>
        Friend Sub ReceiveTimeout(ByVal sender As Object)
            RaiseEvent NotifyServerTimeout(sender)
        End Sub

    End Class

End Namespace

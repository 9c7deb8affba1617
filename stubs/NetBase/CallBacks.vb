' Stand-in for the maker's framework library: the callback objects through which the XDS service (master
' files, settings) and the client/server status (progress) report to the program, the interfaces the
' program implements or receives, and the settings entry the settings callback carries.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Namespace TELTANORSystem.TELTANORNetBase

    ''' <summary>A master file record the XDS service hands out (every record class of TELTANORSystem.Databases).</summary>
    Public Interface IMasterfileRetriever
    End Interface

    ''' <summary>What the framework calls to end the program.</summary>
    Public Interface ITerminator
        Sub TerminateApplication(ByVal sender As Object, ByVal reason As String)
    End Interface

    ''' <summary>Reports of the XDS service; raised through the message loop once the requested data is there.</summary>
    Public Class MyXDSCallBack
        Public Event DoneGettingMF(ByVal sender As Object)
        Public Event DoneGettingSettings(ByVal sender As Object, ByVal settingsEntry() As SettingsEntryNET)
        Public Event MFStatus(ByVal sender As Object, ByVal currFileName As String)

        Friend Sub ReportDoneGettingMF(ByVal sender As Object)
            RaiseEvent DoneGettingMF(sender)
        End Sub

        Friend Sub ReportDoneGettingSettings(ByVal sender As Object, ByVal settingsEntry() As SettingsEntryNET)
            RaiseEvent DoneGettingSettings(sender, settingsEntry)
        End Sub

        Friend Sub ReportMFStatus(ByVal sender As Object, ByVal currFileName As String)
            RaiseEvent MFStatus(sender, currFileName)
        End Sub
    End Class

    ''' <summary>Progress of the framework's work (ShowProgress / CloseProgress of TELTANORGlobal).</summary>
    Public Class MyServerStatusCallBack
        Public Event StartProgress(ByVal sender As Object)
        Public Event Progress(ByVal sender As Object, ByVal progress As Integer, ByVal msg As String)
        Public Event CloseProgress(ByVal sender As Object)

        Friend Sub ReportStartProgress(ByVal sender As Object)
            RaiseEvent StartProgress(sender)
        End Sub

        Friend Sub ReportProgress(ByVal sender As Object, ByVal progress As Integer, ByVal msg As String)
            RaiseEvent Progress(sender, progress, msg)
        End Sub

        Friend Sub ReportCloseProgress(ByVal sender As Object)
            RaiseEvent CloseProgress(sender)
        End Sub
    End Class

End Namespace

Namespace TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

    ''' <summary>One setting as the XDS service returns it: group, key, value and description.</summary>
    Public Class SettingsEntryNET
        Public Property Group As String
        Public Property Key As String
        Public Property Value As String
        Public Property Description As String
    End Class

End Namespace

Namespace TELTANORSystem.StandIn

    ''' <summary>
    ''' Hands work to the message loop of the calling thread (Application.Run or DoEvents), the way the
    ''' replies of the XDS service arrive: posted to a hidden control, run in the order posted.
    ''' </summary>
    Friend Module XDSMessageLoop
        <ThreadStatic> Private _MessageLoopControl As Control

        Friend Sub Post(ByVal work As MethodInvoker)
            If _MessageLoopControl Is Nothing OrElse _MessageLoopControl.IsDisposed Then
                _MessageLoopControl = New Control
                _MessageLoopControl.CreateControl()
                Dim handle As IntPtr = _MessageLoopControl.Handle
            End If
            _MessageLoopControl.BeginInvoke(work)
        End Sub
    End Module

End Namespace

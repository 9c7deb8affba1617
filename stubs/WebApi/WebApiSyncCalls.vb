' Stand-in for the maker's Web API client library (TELTANORNetRestClients): synchronous calls to the
' Web API server. A call posts its data as JSON to the base address followed by the route, and reads
' the JSON answer. The base address starts at the in-process stand-in Web API server
' (TELTANORSystem.StandIn.WebApiServer); an http or https address put in BaseAddress is called over HTTP.
Imports System.Net.Http
Imports System.Web.Script.Serialization

Namespace TELTANORNetRestClients

    ''' <summary>What every Web API call shares: the address of the Web API server.</summary>
    Public Class WebApiSyncCalls

        ''' <summary>The Web API server's base address; the routes are added to it.</summary>
        Public Shared Property BaseAddress As Uri = New Uri(TELTANORSystem.StandIn.WebApiServer.BaseAddress)

        ''' <summary>Posts the JSON text to the route and returns the HTTP status code; responseBody gets the answer.</summary>
        Protected Shared Function PostJson(ByVal route As String, ByVal requestBody As String, ByRef responseBody As String) As Integer
            Dim uriCall As New Uri(BaseAddress.ToString.TrimEnd("/"c) & route)

            If uriCall.Scheme = TELTANORSystem.StandIn.WebApiServer.Scheme Then
                Return TELTANORSystem.StandIn.WebApiServer.Send(uriCall.AbsolutePath, requestBody, responseBody)
            End If

            Using client As New HttpClient
                Using response As HttpResponseMessage = client.PostAsync(uriCall, New StringContent(requestBody, System.Text.Encoding.UTF8, "application/json")).Result
                    responseBody = response.Content.ReadAsStringAsync().Result
                    Return CInt(response.StatusCode)
                End Using
            End Using
        End Function

    End Class

    ''' <summary>Web API calls whose answer is a list of T.</summary>
    Public Class WebApiSyncCalls(Of T)
        Inherits WebApiSyncCalls

        ''' <summary>
        ''' Sends postData to the route and puts the records of the answer in resultList. Returns False
        ''' when the call fails; strMessage then says why.
        ''' </summary>
        Public Function UpDateListRecord(ByVal route As String, ByRef resultList As List(Of T), ByRef strMessage As String, ByVal postData As Object) As Boolean
            Dim serializer As New JavaScriptSerializer
            Dim responseBody As String = ""
            Dim status As Integer

            Try
                status = PostJson(route, serializer.Serialize(postData), responseBody)
            Catch ex As Exception
                strMessage = "The Web API server could not be reached: " & ex.GetBaseException.Message
                Return False
            End Try

            If status < 200 OrElse status > 299 Then
                strMessage = "The Web API server answered " & status.ToString & ": " & ErrorText(serializer, responseBody)
                Return False
            End If

            resultList = serializer.Deserialize(Of List(Of T))(responseBody)
            strMessage = ""
            Return True
        End Function

        ''' <summary>The Message of an error answer, or the answer itself when it has none.</summary>
        Private Shared Function ErrorText(ByVal serializer As JavaScriptSerializer, ByVal responseBody As String) As String
            Try
                Dim answer As Dictionary(Of String, Object) = serializer.Deserialize(Of Dictionary(Of String, Object))(responseBody)
                If answer IsNot Nothing AndAlso answer.ContainsKey("Message") Then Return CStr(answer("Message"))
            Catch ex As Exception
            End Try
            Return responseBody
        End Function

    End Class

End Namespace

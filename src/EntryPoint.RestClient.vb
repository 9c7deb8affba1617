Partial Module EntryPoint

    ''' <summary>
    ''' The setting (an environment variable) that names the Web API server's base address, e.g.
    ''' https://host/api/. When it is not set, the Web API client keeps the address it starts with.
    ''' </summary>
    Private Const WEBAPI_URL_SETTING As String = "TALNOLIO_WEBAPI_URL"

    ''' <summary>
    ''' Points the Web API client used by the mass account close and open at the base address the
    ''' setting names. Returns False, after saying why, when that address is not a valid absolute
    ''' address; main then ends the program.
    ''' </summary>
    Friend Function InitializeRestClientBaseUrl() As Boolean
        Dim strBaseUrl As String = Environment.GetEnvironmentVariable(WEBAPI_URL_SETTING)
        If String.IsNullOrEmpty(strBaseUrl) Then
            strBaseUrl = TELTANORNetRestClients.WebApiSyncCalls.BaseAddress.ToString
        End If

        Dim uriBase As Uri = Nothing
        If Not Uri.TryCreate(strBaseUrl.Trim, UriKind.Absolute, uriBase) Then
            TELTANORGlobal.CloseProgress()
            MsgBox("The Web API address '" & strBaseUrl & "' in " & WEBAPI_URL_SETTING & " is not a valid address." & ControlChars.Cr &
                   "Shutting down...")
            Return False
        End If

        TELTANORNetRestClients.WebApiSyncCalls.BaseAddress = uriBase
        Return True
    End Function

End Module

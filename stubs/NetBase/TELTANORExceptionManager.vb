' Stand-in for the maker's framework library: the exception manager. Exceptions are logged to
' (WorkFolder)/exceptions.log; the e-mail to the maker is a device here: a line in the same log.
Imports System.IO
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORExceptionManager

        Private Const EXCEPTION_LOG As String = "exceptions.log"

        Friend Shared Sub WriteLog(ByVal text As String)
            File.AppendAllText(Path.Combine(StubData.WorkFolder, EXCEPTION_LOG), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & TELTANORClass.UserName & " " & text & Environment.NewLine)
        End Sub

        ''' <summary>The exception with its inner exceptions and stack traces.</summary>
        Public Shared Function GetExceptionDetail(ByVal ex As Exception) As String
            Return ex.ToString
        End Function

        ''' <summary>Writes the exception to the log; showMessage also shows its message to the user.</summary>
        Public Shared Sub LogException(ByVal ex As Exception, ByVal showMessage As Boolean)
            WriteLog("EXCEPTION " & GetExceptionDetail(ex))
            If showMessage Then MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Sub

        ''' <summary>The e-mail of the exception to the maker, as a line in the log.</summary>
        Public Shared Sub EmailException(ByVal ex As Exception)
            WriteLog("E-MAIL TO SUPPORT: " & ex.GetType.FullName & ": " & ex.Message)
        End Sub

        ''' <summary>Handler for exceptions on the UI thread: logs the exception and shows its message.</summary>
        Public Shared Sub TELTANORThreadExceptionHandler(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
            LogException(e.Exception, True)
        End Sub

        ''' <summary>Handler for exceptions nothing caught: logs the exception before the program ends.</summary>
        Public Shared Sub TELTANORUnhandledApplicationExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
            Dim ex As Exception = TryCast(e.ExceptionObject, Exception)
            If ex Is Nothing Then
                WriteLog("UNHANDLED " & CStr(e.ExceptionObject))
            Else
                LogException(ex, False)
            End If
        End Sub

    End Class

End Namespace

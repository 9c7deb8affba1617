' Handles an unhandled UI-thread exception by logging it, offering to email it and show its
' details, then asking whether to end the program, while swallowing any error raised along the
' way.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports TELTANORSystem.TELTANORNetBase

Partial Module EntryPoint
#Region "Private Exception Handling Functions"
	Private Sub ThreadExceptionHandler(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
		Try
			Dim ex As Exception = e.Exception
			Dim sDetails As String = TELTANORExceptionManager.GetExceptionDetail(ex)
			Dim sMsg As String = "An exception has occurred in the program. " & ControlChars.CrLf & ControlChars.CrLf & "Would you like to let TELTANOR know about this?" & ControlChars.CrLf & ControlChars.CrLf

            ' Logging happens before any prompt, so the exception is recorded even if the user
            ' declines to send it.
            TELTANORExceptionManager.LogException(ex, False)

            If MsgBox(sMsg, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                TELTANORExceptionManager.EmailException(ex)

                ' The details prompt is offered only after the user agrees to email the exception.
                If MsgBox("Would you like to see the exception information?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    MsgBox("Exception Information:" & ControlChars.CrLf & ControlChars.CrLf & sDetails & ControlChars.CrLf, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly)
                End If
            End If

            ' Answering Yes runs End, which stops the process at once; answering No lets the
            ' program carry on.
            If MsgBox("Would you like to close the program? (Recommended)", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                End
            End If
        Catch exc As Exception
            ' ignore any other errors here, we have a serious problem
        End Try
    End Sub
#End Region
End Module

#Region "Imports"
Imports TELTANORSystem.TELTANORNetBase
#End Region

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    Public Shared Sub LoadSelection(ByVal selectTree As String)

        selTree = selectTree

    End Sub

    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)

    End Sub

    Friend Sub DisplayUserSec(ByVal usersec As String)
        _SSManager.setUsersecString(usersec)

    End Sub

    ''' <summary>
    ''' Handles the Click event of the tlStrpBttnSubmit control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub tlStrpBttnSubmit_Click(sender As Object, e As EventArgs) Handles tlStrpBttnSubmit.Click

        ' The wait cursor doubles as a busy flag, so a click while a report is running is ignored.
        If Cursor = Cursors.WaitCursor Then
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor
            Submit()


        Catch ex As Exception

            MessageBox.Show(Me, ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)


        Finally

            ' Runs even if Submit fails, so the busy flag clears and later clicks still work.
            Cursor = Cursors.Default

        End Try


    End Sub


End Class

' Sets a two-letter prefix from the selected report tree when the control loads, then clears and
' focuses the file name box. The shared Send builds a message from a tree-specific header, eight
' spaces, padded user fields, a sign-on setting, the prompt length and the prompt text. The prompt
' text is the prefix plus file name, read through frmReport.APY485 rather than the current
' instance.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports TELTANORSystem.StrUtils
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations


Public Class ucAPY485

    Private Sub ucAPY485_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any other tree leaves the prefix unchanged.
        Select Case frmReport.selTree.ToUpper()
            Case "APY485", "APY255"
                qtxtPrefix.Text = "AP"
            Case "APYOPC"
                qtxtPrefix.Text = "OP"
        End Select
        ClearField()
    End Sub

    Public Sub ClearField()
        qtxtFileName.Text = ""
        Select Case frmReport.selTree.ToUpper()
            Case "APY485", "APY255"
                qtxtFileName.Text = ""
            Case "APYOPC"
                qtxtFileName.Text = ""
        End Select
        qtxtFileName.Focus()

        Try
            ' Moves the caret past the text; any exception from the selection call is ignored.
            qtxtFileName.Select((qtxtFileName.Text.Length + 1), 1)
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetData() As String
        Dim sReturn As New System.Text.StringBuilder(2000)
        sReturn.Append(frmReport.APY485.qtxtPrefix.Text)
        sReturn.Append(frmReport.APY485.qtxtFileName.Text)

        Return sReturn.ToString()

    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim Header As String = ""
        Select Case frmReport.selTree.ToUpper()
            Case "APY485", "APY255", "APYOPC"
                ' Other trees leave Header empty, so the message then starts with the eight
                ' spaces.
                Header = frmReport.selTree.ToUpper + "ST.!PJSCH.!PACT         "
        End Select

        ' PadLeft only lengthens: "5" becomes "05", while longer values pass unchanged.
        Dim userDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim userSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim userYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim userMgmt As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim Prompts As String = frmReport.APY485.GetData
        Dim vrtPrompts As String = CoreRoutines.GetFixedLengthString(Prompts.Length, 4, "0"c, False)

        msgSend = Header + Space(8) + userDiNo + userSite + userYear + userMgmt + vrtPrompts + Prompts

    End Sub

End Class

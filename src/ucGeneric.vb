' Builds a fixed-width transaction message from a form that has an optional report name and a
' number of data lines set on the command line. At load, the "cmdinfo" argument sets two fields
' that decide which controls are shown and how tall the form is. Send later reads those same
' fields through GetData on the form's GENERIC instance, so the message matches what was
' displayed. The message holds a routing target, user, site and year codes, a sign-on setting, a
' four-character data length and the data itself.
Imports System.Text
Imports QSSSystem.ConstantsAndStructures
Imports QSSSystem.QSSNetBase.CoreRoutines
Imports QSSSystem.QSSNetBase.QSSClass
Imports QSSSystem.QSSNetBase.QSSGlobal
Imports QSSSystem.GUI.Controls

Public Class ucGeneric
    Private _ShowReportComment As Boolean = True
    ''' <summary>
    ''' Number of qtbData/lblData control pairs shown and sent; zero means none, and it is set only
    ''' from "datalines" in cmdinfo.
    ''' </summary>
    Private _Datalines As Integer = 0

    Public Sub ClearField()
        'clear all fields
        qtxtReportName.Clear()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)

        ' Build header segment
        Dim strUserNo As String = UserDiNo.PadLeft(2, "0"c)
        Dim strYear As String = UserYear.PadLeft(2, "0"c)
        Dim strSite As String = UserSite.PadLeft(4, "0"c)

        Dim Target As String = "GenericST.!PJSCH.!PACT        "
        Dim AppHdr As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        If CmdLineDictionary.ContainsKey("target") Then
            Target = CmdLineDictionary("target")
        End If

        'build application data
        Dim appdata As String = frmReport.GENERIC.GetData()

        ' Length of the data block, filled with '0' to four characters; for example, a report name
        ' plus two data lines gives 30 + 100 + 28 = 158.
        Dim DataLen As String = GetFixedLengthString(appdata.Length, 4, "0"c, False)

        ' The target is padded or cut to exactly 30 characters, while the user, site and year
        ' codes are only padded to 2, 4 and 2 characters, never cut.
        msgSend = Target.PadRight(30).Substring(0, 30) + Space(8) + strUserNo + strSite + strYear + AppHdr + DataLen + appdata

    End Sub

    'Return entire transaction application data
    Private Function GetData() As String

        Dim sbIn As New StringBuilder(2000)
        With sbIn
            If _ShowReportComment Then
                .Append(GetFixedLengthString(frmReport.GENERIC.qtxtReportName.Text, 30, " "c, True))   '30
            End If
            If _Datalines > 0 Then
                For i As Integer = 1 To _Datalines
                    Dim qtb As QSSTextBox = CType(grpGroupBox.Controls("qtbData" & String.Format("{0:00}", i)), QSSTextBox)
                    .Append(GetFixedLengthString(qtb.Text, 50, " "c, True))
                Next
            End If
            ' A fixed 28-character trailer of blanks ends every data block.
            .Append(Space(25))
            .Append("   ")
        End With
        Return sbIn.ToString

    End Function

    Private Sub NumericKeyPressCheck(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If
        ' Backspace is allowed again after the digit check above rejected it.
        If Asc(e.KeyChar) = Keys.Back Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucGeneric_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'read cmdline

        If CmdLineDictionary.ContainsKey("cmdinfo") Then
            If CmdLineDictionary("cmdinfo").ToLower.Contains("noreport") Then
                _ShowReportComment = False
            End If

            If CmdLineDictionary("cmdinfo").ToLower.Contains("datalines") Then
                ' Two spaces are appended so the two-character Substring stays in range when
                ' "datalines" ends the text; "datalines05" reads "05", giving 5.
                Dim strCmdInfo As String = CmdLineDictionary("cmdinfo").ToLower & "  "
                _Datalines = CInt(Val(strCmdInfo.Substring(strCmdInfo.IndexOf("datalines") + 9, 2)))
            End If
        End If
        'display changes per cmdline info
        If _ShowReportComment = False Then
            qtxtReportName.Visible = False
            lblReptName.Visible = False
        End If

        If _Datalines > 0 Then
            'Header
            lblDataHeader1.Visible = True
            lblDataHeader2.Visible = True
            'Data entry lines
            For i As Integer = 1 To _Datalines
                Dim qtb As QSSTextBox = CType(grpGroupBox.Controls("qtbData" & String.Format("{0:00}", i)), QSSTextBox)
                qtb.Visible = True
                Dim lbl As Label = CType(grpGroupBox.Controls("lblData" & String.Format("{0:00}", i)), Label)
                lbl.Visible = True
            Next

        End If
        'resize form
        grpGroupBox.Height = 100 + _Datalines * 26
        ' Each data line adds 26 pixels: 5 lines give a group box of 230 and a form of 250.
        Me.Height = grpGroupBox.Height + 20

    End Sub
End Class

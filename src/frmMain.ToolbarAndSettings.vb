' Partial main-form code that reports status on the status strip, copies the selected tree node's
' text, opens reports by code, sets up toolbar and tree icons, and saves and restores window
' geometry and tree styling. SetSelectTree turns an incoming code into the shared selectTree
' field, asks frmReport to load it, then shows that form and always closes the progress display.
' Window size, position and the SettingsTree colour and bold values are queued one by one through
' QSSXDSProxy.AddSettingsUpdate and written by a single UpdateSettings call. ApplySettings reads
' the same window keys back, and SetTreeColors applies the shared tree values to tvFinance.
Imports QSSSystem.GUI.GlobalDialogs
Imports QSSSystem.QSSNetBase
Imports QSSSystem.QSSNetBase.QSSGlobal

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements ITerminator

    ''' <summary>
    ''' Resets both Text and Tag so no earlier message is kept on the label.
    ''' </summary>
    Friend Sub StatusBarClearMsg(ByRef sbrStatusBar As ToolStripStatusLabel)
        sbrStatusBar.Text = ""
        sbrStatusBar.Tag = ""
    End Sub
    ''' <summary>
    ''' Stores the message in Tag as well as Text, so the label keeps a copy that StatusBarClearMsg
    ''' resets.
    ''' </summary>
    Friend Sub StatusBarSetMSG(ByRef sbr As ToolStripStatusLabel, ByVal msgin As String)
        Try

            sbr.Text = msgin
            sbr.Tag = msgin

        Catch ex As Exception
            Stop
        End Try

    End Sub

#Region " Screen Copy and Printing "
    ''' <summary>
    ''' Print the Current Screen
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cmdPrintScreen()
        QSSFormPrinter.PrintForm(Me, True, True)
        ' The status message is set only after PrintForm returns; an exception from PrintForm
        ' skips it.
        StatusBarSetMSG(tslStatus, $"Screen print has been routed to local printer")
    End Sub
#End Region

    ''' <summary>
    ''' Sets only the label text and leaves Tag alone, unlike StatusBarSetMSG.
    ''' </summary>
    Protected Friend Sub DisplayStatus(ByVal message As String)

        Try

            tslStatus.Text = message

        Catch ex As Exception

            Stop 'should not happen
        End Try

    End Sub
    ''' <summary>
    ''' Maps 1 to 4 to Add, Change, Delete and Inspect; any other value leaves the current caption
    ''' as it is.
    ''' </summary>
    Protected Friend Sub SetOption(ByVal Optionin As Integer)

        Try

            Select Case Optionin

                Case 1
                    tspOption.Text = "Add"
                Case 2
                    tspOption.Text = "Change"
                Case 3
                    tspOption.Text = "Delete"
                Case 4
                    tspOption.Text = "Inspect"

            End Select

        Catch ex As Exception
            Stop
        End Try

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        Try
            ' The copy item is enabled only when a node is selected, and its caption then names
            ' that node's text.
            cmsCopyText.Enabled = tvFinance.SelectedNode IsNot Nothing
            If cmsCopyText.Enabled Then
                cmsCopyText.Text = $"Copy '{tvFinance.SelectedNode.Text}' to the clipboard"

            Else

                cmsCopyText.Text = "Copy Text"

            End If

        Catch ex As Exception
            'do nothing

        End Try
    End Sub

    Private Sub cmsCopyText_Click(sender As Object, e As EventArgs) Handles cmsCopyText.Click

        Try

            ' Checks the selection again at click time and does nothing when no node is selected,
            ' before the clipboard is cleared.
            If tvFinance.SelectedNode Is Nothing Then Return
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(tvFinance.SelectedNode.Text)

        Catch ex As Exception

            'do nothing

        End Try
    End Sub

    ''' <summary>
    ''' Accepts a report code in any letter case, because it is upper-cased before matching, and
    ''' stores the lower-case key in the form-level selectTree field. For example, "pcl200" matches
    ''' "PCL200" and sets selectTree to "pcl200". A Nothing argument throws on ToUpper; the
    ''' exception is caught, and Finally still closes the progress display.
    ''' </summary>
    Private Sub SetSelectTree(ByVal SelectedTree As String)


        Try

            'Step B
            Select Case SelectedTree.ToUpper

                Case "BTR100"
                    selectTree = "btr100"
                Case "ZAPEPLN"
                    selectTree = "zapepln"
                Case "PCL100"
                    selectTree = "pcl100"
                Case "PCL200"
                    selectTree = "pcl200"
                Case "PCL300"
                    selectTree = "pcl300"
                Case "PCL400"
                    selectTree = "pcl400"
                Case "PCL500"
                    selectTree = "pcl500"
                Case "PCL510"
                    selectTree = "pcl510"
                Case "FAS070"
                    selectTree = "fas070"
                Case "POR510"
                    selectTree = "por510"
                Case "POR520"
                    selectTree = "por520"
                Case "PCL920"
                    selectTree = "pcl920"
                Case "PC0100"
                    selectTree = "pc0100"
                Case "PV0100"
                    selectTree = "pv0100"
                Case "TN0100"
                    selectTree = "tn0100"
                Case "POR200"
                    selectTree = "por200"
                Case "POR210"
                    selectTree = "por210"
                Case "POX600"
                    selectTree = "pox600"
                Case "POX602"
                    selectTree = "pox602"
                Case "POX700"
                    selectTree = "pox700"
                Case "POX800"
                    selectTree = "pox800"
                Case "POX705"
                    selectTree = "pox705"
                Case "POX805"
                    selectTree = "pox805"
                Case "POX905"
                    selectTree = "pox905"
                Case "POX086"
                    selectTree = "pox086"
                Case "APY250RA"
                    selectTree = "apy250ra"
                Case "FD0110"
                    selectTree = "fd0110"
                Case "APY900"
                    selectTree = "apy900"
                Case "GLIA00"
                    selectTree = "glia00"
                Case "GLD330"
                    selectTree = "gld330"
                Case "RFQ300"
                    selectTree = "rfq300"
                Case "FARSBL"
                    selectTree = "farsbl"
                Case "VE0900"
                    selectTree = "ve0900"
                Case "GLIC00"
                    selectTree = "glic00"
                Case "GLIC55"
                    selectTree = "glic55"
                Case "GENERIC"
                    selectTree = "generic"
                Case "APYBRP"
                    selectTree = "apybrp"
                Case "APYBRPLO"
                    selectTree = "apybrplo"
                Case "WARBRDSC"
                    selectTree = "warbrdsc"
                Case "E542RS"
                    selectTree = "e542rs"
                Case "E542KL"
                    selectTree = "e542kl"
                Case "E542RP"
                    selectTree = "e542rp"
                Case "APY330"
                    selectTree = "apy330"
                Case "APY331"
                    selectTree = "apy331"
                Case "APPV15"
                    selectTree = "appv15"
                Case "APCL00"
                    selectTree = "apcl00"

                Case "AFT100"
                    selectTree = "aft100"

                ' AFTSUB has no key of its own and opens the same aft100 tree as AFT100.
                Case "AFTSUB"
                    selectTree = "aft100"

                Case "ARRISE"
                    selectTree = "arrise"

                Case "TFIMSE"
                    selectTree = "tfimse"

                Case "TGIMSE"
                    selectTree = "tgimse"


                Case "POBORDSC"
                    selectTree = "pobordsc"

                Case "E542SB"
                    selectTree = "e542sb"

                Case "BO0100"
                    selectTree = "bo0100"

                Case "APPV10"
                    selectTree = "APPV10".ToLower

                Case "POBORDCS"
                    selectTree = "POBORDCS".ToLower

                Case "APKE00"
                    selectTree = "APKE00".ToLower

                Case Else

                    ' For an unknown code, a message is shown and the sub returns before frmReport
                    ' is touched. Finally also runs on this Return, so CloseProgress is reached
                    ' twice on this path.
                    DisplayStatus($"{SelectedTree} not available")
                    CloseProgress()

                    Return

            End Select


            ' selectTree has just been set by a matching Case, so the status text shows the code
            ' upper-cased, for example "Loading Report PCL200".
            _frmMain.DisplayStatus($"Loading Report {selectTree.ToUpper}")

            'Step C -- request to LoadSelection
            frmReport.LoadSelection(selectTree)
            ' LoadSelection runs before Show, so the form loads the selected tree before it
            ' appears.
            frmReport.Show()

            _frmMain.DisplayStatus("")

        Catch ex As Exception
            'do nothing

        Finally

            CloseProgress()

        End Try

    End Sub

#Region " Toolbar "

    Private Sub SetupToolbar()

        ' The form icon and both toolbar images come from the same GetQSSIcon lookup, converted to
        ' bitmaps for the buttons.
        Icon = GetQSSIcon("icoQSSJOBMENU24")
        tlStrpBttnSelect.Image = GetQSSIcon("icoCHARTOFACCOUNTS24").ToBitmap
        tlStrpBttnSelect.ToolTipText = "Select Form [F2]"

        tlStrpBttnClose.Image = GetQSSIcon("icoEXITS24").ToBitmap
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"

    End Sub
#End Region

    Private Sub SetUpOtherIcons()

        With imgTree.Images

            ' Each image is added under a string key, so tree nodes can refer to it by that key
            ' once tvFinance uses this list.
            .Add("DOCLOCKED", GetQSSIcon("icoDOCLOCKED16").ToBitmap)
            .Add("DOCNOACCESS", GetQSSIcon("icoDOCNOACCESS16").ToBitmap)
            .Add("DOCOPTIONS", GetQSSIcon("icoDOCOPTIONS16").ToBitmap)
            .Add("DOCRIGHTGREEN", GetQSSIcon("icoDOCRIGHTGREEN16").ToBitmap)
            .Add("FOLDERCLOSED", GetQSSIcon("icoFOLDERCLOSED16").ToBitmap)
            .Add("FOLDERMOVETO", GetQSSIcon("icoFOLDERMOVETO16").ToBitmap)

            tvFinance.ImageList = imgTree

        End With

    End Sub

    Private Sub ClearDisplay()
    End Sub
    Private Sub Toggle()
    End Sub

#Region " Settings File Update "

    Protected Friend Sub SaveSettings()

        ' When the flag is set, only this one update is queued and flushed, and none of the
        ' geometry or colour values below are saved.
        If booClearSettingsOnExit Then

            QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            QSSXDSProxy.UpdateSettings()
            Return

        End If

        Dim sValue As String

        ' Height and Width are numbers put into a String by implicit conversion, while the
        ' location values use ToString explicitly.
        sValue = Height
        ' Only this first queued update passes True as its last argument, and every later one
        ' passes False. Nothing is written until UpdateSettings runs at the end.
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-HEIGHT", sValue, "main form - HEIGHT", True)

        sValue = Width
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-WIDTH", sValue, "main form - WIDTH", False)

        'Main Form - Current/Last location

        sValue = Location.Y.ToString
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-TOP", sValue, "main form - Top", False)

        sValue = Location.X.ToString
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-LEFT", sValue, "main form - Left", False)

        'Tree Forecolor/Backcolor

        sValue = SettingsTreeForeColor.ToArgb.ToString
        ' Colours are stored as their ARGB integer in text form, for example white as "-1".
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "MainTreeForeColor", sValue, "MainTreeForeColor", False)

        sValue = SettingsTreeBackColor.ToArgb.ToString
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "MainTreeBackColor", sValue, "MainTreeBackColor", False)

        sValue = SettingsTreeBold.ToString
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "MainTreeBold", sValue, "MainTreeBold", False)

        QSSXDSProxy.UpdateSettings()

    End Sub
#End Region

#Region " Settings File - Applied "

    Friend Sub ApplySettings()
        Dim disWidth, disHeight, cntrL, cntrT, iWidth, iHeight As Integer


        Try

            'using system allowed size
            disWidth = My.Computer.Screen.WorkingArea.Left
            disHeight = My.Computer.Screen.WorkingArea.Top
            cntrL = My.Computer.Screen.WorkingArea.Width
            cntrT = My.Computer.Screen.WorkingArea.Height

            'display size -- when we launched last time!
            iWidth = QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-LEFT", 0)
            iHeight = QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-TOP", 0)

            Dim fWidth As Integer = QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-WIDTH", 818)
            Dim fHeight As Integer = QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-HEIGHT", 597)

            'do not "bottom out" the display -- validate that it can be displayed
            If iWidth < disWidth Then iWidth = disWidth
            ' The saved position is first raised to the working area's top-left corner, then the
            ' size is clamped between the working area and MinimumSize.
            If iHeight < disHeight Then iHeight = disHeight

            'do not "max out" the display -- validate that it can be displayed
            If fWidth > cntrL Then fWidth = cntrL
            If fWidth < MinimumSize.Width Then fWidth = MinimumSize.Width

            If fHeight > cntrT Then fHeight = cntrT
            If fHeight < MinimumSize.Height Then fHeight = MinimumSize.Height

            ' If the window would run past the right or bottom edge, it is moved back. Example:
            ' area 0,0 and 1920 by 1040, with saved left 1500 and width 818, gives 1500 + 818 =
            ' 2318 > 1920, so left becomes 1920 - 818 = 1102.
            If iWidth + fWidth > disWidth + cntrL Then iWidth = disWidth + cntrL - fWidth
            If iHeight + fHeight > disHeight + cntrT Then iHeight = disHeight + cntrT - fHeight

            Location = New Point(iWidth, iHeight)
            ' Location is set before Size, and both use the values clamped above.
            Size = New Size(fWidth, fHeight)


            'common user ending location
            QSSXDSProxy.SettingValue("GENERAL", "DEFAULTTAB", 0)

        Catch ex As Exception

            'no big deal

        End Try

    End Sub
    ''' <summary>
    ''' Ends the process with exit code 0 whatever the sender or reason, so the form's Closing and
    ''' Closed handlers do not run.
    ''' </summary>
    Public Sub TerminateApplication(sender As Object, reason As String) Implements ITerminator.TerminateApplication

        Environment.Exit(0)

    End Sub
#End Region

#Region " toolbar handles "
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' This menu item closes the form instead of opening anything, just like the toolbar close
        ' button.
        Close()
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClose.Click
        Close()
    End Sub
    Private Sub AboutQSSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutTELTANORToolStripMenuItem.Click
        QSSAbout.LaunchAbout()
    End Sub
    Private Sub tsmMainTreeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMainTreeColor.Click
        ' Shows preferences modally, so code after this line waits until the dialog closes.
        frmPreferences.ShowDialog()
    End Sub
#End Region

    Public Sub SetTreeColors()

        Try

            With tvFinance

                .BackColor = SettingsTreeBackColor
                .ForeColor = SettingsTreeForeColor

                If SettingsTreeBold Then

                    ' The new font keeps the family and size but takes only the given style, so
                    ' any other style on the current font, such as italic, is dropped.
                    .Font = New Font(.Font, FontStyle.Bold)

                Else

                    .Font = New Font(.Font, FontStyle.Regular)

                End If

            End With

        Catch ex As Exception

            'do nothing
        End Try

    End Sub

End Class

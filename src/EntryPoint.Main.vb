' Runs the application's start-up and then picks the one form that owns the message loop. It hooks
' the global exception handlers and builds the command-line dictionary, either from the parsed
' arguments or from resource defaults. It then registers the main form and callbacks, sets up
' communications, and loads settings, user security, dates and master files. Two busy-wait loops
' hold start-up until the module-level flags __SettingsReceived and _ReadyToShowForm become True.
' The program name, taken from "input-file" or from an InputBox when simulating, then chooses
' which form is passed to Application.Run.
Imports System.IO
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.qssnetbase
Imports TELTANORSystem.qssnetbase.TELTANORExceptionManager
Imports TELTANORSystem.reports.QSSCClassInstanc
Imports TELTANORSystem.reports.TELTANORPrint

Partial Module EntryPoint

    <STAThread>
    Public Sub main(ByVal cmdArgs As String())
        ' Both handlers are attached before anything else, so an exception thrown at any later
        ' start-up step reaches the exception manager.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf TELTANORExceptionManager.TELTANORUnhandledApplicationExceptionHandler
        AddHandler Application.ThreadException, AddressOf TELTANORExceptionManager.TELTANORThreadExceptionHandler

        If System.Diagnostics.Debugger.IsAttached() = True Then
            ' This prompt appears only under a debugger and suggests "UTRSP". Cancelling returns
            ' an empty string, which leaves booSimulateProgram False and keeps the normal flow.
            programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to show the regular tree)", "", "UTRSP").ToLower
            booSimulateProgram = programToSim.Trim.ToUpper <> ""
        End If

        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Initializing...", 10, True, False, 0)

        If cmdArgs.Length > 0 Then
            ' The arguments are rejoined with single spaces before parsing, so the shell's
            ' original argument boundaries are not kept.
            If TELTANORCommandLineParser.ParseCmdLineString(String.Join(" ", cmdArgs)) = True Then
                TELTANORGlobal.CmdLineDictionary = TELTANORCommandLineParser.GetCmdLineKeyPairs
                ' The description is rebuilt only when both keys exist and launchtype is "g" in
                ' any letter case.
                If TELTANORGlobal.CmdLineDictionary.ContainsKey("launchtype") And TELTANORGlobal.CmdLineDictionary.ContainsKey("desc") Then
                    If TELTANORGlobal.CmdLineDictionary.Item("launchtype").ToLower = "g" Then
                        Try
                            ' The old entry is removed first so that the Add below does not fail
                            ' on a duplicate key. If the Substring call throws, the empty Catch
                            ' leaves "desc" absent from the dictionary.
                            TELTANORGlobal.CmdLineDictionary.Remove("desc")
                            ' Takes the text after "desc=" up to the next comma, e.g.
                            ' "launchtype=g desc=Month end,x=1" gives "Month end". If no comma
                            ' follows, the text runs to the end of the arguments.
                            Dim joinedArgs As String = String.Join(" ", cmdArgs)
                            ' The 5 skips the five characters of "desc=". For example, "desc=" at
                            ' index 13 makes the text start at index 18.
                            Dim descStart As Integer = joinedArgs.IndexOf("desc=") + 5
                            ' The comma search starts at "desc=" itself, so commas earlier in the
                            ' arguments are ignored.
                            Dim descEnd As Integer = joinedArgs.IndexOf(",", joinedArgs.IndexOf("desc="))
                            If descEnd < 0 Then descEnd = joinedArgs.Length
                            TELTANORGlobal.CmdLineDictionary.Add("desc", joinedArgs.Substring(descStart, descEnd - descStart))
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If

        Else
            ' With no arguments, every key read later is seeded here. PORT and SID come from
            ' string resources, and an empty "input-file" later routes to the main form.
            TELTANORGlobal.CmdLineDictionary.Add("PORT", TELTANORGlobal.GetTELTANORStringRes("PORT"))
            TELTANORGlobal.CmdLineDictionary.Add("SID", TELTANORGlobal.GetTELTANORStringRes("SID"))
            TELTANORGlobal.CmdLineDictionary.Add("input-file", "")
            TELTANORGlobal.CmdLineDictionary.Add("group", "")
            TELTANORGlobal.CmdLineDictionary.Add("modid", "")
            TELTANORGlobal.CmdLineDictionary.Add("launchtype", "")
            TELTANORGlobal.CmdLineDictionary.Add("modopt", "")
            TELTANORGlobal.CmdLineDictionary.Add("target", "")
            TELTANORGlobal.CmdLineDictionary.Add("input-file-orig", "")
            TELTANORGlobal.CmdLineDictionary.Add("desc", "")

        End If

        ' The main form and the callbacks are registered before TELTANORStartUp runs.
        TELTANORClass.RegisterMainForm(_frmMain)
        TELTANORGlobal.RegisterTerminator(_frmMain)
        TELTANORGlobal.RegisterSocketCallBack(_SocketCallBack)
        TELTANORGlobal.RegisterXDSCallBack(_XDSCallBack)
        TELTANORGlobal.RegisterClientServerStatusCallBack(_ServerStatusCallBack)

        ' The name is set after the first ShowProgress call, which still read the previous
        ' ApplicationFriendlyName.
        TELTANORGlobal.ApplicationFriendlyName = "TalnoLio"
        TELTANORGlobal.UpdateProgressIcon(TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24"))

        TELTANORStartup.TELTANORStartUp(False, TELTANORControlCenterCommands.NotInitialized, -1)

        TELTANORStartup.SetupQCC()

        ' The status line is added only if some form is already open.
        If System.Windows.Forms.Application.OpenForms.Count > 0 Then
            TELTANORGlobal.AddStatus(1, "Setup communication to TELTANORControlCenter")
        End If

        With _TaskInformation
            .Task_App = "GLD"
            .Task_Module = "GLD"
            .Task_Task = "GENERAL"
        End With

        ' The names "QFINANCE" and "RPTFIN" here match those passed to GetSettings below.
        _QStartup.SetupComms(_TaskInformation, "QFINANCE", "RPTFIN")
        Application.DoEvents()

        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Requesting settings to XDS..", 20, True, False, 0)
        booInitializing = True
        Application.DoEvents()


        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Waiting for settings..", 40, True, False, 0)

        TELTANORStartup.GetSettings(TELTANORClass.UserName, "QFINANCE", "RPTFIN", "GENERAL", "", False, False)

        ' The loop pumps messages until __SettingsReceived is True. It has no timeout, so start-up
        ' stays here if the flag is never set.
        While __SettingsReceived = False
            Application.DoEvents()
        End While
        Application.DoEvents()

        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received Settings..", 50, True, False, 0)

        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Requesting UserSec from XDS..", 60, True, False, 0)

        GetUserSecurity()


        Application.DoEvents()

        TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received User Security. Setting up main form..", 70, True, False, 0)

        ' The socket proxy comes from TELTANORStartup after start-up and gets the same task
        ' information that was given to SetupComms.
        _MySocketProxy = TELTANORStartup.ClientSocket

        _MySocketProxy.TaskInfo = _TaskInformation

        ' Outside a debugger, only the listed user names connected to one of the listed servers
        ' get the program prompt.
        If Debugger.IsAttached() = False Then
            If TELTANORClass.UserName.Trim = "USER01" Or TELTANORClass.UserName.Trim = "USER02" Then
                If _MySocketProxy.Server = "server1.example" Or _MySocketProxy.Server = "server2.example" Or _MySocketProxy.Server = "server3.example" Or _MySocketProxy.Server = "server4.example" Then
                    ' This input is lower-cased to match a case below. Anything else opens the
                    ' main menu.
                    programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to run the selected program)", "", "").ToLower
                    booSimulateProgram = programToSim.Trim <> ""

                End If
            End If
        End If

        ' __IsQDBI is True only when the server data type is exactly "QDBI".
        __IsQDBI = (_MySocketProxy.ServerDataType = "QDBI")

        GetAppDates()

        LoadMasterFiles()

        ' This second wait needs _ReadyToShowForm to become True before any form is chosen.
        While _ReadyToShowForm = False
            Application.DoEvents()
        End While

        Dim inputFileParam As String = ""
        If TELTANORGlobal.CmdLineDictionary IsNot Nothing AndAlso TELTANORGlobal.CmdLineDictionary.ContainsKey("input-file") Then
            ' The value is lower-cased so it can match the lower-case Case labels below.
            inputFileParam = TELTANORGlobal.CmdLineDictionary("input-file").ToLower
        End If

        If booSimulateProgram = True Then
            ' A simulated choice takes priority over any "input-file" from the command line.
            inputFileParam = programToSim
        End If

        'start connection to WebAPI server for clsacct and openacct
        Try
            ' Only the two account-close programs need the REST base URL. If
            ' InitializeRestClientBaseUrl returns False, main returns without running any form.
            ' Exceptions here are swallowed and the dispatch still goes ahead.
            If inputFileParam = "clsacct" OrElse inputFileParam = "openacct" Then
                TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName,
                        "Starting connect to WebAPI Server", 1, True, False, 0)

                If Not InitializeRestClientBaseUrl() Then
                    Exit Sub
                End If

                TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName,
                                        "Starting connect to WebAPI Server", 100, True, False, 0)
            End If
        Catch ex As Exception
        End Try

        ' The program name selects the form that Application.Run keeps open until it closes.
        Select Case inputFileParam

            Case ""
                ' An empty name, which is the default when there are no arguments, opens the main
                ' menu form.
                Application.Run(_frmMain)

            Case "acn010"
                Try
                    ' In each branch the progress window is closed before the form runs. A failure
                    ' only shows a message, and the branch carries on.
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    ' Security is fetched for this program name, and any error from that call is
                    ' ignored.
                    GetUsersecByPrgin(inputFileParam)
                Catch ex As Exception
                End Try

                Try
                    Application.Run(frmACN010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmacn010")
                End Try

            ' Both names run frmAcctClose, and LoadSelection receives which of the two was
            ' requested.
            Case "clsacct", "openacct"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    GetUsersecByPrgin(inputFileParam)
                Catch ex As Exception
                End Try
                Try
                    ' Security for the "OPENACCT" task is retrieved for both clsacct and openacct.
                    QSSXDSProxy.SecurityRetrieveForTask(
                        "QFINANCE",
                        "NETReportsFin",
                        "OPENACCT")

                    If QSSXDSProxy.SecurityRetrieveEnabledFlag(
                        "QFINANCE",
                        "NETReportsFin",
                        "OPENACCT") = "Y" Then
                    End If

                Catch ex As Exception
                End Try
                Try
                    ' LoadSelection is called before Application.Run, so the selection is set
                    ' before the form is shown.
                    frmAcctClose.LoadSelection(inputFileParam)
                    Application.Run(frmAcctClose)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmAcctClose")
                End Try

            Case "premnt"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    GetUsersecByPrgin(inputFileParam)
                Catch ex As Exception
                End Try
                Try
                    Application.Run(frmPREMNT)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmPREMNT")
                End Try

                ' making sure these go into the actual report and not somewhere else
            Case "apy250ra", "apy900", "btr100", "zapepln", "pcl100", "pcl200", "pcl300", "pcl400", "pcl500", "pcl510", "por510", "por520", "pcl920", "pv0100", "pc0100", "tn0100", "fas070", "por200", "por210", "pox600", "pox602", "pox700", "pox800", "pox086",
                    "glia00", "gld330", "farsbl", "ve0900", "glic55", "glic00", "fd0110", "generic", "rfq300", "apybrp", "apybrplo",
                    "warbrdsc", "e542rs", "e542kl", "e542rp", "e542sb", "apy330", "apy331", "appv15", "aft100", "arrise",
                    "arxgtrse", "tfimse", "arigtrse", "tgimse", "ardgtrse", "pobordsc",
                    "apcl00", "bo0100", "appv10", "pqu010", "pqu020", "pmtest", "eomfinlu", "acn100", "acn200", "pox705", "pox805", "pox905", "pobordcs", "sft100", "cbt100", "apfloat", "rqr930", "poxext", "apvsub",
                    "pobordou", "warbrdou", "apy250ou", "apy250lh", "apke00", "gldaftmn", "utrcoa", "utrsp", "utrpy", "poc100", "ve0322", "gldsb45n", "apyupd", "apy105", "apy485", "apy255", "apyopc", "vld100", "vldupd", "glxprt", "baxprt", "pyxprt", "vexprt", "apyudi", "vldudi", "operpt", "opeupd", "dc0300", "apbvcm"

                Try

                    ' Three names are mapped to other selections before loading. For example,
                    ' "arxgtrse" loads "arrise", and GetUsersecByPrgin also receives "arrise".
                    If inputFileParam = "arxgtrse" Then
                        inputFileParam = "arrise"
                    ElseIf inputFileParam = "arigtrse" Then
                        inputFileParam = "tfimse"
                    ElseIf inputFileParam = "ardgtrse" Then
                        inputFileParam = "tgimse"
                    End If

                    ' If LoadSelection throws, a message is shown, but frmReport is still run
                    ' below.
                    frmReport.LoadSelection(inputFileParam)
                Catch ex As Exception
                    MsgBox("problem setting up frmreport")
                End Try

                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    ' The command-line flag is set before security is fetched and before the
                    ' report form runs.
                    __StartedFromCommandLine = True
                    GetUsersecByPrgin(inputFileParam)
                    Application.Run(frmReport)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmreport")
                End Try

            Case Else
                ' Any name not listed above falls back to the main menu form.
                Application.Run(_frmMain)

        End Select

    End Sub

End Module

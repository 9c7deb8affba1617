' This partial form class drives the main window's lifecycle and builds the tree of finance
' reports and processes the user can launch. On load it enables visual styles, starts the clock
' timer, fills the tree, toolbar and icons, and subscribes to progress callbacks. It then applies
' saved settings, restores the window's location and size, and runs two security lookups. On
' closing it saves location and settings and stops the timer, and FormClosed ends the process. A
' double-click on a tree node, or the Select button or menu item, passes the node's Tag string to
' SetSelectTree, so the Tag, not the visible text, identifies what runs. Status-bar progress is
' driven by event subscriptions on _ServerStatusCallBack that move through a start, progress,
' close cycle and then re-arm for the next run.
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy
Imports TELTANORSystem.TELTANORNetDBProxy.QSSDBProxy
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements TELTANORSystem.TELTANORNetBase.ITerminator

#Region "Form Events"

    ''' <summary>
    ''' The End in Finally stops the process even when TELTANORCloseQCC throws, and the Catch keeps
    ''' that error from being shown on the way out.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            TELTANORCloseQCC()
        Catch ex As Exception
            ' 01/11/2012, 81037 take an error free solution
        Finally
            End
        End Try

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Saving happens in FormClosing, while the form still has its final bounds, and uses the
        ' same frmMainLocSize that SetupFormLocSize reads during Load.
        _frmMain.DisplayStatus("SavingSettings ...")
        SaveFormLocSize(Me, frmMainLocSize)
        SaveSettings()
        _frmMain.DisplayStatus("Closing ...")
        ' Stopping the timer keeps tmrStatus_Tick from rewriting the status labels while the form
        ' is shutting down.
        Me.tmrStatus.Enabled = False

    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Application.EnableVisualStyles()
        CloseProgress()

        ' The timer is enabled and UpdateDateTimeInfo is also called once directly, so the date,
        ' time and user labels are filled before the first tick.
        Me.tmrStatus.Enabled = True
        UpdateDateTimeInfo()
        ' SetupFinanceTree makes its own security calls to decide which optional nodes to add, so
        ' the tree reflects the user's access as it stands at load time.
        SetupFinanceTree()
        SetupToolbar()
        SetUpOtherIcons()
        ClearDisplay()
        ' Only StartProgress is subscribed here; StartProgressInStatusBar attaches the remaining
        ' progress handlers when a run begins.
        RegisterEventDelegates()
        SetTreeColors()
        ' Settings are applied before SetupFormLocSize restores the saved location and size.
        ApplySettings()

        ' Initialize the form location and size
        SetupFormLocSize(Me, frmMainLocSize, False)

        GetAPDCTLSecurity()
        GetBCUPDTSecurity()

    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' The caption is rebuilt on every resize; its middle part joins the district number and
        ' name, so "12" and "North" give "12 - North".
        SetupFormCaption(Me, _
                         ApplicationFriendlyName, _
                         UserDiNo & " - " & UserDiName, _
                         "TELTANOR/OASIS")

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub mnuShowStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowStatus("TELTANOR Net Finance Reports")
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' DoEvents lets pending window messages be processed before the status text and
            ' progress display are shown.
            Application.DoEvents()
            _frmMain.DisplayStatus("Invoking search by Last Name")
            ShowProgress(ApplicationFriendlyName, "Invoking search by Last Name", 26, True, False, 0)
        End If
    End Sub

    Private Sub tsmShowHidePanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' This handler and tsbShowHide_Click both call Toggle, so the menu item and the toolbar
        ' button behave the same.
        Call Toggle()

    End Sub

    Private Sub tmrStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick

        ' Each tick refreshes the date, the time and the year/district/site label.
        Call UpdateDateTimeInfo()

    End Sub

    Private Sub tsbShowHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call Toggle()

    End Sub

#End Region

#Region "ApplicationRoutines"

    Private Sub GetProgramOptions()

        Dim sType As String

        ' GetProgramOption returns a string in which "-1" marks a lookup error and a blank first
        ' character means no option is set. The Length check guards the Substring(0, 1) calls,
        ' which would throw on an empty string.
        sType = GetProgramOption("00", "ARSCTL")
        If sType.Length > 0 Then
            If sType = "-1" Then
                ' Error occured geting value.
            Else
                ' Trim turns a single space into "", so a leading blank counts as no option.
                If sType.Substring(0, 1).Trim = "" Then
                    ' No program option found
                Else
                    ' The Mid statement overwrites the first character in place, so "1AB" becomes
                    ' "5AB"; any other first character leaves sType unchanged.
                    If sType.Substring(0, 1) = "1" Then
                        Mid(sType, 1, 1) = "5"
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub SetUpSecurity()

        ' The module is requested before it is retrieved, and only then is the ARS010 task
        ' retrieved, so the later flag and option calls act on loaded security data.
        SecurityRequestForModule("QFINANCE", "NETReportsFin")
        SecurityRetrieveForModule("QFINANCE", "NETReportsFin")
        SecurityRetrieveForTask("QFINANCE", "NETReportsFin", "ARS010")

        ' To Check Deny Access
        If SecurityRetrieveEnabledFlag("QFINANCE", "NETReportsFin", "ARS010") = "Y" Then
        End If
        If SecurityRetrieveEnabledFlag("QFINANCE", "NETReportsFin", "ARS011") = "Y" Then
        End If
        If SecurityRetrieveEnabledFlag("QFINANCE", "NETReportsFin", "ARS020") = "Y" Then
        End If
        If SecurityRetrieveEnabledFlag("QFINANCE", "NETReportsFin", "ARS021") = "Y" Then
        End If

        SecurityRetrieveTask_Option("QFINANCE", "NETReportsFin", "ARS010", 1, 1, False)
        ' Use to Check Option Level

    End Sub

    Private Sub UpdateDateTimeInfo()

        Dim sInfo As String

        Me.tslDate.Text = Now().ToShortDateString
        Me.tslTime.Text = Now().ToShortTimeString

        ' With UserDiNo "12" and UserSite "3", the label reads "Yr: <year> Dist: 12 Site: 3".
        sInfo = "Yr: " & UserYear & " Dist: " & UserDiNo & " Site: " & UserSite
        Me.tslInfo.Text = sInfo

    End Sub

#End Region

#Region "Progress routines"

    Private Sub RegisterEventDelegates()

        ' Progress handling is a three-state cycle: StartProgress attaches Progress, the first
        ' Progress attaches CloseProgress, and CloseProgress detaches both and re-attaches
        ' StartProgress.
        AddHandler _ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar

    End Sub

    Private Sub UpdateProgressinStatusBar(ByVal sender As Object, ByVal progress As Integer, ByVal MSG As String)
        ' This runs on every Progress event; removing before adding keeps exactly one
        ' CloseProgress subscription, where adding alone would stack a new handler with each
        ' update.
        RemoveHandler _ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
        AddHandler _ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
        ' The reported value goes straight to the status-bar progress control with no range check.
        tspStatus.Value = progress
    End Sub

    Private Sub StartProgressInStatusBar(ByVal sender As Object)
        ' Detaching StartProgress means a second start signal during a run cannot attach
        ' UpdateProgressinStatusBar twice.
        RemoveHandler _ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar
        AddHandler _ServerStatusCallBack.Progress, AddressOf UpdateProgressinStatusBar
        tspStatus.Visible = True
    End Sub

    Private Sub CloseProgressInStatusBar(ByVal sender As Object)
        ' This returns the subscriptions to the state RegisterEventDelegates sets up, so the next
        ' StartProgress begins a fresh cycle.
        RemoveHandler _ServerStatusCallBack.Progress, AddressOf UpdateProgressinStatusBar
        RemoveHandler _ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
        AddHandler _ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar
        ' The progress control is hidden until the next StartProgress makes it visible again.
        tspStatus.Visible = False
    End Sub

#End Region

#Region "Form Routines"

    Private Sub SetupFinanceTree()

        Dim sValue As String
        Dim tnFinance As TreeNode

        ' Every node uses image index 5 for its selected image; the root uses 4 as its normal
        ' image and each child uses 2. The root has no Tag, so it never triggers SetSelectTree.
        tnFinance = tvFinance.Nodes.Add("Root", "Reports", 4, 5)

        sValue = "Reverse Budget Transfers  ( BTR100 )"
        ' Each child's Tag carries the code passed to SetSelectTree. The casing differs between
        ' entries ("zapepln", "PCL300") and is passed through unchanged.
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "BTR100"

        sValue = "Request Additional Detailed Warrant Registers ( APY250 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APY250RA"

        sValue = "Accounts Payable Sampling Report ( APY900 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APY900"

        sValue = "Reverse Budget Transfers  ( BTR100 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "BTR100"

        sValue = "Fixed Assets Report  ( FAS070 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "FAS070"

        sValue = "Chart of Accounts Report (FD0110)"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "FD0110"

        sValue = "Zap Epylon Transaction ( ZAPEPLN )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "zapepln"

        sValue = "Estimated Payables Transactions  ( PCL100 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "pcl100"

        sValue = "Estimated Payables Payment Transactions  ( PCL200 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "pcl200"

        GetPCL300SBSecurity()
        sValue = "Open Payables  ( PCL300 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "PCL300"

        sValue = "Payables History  ( PCL400 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "PCL400"

        sValue = "Payables Financial Report  ( PCL500 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "PCL500"

        sValue = "Payables Reconciliation Report  ( PCL510 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "PCL510"

        sValue = "PO Rollover Report/Update  ( POR510 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POR510"

        sValue = "PO to Liabilities Report/Update  ( POR520 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POR520"

        sValue = "Close Out Open Purchase Orders  ( PCL920 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "PCL920"

        sValue = "PCard Transactions  ( PC0100 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "pc0100"

        sValue = "Pay Voucher Transactions  ( PV0100 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "pv0100"

        sValue = "Duplicate Vendor Tax-ID Report  ( TN0100 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "tn0100"

        sValue = "Commodity Purchasing Report  ( POR200 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POR200"

        sValue = "Buyer Activity Report  ( POR210 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POR210"

        sValue = "Purchase Order Board Report  ( POX600 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX600"

        sValue = "Purchase Order Board Report  ( POX602 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX602"

        sValue = "Print Purchase Order Change Details  ( POX700 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX700"

        sValue = "Print Purchase Order Change Orders  ( POX800 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX800"

        sValue = "Re-Print PO Change Orders - Detail Format (POX705)"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX705"

        sValue = "Re-Print PO Change Orders - PO Format (POX805)"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX805"

        sValue = "Re-Print Purchase Orders (POX905)"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX905"

        sValue = "Year-End Requisition Cancellation  ( POX086 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POX086"

        sValue = "Interest Allocation Transfer  ( GLIA00 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "GLIA00"

        sValue = "Daily Cash Balances ( GLD330 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "GLD330"

        sValue = "Print Request For Quote Forms ( RFQ300 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "RFQ300"

        sValue = "Budget Revision Report ( FARSBL )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "FARSBL"

        sValue = "Sync Employee Vendors with HR Data ( VE0900 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "VE0900"

        sValue = "Indirect Costs Processing ( GLIC00 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "GLIC00"

        sValue = "Indirect Cost Rules Report ( GLIC55 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "GLIC55"

        sValue = "Generic Report/Process ( GENERIC )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "Generic"

        sValue = "Accounts Payable Board Report ( APYBRP )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APYBRP"

        sValue = "Accounts Payable Board Report ( APYBRPLO )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APYBRPLO"

        sValue = "APY Warrant Register Board Report ( WARBRDSC )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "WARBRDSC"

        sValue = "Reset DE 542 Reporting dates and amounts ( E542RS )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "E542RS"

        sValue = "Load DE 542 Work File ( E542KL )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "E542KL"

        sValue = "Request DE 542 Report ( E542RP )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "E542RP"

        sValue = "Request Load ePayable Bank Recon File ( APY330 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APY330"

        sValue = "Request Load ePayable Bank Recon File ( APY331 )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APY331"

        ' Each optional node follows the same pattern: the Get...Security call runs first, and the
        ' node is added only if the matching Allow_Access flag is then true.
        GetAPPV10Security()
        If APPV10.Allow_Access Then
            sValue = "Import PV Payment Records ( APPV15 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APPV15"
        End If

        GetAPCL10Security()
        If APCL10.Allow_Access Then
            sValue = "Import payments as liabilities ( APCL00 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APCL00"
        End If

        GetAFTSUBSecurity()
        If AFTSUB.Allow_Access Then
            sValue = "Auditor's Fund Transfer Report ( AFTSUB/AFT100 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "AFT100"
        End If

        GetARRISESecurity()

        sValue = "Process External Graphics AR Data ( ARRISE )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "ARRISE"

        GetTFIMSESecurity()
        sValue = "Process Internal Graphics AR Data ( TFIMSE )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "TFIMSE"

        GetTGIMSESecurity()
        sValue = "Process District Graphics AR Data ( TGIMSE )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "TGIMSE"


        sValue = "PO Board Report for SC-COE ( POBORDSC )"
        tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POBORDSC"

        GetE542SBSecurity()

        If E542SB.Allow_Access Then
            sValue = "AP payments flagged for 1099 reporting ( E542SB )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "E542SB"
        End If

        GetBO0100Security()
        If BO0100.Allow_Access Then
            sValue = "Request Budget Control Status Report ( BO0100 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "BO0100"
        End If

        ' The APPV10 flag gates two nodes, the APPV15 node above and this APPV10 node, and
        ' GetAPPV10Security is called again before this second check.
        GetAPPV10Security()
        If APPV10.Allow_Access Then
            sValue = "Import PV Payment Records ( APPV10 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APPV10"
        End If

        GetPOBSUBSecurity()
        If POBSUB.Allow_Access Then
            sValue = "Request Purchase Order Board Report ( POBORDCS )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "POBORDCS"
        End If

        GetAPKE00Security()
        If APKE00.Allow_Access Then
            sValue = "Import SMS and Food Service Transactions ( APKE00 )"
            tnFinance.Nodes.Add("Child", sValue, 2, 5).Tag = "APKE00"
        End If

        ' ExpandAll shows every child at load, so the user does not have to open the root.
        tvFinance.ExpandAll()
    End Sub

    Private Sub tvFinance_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvFinance.NodeMouseDoubleClick

        ' Nodes without a Tag, such as the root, are ignored, so a double-click on "Reports" does
        ' nothing.
        If e.Node.Tag IsNot Nothing Then
            SetSelectTree(e.Node.Tag.ToString)
        End If
    End Sub


    Private Sub SelectMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnSelect.Click, SelectFormToolStripMenuItem.Click
        ' AndAlso short-circuits, so no Tag is read when nothing is selected, and the root's
        ' missing Tag stops the call in the same way as the double-click handler.
        If tvFinance.SelectedNode IsNot Nothing AndAlso tvFinance.SelectedNode.Tag IsNot Nothing Then
            SetSelectTree(tvFinance.SelectedNode.Tag.ToString)
        End If
    End Sub

#End Region

End Class

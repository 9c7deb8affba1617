' Menu and toolbar handlers for the report form: retrieving presets for the selected report code,
' clearing, submitting, printing and closing. Retrieval matches selTree, uppercased, to a
' per-report routine, and several codes share one routine. Submit treats the wait cursor as a busy
' flag, and any exception it raises is shown through DisplayMsg instead of leaving the handler.
' Closing sets the shared _FormIsClosing flag before Close is called.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetDatabases
Imports TELTANORSystem.QSSNETShared

Partial Public Class frmReport
    Inherits Form

#Region "Event Handlers"
    ''' <summary>
    ''' The menu item and the toolbar button both use this one path, so any change to the dispatch
    ''' below affects both.
    ''' </summary>
    Private Sub RetrievePresetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetrievePresetsToolStripMenuItem.Click, tlStrpBttnRetrieve.Click

        ' Clears the message left by the previous action so that only messages from this retrieval
        ' are shown.
        DisplayMsg("")

        ' Uppercasing makes the match case-insensitive: for example, "apy255" becomes "APY255" and
        ' runs RetrieveAPY485. A code that matches no Case does nothing, but the form is still
        ' reactivated below.
        Select Case selTree.ToUpper
            Case "BTR100"
                RetrieveBTR100()
            Case "ZAPEPLN"
                RetrieveZAPEPLN()
            Case "PCL100" 'Requires product detail
                RetrievePCL100()
            Case "PCL200" 'Requires product detail
                RetrievePCL200()
            Case "PCL300" 'Requires product detail
                RetrievePCL300()
            Case "PCL400" 'Requires product detail
                RetrievePCL400()
            Case "PCL500" 'Requires product detail
                RetrievePCL500()
            Case "PCL510" 'Requires product detail
                RetrievePCL510()
            Case "FAS070" 'Requires product detail
                RetrieveFAS070()
            Case "POR510" 'Requires product detail
                RetrievePOR510()
            Case "POR520" 'Requires product detail
                RetrievePOR520()
            Case "PCL920" 'Requires product detail
                RetrievePCL920()
            Case "PC0100"
                RetrievePC0100()
            Case "PV0100"
                RetrievePV0100()
            Case "TN0100"
                RetrieveTN0100()
            Case "GENERIC" 'Requires product detail
                RetrieveGENERIC()
            Case "POR200" 'Requires product detail
                RetrievePOR200()
            Case "POR210" 'Requires product detail
                RetrievePOR210()
            Case "POX600" 'Requires product detail
                RetrievePOX600()
            Case "POX602" 'Requires product detail
                RetrievePOX602()
            Case "POX700" 'Requires product detail
                RetrievePOX700()
            Case "POX800" 'Requires product detail
                RetrievePOX800()
            Case "POX705" 'Requires product detail
                RetrievePOX705()
            Case "POX805" 'Requires product detail
                RetrievePOX805()
            Case "POX905" 'Requires product detail
                RetrievePOX905()
            Case "POX086" 'Requires product detail
                RetrievePOX086()
            Case "VLDUPD"
                RetrieveVLDUPD()
            Case "BAXPRT"
                RetrieveBAXPRT()
            Case "GLXPRT"
                RetrieveGLXPRT()
            Case "VEXPRT"
                RetrieveVEXPRT()
            Case "APBVCM"
                RetrieveAPBVCM()
            Case "PYXPRT"
                RetrievePYXPRT()
            Case "APYUPD"
                RetrieveAPYUPD()
            Case "APY105"
                RetrieveAPY105()
            ' All three codes share one retrieval routine, so a change to RetrieveAPY485 affects
            ' each of them.
            Case "APY485", "APY255", "APYOPC"
                RetrieveAPY485()
            Case "OPEUPD", "OPERPT"
                RetrieveOPEUPD()
            Case "APYUDI", "VLDUDI"
                RetrieveAPYUDI()
            Case "VLD100"
                RetrieveVLD100()
            Case "APY250RA"
                RetrieveAPY250()
            Case "APY250OU"
                RetrieveAPY250OU()
            Case "APY250LH"
                RetrieveAPY250LH()
            Case "FD0110" 'Requires product detail
                RetrieveFD0110()
            Case "APY900"
                RetrieveAPY900()
            Case "GLIA00"
                RetrieveGLIA00()
            Case "GLD330"
                RetrieveGLD330()
            Case "RFQ300"
                RetrieveRFQ300()
            Case "FARSBL"
                RetrieveFARSBL()
            Case "VE0900"
                RetrieveVE0900()
            Case "GLIC55"
                RetrieveGLIC55()
            Case "GLIC00"
                RetrieveGLIC00()
            Case "GLDSB45N"
                RetrieveGLDSB45()
            Case "APYBRP"
                RetrieveAPYBRP()
            Case "APYBRPLO"
                RetrieveAPYBRPLO()
            Case "WARBRDSC"
                RetrieveWARBRDSC()
            Case "WARBRDOU"
                RetrieveWARBRDOU()
            Case "E542RS"
                RetrieveE542RS()
            Case "E542KL"
                RetrieveE542KL()
            Case "E542RP"
                RetrieveE542RP()
            ' APY330 and APY331 use the same routine.
            Case "APY330", "APY331"
                RetrieveAPY330()
            Case "APPV15"
                RetrieveAPPV15()
            Case "APCL00"
                RetrieveAPCL00()
            ' Both codes go to a routine whose name matches neither code.
            Case "AFT100", "AFTSUB"
                RetrieveAFTSUBMD()
            ' Each of the three Cases starting here pairs an older code with a GTR code that uses
            ' the same routine.
            Case "ARRISE", "ARXGTRSE"
                RetrieveARRISE()
            Case "TFIMSE", "ARIGTRSE"
                RetrieveTFIMSE()
            Case "TGIMSE", "ARDGTRSE"
                RetrieveTGIMSE()
            Case "POBORDSC"
                RetrievePOBORDSC()
            Case "POBORDOU"
                RetrievePOBORDOU()
            Case "E542SB"
                RetrieveE542SB()
            Case "BO0100"
                RetrieveBO0100()
            Case "APPV10"
                RetrieveAPPV10()
            Case "PQU010"
                RetrievePQU010()
            Case "PQU020"
                RetrievePQU020()
            Case "PMTEST"
                RetrievePMTEST()
            Case "EOMFINLU"
                RetrieveEOMFINLU()
            Case "ACN100"
                RetrieveACN100()
            Case "ACN200"
                RetrieveACN200()
            Case "POBORDCS"
                RetrievePOBORDCS()
            Case "POC100"
                RetrievePOC100()
            Case "SFT100"
                RetrieveSFT100()
            Case "CBT100"
                RetrieveCBT100()
            Case "APFLOAT"
                RetrieveAPFLOAT()
            Case "RQR930"
                RetrieveRQR930()
            Case "VE0322"
                RetrieveVE0322()
            Case "DC0300"
                ' DC0300 is the one code here whose routine is named differently (DCRMT), so a
                ' search for the code alone will not find it.
                RetrieveDCRMT()
            Case "POXEXT"
                RetrievePOXEXT()
            Case "APVSUB"
                RetrieveAPVSUB()
            Case "APKE00"
                RetrieveAPKE00()
            Case "GLDAFTMN"
                RetrieveGLDAFTMN()
            Case "UTRCOA"
                RetrieveUTRCOA()
            Case "UTRSP"
                RetrieveUTRSP()
            Case "UTRPY"
                RetrieveUTRPY()
        End Select
        Try
            ' Activate runs after every branch, including unmatched codes. It is wrapped in Try so
            ' that a failure while refocusing cannot surface after the retrieval has already
            ' finished.
            Me.Activate()
        Catch ex As Exception
            'Do nothing w/ error - on occasion an exception is called when reactivating the form.
        End Try
    End Sub

    ''' <summary>
    ''' The menu item and the toolbar button both clear the form through CallClearField.
    ''' </summary>
    Private Sub ClearScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearScreenToolStripMenuItem.Click, tlStrpBttnClear.Click
        CallClearField()
    End Sub

    ''' <summary>
    ''' Only the menu item is wired here, so a toolbar submit button would need its own Handles
    ''' entry.
    ''' </summary>
    Private Sub SubmitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SubmitToolStripMenuItem.Click

        ' The cursor works as a re-entry guard. While a submit is running the wait cursor is set,
        ' so a second click returns without submitting twice.
        If Me.Cursor = Cursors.WaitCursor Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Clears the previous message before Submit runs, so any message shown afterwards
            ' comes from this attempt.
            DisplayMsg("")

            Submit()

        Catch ex As Exception
            ' Any exception from Submit appears in the message area and is not rethrown, so the
            ' form stays open and usable.
            DisplayMsg(ex.Message)
        Finally
            ' Restoring the cursor in Finally also clears the busy flag after both success and
            ' failure. Without this, one failed submit would block every later submit.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub PrintScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintScreenToolStripMenuItem.Click
        ' The form itself is passed to the shared printer, so what prints is whatever is currently
        ' on screen.
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub tlStrpBttnClose_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClose.Click
        ' The flag is set before Close because Close raises the closing events synchronously, and
        ' the flag has to be true already while they run.
        _FormIsClosing = True
        Me.Close()
    End Sub

#End Region

End Class

' Submits the report or job chosen in the form's tree to the server and waits for the reply. The
' upper-cased selTree picks a per-report Check function and a matching panel whose Send call runs
' with SubmitCmd. The form then fixes the report group and parameter codes, sets up the task
' information and comms, attaches reply handlers to the socket callback and sends one
' ServerCommandInfo carrying SubmitCmd. Control stays in Submit, pumping Windows messages, until
' _IsSearching and then _IsProcessing are cleared by code that runs during those pumps. The flag j
' allows one submit at a time and is cleared in Finally on every path that enters the Try.
Imports System.Net.Sockets
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase
Imports QSSNETReportsCR
Imports TELTANORSystem.ConstantsAndStructures.NGConst
Imports TELTANORSystem.ConstantsAndStructures.QSSDBConst
Imports TELTANORSystem.TELTANORNetRestClients.DBSetting
Imports QSSNETPOReqLookup
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments; everything it uses comes from form state: selTree for the chosen entry,
    ''' the Check functions and uc panels for the request, and the socket fields for the round trip.
    ''' It returns only after the server exchange ends or an early exit is taken, so a caller on the
    ''' UI thread stays inside its message loops until then.
    ''' </summary>
    Private Sub Submit()
        ' j guards against reentry: while one submit sits in its wait loops, DoEvents can deliver
        ' another click that calls Submit again, and that nested call fails this test and returns
        ' without doing anything.
        If Not j = True Then
            Try
                ' Set inside the Try so the Finally clears it again on every exit, including each
                ' Exit Sub after a failed check.
                j = True
                ' Starts empty; after the selected panel's Send call, whatever this holds is
                ' logged and sent as the command text, and if it is still empty, the empty string
                ' is what goes to the server.
                Dim SubmitCmd As String = ""

                ' Setup values for new JobScript - **JobScript** - This section is for JobScript processing
                intJobScriptEntries = 0
                ' The entry counter and the job-script text box are reset before any check runs,
                ' so even a submit that stops at a failed check leaves both empty rather than
                ' holding the previous job's script.
                frmJobScript.RichTextBox1.Clear()

                ' selTree is compared upper-cased, so its case does not matter. A null selTree
                ' throws here; the Catch below logs the error and shows its message. A value that matches no
                ' case runs no check and no Send, so SubmitCmd stays "" and still goes to the
                ' server below.
                Select Case selTree.ToUpper
                    ' Each case follows the same steps: the report's Check function is called and
                    ' a False result leaves Submit at once with nothing sent, j being cleared by
                    ' Finally; only after a pass is DisplayMsg called with an empty string, so
                    ' whatever a failing check leaves on display is not overwritten here; then the
                    ' report's panel runs Send with SubmitCmd. For example, selTree "btr100"
                    ' upper-cases to "BTR100", and if CheckBTR100 returns True, ucBTR100.Send
                    ' runs.
                    Case "BTR100" : If CheckBTR100() = False Then Exit Sub
                        DisplayMsg("")
                        ucBTR100.Send(SubmitCmd)
                    Case "ZAPEPLN" : If CheckZAPEPLN() = False Then Exit Sub
                        DisplayMsg("")
                        ucZAPEPLN.Send(SubmitCmd)
                    Case "PCL100" : If CheckPCL100() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL100.Send(SubmitCmd)
                    Case "PCL200" : If CheckPCL200() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL200.Send(SubmitCmd)
                    Case "PCL300" : If CheckPCL300() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL300.Send(SubmitCmd)
                    Case "PCL400" : If CheckPCL400() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL400.Send(SubmitCmd)
                    Case "PCL500" : If CheckPCL500() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL500.Send(SubmitCmd)
                    Case "PCL510" : If CheckPCL510() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL510.Send(SubmitCmd)
                    Case "FAS070" : If CheckFAS070() = False Then Exit Sub
                        DisplayMsg("")
                        ucFAS070.Send(SubmitCmd)
                    Case "POR510" : If CheckPOR510() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOR510.Send(SubmitCmd)
                    Case "POR520" : If CheckPOR520() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOR520.Send(SubmitCmd)
                    Case "PCL920" : If CheckPCL920() = False Then Exit Sub
                        DisplayMsg("")
                        ucPCL920.Send(SubmitCmd)
                    Case "PC0100" : If CheckPC0100() = False Then Exit Sub
                        DisplayMsg("")
                        ucPC0100.Send(SubmitCmd)
                    Case "PV0100" : If CheckPV0100() = False Then Exit Sub
                        DisplayMsg("")
                        ucPV0100.Send(SubmitCmd)
                    Case "TN0100" : If CheckTN0100() = False Then Exit Sub
                        DisplayMsg("")
                        ucTN0100.Send(SubmitCmd)
                    Case "GENERIC" : If CheckGeneric() = False Then Exit Sub
                        DisplayMsg("")
                        ucGeneric.Send(SubmitCmd)
                    Case "POR200" : If CheckPOR200() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOR200.Send(SubmitCmd)
                    Case "POR210" : If CheckPOR210() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOR210.Send(SubmitCmd)
                    Case "POX600" : If CheckPOX600() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOX600.Send(SubmitCmd)
                    Case "POX602" : If CheckPOX602() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOX602.Send(SubmitCmd)
                    Case "POX700" : If CheckPOX700() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOX700.Send(SubmitCmd)
                    Case "POX800" : If CheckPOX800() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOX800.Send(SubmitCmd)
                    ' POX705, POX805 and POX905 run no check and end Submit right after their
                    ' panel's Send, so for these three this method logs nothing, sets up no comms
                    ' and sends no command; Finally still clears j.
                    Case "POX705"
                        DisplayMsg("")
                        ucPOX705.Send(SubmitCmd)
                        Exit Sub
                    Case "POX805"
                        DisplayMsg("")
                        ucPOX805.Send(SubmitCmd)
                        Exit Sub
                    Case "POX905"
                        DisplayMsg("")
                        ucPOX905.Send(SubmitCmd)
                        Exit Sub
                    Case "POX086" : If CheckPOX086() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOX086.Send(SubmitCmd)
                    Case "VLDUPD" : If CheckVLDUPD() = False Then Exit Sub
                        DisplayMsg("")
                        ucVLDUPD.Send(SubmitCmd)
                    Case "GLXPRT" : If CheckGLXPRT() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLXPRT.Send(SubmitCmd)
                        '' START ADD ***************************
                    Case "PYXPRT" : If CheckPYXPRT() = False Then Exit Sub
                        DisplayMsg("")
                        ucPYXPRT.Send(SubmitCmd)
                    Case "VEXPRT" : If CheckVEXPRT() = False Then Exit Sub
                        DisplayMsg("")
                        ucVEXPRT.Send(SubmitCmd)
                        '' END ADD ***************************
                    Case "APBVCM" : If CheckAPBVCM() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPBVCM.Send(SubmitCmd)
                    Case "BAXPRT" : If CheckBAXPRT() = False Then Exit Sub
                        DisplayMsg("")
                        ucBAXPRT.Send(SubmitCmd)
                    Case "APYUPD" : If CheckAPYUPD() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPYUPD.Send(SubmitCmd)
                    Case "APY105" : If CheckAPY105() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY105.Send(SubmitCmd)
                        'STRY00034567-10/19/2017-Accounting Reconciliation-START
                    Case "APY485" : If CheckAPY485() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY485.Send(SubmitCmd)
                    ' APY255 shares the APY485 check and panel, and APYOPC below does the same, so
                    ' all three names go through CheckAPY485 and ucAPY485.Send and a change there
                    ' affects all of them.
                    Case "APY255" : If CheckAPY485() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY485.Send(SubmitCmd)
                    Case "APYOPC" : If CheckAPY485() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY485.Send(SubmitCmd)
                        'EN0000741-12/03/2015
                    Case "OPEUPD" : If CheckOPEUPD() = False Then Exit Sub
                        DisplayMsg("")
                        ucOPEUPD.Send(SubmitCmd)
                    ' OPERPT reuses the OPEUPD check and panel, so a change to either affects both
                    ' report names.
                    Case "OPERPT" : If CheckOPEUPD() = False Then Exit Sub
                        DisplayMsg("")
                        ucOPEUPD.Send(SubmitCmd)
                        'END EN0000741-12/03/2015
                    Case "APYUDI" : If CheckAPYUDI() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPYUDI.Send(SubmitCmd)
                    ' VLDUDI is routed through the APYUDI check and panel, the same pair the
                    ' APYUDI case uses.
                    Case "VLDUDI" : If CheckAPYUDI() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPYUDI.Send(SubmitCmd)
                    Case "VLD100" : If CheckVLD100() = False Then Exit Sub
                        DisplayMsg("")
                        ucVLD100.Send(SubmitCmd)
                    ' The tree name carries a suffix that the check and panel names drop here:
                    ' APY250RA uses CheckAPY250 and ucAPY250, while APY250OU and APY250LH below
                    ' have their own check and panel.
                    Case "APY250RA" : If CheckAPY250() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY250.Send(SubmitCmd)
                    Case "APY250OU" : If CheckAPY250OU() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY250OU.Send(SubmitCmd)
                    Case "APY250LH" : If CheckAPY250LH() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY250LH.Send(SubmitCmd)
                        ' '' ''*********************Begin the FLex Report***************************
                    Case "FD0110" : If CheckFD0110() = False Then Exit Sub
                        DisplayMsg("")
                        ucFD0110.Send(SubmitCmd)
                        ' '' '' ''*********************End the FLex Report *************************
                    Case "APY900" : If CheckAPY900() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY900.Send(SubmitCmd)
                    Case "GLIA00" : If CheckGLIA00() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLIA00.Send(SubmitCmd)
                    Case "GLD330" : If CheckGLD330() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLD330.Send(SubmitCmd)
                    Case "RFQ300" : If CheckRFQ300() = False Then Exit Sub
                        DisplayMsg("")
                        ucRFQ300.Send(SubmitCmd)
                    Case "FARSBL" : If CheckFARSBL() = False Then Exit Sub
                        DisplayMsg("")
                        ucFARSBL.Send(SubmitCmd)
                    Case "VE0900" : If CheckVE0900() = False Then Exit Sub
                        DisplayMsg("")
                        ucVE0900.Send(SubmitCmd)
                    Case "GLIC55" : If CheckGLIC55() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLIC55.Send(SubmitCmd)
                    Case "GLIC00" : If CheckGLIC00() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLIC00.Send(SubmitCmd)
                    ' GLDSB45N maps to CheckGLDSB45 and ucGLDSB45, without the trailing N.
                    Case "GLDSB45N" : If CheckGLDSB45() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLDSB45.Send(SubmitCmd)
                    ' This case pairs CheckAPYBRP with the ucAPYPRE panel, so the check and the
                    ' panel named for it are not the same pair as in the other cases.
                    Case "APYBRP" : If CheckAPYBRP() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPYPRE.Send(SubmitCmd)
                    Case "APYBRPLO" : If CheckAPYBRPLO() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPYBRPLO.Send(SubmitCmd)
                    Case "WARBRDSC" : If CheckWARBRDSC() = False Then Exit Sub
                        DisplayMsg("")
                        ucWARBRDSC.Send(SubmitCmd)
                    Case "WARBRDOU" : If CheckWARBRDOU() = False Then Exit Sub
                        DisplayMsg("")
                        ucWARBRDOU.Send(SubmitCmd)
                        '' '' ''Begin E542RS Report
                    Case "E542RS" : If CheckE542RS() = False Then Exit Sub
                        DisplayMsg("")
                        ucE542RS.Send(SubmitCmd)
                        '' '' ''End E542RS Report
                    Case "E542KL" : If CheckE542KL() = False Then Exit Sub
                        DisplayMsg("")
                        ucE542KL.Send(SubmitCmd)
                        '' '' ''End E542KL Report
                    Case "E542RP" : If CheckE542RP() = False Then Exit Sub
                        DisplayMsg("")
                        ucE542RP.Send(SubmitCmd)
                    ' A case with two names, such as APY330 and APY331, sends both through one
                    ' check and one panel; the AFT100/AFTSUB, ARRISE, TFIMSE and TGIMSE cases
                    ' below work the same way.
                    Case "APY330", "APY331" : If CheckAPY330() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPY330.Send(SubmitCmd)
                    Case "APPV15" : If CheckAPPV15() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPPV15.Send(SubmitCmd)
                    Case "APCL00" : If CheckAPCL00() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPCL00.Send(SubmitCmd)
                    Case "AFT100", "AFTSUB" : If CheckAFTSUBMD() = False Then Exit Sub
                        DisplayMsg("")
                        ucAFTSUBMD.Send(SubmitCmd)
                    Case "ARRISE", "ARXGTRSE" : If CheckARRISE() = False Then Exit Sub
                        DisplayMsg("")
                        ucARRISE.Send(SubmitCmd)
                    Case "TFIMSE", "ARIGTRSE" : If CheckTFIMSE() = False Then Exit Sub
                        DisplayMsg("")
                        ucTFIMSE.Send(SubmitCmd)
                    Case "TGIMSE", "ARDGTRSE" : If CheckTGIMSE() = False Then Exit Sub
                        DisplayMsg("")
                        ucTGIMSE.Send(SubmitCmd)
                    Case "POBORDSC" '' '' ''04/28/2015 Begin POB010 Report
                        If CheckPOBORDSC() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOBORDSC.Send(SubmitCmd)
                    Case "POBORDOU" : If CheckPOBORDOU() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOBORDOU.Send(SubmitCmd)
                    Case "E542SB" : If CheckE542SB() = False Then Exit Sub
                        DisplayMsg("")
                        ucE542SB.Send(SubmitCmd)
                    Case "BO0100" '' '' ''Add BO0100 13840
                        If CheckBO0100() = False Then Exit Sub
                        DisplayMsg("")
                        ucBO0100.Send(SubmitCmd)
                    Case "APPV10" : If CheckAPPV10() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPPV10.Send(SubmitCmd)
                    Case "PQU010" : If CheckPQU010() = False Then Exit Sub
                        DisplayMsg("")
                        ucPQU010.Send(SubmitCmd)
                    Case "PQU020" : If CheckPQU020() = False Then Exit Sub
                        DisplayMsg("")
                        ucPQU020.Send(SubmitCmd)
                    Case "PMTEST" : If CheckPMTEST() = False Then Exit Sub
                        DisplayMsg("")
                        ucPMTEST.Send(SubmitCmd)
                    Case "EOMFINLU" : If CheckEOMFINLU() = False Then Exit Sub
                        DisplayMsg("")
                        ucEOMFINLU.Send(SubmitCmd)
                    Case "ACN100" : If CheckACN100() = False Then Exit Sub
                        DisplayMsg("")
                        ucACN100.Send(SubmitCmd)
                    Case "ACN200" : If CheckACN200() = False Then Exit Sub
                        DisplayMsg("")
                        ucACN200.Send(SubmitCmd)
                    Case "POBORDCS" : If CheckPOBORDCS() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOBORDCS.Send(SubmitCmd)
                    Case "POC100" : If CheckPOC100() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOC100.Send(SubmitCmd)

                    ' From SFT100 through UTRSP, every case except APKE00 first calls
                    ' Me.ValidateChildren, which raises validation on the form's child controls
                    ' and returns False if any of them cancels; that ends Submit before the
                    ' report's check runs. UTRPY and APKE00 skip this step and go straight to
                    ' their check.
                    Case "SFT100" 'BUG:13204
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckSFT100() = False Then Exit Sub
                        DisplayMsg("")
                        ucSFT100.Send(SubmitCmd)
                    Case "CBT100" 'STRY:87967
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckCBT100() = False Then Exit Sub
                        DisplayMsg("")
                        ucCBT100.Send(SubmitCmd)
                    Case "APFLOAT" 'BUG:13204
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckAPFLOAT() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPFLOAT.Send(SubmitCmd)
                    Case "RQR930" 'BUG:13204
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckRQR930() = False Then Exit Sub
                        DisplayMsg("")
                        ucRQR930.Send(SubmitCmd)
                    Case "VE0322" 'BUG:13204
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckVE0322() = False Then Exit Sub
                        DisplayMsg("")
                        ucVE0322.Send(SubmitCmd)
                    ' DC0300 uses the DCRMT check and panel rather than ones named after the tree
                    ' entry.
                    Case "DC0300"
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckDCRMT() = False Then Exit Sub
                        DisplayMsg("")
                        ucDCRMT.Send(SubmitCmd)
                    Case "POXEXT" 'BUG:15802
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckPOXEXT() = False Then Exit Sub
                        DisplayMsg("")
                        ucPOXEXT.Send(SubmitCmd)
                    Case "APVSUB" 'BUG:16620
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckAPVSUB() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPVSUB.Send(SubmitCmd)
                    Case "APKE00" : If CheckAPKE00() = False Then Exit Sub
                        DisplayMsg("")
                        ucAPKE00.Send(SubmitCmd)
                    Case "GLDAFTMN" 'BUG:16824
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckGLDAFTMN() = False Then Exit Sub
                        DisplayMsg("")
                        ucGLDAFTMN.Send(SubmitCmd)
                    Case "UTRCOA" 'BUG:13878
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckUTRCOA() = False Then Exit Sub
                        DisplayMsg("")
                        ucUTRCOA.Send(SubmitCmd)
                    Case "UTRSP" 'BUG:13878
                        If Me.ValidateChildren = False Then Exit Sub
                        If CheckUTRSP() = False Then Exit Sub
                        DisplayMsg("")
                        ucUTRSP.Send(SubmitCmd)
                    Case "UTRPY" 'BUG:13878
                        If CheckUTRPY() = False Then Exit Sub
                        DisplayMsg("")
                        ucUTRPY.Send(SubmitCmd)

                End Select


                Try
                    ' Logs the command with the upper-cased name only when it is non-empty, for
                    ' example "msg to server for PCL100 - " followed by the command; any failure
                    ' while logging is swallowed so it cannot stop the submit.
                    If SubmitCmd <> "" Then TELTANORSystem.TELTANORNetBase.TELTANORGlobal.AddStatus(100, "msg to server for " & selTree.ToUpper & " - " & SubmitCmd)
                Catch ex As Exception
                End Try

                ''get the program Menu for Crystal Reports
                Dim ReportTypeGrp As String = "03"
                ' Both codes default to "03" and "01", and every case in the list below assigns
                ' those same two values, so any name, listed or not, sends group "03" with
                ' parameter "01". For example, GLDSB45N has no case here and keeps the defaults
                ' "03"/"01", the same pair PCL100 gets from its own case.
                Dim ReportTypeParam As String = "01"
                ' Because the default already covers every name, a report that needs a different
                ' group or parameter only takes effect once its case here assigns other values.
                Select Case selTree.ToUpper  'for Crystal Reports
                    Case "ZAPEPLN" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL200" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL300" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL400" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL500" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL510" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POR510" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY250RA" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POR520" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PCL920" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PV0100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PC0100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "TN0100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "FAS070" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "FARSBL" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "BTR100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POX086" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POR200" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POR210" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POX600" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POX602" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POX700" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POX800" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GLD330" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GLIA00" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VE0900" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GLIC55", "GILC00" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY900" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GENERIC" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "FD0110" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APYBRP" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APYBRPLO" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "WARBRDSC" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "E542RS" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "E542KL" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "E542RP" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY330", "APY331" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "RFQ300" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APPV15" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APCL00" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "AFT100", "AFTSUB" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "ARRISE", "ARXGTRSE" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "TFIMSE", "ARIGTRSE" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "TGIMSE", "ARDGTRSE" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "E542SB" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "BO0100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APPV10" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PQU010" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PQU020" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PMTEST" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "EOMFINLU" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "ACN100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "ACN200" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POBORDCS" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "SFT100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "CBT100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APFLOAT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "RQR930" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VE0322" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POXEXT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APVSUB" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "POBORDOU", "WARBRDOU", "APY250OU", "APY250LH", "APKE00" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GLDAFTMN" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "UTRCOA" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "UTRSP" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "UTRPY" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    'STRY00034567-10/19/2017-Accounting Reconciliation-START
                    Case "POC100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APYUPD" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY105" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY485" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APY255" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APYOPC" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VLD100" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VLDUPD" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "GLXPRT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "BAXPRT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "PYXPRT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VEXPRT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APYUDI" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "VLDUDI" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "OPERPT" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "OPEUPD" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "DC0300" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    Case "APBVCM" : ReportTypeGrp = "03" : ReportTypeParam = "01"
                    'STRY00034567-10/19/2017-Accounting Reconciliation-END
                End Select

                ' Create Server Structures
                _TaskInformation.Task_App = "QCC"
                ' These three fields, together with the system and menu names passed to
                ' SetupComms, describe the task the request belongs to; they are the same for
                ' every report, so only the group, parameter and command text vary between
                ' submits.
                _TaskInformation.Task_Module = "QJS"
                _TaskInformation.Task_Task = "GENERAL"

                ' SETUP THE COMMUNICATIONS LAYER
                _QStartup.SetupComms(_TaskInformation, "QSYSTEM", "JOBMENU")

                Try
                    ' Pending messages are pumped before the progress display is closed, and any
                    ' error from either step is ignored so that closing it can never abort the
                    ' submit.
                    Call Application.DoEvents()
                    CloseProgress()
                Catch ex As Exception
                End Try
                ' The shared client socket from TELTANORStartup becomes this form's proxy, and the
                ' task information set above is attached to it; SendCommand below reads TaskInfo
                ' back from the proxy, so this assignment has to come before it.
                _MySocketProxy = TELTANORStartup.ClientSocket
                _MySocketProxy.TaskInfo = _TaskInformation

                Try
                    ' The pump-and-close step repeats after the proxy is taken, again with any
                    ' error ignored.
                    Call Application.DoEvents()
                    CloseProgress()
                Catch ex As Exception
                End Try

                ' Caching is set to NO_CACHING and ResetRecords is called before the command goes
                ' out, so both happen ahead of any reply to this request.
                _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
                _SocketCallBack.ResetRecords()

                ' The two flags drive the wait loops below and are set before SendCommand; set
                ' after it, they could overwrite a value that reply handling had already changed
                ' during the send.
                _IsSearching = True
                _IsProcessing = False

                ' Add an event for receiving support
                AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessReport
                ' ProcessReport is attached for replies and HandleTimeout for a server timeout,
                ' both before SendCommand so no reply is raised while no handler is attached.
                AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
                ' The request carries the proxy's task information, the report group and
                ' parameter, "00", "Y" and the command text left in SubmitCmd by the panel's Send.
                _MySocketProxy.SendCommand(New ServerCommandInfo(_MySocketProxy.TaskInfo, ReportTypeGrp, ReportTypeParam, "00", "Y", SubmitCmd))

                ' Waits on the UI thread: DoEvents keeps the form responsive and lets the reply
                ' and timeout events run, and the loop ends only when code running during those
                ' pumps sets _IsSearching to False, since nothing in Submit itself clears it.
                Do While _IsSearching = True
                    System.Windows.Forms.Application.DoEvents()
                Loop
                ' A second wait covers processing; _IsProcessing was set False before sending, so
                ' this loop only waits if reply handling has set it True and not yet cleared it.
                Do While _IsProcessing = True
                    System.Windows.Forms.Application.DoEvents()
                Loop
                ' Leaving here still runs Finally, which clears j so the next submit can start.
                Exit Sub
            Catch ex As Exception
                ' Any exception in the steps above, including from a check, a panel's Send or the
                ' connection setup, ends the submit; its message is logged and shown. Finally still clears j.
                Try
                    ' The log uses selTree as given, not upper-cased, and ex.ToString so the stack
                    ' trace is recorded; a failure while logging is ignored so the message below
                    ' is still shown.
                    TELTANORSystem.TELTANORNetBase.TELTANORGlobal.AddStatus(100, "submit error for " & selTree & " - " & ex.ToString())
                Catch
                End Try
                ' Only the exception's message reaches the user; the full detail stays in the
                ' status log.
                DisplayMsg(ex.Message)
                Exit Sub
            Finally
                ' Runs on every exit from the Try, so a failed check, an exception or a finished
                ' wait all release the guard; if j stayed True, every later Submit call would do
                ' nothing.
                j = False
            End Try
        End If
    End Sub
End Class

' Backs the report form's parameter panels and handles its toolbar buttons. CallClearField
' upper-cases the current selTree key and calls ClearField on the one panel that key maps to. Some
' keys share a panel, and some keys differ from the panel's property name. A key with no matching
' case clears nothing. The Print Screen button passes the whole form to
' TELTANORFormPrinter.PrintForm, and the Save button hands off to SaveReportParms.
Imports TELTANORSystem.TELTANORNetBase
Partial Public Class frmReport
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Backing fields of the panel properties in frmReport.Panels.vb.
  ''' </summary>
  Private _BTR100 As ucBTR100
  Private _PV0100 As ucPV0100
  Private _TN0100 As ucTN0100
  Private _GENERIC As ucGeneric
  Private _POR200 As ucPOR200
  Private _POR210 As ucPOR210
  Private _POX600 As ucPOX600
  Private _POX602 As ucPOX602
  Private _POX700 As ucPOX700
  Private _POX800 As ucPOX800
  Private _POX705 As ucPOX705
  Private _POX805 As ucPOX805
  Private _POX905 As ucPOX905
  Private _POX086 As ucPOX086
  Private _PMTEST As ucPMTEST
  Private _VLDUPD As ucVLDUPD
  Private _GLXPRT As ucGLXPRT
  Private _PYXPRT As ucPYXPRT
  Private _VEXPRT As ucVEXPRT
  Private _APBVCM As ucAPBVCM
  Private _BAXPRT As ucBAXPRT
  Private _APY105 As ucAPY105
  Private _APYUPD As ucAPYUPD
  Private _APY485 As ucAPY485
  Private _OPEUPD As ucOPEUPD
  Private _VLD100 As ucVLD100
  Private _APY250 As ucAPY250
  ''' <summary>
  ''' The OU and LH variants each have their own panel type and field rather than reusing _APY250.
  ''' </summary>
  Private _APY250OU As ucAPY250OU
  Private _APY250LH As ucAPY250LH
  Private _APY900 As ucAPY900
  Private _GLIA00 As ucGLIA00
  Private _GLD330 As ucGLD330
  Private _RFQ300 As ucRFQ300
  Private _FARSBL As ucFARSBL
  Private _VE0900 As ucVE0900
  Private _GLIC55 As ucGLIC55
  Private _GLDSB45 As ucGLDSB45
  Private _APYUDI As ucAPYUDI
  Private _GLIC00 As ucGLIC00
  Private _FD0110 As ucFD0110
  ''' <summary>
  ''' The field for the APYBRP panel is typed ucAPYPRE, so the type name does not follow the field
  ''' name as it does for most fields here.
  ''' </summary>
  Private _APYBRP As ucAPYPRE
  Private _APYBRPLO As ucAPYBRPLO
  Private _WARBRDSC As ucWARBRDSC
  Private _WARBRDOU As ucWARBRDOU
  Private _E542RS As ucE542RS
  Private _E542KL As ucE542KL
  Private _E542RP As ucE542RP
  Private _APY330 As ucAPY330
  Private _APPV15 As ucAPPV15
  Private _APCL00 As ucAPCL00
  Private _AFTSUBMD As ucAFTSUBMD
  Private _ARRISE As ucARRISE
  Private _TFIMSE As ucTFIMSE
  Private _TGIMSE As ucTGIMSE
  Private _POBORDSC As ucPOBORDSC
  Private _POBORDOU As ucPOBORDOU
  Private _E542SB As ucE542SB
  Private _BO0100 As ucBO0100
  Private _APPV10 As ucAPPV10
  Private _SFT100 As ucSFT100
  Private _CBT100 As ucCBT100
  Private _APFLOAT As ucAPFLOAT
  Private _RQR930 As ucRQR930
  Private _VE0322 As ucVE0322
  Private _PQU010 As ucPQU010
  Private _PQU020 As ucPQU020
  Private _EOMFINLU As ucEOMFINLU
  Private _ACN100 As ucACN100
  Private _ACN200 As ucACN200
  Private _POBORDCS As ucPOBORDCS
  Private _POC100 As ucPOC100

  ''' <summary>
  ''' Finds the panel for the current selTree and resets it. For example, "apy255" becomes "APY255",
  ''' which matches the APY485 case and clears that panel. If selTree is Nothing, ToUpper throws a
  ''' NullReferenceException before any case is tested.
  ''' </summary>
  Private Sub CallClearField()

    ' The case labels are all upper case, so upper-casing here lets a key match however selTree
    ' happens to be cased.
    Dim sSelTree As String = selTree.ToUpper
    Select Case sSelTree
      Case "BTR100" : Me.BTR100.ClearField()
      Case "ZAPEPLN" : Me.ZAPEPLN.ClearField()
      Case "PCL100" : Me.PCL100.ClearField()
      Case "PCL200" : Me.PCL200.ClearField()
      Case "PCL300" : Me.PCL300.ClearField()
      Case "PCL400" : Me.PCL400.ClearField()
      Case "PCL500" : Me.PCL500.ClearField()
      Case "PCL510" : Me.PCL510.ClearField()
      Case "FAS070" : Me.FAS070.ClearField()
      Case "POR510" : Me.POR510.ClearField()
      Case "POR520" : Me.POR520.ClearField()
      Case "PCL920" : Me.PCL920.ClearField()
      Case "PC0100" : Me.PC0100.ClearField()
      Case "PV0100" : Me.PV0100.ClearField()
      Case "TN0100" : Me.TN0100.ClearField()
      Case "GENERIC" : Me.GENERIC.ClearField()
      Case "POR200" : Me.POR200.ClearField()
      Case "POR210" : Me.POR210.ClearField()
      Case "POX600" : Me.POX600.ClearField()
      Case "POX602" : Me.POX602.ClearField()
      Case "POX700" : Me.POX700.ClearField()
      Case "POX800" : Me.POX800.ClearField()
      Case "POX705" : Me.POX705.ClearField()
      Case "POX805" : Me.POX805.ClearField()
      Case "POX905" : Me.POX905.ClearField()
      Case "POX086" : Me.POX086.ClearField()
      Case "APYUPD" : Me.APYUPD.ClearField()
      Case "APY105" : Me.APY105.ClearField()
      Case "VLDUPD" : Me.VLDUPD.ClearField()
      Case "BAXPRT" : Me.BAXPRT.ClearField()
      Case "GLXPRT" : Me.GLXPRT.ClearField()
      Case "VEXPRT" : Me.VEXPRT.ClearField()
      Case "APBVCM" : Me.APBVCM.ClearField()
      Case "PYXPRT" : Me.PYXPRT.ClearField()
      ' Three report keys share the APY485 panel, so clearing under any of them resets the same
      ' fields.
      Case "APY485", "APY255", "APYOPC" : Me.APY485.ClearField()
      Case "OPEUPD", "OPERPT" : Me.OPEUPD.ClearField()
      Case "APYUDI", "VLDUDI" : Me.APYUDI.ClearField()
      Case "VLD100" : Me.VLD100.ClearField()
      ' The key carries an RA suffix that the panel property does not. Clearing "APY250RA" resets
      ' the APY250 panel, not a panel named APY250RA.
      Case "APY250RA" : Me.APY250.ClearField()
      Case "APY250OU" : Me.APY250OU.ClearField()
      Case "APY250LH" : Me.APY250LH.ClearField()
      Case "FD0110" : Me.FD0110.ClearField()
      Case "APY900" : Me.APY900.ClearField()
      Case "GLIA00" : Me.GLIA00.ClearField()
      Case "GLD330" : Me.GLD330.ClearField()
      Case "RFQ300" : Me.RFQ300.ClearField()
      Case "FARSBL" : Me.FARSBL.ClearField()
      Case "VE0900" : Me.VE0900.ClearField()
      Case "GLIC00" : Me.GLIC00.ClearField()
      ' The key ends in N but the panel is GLDSB45, so a plain "GLDSB45" key matches nothing and
      ' clears nothing.
      Case "GLDSB45N" : Me.GLDSB45.ClearField()
      Case "GLIC55" : Me.GLIC55.ClearField()
      Case "APYBRP" : Me.APYBRP.ClearField()
      Case "APYBRPLO" : Me.APYBRPLO.ClearField()
      Case "WARBRDSC" : Me.WARBRDSC.ClearField()
      Case "WARBRDOU" : Me.WARBRDOU.ClearField()
      Case "E542RS" : Me.E542RS.ClearField()
      Case "E542KL" : Me.E542KL.ClearField()
      Case "E542RP" : Me.E542RP.ClearField()
      Case "APY330" : Me.APY330.ClearField()
      ' APY331 has no panel of its own and clears the APY330 panel, just as the APY330 case above
      ' does.
      Case "APY331" : Me.APY330.ClearField()
      Case "APPV15" : Me.APPV15.ClearField()
      Case "APCL00" : Me.APCL00.ClearField()
      ' Like the next three cases, two keys map to one panel here. Neither key spells the panel's
      ' name exactly.
      Case "AFT100", "AFTSUB" : Me.AFTSUBMD.ClearField()
      Case "ARRISE", "ARXGTRSE" : Me.ARRISE.ClearField()
      Case "TFIMSE", "ARIGTRSE" : Me.TFIMSE.ClearField()
      Case "TGIMSE", "ARDGTRSE" : Me.TGIMSE.ClearField()
      Case "POBORDSC" : Me.POBORDSC.ClearField()
      Case "POBORDOU" : Me.POBORDOU.ClearField()
      Case "E542SB" : Me.E542SB.ClearField()
      Case "BO0100" : Me.BO0100.ClearField()
      Case "APPV10" : Me.APPV10.ClearField()
      Case "PQU010" : Me.PQU010.ClearField()
      Case "PQU020" : Me.PQU020.ClearField()
      Case "PMTEST" : Me.PMTEST.ClearField()
      Case "EOMFINLU" : Me.EOMFINLU.ClearField()
      Case "ACN100" : Me.ACN100.ClearField()
      Case "ACN200" : Me.ACN200.ClearField()
      Case "POBORDCS" : Me.POBORDCS.ClearField()
      Case "POC100" : Me.POC100.ClearField()
      Case "SFT100" : Me.SFT100.ClearField()
      Case "CBT100" : Me.CBT100.ClearField()
      Case "APFLOAT" : Me.APFLOAT.ClearField()
      Case "RQR930" : Me.RQR930.ClearField()
      Case "VE0322" : Me.VE0322.ClearField()
      ' The DC0300 key is routed to the DCRMT panel, whose name differs from the key.
      Case "DC0300" : Me.DCRMT.ClearField()
      Case "POXEXT" : Me.POXEXT.ClearField()
      Case "APVSUB" : Me.APVSUB.ClearField()
      Case "APKE00" : Me.APKE00.ClearField()
      Case "GLDAFTMN" : Me.GLDAFTMN.ClearField()
      Case "UTRCOA" : Me.UTRCOA.ClearField()
      Case "UTRSP" : Me.UTRSP.ClearField()
      ' This panel is reset through ClearFields rather than the ClearField method every other case
      ' calls. A new panel key needs its own case here, or the Select Case ends without clearing
      ' anything.
      Case "UTRPY" : Me.UTRPY.ClearFields()
    End Select

  End Sub

  Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnPrtScreen.Click

    ' Passes the form itself, so the print covers the whole form window. The two True flags are
    ' given as PrintForm defines them.
    TELTANORFormPrinter.PrintForm(Me, True, True)

  End Sub

  Private Sub tlStrpBttnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnSave.Click

    ' Takes no arguments, so whatever it saves comes from state the form already holds, such as
    ' the panel inputs.
    SaveReportParms()

  End Sub

End Class

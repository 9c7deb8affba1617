Imports TELTANORSystem.TELTANORNetBase
Partial Public Class frmReport
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Declared WithEvents so handlers can attach to these panels with Handles clauses.
  ''' </summary>
  Friend WithEvents BTR100 As ucBTR100
  Friend WithEvents PV0100 As ucPV0100
  Friend WithEvents TN0100 As ucTN0100
  Friend WithEvents GENERIC As ucGeneric
  Friend WithEvents POR200 As ucPOR200
  Friend WithEvents POR210 As ucPOR210
  Friend WithEvents POX600 As ucPOX600
  Friend WithEvents POX602 As ucPOX602
  Friend WithEvents POX700 As ucPOX700
  Friend WithEvents POX800 As ucPOX800
  Friend WithEvents POX705 As ucPOX705
  Friend WithEvents POX805 As ucPOX805
  Friend WithEvents POX905 As ucPOX905
  Friend WithEvents POX086 As ucPOX086
  Friend WithEvents PMTEST As ucPMTEST
  Friend WithEvents VLDUPD As ucVLDUPD
  Friend WithEvents GLXPRT As ucGLXPRT
  Friend WithEvents PYXPRT As ucPYXPRT
  Friend WithEvents VEXPRT As ucVEXPRT
  Friend WithEvents APBVCM As ucAPBVCM
  Friend WithEvents BAXPRT As ucBAXPRT
  Friend WithEvents APY105 As ucAPY105
  Friend WithEvents APYUPD As ucAPYUPD
  Friend WithEvents APY485 As ucAPY485
  Friend WithEvents OPEUPD As ucOPEUPD
  Friend WithEvents VLD100 As ucVLD100
  Friend WithEvents APY250 As ucAPY250
  Friend WithEvents APY250OU As ucAPY250OU
  Friend WithEvents APY250LH As ucAPY250LH
  Friend WithEvents APY900 As ucAPY900
  Friend WithEvents GLIA00 As ucGLIA00
  Friend WithEvents GLD330 As ucGLD330
  Friend WithEvents RFQ300 As ucRFQ300
  Friend WithEvents FARSBL As ucFARSBL
  Friend WithEvents VE0900 As ucVE0900
  Friend WithEvents GLIC55 As ucGLIC55
  Friend WithEvents GLDSB45 As ucGLDSB45
  Friend WithEvents APYUDI As ucAPYUDI
  Friend WithEvents GLIC00 As ucGLIC00
  Friend WithEvents FD0110 As ucFD0110
  Friend WithEvents APYBRP As ucAPYPRE
  Friend WithEvents APYBRPLO As ucAPYBRPLO
  Friend WithEvents WARBRDSC As ucWARBRDSC
  Friend WithEvents WARBRDOU As ucWARBRDOU
  Friend WithEvents E542RS As ucE542RS
  Friend WithEvents E542KL As ucE542KL
  Friend WithEvents E542RP As ucE542RP
  Friend WithEvents APY330 As ucAPY330
  Friend WithEvents APPV15 As ucAPPV15
  Friend WithEvents APCL00 As ucAPCL00
  Friend WithEvents AFTSUBMD As ucAFTSUBMD
  Friend WithEvents ARRISE As ucARRISE
  Friend WithEvents TFIMSE As ucTFIMSE
  Friend WithEvents TGIMSE As ucTGIMSE
  Friend WithEvents POBORDSC As ucPOBORDSC
  Friend WithEvents POBORDOU As ucPOBORDOU
  Friend WithEvents E542SB As ucE542SB
  Friend WithEvents BO0100 As ucBO0100
  Friend WithEvents APPV10 As ucAPPV10
  Friend WithEvents SFT100 As ucSFT100
  Friend WithEvents CBT100 As ucCBT100
  Friend WithEvents APFLOAT As ucAPFLOAT
  Friend WithEvents RQR930 As ucRQR930
  Friend WithEvents VE0322 As ucVE0322
  Friend WithEvents PQU010 As ucPQU010
  Friend WithEvents PQU020 As ucPQU020
  Friend WithEvents EOMFINLU As ucEOMFINLU
  Friend WithEvents ACN100 As ucACN100
  Friend WithEvents ACN200 As ucACN200
  Friend WithEvents POBORDCS As ucPOBORDCS
  Friend WithEvents POC100 As ucPOC100

  ''' <summary>
  ''' Clears the entry fields of the one panel that matches selTree. A key with no matching Case
  ''' does nothing and raises no error. The matching panel field must already hold a control, or the
  ''' call throws a NullReferenceException.
  ''' </summary>
  Private Sub CallClearField()

    ' selTree is read without a null check, so it must be set before this runs, or ToUpper throws
    ' a NullReferenceException. Upper-casing makes the match case-insensitive: "pcl100" and
    ' "PCL100" pick the same panel.
    Dim sSelTree As String = selTree.ToUpper
    ' Case labels are report keys, not field names. Most keys match their field name, but some do
    ' not, and several keys share one panel. Adding a report means adding both a field and a Case
    ' here.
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
      ' Three report keys share the APY485 panel, so clearing any of them resets the same fields.
      Case "APY485", "APY255", "APYOPC" : Me.APY485.ClearField()
      Case "OPEUPD", "OPERPT" : Me.OPEUPD.ClearField()
      Case "APYUDI", "VLDUDI" : Me.APYUDI.ClearField()
      Case "VLD100" : Me.VLD100.ClearField()
      ' The key here is "APY250RA", not "APY250". A plain "APY250" key matches no Case and clears
      ' nothing.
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
      ' The key carries an extra "N" compared with the field name GLDSB45.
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
      ' APY331 has no panel of its own and reuses the APY330 panel.
      Case "APY331" : Me.APY330.ClearField()
      Case "APPV15" : Me.APPV15.ClearField()
      Case "APCL00" : Me.APCL00.ClearField()
      ' Neither key matches the field name. Both clear the AFTSUBMD panel.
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
      ' The key "DC0300" maps to the field DCRMT, whose name differs entirely.
      Case "DC0300" : Me.DCRMT.ClearField()
      Case "POXEXT" : Me.POXEXT.ClearField()
      Case "APVSUB" : Me.APVSUB.ClearField()
      Case "APKE00" : Me.APKE00.ClearField()
      Case "GLDAFTMN" : Me.GLDAFTMN.ClearField()
      Case "UTRCOA" : Me.UTRCOA.ClearField()
      Case "UTRSP" : Me.UTRSP.ClearField()
      Case "UTRPY" : Me.UTRPY.ClearFields()
    End Select

  End Sub

  ''' <summary>
  ''' Prints an image of this form as it is shown, with the two flags passed as given.
  ''' </summary>
  Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnPrtScreen.Click

    TELTANORFormPrinter.PrintForm(Me, True, True)

  End Sub

  ''' <summary>
  ''' Saves the chosen report parameters. Clearing and saving are separate: saving does not call
  ''' CallClearField.
  ''' </summary>
  Private Sub tlStrpBttnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnSave.Click

    SaveReportParms()

  End Sub

End Class

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Fields"
#End Region

#Region "Controls"
    ''' <summary>
    ''' Each report panel below uses the same pattern. The first read creates the panel, and every
    ''' later read returns that same instance, so settings typed into it are kept when the user
    ''' switches to another report and back. Creating the panel does not put it on the form; whoever
    ''' reads the property has to add it to a container before it shows.
    ''' </summary>
    Friend ReadOnly Property BTR100() As ucBTR100
        Get
            ' Read these properties only from the UI thread. A control must be created on the
            ' thread that owns the window, and the null check and assignment here are not locked.
            If _BTR100 Is Nothing Then _BTR100 = New ucBTR100
            ' The same reference comes back on every read, so two reads compared with Is give
            ' True, and a caller may keep the reference instead of reading the property again.
            Return _BTR100
        End Get
    End Property

    ''' <summary>
    ''' The property has no setter, so code outside frmReport cannot put a different ucZAPEPLN in
    ''' place through it; the instance is whatever the getter first built.
    ''' </summary>
    Friend ReadOnly Property ZAPEPLN() As ucZAPEPLN
        Get
            ' The ucZAPEPLN constructor runs here on the first read, not when frmReport loads, so
            ' any cost of building the panel falls on whichever code first touches this property.
            If _ZAPEPLN Is Nothing Then _ZAPEPLN = New ucZAPEPLN
            Return _ZAPEPLN
        End Get
    End Property

    ''' <summary>
    ''' PCL100 to PCL510 are separate types, each with its own field, so reading PCL100 builds only
    ''' ucPCL100 and leaves every other PCL field as Nothing until it is read.
    ''' </summary>
    Friend ReadOnly Property PCL100() As ucPCL100
        Get
            ' The only test is for Nothing, so if code in this class ever set _PCL100 back to
            ' Nothing, the next read would build a new panel with default settings and the old
            ' entries would not carry over.
            If _PCL100 Is Nothing Then _PCL100 = New ucPCL100
            Return _PCL100
        End Get
    End Property

    Friend ReadOnly Property PCL200() As ucPCL200
        Get
            ' The getter tests only for Nothing, not whether the control has been disposed, so
            ' once _PCL200 holds an instance it keeps returning that same object.
            If _PCL200 Is Nothing Then _PCL200 = New ucPCL200
            Return _PCL200
        End Get
    End Property

    Friend ReadOnly Property PCL300() As ucPCL300
        Get
            ' Even reading a single member such as PCL300.Visible goes through this getter first,
            ' so a panel that was never shown gets constructed just to answer that read.
            If _PCL300 Is Nothing Then _PCL300 = New ucPCL300
            Return _PCL300
        End Get
    End Property

    Friend ReadOnly Property PCL400() As ucPCL400
        Get
            ' If the ucPCL400 constructor throws, the assignment does not happen and _PCL400 stays
            ' Nothing, so the exception reaches the caller and the next read tries to build the
            ' panel again.
            If _PCL400 Is Nothing Then _PCL400 = New ucPCL400
            Return _PCL400
        End Get
    End Property

    Friend ReadOnly Property PCL500() As ucPCL500
        Get
            If _PCL500 Is Nothing Then _PCL500 = New ucPCL500
            Return _PCL500
        End Get
    End Property

    Friend ReadOnly Property PCL510() As ucPCL510
        Get
            ' A Windows Forms control can have only one parent, so adding this instance to a
            ' second container takes it out of the first; showing it in two places at once needs
            ' two separate panels.
            If _PCL510 Is Nothing Then _PCL510 = New ucPCL510
            Return _PCL510
        End Get
    End Property

    Friend ReadOnly Property FAS070() As ucFAS070
        Get
            ' Traced: on the first read _FAS070 is Nothing, so a ucFAS070 is built, stored and
            ' returned; on the second read the test fails, construction is skipped and that same
            ' object comes back.
            If _FAS070 Is Nothing Then _FAS070 = New ucFAS070
            Return _FAS070
        End Get
    End Property

    Friend ReadOnly Property POR510() As ucPOR510
        Get
            If _POR510 Is Nothing Then _POR510 = New ucPOR510
            Return _POR510
        End Get
    End Property

    Friend ReadOnly Property POR520() As ucPOR520
        Get
            If _POR520 Is Nothing Then _POR520 = New ucPOR520
            Return _POR520
        End Get
    End Property

    Friend ReadOnly Property PCL920() As ucPCL920
        Get
            ' A panel that has been added to the form's Controls is disposed along with the form;
            ' one that was built here but never added is not reached by that disposal.
            If _PCL920 Is Nothing Then _PCL920 = New ucPCL920
            Return _PCL920
        End Get
    End Property

    Friend ReadOnly Property PC0100() As ucPC0100
        Get
            If _PC0100 Is Nothing Then _PC0100 = New ucPC0100
            Return _PC0100
        End Get
    End Property

    Friend ReadOnly Property PV0100() As ucPV0100
        Get
            If _PV0100 Is Nothing Then _PV0100 = New ucPV0100
            Return _PV0100
        End Get
    End Property

    Friend ReadOnly Property TN0100() As ucTN0100
        Get
            ' Each read costs one Nothing test once the panel exists, so reading TN0100
            ' repeatedly, for example in several event handlers, builds no further panels.
            If _TN0100 Is Nothing Then _TN0100 = New ucTN0100
            Return _TN0100
        End Get
    End Property

    Friend ReadOnly Property GENERIC() As ucGeneric
        Get
            ' A single ucGeneric instance serves every read, so any caller that uses GENERIC for
            ' more than one report gets the same panel, and values entered for one remain when the
            ' other is shown.
            If _GENERIC Is Nothing Then _GENERIC = New ucGeneric
            Return _GENERIC
        End Get
    End Property

    Friend ReadOnly Property POR200() As ucPOR200
        Get
            If _POR200 Is Nothing Then _POR200 = New ucPOR200
            Return _POR200
        End Get
    End Property

    Friend ReadOnly Property POR210() As ucPOR210
        Get
            If _POR210 Is Nothing Then _POR210 = New ucPOR210
            Return _POR210
        End Get
    End Property

    Friend ReadOnly Property POX600() As ucPOX600
        Get
            If _POX600 Is Nothing Then _POX600 = New ucPOX600
            Return _POX600
        End Get
    End Property

    Friend ReadOnly Property POX602() As ucPOX602
        Get
            ' POX600 and POX602 are distinct types with separate fields, so settings typed into
            ' one are never seen by the other, even though their names differ by only one digit.
            If _POX602 Is Nothing Then _POX602 = New ucPOX602
            Return _POX602
        End Get
    End Property

    Friend ReadOnly Property POX700() As ucPOX700
        Get
            If _POX700 Is Nothing Then _POX700 = New ucPOX700
            Return _POX700
        End Get
    End Property

    Friend ReadOnly Property POX800() As ucPOX800
        Get
            If _POX800 Is Nothing Then _POX800 = New ucPOX800
            Return _POX800
        End Get
    End Property

    Friend ReadOnly Property POX705() As ucPOX705
        Get
            If _POX705 Is Nothing Then _POX705 = New ucPOX705
            ' POX705 and POX805 sit out of numeric order in this list, but the order of these
            ' properties has no effect, because each getter reads and writes only its own field.
            Return _POX705
        End Get
    End Property

    Friend ReadOnly Property POX805() As ucPOX805
        Get
            If _POX805 Is Nothing Then _POX805 = New ucPOX805
            Return _POX805
        End Get
    End Property

    Friend ReadOnly Property POX905() As ucPOX905
        Get
            If _POX905 Is Nothing Then _POX905 = New ucPOX905
            Return _POX905
        End Get
    End Property

    Friend ReadOnly Property POX086() As ucPOX086
        Get
            If _POX086 Is Nothing Then _POX086 = New ucPOX086
            Return _POX086
        End Get
    End Property

    Friend ReadOnly Property PMTEST() As ucPMTEST
        Get
            If _PMTEST Is Nothing Then _PMTEST = New ucPMTEST
            Return _PMTEST
        End Get
    End Property

    Friend ReadOnly Property VLDUPD() As ucVLDUPD
        Get
            ' Nothing in the getter limits which caller may read it, so VLDUPD is handed out like
            ' every other panel here, and choosing when it is shown is left entirely to the
            ' caller.
            If _VLDUPD Is Nothing Then _VLDUPD = New ucVLDUPD
            Return _VLDUPD
        End Get
    End Property

    Friend ReadOnly Property GLXPRT() As ucGLXPRT
        Get
            If _GLXPRT Is Nothing Then _GLXPRT = New ucGLXPRT
            Return _GLXPRT
        End Get
    End Property

    Friend ReadOnly Property PYXPRT() As ucPYXPRT
        Get
            If _PYXPRT Is Nothing Then _PYXPRT = New ucPYXPRT
            Return _PYXPRT
        End Get
    End Property

    Friend ReadOnly Property VEXPRT() As ucVEXPRT
        Get
            If _VEXPRT Is Nothing Then _VEXPRT = New ucVEXPRT
            Return _VEXPRT
        End Get
    End Property

    Friend ReadOnly Property APBVCM() As ucAPBVCM
        Get
            ' The returned object is the live panel, not a copy, so a caller that changes a
            ' control on it changes what the user sees whenever the panel is on screen.
            If _APBVCM Is Nothing Then _APBVCM = New ucAPBVCM
            Return _APBVCM
        End Get
    End Property

    Friend ReadOnly Property BAXPRT() As ucBAXPRT
        Get
            If _BAXPRT Is Nothing Then _BAXPRT = New ucBAXPRT
            Return _BAXPRT
        End Get
    End Property

    Friend ReadOnly Property APY105() As ucAPY105
        Get
            If _APY105 Is Nothing Then _APY105 = New ucAPY105
            Return _APY105
        End Get
    End Property

    Friend ReadOnly Property APYUPD() As ucAPYUPD
        Get
            If _APYUPD Is Nothing Then _APYUPD = New ucAPYUPD
            Return _APYUPD
        End Get
    End Property

    Friend ReadOnly Property APY485() As ucAPY485
        Get
            If _APY485 Is Nothing Then _APY485 = New ucAPY485
            Return _APY485
        End Get
    End Property

    Friend ReadOnly Property OPEUPD() As ucOPEUPD
        Get
            If _OPEUPD Is Nothing Then _OPEUPD = New ucOPEUPD
            Return _OPEUPD
        End Get
    End Property

    Friend ReadOnly Property VLD100() As ucVLD100
        Get
            If _VLD100 Is Nothing Then _VLD100 = New ucVLD100
            Return _VLD100
        End Get
    End Property

    Friend ReadOnly Property APY250() As ucAPY250
        Get
            If _APY250 Is Nothing Then _APY250 = New ucAPY250
            Return _APY250
        End Get
    End Property

    Friend ReadOnly Property APY250OU() As ucAPY250OU
        Get
            ' APY250, APY250OU and APY250LH are three separate types and fields, so building any
            ' one of them builds neither of the others, and they share no settings.
            If _APY250OU Is Nothing Then _APY250OU = New ucAPY250OU
            Return _APY250OU
        End Get
    End Property

    Friend ReadOnly Property APY250LH() As ucAPY250LH
        Get
            If _APY250LH Is Nothing Then _APY250LH = New ucAPY250LH
            Return _APY250LH
        End Get
    End Property

    Friend ReadOnly Property APY900() As ucAPY900
        Get
            If _APY900 Is Nothing Then _APY900 = New ucAPY900
            Return _APY900
        End Get
    End Property

    Friend ReadOnly Property GLIA00() As ucGLIA00
        Get
            If _GLIA00 Is Nothing Then _GLIA00 = New ucGLIA00
            Return _GLIA00
        End Get
    End Property

    Friend ReadOnly Property GLD330() As ucGLD330
        Get
            If _GLD330 Is Nothing Then _GLD330 = New ucGLD330
            Return _GLD330
        End Get
    End Property

    Friend ReadOnly Property RFQ300() As ucRFQ300
        Get
            If _RFQ300 Is Nothing Then _RFQ300 = New ucRFQ300
            Return _RFQ300
        End Get
    End Property

    Friend ReadOnly Property FARSBL() As ucFARSBL
        Get
            If _FARSBL Is Nothing Then _FARSBL = New ucFARSBL
            Return _FARSBL
        End Get
    End Property

    Friend ReadOnly Property VE0900() As ucVE0900
        Get
            If _VE0900 Is Nothing Then _VE0900 = New ucVE0900
            Return _VE0900
        End Get
    End Property

    Friend ReadOnly Property GLIC55() As ucGLIC55
        Get
            If _GLIC55 Is Nothing Then _GLIC55 = New ucGLIC55
            Return _GLIC55
        End Get
    End Property

    Friend ReadOnly Property GLDSB45() As ucGLDSB45
        Get
            If _GLDSB45 Is Nothing Then _GLDSB45 = New ucGLDSB45
            Return _GLDSB45
        End Get
    End Property

    Friend ReadOnly Property APYUDI() As ucAPYUDI
        Get
            If _APYUDI Is Nothing Then _APYUDI = New ucAPYUDI
            Return _APYUDI
        End Get
    End Property

    Friend ReadOnly Property GLIC00() As ucGLIC00
        Get
            If _GLIC00 Is Nothing Then _GLIC00 = New ucGLIC00
            Return _GLIC00
        End Get
    End Property

    Friend ReadOnly Property FD0110() As ucFD0110
        Get
            If _FD0110 Is Nothing Then _FD0110 = New ucFD0110
            Return _FD0110
        End Get
    End Property

    ''' <summary>
    ''' The panel type here is ucAPYPRE, not a type named after the property. Callers of APYBRP get
    ''' a ucAPYPRE, and APYBRPLO below is a separate panel of its own type.
    ''' </summary>
    Friend ReadOnly Property APYBRP() As ucAPYPRE
        Get
            If _APYBRP Is Nothing Then _APYBRP = New ucAPYPRE
            Return _APYBRP
        End Get
    End Property

    Friend ReadOnly Property APYBRPLO() As ucAPYBRPLO
        Get
            ' APYBRPLO keeps its own field and is not built from or through APYBRP, so reading
            ' either property never creates the other.
            If _APYBRPLO Is Nothing Then _APYBRPLO = New ucAPYBRPLO
            Return _APYBRPLO
        End Get
    End Property

    Friend ReadOnly Property WARBRDSC() As ucWARBRDSC
        Get
            ' WARBRDSC and WARBRDOU follow the same pattern with separate fields, so a user who
            ' fills in one and then switches to the other starts with its own defaults.
            If _WARBRDSC Is Nothing Then _WARBRDSC = New ucWARBRDSC
            Return _WARBRDSC
        End Get
    End Property

    Friend ReadOnly Property WARBRDOU() As ucWARBRDOU
        Get
            If _WARBRDOU Is Nothing Then _WARBRDOU = New ucWARBRDOU
            Return _WARBRDOU
        End Get
    End Property

    Friend ReadOnly Property E542RS() As ucE542RS
        Get
            If _E542RS Is Nothing Then _E542RS = New ucE542RS
            Return _E542RS
        End Get
    End Property

    Friend ReadOnly Property E542KL() As ucE542KL
        Get
            ' E542RS, E542KL, E542RP and, further down, E542SB each hold their own instance, so
            ' their panels never share a field or a control between them.
            If _E542KL Is Nothing Then _E542KL = New ucE542KL
            Return _E542KL
        End Get
    End Property

    Friend ReadOnly Property E542RP() As ucE542RP
        Get
            If _E542RP Is Nothing Then _E542RP = New ucE542RP
            Return _E542RP
        End Get
    End Property

    Friend ReadOnly Property APY330() As ucAPY330
        Get
            If _APY330 Is Nothing Then _APY330 = New ucAPY330
            Return _APY330
        End Get
    End Property

    Friend ReadOnly Property APPV15() As ucAPPV15
        Get
            If _APPV15 Is Nothing Then _APPV15 = New ucAPPV15
            Return _APPV15
        End Get
    End Property

    Friend ReadOnly Property APCL00() As ucAPCL00
        Get
            If _APCL00 Is Nothing Then _APCL00 = New ucAPCL00
            Return _APCL00
        End Get
    End Property

    Friend ReadOnly Property AFTSUBMD() As ucAFTSUBMD
        Get
            If _AFTSUBMD Is Nothing Then _AFTSUBMD = New ucAFTSUBMD
            Return _AFTSUBMD
        End Get
    End Property

    Friend ReadOnly Property ARRISE() As ucARRISE
        Get
            If _ARRISE Is Nothing Then _ARRISE = New ucARRISE
            ' Like every getter here, this one has no lock, so a read from a second thread could
            ' build a second ucARRISE and the stored field would keep whichever assignment landed
            ' last.
            Return _ARRISE
        End Get
    End Property

    Friend ReadOnly Property TFIMSE() As ucTFIMSE
        Get
            If _TFIMSE Is Nothing Then _TFIMSE = New ucTFIMSE
            Return _TFIMSE
        End Get
    End Property

    Friend ReadOnly Property TGIMSE() As ucTGIMSE
        Get
            If _TGIMSE Is Nothing Then _TGIMSE = New ucTGIMSE
            Return _TGIMSE
        End Get
    End Property

    Friend ReadOnly Property POBORDSC() As ucPOBORDSC
        Get
            If _POBORDSC Is Nothing Then _POBORDSC = New ucPOBORDSC
            ' POBORDSC, POBORDOU and POBORDCS, further down, are three separate types; reading one
            ' creates only that panel and leaves the other two fields untouched.
            Return _POBORDSC
        End Get
    End Property

    Friend ReadOnly Property POBORDOU() As ucPOBORDOU
        Get
            If _POBORDOU Is Nothing Then _POBORDOU = New ucPOBORDOU
            Return _POBORDOU
        End Get
    End Property

    Friend ReadOnly Property E542SB() As ucE542SB
        Get
            If _E542SB Is Nothing Then _E542SB = New ucE542SB
            Return _E542SB
        End Get
    End Property

    Friend ReadOnly Property BO0100() As ucBO0100
        Get
            If _BO0100 Is Nothing Then _BO0100 = New ucBO0100
            Return _BO0100
        End Get
    End Property

    Friend ReadOnly Property APPV10() As ucAPPV10
        Get
            If _APPV10 Is Nothing Then _APPV10 = New ucAPPV10
            Return _APPV10
        End Get
    End Property

    Friend ReadOnly Property SFT100() As ucSFT100
        Get
            If _SFT100 Is Nothing Then _SFT100 = New ucSFT100
            Return _SFT100
        End Get
    End Property

    Friend ReadOnly Property CBT100() As ucCBT100
        Get
            If _CBT100 Is Nothing Then _CBT100 = New ucCBT100
            Return _CBT100
        End Get
    End Property

    Friend ReadOnly Property GLDAFTMN() As ucGLDAFTMN
        Get
            If _GLDAFTMN Is Nothing Then _GLDAFTMN = New ucGLDAFTMN
            Return _GLDAFTMN
        End Get
    End Property

    Friend ReadOnly Property UTRCOA() As ucUTRCOA
        Get
            ' UTRCOA, UTRSP and UTRPY each build their own panel type on first read, so entries
            ' made in one are kept when the user moves to another and back.
            If _UTRCOA Is Nothing Then _UTRCOA = New ucUTRCOA
            Return _UTRCOA
        End Get
    End Property

    Friend ReadOnly Property UTRSP() As ucUTRSP
        Get
            If _UTRSP Is Nothing Then _UTRSP = New ucUTRSP
            Return _UTRSP
        End Get
    End Property

    Friend ReadOnly Property UTRPY() As ucUTRPY
        Get
            If _UTRPY Is Nothing Then _UTRPY = New ucUTRPY
            Return _UTRPY
        End Get
    End Property

    Friend ReadOnly Property APFLOAT() As ucAPFLOAT
        Get
            If _APFLOAT Is Nothing Then _APFLOAT = New ucAPFLOAT
            Return _APFLOAT
        End Get
    End Property

    Friend ReadOnly Property RQR930() As ucRQR930
        Get
            If _RQR930 Is Nothing Then _RQR930 = New ucRQR930
            Return _RQR930
        End Get
    End Property

    Friend ReadOnly Property VE0322() As ucVE0322
        Get
            If _VE0322 Is Nothing Then _VE0322 = New ucVE0322
            Return _VE0322
        End Get
    End Property

    Friend ReadOnly Property DCRMT() As ucDCRMT
        Get
            If _DCRMT Is Nothing Then _DCRMT = New ucDCRMT
            Return _DCRMT
        End Get
    End Property

    Friend ReadOnly Property POXEXT() As ucPOXEXT
        Get
            ' The panel is built with its parameterless constructor, so any setup it needs beyond
            ' that must be done by the caller after reading the property.
            If _POXEXT Is Nothing Then _POXEXT = New ucPOXEXT
            Return _POXEXT
        End Get
    End Property

    Friend ReadOnly Property APVSUB() As ucAPVSUB
        Get
            If _APVSUB Is Nothing Then _APVSUB = New ucAPVSUB
            Return _APVSUB
        End Get
    End Property

    Friend ReadOnly Property PQU010() As ucPQU010
        Get
            If _PQU010 Is Nothing Then _PQU010 = New ucPQU010
            Return _PQU010
        End Get
    End Property

    Friend ReadOnly Property PQU020() As ucPQU020
        Get
            If _PQU020 Is Nothing Then _PQU020 = New ucPQU020
            ' PQU010 and PQU020 are built independently, so a caller that needs both must read
            ' both properties; reading one does not prepare the other.
            Return _PQU020
        End Get
    End Property

    Friend ReadOnly Property EOMFINLU() As ucEOMFINLU
        Get
            If _EOMFINLU Is Nothing Then _EOMFINLU = New ucEOMFINLU
            Return _EOMFINLU
        End Get
    End Property

    Friend ReadOnly Property ACN100() As ucACN100
        Get
            If _ACN100 Is Nothing Then _ACN100 = New ucACN100
            Return _ACN100
        End Get
    End Property

    Friend ReadOnly Property ACN200() As ucACN200
        Get
            If _ACN200 Is Nothing Then _ACN200 = New ucACN200
            Return _ACN200
        End Get
    End Property

    Friend ReadOnly Property POBORDCS() As ucPOBORDCS
        Get
            If _POBORDCS Is Nothing Then _POBORDCS = New ucPOBORDCS
            Return _POBORDCS
        End Get
    End Property

    Friend ReadOnly Property POC100() As ucPOC100
        Get
            If _POC100 Is Nothing Then _POC100 = New ucPOC100
            ' The field is assigned only once the constructor returns, so a caller never receives
            ' a ucPOC100 that is still half built.
            Return _POC100
        End Get
    End Property

    Friend ReadOnly Property APKE00() As ucAPKE00
        Get
            ' This getter follows the same pattern as all the others, so a new panel added later
            ' can copy it, with a backing field of the panel's type and a Nothing test before
            ' construction.
            If _APKE00 Is Nothing Then _APKE00 = New ucAPKE00
            Return _APKE00
        End Get
    End Property

#End Region

    ''' <summary>
    ''' FormClosing runs before the close is final, and another handler may still cancel it. This
    ''' handler does not look at e.Cancel, so in that case the flag stays True and the position and
    ''' size have already been saved, even though the window remains open.
    ''' </summary>
    Private Sub frmReport_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The flag is set before saving, so it is already True even if SaveFormLocSize throws.
        _FormIsClosing = True
        ' The position and size are saved here because the window still has valid bounds at this
        ' point. Once the form is disposed they can no longer be read.
        SaveFormLocSize(Me, frmReportLocSize)
    End Sub
End Class

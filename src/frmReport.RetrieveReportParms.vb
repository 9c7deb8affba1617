' Fills the selected report's input controls with preset parameter values. RetrieveReportParms
' reads the report code in selTree and hands control to a per-report Retrieve routine. Each
' routine shown here first asks Preset.GetBulkTags to load the tag set for its report code, then
' copies values out with Preset.BulkTagsValue into that report's controls. GetBulkTags must
' succeed before any BulkTagsValue read, because the reads depend on the tag set it loaded.
Imports QSSNETBase.TELTANORTypes
Imports QSSNETControls.gDeclarations
Imports QSSNETPOReqLookup.PORLOOKUP
Imports TalnoLio.Constants
Imports QSSNETShared.gLoadForm
Imports QSSNETShared.GenFunctions


Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on the report code held in selTree. Codes that share a parameter layout, such as
    ''' APY485, APY255 and APYOPC, reuse one routine. A code with no matching Case runs no routine,
    ''' so the controls keep whatever values they already had.
    ''' </summary>
    Private Sub RetrieveReportParms()

        ' The status message is cleared before any routine runs, so it is cleared even when the
        ' report code matches no Case.
        DisplayMsg("")

        ' Comparing the upper-cased code makes the match case-insensitive, so "pcl100" and
        ' "PCL100" both reach RetrievePCL100.
        Select Case selTree.ToUpper

            Case "BTR100"
                RetrieveBTR100()

            Case "ZAPEPLN"
                RetrieveZAPEPLN()

            Case "PCL100"
                RetrievePCL100()

            Case "PCL200"
                RetrievePCL200()

            Case "PCL300"
                RetrievePCL300()

            Case "PCL400"
                RetrievePCL400()

            Case "PCL500"
                RetrievePCL500()

            Case "PCL510"
                RetrievePCL510()

            Case "FAS070"
                RetrieveFAS070()

            Case "POR510"
                RetrievePOR510()

            Case "POR520"
                RetrievePOR520()

            Case "PCL920"
                RetrievePCL920()

            Case "PC0100"
                RetrievePC0100()

            Case "PV0100"
                RetrievePV0100()

            Case "TN0100"
                RetrieveTN0100()

            Case "GENERIC"
                RetrieveGENERIC()

            Case "POR200"
                RetrievePOR200()

            Case "POR210"
                RetrievePOR210()

            Case "POX600"
                RetrievePOX600()

            Case "POX602"
                RetrievePOX602()

            Case "POX700"
                RetrievePOX700()

            Case "POX800"
                RetrievePOX800()

            Case "POX705"
                RetrievePOX705()

            Case "POX805"
                RetrievePOX805()

            Case "POX905"
                RetrievePOX905()

            Case "POX086"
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

            ' These three report codes share one parameter layout, so RetrieveAPY485 fills the
            ' controls for all of them.
            Case "APY485", "APY255", "APYOPC"
                RetrieveAPY485()

            ' OPEUPD and OPERPT map to the same routine, so a change to RetrieveOPEUPD affects
            ' both reports.
            Case "OPEUPD", "OPERPT"
                RetrieveOPEUPD()

            Case "APYUDI", "VLDUDI"
                RetrieveAPYUDI()

            Case "VLD100"
                RetrieveVLD100()

            ' This code does not map to a routine of the same name. APY250RA goes to
            ' RetrieveAPY250, while the OU and LH variants have their own routines.
            Case "APY250RA"
                RetrieveAPY250()

            Case "APY250OU"
                RetrieveAPY250OU()

            Case "APY250LH"
                RetrieveAPY250LH()

            Case "FD0110"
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

            ' The trailing N in the code is dropped here. GLDSB45N is handled by RetrieveGLDSB45.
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

            Case "APY330", "APY331"
                RetrieveAPY330()

            Case "APPV15"
                RetrieveAPPV15()

            Case "APCL00"
                RetrieveAPCL00()

            ' Two codes share the parameter routine RetrieveAFTSUBMD.
            Case "AFT100", "AFTSUB"
                RetrieveAFTSUBMD()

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

            ' DC0300 is handled by RetrieveDCRMT rather than a routine named after the code.
            Case "DC0300"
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

    End Sub

    Private Sub RetrieveZAPEPLN()

        ' GetBulkTags is called with the preset system, the report code and the fixed keys "00"
        ' and "0001". When it returns False, the field is left unchanged rather than being
        ' blanked.
        If Preset.GetBulkTags(PresetSystem, "ZAPEPLN", "00", "0001") Then
            ZAPEPLN.qtxtReq.Text = Preset.BulkTagsValue("Req", "")
        End If

    End Sub

    Private Sub RetrievePCL100()

        ' The tags are read only after GetBulkTags reports success. Each missing tag falls back to
        ' an empty string for the text boxes.
        If Preset.GetBulkTags(PresetSystem, "PCL100", "00", "0001") Then
            With PCL100
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                .qtxtRefFrom.Text = Preset.BulkTagsValue("RefFrom", "")
                .qtxtRefTo.Text = Preset.BulkTagsValue("RefTo", "")
                .qtxtPayFrom.Text = Preset.BulkTagsValue("PayFrom", "")
                .qtxtPayTo.Text = Preset.BulkTagsValue("PayTo", "")
                ' The stored SortBy value is converted with CInt to set the combo position. It
                ' must be numeric text within the combo's item range, because CInt cannot convert
                ' an empty or non-numeric string. For example, a stored "1" selects the second
                ' item.
                .qcboSortBy.SelectedIndex = CInt(Preset.BulkTagsValue("SortBy", ""))
            End With
        End If

    End Sub

    Private Sub RetrievePCL200()

        ' This follows the same load-then-read pattern as PCL100, with added PO date range and
        ' batch fields.
        If Preset.GetBulkTags(PresetSystem, "PCL200", "00", "0001") Then
            With PCL200
                .qtxtReportName.Text = Preset.BulkTagsValue("ReptName", "")
                .qdatPOFrom.Text = Preset.BulkTagsValue("POFrom", "")
                .qdatPOTo.Text = Preset.BulkTagsValue("POTo", "")
                .qtxtPayFrom.Text = Preset.BulkTagsValue("PayFrom", "")
                .qtxtPayTo.Text = Preset.BulkTagsValue("PayTo", "")
                .qcboSortBy.SelectedIndex = CInt(Preset.BulkTagsValue("SortBy", ""))
                ' BtchStat is turned into a combo index like SortBy, so it too needs numeric text
                ' that is a valid item position.
                .qcboBatchStatus.SelectedIndex = CInt(Preset.BulkTagsValue("BtchStat", ""))
                .qtxtBatchFrom.Text = Preset.BulkTagsValue("BtchFrom", "")
                .qtxtBatchTo.Text = Preset.BulkTagsValue("BtchTo", "")
            End With
        End If

    End Sub

End Class

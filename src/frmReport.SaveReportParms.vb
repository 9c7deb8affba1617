' Saves the current report's criteria as a preset. SaveReportParms matches the upper-cased report
' id in selTree and calls that report's save routine. Each routine copies control values from its
' own report panel into Preset with AddBulkTagValue, one named tag at a time. It then calls
' SaveBulkTags with the report id, "00" and "0001" to persist them. Each tag must be added before
' SaveBulkTags runs, because that call writes what Preset has collected up to that point.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports QSSNETBase.clsFavorites
Imports QSSNETBase.clsReportParms
Imports TELTANORNetRestClients
Imports QSSNETShared.Classes
Imports QSSNETShared.Declarations
Imports QSSNETShared.Functions
Imports QSSNETShared.SQLFields
Imports QSSNETBase.Common
Imports QSSNETBase.Declarations
Imports QSSNETBase.Functions

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "PTR"

    Private Sub SaveReportParms()
        ' Clears any earlier message before saving, so the only message left afterwards is one a
        ' save routine shows, such as the exception text from SaveBTR100.
        Call DisplayMsg("")

        ' Because selTree is upper-cased first, an id in any letter case reaches its routine.
        ' There is no Case Else, so an id that matches no case saves nothing, and the only visible
        ' effect is the cleared message.
        Select Case selTree.ToUpper


            Case "BTR100"
                Call SaveBTR100()


            Case "ZAPEPLN"
                Call SaveZAPEPLN()


            Case "PCL100"
                Call SavePCL100()


            Case "PCL200"
                Call SavePCL200()


            Case "PCL300"
                Call SavePCL300()


            Case "PCL400"
                Call SavePCL400()


            Case "PCL500"
                Call SavePCL500()


            Case "PCL510"
                Call SavePCL510()


            Case "FAS070"
                Call SaveFAS070()


            Case "POR510"
                Call SavePOR510()


            Case "POR520"
                Call SavePOR520()


            Case "PCL920"
                Call SavePCL920()


            Case "PC0100"
                Call SavePC0100()


            Case "PV0100"
                Call SavePV0100()


            Case "TN0100"
                Call SaveTN0100()


            Case "GENERIC"
                Call SaveGENERIC()


            Case "POR200"
                Call SavePOR200()


            Case "POR210"
                Call SavePOR210()


            Case "POX600"
                Call SavePOX600()


            Case "POX602"
                Call SavePOX602()


            Case "POX700"
                Call SavePOX700()


            Case "POX800"
                Call SavePOX800()


            Case "POX705"
                Call SavePOX705()


            Case "POX805"
                Call SavePOX805()


            Case "POX905"
                Call SavePOX905()


            Case "POX086"
                Call SavePOX086()


            Case "VLDUPD"
                Call SaveVLDUPD()


            Case "BAXPRT"
                Call SaveBAXPRT()


            Case "GLXPRT"
                Call SaveGLXPRT()


            Case "VEXPRT"
                Call SaveVEXPRT()


            Case "APBVCM"
                Call SaveAPBVCM()


            Case "PYXPRT"
                Call SavePYXPRT()


            Case "APYUPD"
                Call SaveAPYUPD()


            Case "APY105"
                Call SaveAPY105()


            ' All three ids share the APY485 routine. Any change to SaveAPY485 therefore affects
            ' the presets of all three reports.
            Case "APY485", "APY255", "APYOPC"
                Call SaveAPY485()

            ' Both ids go to SaveOPEUPD. Editing that routine changes what is stored for both
            ' reports.
            Case "OPEUPD", "OPERPT"
                Call SaveOPEUPD()


            Case "APYUDI", "VLDUDI"
                Call SaveAPYUDI()


            Case "VLD100"
                Call SaveVLD100()


            Case "APY250RA"
                Call SaveAPY250()


            Case "APY250OU"
                Call SaveAPY250OU()


            Case "APY250LH"
                Call SaveAPY250LH()


            Case "FD0110"
                Call SaveFD0110()


            Case "APY900"
                Call SaveAPY900()


            Case "GLIA00"
                Call SaveGLIA00()


            Case "GLD330"
                Call SaveGLD330()


            Case "RFQ300"
                Call SaveRFQ300()

            Case "FARSBL"
                Call SaveFARSBL()

            Case "VE0900"
                Call SaveVE0900()

            Case "GLIC55"
                Call SaveGLIC55()

            Case "GLIC00"
                Call SaveGLIC00()

            Case "GLDSB45N"
                Call SaveGLDSB45()

            Case "APYBRP"
                Call SaveAPYBRP()

            Case "APYBRPLO"
                Call SaveAPYBRPLO()

            Case "WARBRDSC"
                SaveWARBRDSC()

            Case "WARBRDOU"
                SaveWARBRDOU()

            Case "E542RS"
                SaveE542RS()

            Case "E542KL"
                SaveE542KL()

            Case "E542RP"
                SaveE542RP()
            ' APY330 and APY331 both call SaveAPY330, so the two reports save the same set of
            ' tags.
            Case "APY330"
                SaveAPY330()
            Case "APY331"
                SaveAPY330()

            Case "APPV15"
                SaveAPPV15()

            Case "APCL00"
                SaveAPCL00()
            ' AFT100 and AFTSUB share SaveAFTSUBMD, whose name matches neither id. Search for the
            ' routine name, not the id, when tracing these two reports.
            Case "AFT100", "AFTSUB"
                SaveAFTSUBMD()
            Case "ARRISE"
                SaveARRISE()

            ' This id reuses SaveARRISE. Likewise, ARIGTRSE reuses SaveTFIMSE and ARDGTRSE reuses
            ' SaveTGIMSE, so each pair shares one tag layout.
            Case "ARXGTRSE"
                SaveARRISE()
            Case "TFIMSE"
                SaveTFIMSE()
            Case "ARIGTRSE"
                SaveTFIMSE()
            Case "TGIMSE"
                SaveTGIMSE()
            Case "ARDGTRSE"
                SaveTGIMSE()
            Case "POBORDSC"
                SavePOBORDSC()
            Case "POBORDOU"
                SavePOBORDOU()
            Case "E542SB"
                SaveE542SB()
            Case "BO0100"
                SaveBO0100()

            Case "APPV10"
                SaveAPPV10()

            Case "PQU010"
                SavePQU010()

            Case "PQU020"
                SavePQU020()

            Case "PMTEST"
                SavePMTEST()

            Case "EOMFINLU"
                SaveEOMFINLU()

            Case "ACN100"
                SaveACN100()

            Case "ACN200"
                SaveACN200()

            Case "POBORDCS"
                SavePOBORDCS()

            Case "POC100"
                SavePOC100()

            Case "SFT100"
                SaveSFT100()

            Case "CBT100"
                SaveCBT100()
            Case "APFLOAT"
                SaveAPFLOAT()
            Case "RQR930"
                SaveRQR930()
            Case "VE0322"
                SaveVE0322()
            ' The DC0300 id is saved by SaveDCRMT, whose name does not follow the Save plus id
            ' pattern used elsewhere.
            Case "DC0300"
                SaveDCRMT()

            Case "POXEXT"
                SavePOXEXT()
            Case "APVSUB"
                SaveAPVSUB()
            Case "APKE00"
                SaveAPKE00()
            Case "GLDAFTMN"
                SaveGLDAFTMN()
            Case "UTRCOA"
                SaveUTRCOA()
            Case "UTRSP"
                SaveUTRSP()
            Case "UTRPY"

                SaveUTRPY()
        End Select

    End Sub
    ''' <summary>
    ''' Copies the BTR100 panel's title, dates, descriptions and the first letter of three combo
    ''' selections into Preset, then saves them under "BTR100". Any error while reading the controls
    ''' stops the routine before SaveBulkTags runs.
    ''' </summary>
    Sub SaveBTR100()
        With BTR100
            ' If any line here throws, the tags after it are skipped. The error is shown and the
            ' save below does not run.
            Try
                Call Preset.AddBulkTagValue("RepName", .qtxtReportTitle.Text)
                ' Only the first character of the selected item's text is stored, so an item
                ' reading "Abc" stores "A". A SelectedIndex of -1, or an item with empty text,
                ' throws here, and the Catch below reports it.
                Call Preset.AddBulkTagValue("RunMode", .qcboRunMode.Items(.qcboRunMode.SelectedIndex).ToString.Substring(0, 1), True)
                Call Preset.AddBulkTagValue("OrigDate", .qdatOrigPosting.Text)
                Call Preset.AddBulkTagValue("OrigDesc", .qtxtOrigDesc.Text)
                Call Preset.AddBulkTagValue("TrnsStat", .qcboTransStatus.Items(.qcboTransStatus.SelectedIndex).ToString.Substring(0, 1), True)
                Call Preset.AddBulkTagValue("AudtDate", .qdatAuditDate.Text)
                Call Preset.AddBulkTagValue("RvslDate", .qdatReversal.Text)
                Call Preset.AddBulkTagValue("PostDesc", .qtxtPostDesc.Text)
                ' Like RunMode and TrnsStat, this tag passes True as the third argument. The
                ' text-box and date tags do not pass it.
                Call Preset.AddBulkTagValue("CreatAs", .qcboCreateBTAs.Items(.qcboCreateBTAs.SelectedIndex).ToString.Substring(0, 1), True)
            Catch ex As Exception
                Call DisplayMsg(ex.Message)
                Exit Sub
            End Try
        End With

        ' This runs only when every tag above was added. The preset is
        ' keyed by the report id passed here.
        Call Preset.SaveBulkTags(PresetSystem, "BTR100", "00", "0001")
    End Sub
    ''' <summary>
    ''' Saves a single tag from the ZAPEPLN panel's Req text box. This routine has no Try block, so
    ''' a failure propagates to the caller of SaveReportParms instead of being shown with
    ''' DisplayMsg.
    ''' </summary>
    Sub SaveZAPEPLN()
        'Save criteria fields
        '.Req
        With ZAPEPLN
            Call Preset.AddBulkTagValue("Req", .qtxtReq.Text)
        End With

        Call Preset.SaveBulkTags(PresetSystem, "ZAPEPLN", "00", "0001")
    End Sub
    ''' <summary>
    ''' Saves the PCL100 reference and pay ranges, report name and sort choice. The tag names do not
    ''' always match the control names; for example, qtxtReportName is stored as "ReptName".
    ''' </summary>
    Sub SavePCL100()
        '  Save criteria fields
        '.ReportName
        '.RefFrom
        '.RefTo
        '.PayFrom
        '.PayTo
        '.SortBy
        With PCL100
            Call Preset.AddBulkTagValue("ReptName", .qtxtReportName.Text)
            Call Preset.AddBulkTagValue("RefFrom", .qtxtRefFrom.Text)
            Call Preset.AddBulkTagValue("RefTo", .qtxtRefTo.Text)
            Call Preset.AddBulkTagValue("PayFrom", .qtxtPayFrom.Text)
            Call Preset.AddBulkTagValue("PayTo", .qtxtPayTo.Text)
            ' Stores the index as text, not the item's text. The first item gives "0", and no
            ' selection gives "-1" without throwing, unlike the Substring calls in SaveBTR100.
            Call Preset.AddBulkTagValue("SortBy", .qcboSortBy.SelectedIndex.ToString)
        End With

        ' Runs after all six tags have been added. Without a Try block, an exception from any
        ' earlier line skips this save entirely.
        Call Preset.SaveBulkTags(PresetSystem, "PCL100", "00", "0001")
    End Sub

#End Region

End Class

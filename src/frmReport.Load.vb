' Sets up the report host form when it loads. It fetches the form and toolbar icons, then reads
' the report code in selTree and chooses one designer-created panel for it. That panel is placed
' just below the upper status strip, added to the form, and given a size and title. Several codes
' share another code's panel and differ only in title, and a few codes check user security flags
' and close the form on refusal. Each stage has its own Try block, so a failure in one stage does
' not stop the others. Every path ends in the labelled block that empties the main form's status
' and closes the progress display.
Imports QSSNETReports.Shared
Imports QSSNETReports.Controls
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads. It never assigns selTree; it only reads it, and FormTitle and
    ''' ControlTop are shared with the rest of this partial class. The stages run in a fixed order:
    ''' toolbar, then the panel offset, then report selection, then the sizing check, then cleanup.
    ''' This order matters because every case uses ControlTop, so the offset must be computed before
    ''' the Select. The cleanup label sits after the sizing call so that the early jumps can skip
    ''' sizing.
    ''' </summary>
    Private Sub frmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'TASK#9652

        Try
            ' Icons are fetched by name. If any fetch in this block throws, the empty Catch
            ' swallows the error. Every button from the failing line onward then keeps its
            ' designer image and tooltip, because the remaining assignments never run.
            Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24")
            ' The flag is reset on each load, so the form starts in the not-closing state that
            ' form-level validation relies on.
            _FormIsClosing = False       'Helpful for 'Form-level validation'

            'Task #13049 BEGIN
            SetupFormLocSize(Me, frmReportLocSize, False)
            'Task #13049 END

            'setup images for every button and tooltips accordingly

            tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
            ' This text only describes Ctrl+A to the user; nothing in this method binds the key.
            ' If the shortcut handling changes, update this text to match.
            tlStrpBttnSave.ToolTipText = "Save [Ctrl+A]"

            tlStrpBttnRetrieve.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap
            tlStrpBttnRetrieve.ToolTipText = "Retrieve [Ctrl+T]"

            tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
            tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"

            tlStrpBttnSubmit.Image = TELTANORGlobal.GetTELTANORIcon("icoEXECUTE24").ToBitmap
            tlStrpBttnSubmit.ToolTipText = "Submit [Ctrl+S]"

            tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
            tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

            ' Close is the last button set up here, so it is the one most likely to keep its
            ' designer image if an earlier icon fetch fails.
            tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
            tlStrpBttnClose.ToolTipText = "Close Form [F12]"

        Catch QExcept As Exception
        End Try

        Try
            ' Every report panel uses this as its Top, so it sits just under the upper status
            ' strip. For example, a strip at Top 25 with Height 22 gives ControlTop 47. If
            ' _SSManager or the strip throws, the error is ignored and ControlTop keeps the value
            ' it already had.
            ControlTop = _SSManager.UpperStatusStrip.Top + _SSManager.UpperStatusStrip.Height
        Catch ex As Exception

        End Try

        ' Report selection. A code that is empty, only spaces, or Nothing counts as blank here,
        ' because the VB Trim function returns an empty string for Nothing.
        Try
            '07032008 - adding status message for the sys admin canned reports
            If Trim(selTree) = "" Then
                MsgBox("Report selection is blank")
                ' The blank path goes straight to cleanup. It adds no panel, skips SetFormTitle,
                ' the DEV strip and ValidateFormSizing, and leaves the form open.
                GoTo ClearMainStatus
            Else
                ' This default size of 789 high by 928 wide is set before the Select, so any case
                ' can override it. It also replaces the height and width that SetupFormLocSize set
                ' above. Later Size, Height, Width or MinimumSize assignments inside a case win
                ' because they run afterwards.
                Me.Height = 789
                Me.Width = 928
                ' Codes are compared after ToUpper, so "pcl100" selects PCL100. The code is not
                ' trimmed here, so " PCL100" passes the blank check but matches no case. A code
                ' that matches no case adds no panel and leaves FormTitle unchanged, and
                ' SetFormTitle below then shows that existing value.
                Select Case selTree.ToUpper()
                    ' Most cases follow one pattern: set the panel's Left to 40 and its Top to
                    ' ControlTop, add it to the form's Controls so it appears on the form, then
                    ' set FormTitle. The panel is positioned before it is added, so it joins the
                    ' form already in place.
                    Case Is = "BTR100"
                        With BTR100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' Adding the panel is what makes it part of this form. If a case skipped
                        ' Controls.Add, its panel would not appear even though the title was set.
                        Me.Controls.Add(BTR100)
                        FormTitle = "Reverse Budget Transfers (BTR100)"
                    Case Is = "ZAPEPLN"
                        With ZAPEPLN
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(ZAPEPLN)
                        FormTitle = "Zap Epylon Transactions (ZAPEPLN)"
                    Case Is = "PCL100"
                        With PCL100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(PCL100)
                        FormTitle = "Estimated Payables Transactions (PCL100)"
                    Case Is = "PCL200"
                        With PCL200
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL200)
                        FormTitle = "Payables Payments (PCL200)"
                    Case Is = "PCL300"
                        With PCL300
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL300)
                        FormTitle = "Open Payables (PCL300)"
                    Case Is = "PCL400"
                        With PCL400
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL400)
                        FormTitle = "Payables History (PCL400)"
                    Case Is = "PCL500"
                        With PCL500
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL500)
                        FormTitle = "Payables Financial Report (PCL500)"
                    Case Is = "PCL510"
                        With PCL510
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL510)
                        FormTitle = "Payables Reconciliation Report (PCL510)"
                    Case Is = "FAS070"
                        With FAS070
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(FAS070)
                        FormTitle = "Fixed Asset Report (FAS070)"

                    Case Is = "POR510"
                        With POR510
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(POR510)
                        FormTitle = "PO Rollover Report/Update (POR510)"

                    Case Is = "POR520"
                        With POR520
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(POR520)
                        FormTitle = "PO to Liabilities Report/Update (POR520)"

                    Case Is = "PCL920"
                        With PCL920
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PCL920)
                        FormTitle = "Close Out Open Purchase Orders (PCL920)"
                    Case Is = "PC0100"
                        With PC0100
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PC0100)
                        FormTitle = "PCard Transactions (PC0100)"
                    Case Is = "PV0100"
                        With PV0100
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(PV0100)
                        FormTitle = "Pay Voucher Transactions (PV0100)"
                    Case Is = "TN0100"
                        With TN0100
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(TN0100)
                        FormTitle = "Duplicate Vendor Tax-ID Report (TN0100)"


                    ' GENERIC is the only case whose form height follows the panel's height while
                    ' the width stays fixed. The height is the panel height plus 150 and the width
                    ' is 700. For example, a panel 420 high gives a form 570 high and 700 wide.
                    Case Is = "GENERIC"
                        With GENERIC
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(GENERIC)
                        Me.Height = GENERIC.Height + 150
                        Me.Width = 700


                        ' When the command-line dictionary has a "desc" entry, its value becomes
                        ' the title, so the single generic panel can show a different title on
                        ' each launch. ContainsKey is checked first so that a missing entry falls
                        ' back to the fixed title instead of being looked up.
                        If TELTANORGlobal.CmdLineDictionary.ContainsKey("desc") = True Then
                            FormTitle = TELTANORGlobal.CmdLineDictionary("desc")

                        Else
                            FormTitle = "Generic Report/Process (GENERIC)"
                        End If

                    Case Is = "POR200"
                        With POR200
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POR200)
                        FormTitle = "Commodity Purchasing Report (POR200)"

                    Case Is = "POR210"

                        With POR210
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POR210)
                        FormTitle = "Buyer Activity Report (POR210)"

                    Case Is = "POX600"
                        With POX600
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX600)
                        FormTitle = "Purchase Order Board Report (POX600)"

                    Case Is = "POX602"

                        With POX602
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX602)
                        FormTitle = "Purchase Order Board Report (POX602)"
                    Case Is = "POX700"
                        With POX700
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX700)
                        FormTitle = "Purchase Order Change Order Details (POX700)"
                    Case Is = "POX800"
                        With POX800
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX800)
                        FormTitle = "Purchase Order Change Orders (POX800)"

                    ' POX705, POX805 and POX905 differ from the usual layout. They place the panel
                    ' at Left 20 instead of 40 and set the form to 700 high by 890 wide instead of
                    ' the default.
                    Case Is = "POX705"
                        With POX705
                            .Left = 20
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX705)
                        Me.Height = 700
                        Me.Width = 890

                        FormTitle = "Re-Print PO Change Orders - Detail Format (POX705)"
                    Case Is = "POX805"
                        With POX805
                            .Left = 20
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX805)
                        Me.Height = 700
                        Me.Width = 890

                        FormTitle = "Re-Print PO Change Orders - PO Format (POX805)"

                    Case Is = "POX905"
                        With POX905
                            .Left = 20
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX905)
                        Me.Height = 700
                        Me.Width = 890
                        FormTitle = "Re-Print Purchase Orders (POX905)"
                    Case Is = "POX086"
                        With POX086
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POX086)
                        FormTitle = "Year-End Requisition Cancellation (POX086)"

                    Case Is = "VLDUPD"
                        With VLDUPD
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(VLDUPD)
                        ' The export and update cases from here set MinimumSize to the panel size
                        ' plus 100 across and 170 down, so the form cannot be shrunk below the
                        ' panel. For example, a 650 by 420 panel gives a minimum of 750 by 590. If
                        ' that minimum is larger than the current default size, WinForms enlarges
                        ' the form to meet it.
                        Me.MinimumSize = New Size(VLDUPD.Width + 100, VLDUPD.Height + 170)
                        FormTitle = "Update G/L database from VLD file (VLDUPD)"
                    Case Is = "GLXPRT"
                        With GLXPRT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLXPRT)
                        Me.MinimumSize = New Size(GLXPRT.Width + 100, GLXPRT.Height + 170)
                        FormTitle = "Request G/L Export Report/File (GLXPRT)"
                    Case Is = "PYXPRT"
                        With PYXPRT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(PYXPRT)
                        Me.MinimumSize = New Size(PYXPRT.Width + 100, PYXPRT.Height + 170)
                        FormTitle = "Request G/L Payroll Export Report/File (PYXPRT)"
                    Case Is = "VEXPRT"
                        With VEXPRT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(VEXPRT)
                        Me.MinimumSize = New Size(VEXPRT.Width + 100, VEXPRT.Height + 170)
                        FormTitle = "Request Vendor Export Report/File (VEXPRT)"
                    Case Is = "APBVCM"
                        With APBVCM
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APBVCM)
                        Me.MinimumSize = New Size(APBVCM.Width + 100, APBVCM.Height + 170)
                        FormTitle = "Request BEST Vendor Modification Extract (APBVCM)"
                    Case Is = "BAXPRT"
                        With BAXPRT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(BAXPRT)
                        Me.MinimumSize = New Size(BAXPRT.Width + 100, BAXPRT.Height + 170)
                        FormTitle = "Request Budget Export Report/File (BAXPRT)"
                    Case Is = "APYUPD"
                        With APYUPD
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APYUPD)
                        Me.MinimumSize = New Size(APYUPD.Width + 100, APYUPD.Height + 170)
                        FormTitle = "Update G/L database from A/P file (APYUPD)"
                    Case Is = "APY105"
                        With APY105
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY105)
                        Me.MinimumSize = New Size(APY105.Width + 100, APY105.Height + 170)
                        FormTitle = "A/P Extract and Reports (APY105)"
                    Case Is = "APY485"
                        With APY485
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY485)
                        Me.MinimumSize = New Size(APY485.Width + 100, APY485.Height + 170)
                        FormTitle = "Request BELRERA Update Account Register (APY485)"
                    ' APY255 shows the APY485 panel with only a different title, and APYOPC below
                    ' does the same. Any change to APY485's layout or behaviour therefore affects
                    ' all three codes.
                    Case Is = "APY255"
                        With APY485
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY485)
                        Me.MinimumSize = New Size(APY485.Width + 100, APY485.Height + 170)
                        FormTitle = "Request APY to BELRERA Warrant Register (APY255)"
                    Case Is = "APYOPC"
                        With APY485
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY485)
                        Me.MinimumSize = New Size(APY485.Width + 100, APY485.Height + 170)
                        FormTitle = "Request BELRERA eFile Warrant Register (APYOPC)"
                    ' OPERPT shows the OPEUPD panel. Within this method, only the title tells
                    ' OPERPT and OPEUPD apart.
                    Case Is = "OPERPT"
                        With OPEUPD
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(OPEUPD)
                        Me.MinimumSize = New Size(OPEUPD.Width + 100, OPEUPD.Height + 170)
                        FormTitle = "Outgoing Payment eFile Pre-List (OPERPT)"
                    Case Is = "OPEUPD"
                        With OPEUPD
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(OPEUPD)
                        Me.MinimumSize = New Size(OPEUPD.Width + 100, OPEUPD.Height + 170)
                        FormTitle = "Outgoing Payment eFile Update (OPEUPD)"
                    Case Is = "APYUDI"
                        With APYUDI
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APYUDI)
                        Me.MinimumSize = New Size(APYUDI.Width + 100, APYUDI.Height + 170)
                        FormTitle = "Transfer AP BELRERA Document File (APYUDI)"
                    ' VLDUDI reuses the APYUDI panel in the same way. APY250RA, next, shows the
                    ' APY250 panel.
                    Case Is = "VLDUDI"
                        With APYUDI
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APYUDI)
                        Me.MinimumSize = New Size(APYUDI.Width + 100, APYUDI.Height + 170)
                        FormTitle = "Transfer VLD BELRERA Document File (VLDUDI)"
                    Case Is = "APY250RA"
                        With APY250
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY250)
                        FormTitle = "Request Additional Detailed Warrant Registers (APY250)"

                    Case Is = "APY250OU"
                        With APY250OU
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY250OU)
                        ' Anchoring only to Top and Left keeps the panel's position and size fixed
                        ' when the user resizes the form. APY250LH and WARBRDOU below do the same.
                        APY250OU.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
                        FormTitle = "Request APY Detailed Warrant Registers (APY250OU)"

                    Case Is = "APY250LH"
                        With APY250LH
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY250LH)
                        APY250LH.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
                        FormTitle = "Request APY Detailed Warrant Registers (APY250LH)"

                    Case Is = "FD0110"
                        With FD0110
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(FD0110)
                        FormTitle = "Chart of Accounts Report (FD0110)"
                    Case Is = "APY900"
                        With APY900
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APY900)
                        FormTitle = "Accounts Payable Sampling Report (APY900)"
                    Case Is = "GLIA00"
                        With GLIA00
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLIA00)
                        FormTitle = "Interest Allocation Transfer (GLIA00)"
                    Case Is = "GLD330"
                        With GLD330
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLD330)
                        FormTitle = "Daily Cash Balances (GLD330)"
                    Case Is = "RFQ300"
                        With RFQ300
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(RFQ300)
                        FormTitle = "Print Request For Quote Forms (RFQ300)"

                    Case Is = "FARSBL"
                        With FARSBL
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(FARSBL)
                        FormTitle = "Budget Revision Report (FARSBL)"
                    Case Is = "VE0900"
                        With VE0900
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(VE0900)
                        FormTitle = "Sync Employee Vendors with HR Data (VE0900)"

                    Case Is = "GLIC55"
                        With GLIC55
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLIC55)
                        FormTitle = "Indirect Cost Rules Report (GLIC55)"

                    Case Is = "GLIC00"
                        With GLIC00
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLIC00)
                        FormTitle = "Indirect Costs Processing (GLIC00)"
                    'Task #13304 BEGIN
                    Case Is = "GLDSB45N"
                        ' The GLDSB45N code shows the GLDSB45 panel.
                        With GLDSB45
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLDSB45)
                        ' Each tab page is made the selected tab once in turn. The following
                        ' SelectTab(0) then brings the first tab back, so the panel opens on its
                        ' first page after every page has been shown.
                        For Each oTabPage As TabPage In GLDSB45.tabSelections.TabPages
                            Me.GLDSB45.tabSelections.SelectTab(oTabPage.TabIndex)
                        Next
                        GLDSB45.tabSelections.SelectTab(0)

                        ' Anchoring to all four sides makes the panel stretch and shrink with the
                        ' form. AutoScroll with a zero margin adds scroll bars once the form is
                        ' smaller than the panel's contents, with no extra space after the last
                        ' control.
                        GLDSB45.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
                        GLDSB45.AutoScroll = True
                        GLDSB45.AutoScrollMargin = New System.Drawing.Size(0, 0)

                        FormTitle = "Financial Statement (GLDSB45N)"
                    Case Is = "APYBRP"
                        With APYBRP
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APYBRP)
                        FormTitle = "Accounts Payable Board Report (APYBRP)"
                    Case Is = "APYBRPLO"
                        With APYBRPLO
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APYBRPLO)
                        FormTitle = "Accounts Payable Board Report (APYBRPLO)"
                    Case Is = "WARBRDSC"
                        With WARBRDSC
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(WARBRDSC)
                        FormTitle = "APY Warrant Register Board Report (WARBRDSC)"
                    Case Is = "WARBRDOU"
                        With WARBRDOU
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' This case refers to the panel through Me; that reaches the same field as
                        ' the unqualified name used in the other cases.
                        Me.Controls.Add(Me.WARBRDOU)
                        Me.WARBRDOU.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
                        FormTitle = "Request APY Warrant Register Board Report (WARBRDOU)"
                    '01/28/2020 for Ticket # I-202012
                    Case Is = "E542RS"
                        With E542RS
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(E542RS)
                        FormTitle = " Reset DE 542 Reporting dates and amounts (E542RS)"


                    Case Is = "E542KL"
                        With E542KL
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(E542KL)

                        FormTitle = " Load DE 542 Work File (E542KL)"

                    Case Is = "E542RP"
                        With E542RP
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(E542RP)

                        FormTitle = " Request DE 542 Report (E542RP)"
                    Case Is = "APY330"
                        With Me.APY330
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.APY330)


                        FormTitle = " Process BofA ePayables Reconciliation (APY330)"
                    ' APY331 shows the same APY330 panel under its own title. Below, the same
                    ' pattern pairs ARXGTRSE with ARRISE, ARIGTRSE with TFIMSE, and ARDGTRSE with
                    ' TGIMSE.
                    Case Is = "APY331"
                        With Me.APY330
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.APY330)

                        FormTitle = " Process Commerce Bank ePayables Reconciliation (APY331)"
                    Case Is = "APPV15"

                        With APPV15
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APPV15)
                        FormTitle = " Import PV Payments from Kindertrack [Legacy Format]"
                    Case Is = "APCL00"
                        With APCL00
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APCL00)
                        FormTitle = " Import Payments as Liabilities (APCL00)"
                    Case Is = "AFT100", "AFTSUB"
                        'CHG0034088
                        __milestone = 1
                        ' Both AFT100 and AFTSUB show the AFTSUBMD panel. The __milestone values
                        ' and the numbered interim titles record how far this case got. If a step
                        ' throws, the error box below shows the milestone in brackets and uses the
                        ' current FormTitle as its caption. For example, a failure inside
                        ' Controls.Add reports "[5]" under the title that begins with "4".
                        FormTitle = "1 Request Auditor Transfer Report (AFT100)"
                        With AFTSUBMD
                            __milestone = 2
                            .Left = 40
                            __milestone = 3
                            .Top = ControlTop
                            __milestone = 4
                            FormTitle = "4 Request Auditor Transfer Report (AFT100)"
                            __milestone = 5

                            ' This is the only case that adds its panel inside the With block.
                            ' Reaching milestone 6 means the add succeeded.
                            Me.Controls.Add(AFTSUBMD)
                            __milestone = 6
                            ' The final title replaces the numbered interim one. __milestone stays
                            ' at 6, so a later exception in this Try, for example from
                            ' SetFormTitle, would also be reported as [6].
                            FormTitle = " Request Auditor Transfer Report (AFT100)"
                        End With

                    Case Is = "ARRISE"
                        With Me.ARRISE
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(Me.ARRISE)

                        FormTitle = " Process External Graphics AR Data (ARRISE)"
                    Case Is = "ARXGTRSE"

                        With Me.ARRISE
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.ARRISE)
                        FormTitle = " Process External Graphics AR Data (ARRISE)"
                    Case Is = "TFIMSE"
                        With Me.TFIMSE
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.TFIMSE)

                        FormTitle = "Process Internal Graphics AR Data (TFIMSE)"
                    Case Is = "ARIGTRSE"
                        With Me.TFIMSE
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.TFIMSE)

                        FormTitle = "Process Internal Graphics AR Data (TFIMSE)"
                    Case Is = "TGIMSE"
                        With Me.TGIMSE
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(Me.TGIMSE)
                        FormTitle = " Process District Graphics AR Data (TGIMSE)"
                    Case Is = "ARDGTRSE"
                        With Me.TGIMSE
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(Me.TGIMSE)
                        FormTitle = " Process District Graphics AR Data (TGIMSE)"
                    'END 01/28/2020

                    Case Is = "POBORDSC"

                        With POBORDSC
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POBORDSC)

                        ' POBORDSC and POBORDOU stretch with the form and scroll, using the same
                        ' four-side anchor and zero-margin AutoScroll as GLDSB45.
                        POBORDSC.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
                        POBORDSC.AutoScroll = True
                        POBORDSC.AutoScrollMargin = New System.Drawing.Size(0, 0)

                        FormTitle = " Request APY Purchase Order Board Report (POBORDSC)"
                    Case Is = "POBORDOU"

                        With Me.POBORDOU
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.POBORDOU)
                        Me.POBORDOU.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
                        Me.POBORDOU.AutoScroll = True
                        Me.POBORDOU.AutoScrollMargin = New System.Drawing.Size(0, 0)
                        FormTitle = " Request Purchase Order Board Report (POBORDOU)"

                    Case Is = "E542SB"
                        With Me.E542SB
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.E542SB)
                        FormTitle = "Request list of AP payments flagged for 1099 reporting (E542SB)"
                    'CHG0032713 - Add BO0100 Step 1
                    Case Is = "BO0100"
                        With Me.BO0100
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(Me.BO0100)
                        FormTitle = "Request Budget Control Status Report (BO0100)"

                    Case Is = "APPV10"
                        With Me.APPV10
                            .Left = 40
                            .Top = ControlTop
                        End With

                        Me.Controls.Add(Me.APPV10)
                        FormTitle = "Import PV Payment Records (APPV10) [Legacy Format]"
                    Case Is = "PQU010"
                        With PQU010
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(PQU010)
                        FormTitle = "Request TELTANOR/OASIS Print Files Listing (PQU010)"
                    Case Is = "PQU020"
                        With PQU020
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(PQU020)
                        FormTitle = "Delete Old TELTANOR/OASIS Print Files (PQU020)"
                    Case Is = "PMTEST"
                        With PMTEST
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(PMTEST)
                        FormTitle = "Request Test Print for Print Manager (PMTEST)"
                    Case Is = "EOMFINLU"
                        With EOMFINLU
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(EOMFINLU)
                        FormTitle = "Request EOM FIN Job (EOMFINLU)"
                    Case Is = "ACN100"
                        With ACN100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(ACN100)
                        FormTitle = "Request Conversion ID Report (ACN100)"
                        ' The access check runs after the panel is added and the title is set. On
                        ' refusal the form closes, and the jump skips SetFormTitle and
                        ' ValidateFormSizing but still runs the ClearMainStatus block.
                        If ACN010.Allow_Access AndAlso ACN010.Allow_Access_Report Then

                        Else
                            ' Access needs both flags to be true: the general Allow_Access and,
                            ' for this code, Allow_Access_Report. If either is False, the user
                            ' sees this warning.
                            MessageBox.Show("You are not authorized to use this program!", "Account Code Conversion", _
                               MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Me.Close()
                            GoTo ClearMainStatus
                        End If

                    Case Is = "ACN200"
                        With ACN200
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(ACN200)
                        FormTitle = "Request Conversion (ACN200)"
                        ' ACN200 checks Allow_Access_Conversion instead of the report flag.
                        ' Otherwise it runs the same way as ACN100.
                        If ACN010.Allow_Access AndAlso ACN010.Allow_Access_Conversion Then

                        Else
                            MessageBox.Show("You are not authorized to use this program!", "Account Code Conversion", _
                               MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Me.Close()
                            GoTo ClearMainStatus
                        End If
                    Case Is = "POBORDCS"
                        With POBORDCS
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POBORDCS)
                        FormTitle = "Request Purchase Order Board Report (POBORDCS)"
                    Case Is = "POC100"
                        With POC100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' POC100 sets the form's Size, not MinimumSize, to the panel plus 100
                        ' across and 170 down. For example, a 600 by 400 panel gives a 700 by 570
                        ' form. No minimum is set here, so the form can still be shrunk.
                        Me.Size = New Size(POC100.Width + 100, POC100.Height + 170)
                        Me.Controls.Add(POC100)
                        FormTitle = "Request POCO Detail Audit Report (POC100)"
                    Case Is = "SFT100"
                        With SFT100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(SFT100)
                        FormTitle = "SELTATIA Journal Voucher ( SFT100 )"

                        '-- CHG0034523 --
                        If SFTREQ.Allow_Update = True Then

                        Else
                            ' When the update permission is anything other than True, the panel
                            ' still opens but its mode combo is disabled, so the mode cannot be
                            ' changed. CBT100 below applies the same rule using CBTREQ.
                            SFT100.qcmbMode.Enabled = False


                        End If

                    Case Is = "CBT100"
                        With CBT100
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(CBT100)
                        FormTitle = "Create export file for Account-Ability TM Colbi Technologies ( CBT100 )"
                        ' CBT100 stretches with the form on all four sides but sets no AutoScroll
                        ' here.
                        CBT100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

                        If CBTREQ.Allow_Update = True Then

                        Else

                            CBT100.qcmbMode.Enabled = False


                        End If


                    Case Is = "APFLOAT"
                        With APFLOAT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APFLOAT)
                        FormTitle = "Request AP Float Interest Distribution ( APFLOAT )"

                    Case Is = "RQR930"
                        With Me.RQR930
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' Setting Size before adding the panel makes no difference here, because
                        ' the value depends only on the panel's own width and height.
                        Me.Size = New Size(Me.RQR930.Width + 100, Me.RQR930.Height + 170)
                        Me.Controls.Add(Me.RQR930)
                        Me.RQR930.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                        FormTitle = "Requisition Routing User Absence Report ( RQR930 )"
                    Case Is = "VE0322"


                        '---- Check user is allow to use this report ----
                        Try
                            ' If loading the security settings throws, the error is ignored, and
                            ' the check below uses whatever value VE0322Security.Allow_Access
                            ' already held.
                            GetVE0322Security()
                        Catch ex As Exception

                        End Try

                        ' Unlike the ACN cases, this check runs before the panel is added. A
                        ' refused user never gets the panel, and the jump still clears the
                        ' status.
                        If VE0322Security.Allow_Access = False Then
                            ' Only a value of exactly False refuses access. The refusal closes the
                            ' form and goes to cleanup without positioning or adding the VE0322
                            ' panel.
                            MsgBox("Usersec VE0322 is setup to not allow access to this report.")
                            Me.Close()
                            GoTo ClearMainStatus
                        End If
                        With VE0322
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' On approval the form is sized to the panel plus 100 across and 170 down,
                        ' and the panel is then anchored on all four sides so it follows later
                        ' resizing.
                        Me.Size = New Size(VE0322.Width + 100, VE0322.Height + 170)
                        Me.Controls.Add(VE0322)
                        VE0322.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                        FormTitle = "Vendor Listing With Dollars Spent Report ( VE0322 )"
                    Case Is = "DC0300"

                        '---- Check user is allow to use this report ----
                        Try
                            ' DC0300 follows the VE0322 pattern. Errors while loading security are
                            ' ignored, a False Allow_Access closes the form before any panel is
                            ' added, and on approval the DCRMT panel is shown.
                            GetDC0300Security()
                        Catch ex As Exception

                        End Try

                        If DC0300Security.Allow_Access = False Then
                            MsgBox("Usersec DC0300 is setup to not allow access to this report.")
                            Me.Close()
                            GoTo ClearMainStatus
                        End If
                        With DCRMT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        ' The form takes the size of the DCRMT panel plus 100 across and 170 down.
                        Me.Size = New Size(DCRMT.Width + 100, DCRMT.Height + 170)
                        Me.Controls.Add(DCRMT)
                        DCRMT.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                        FormTitle = "Cash Deposit Remittance Report ( DCRMT )"

                    Case Is = "POXEXT"
                        'TASK #1201 BEGIN
                        With POXEXT
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(POXEXT)
                        ' POXEXT sets the form size after adding the panel. The result is the same
                        ' either way, because the size uses only the panel's dimensions.
                        Me.Size = New Size(POXEXT.Width + 100, POXEXT.Height + 170)
                        FormTitle = "Extract PO Detail and Create CSV File ( POXEXT )"
                        'TASK #1201 END

                    Case Is = "APVSUB"
                        'TASK #7191 BEGIN
                        With APVSUB
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(APVSUB)
                        ' APVSUB keeps a fixed Top/Left anchor and scrolls when its contents do
                        ' not fit.
                        APVSUB.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        APVSUB.AutoScroll = True
                        APVSUB.AutoScrollMargin = New System.Drawing.Size(0, 0)

                        ' Size and MinimumSize get the same value, so the form opens at its
                        ' smallest allowed size and can only grow. For example, a 700 by 500 panel
                        ' gives an 800 by 670 form.
                        Me.Size = New Size(APVSUB.Width + 100, APVSUB.Height + 170)
                        Me.MinimumSize = New Size(APVSUB.Width + 100, APVSUB.Height + 170)
                        ' This case writes the caption straight to Me.Text and does not assign
                        ' FormTitle. SetFormTitle below still runs with whatever FormTitle holds.
                        Me.Text = "Pay Voucher - Board Report ( APVSUB )"
                        'TASK #7191 END
                    'TASK #8536

                    Case "APKE00"
                        ' The cases from here use the plain Case "value" form, which tests
                        ' equality exactly as Case Is = does.
                        With Me.APKE00
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(Me.APKE00)
                        FormTitle = "Import SMS and Food Service Transactions (APKE00)"

                    Case "GLDAFTMN"
                        'TASK #12898
                        With GLDAFTMN
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(GLDAFTMN)
                        GLDAFTMN.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        GLDAFTMN.AutoScroll = True
                        GLDAFTMN.AutoScrollMargin = New System.Drawing.Size(0, 0)
                        ' GLDAFTMN, UTRCOA, UTRSP and UTRPY all use the APVSUB layout: a Top/Left
                        ' anchor, AutoScroll with no margin, and Size and MinimumSize both equal
                        ' to the panel plus 100 across and 170 down.
                        Me.Size = New Size(GLDAFTMN.Width + 100, GLDAFTMN.Height + 170)
                        Me.MinimumSize = New Size(GLDAFTMN.Width + 100, GLDAFTMN.Height + 170)
                        FormTitle = "EVBERIX Auditor Cash File ( GLDAFTMN )"

                    Case "UTRCOA" 'Task #12487
                        With UTRCOA
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(UTRCOA)
                        UTRCOA.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        UTRCOA.AutoScroll = True
                        UTRCOA.AutoScrollMargin = New System.Drawing.Size(0, 0)
                        Me.Size = New Size(UTRCOA.Width + 100, UTRCOA.Height + 170)
                        Me.MinimumSize = New Size(UTRCOA.Width + 100, UTRCOA.Height + 170)
                        FormTitle = "Utah Transparency Compare COA ( UTRCOA )"
                    Case "UTRSP"
                        'TASK #9400
                        With UTRSP
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(UTRSP)
                        UTRSP.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        UTRSP.AutoScroll = True
                        UTRSP.AutoScrollMargin = New System.Drawing.Size(0, 0)
                        Me.Size = New Size(UTRSP.Width + 100, UTRSP.Height + 170)
                        Me.MinimumSize = New Size(UTRSP.Width + 100, UTRSP.Height + 170)
                        FormTitle = "Utah Transparency From/To Dates and Mode Option ( UTRSP )"
                    'TASK #8536

                    Case "UTRPY"
                        'TASK #13525
                        With UTRPY
                            .Left = 40
                            .Top = ControlTop
                        End With
                        Me.Controls.Add(UTRPY)
                        UTRPY.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        UTRPY.AutoScroll = True
                        UTRPY.AutoScrollMargin = New System.Drawing.Size(0, 0)
                        Me.Size = New Size(UTRPY.Width + 100, UTRPY.Height + 170)
                        Me.MinimumSize = New Size(UTRPY.Width + 100, UTRPY.Height + 170)
                        FormTitle = "Transparency Fiscal Year Dates and Mode Option ( UTRPY )"


                    Case Is = "VLD100"
                        '9200
                        With VLD100
                            .Left = 40
                            .Top = ControlTop

                        End With
                        Me.Controls.Add(VLD100)
                        ' VLD100 only raises the minimum size and otherwise keeps the default 789
                        ' by 928 set before the Select.
                        Me.MinimumSize = New Size(VLD100.Width + 100, VLD100.Height + 170)
                        FormTitle = "Vol-ded Extract and Reports (VLD100)"

                End Select


                'Show the User-Defined Form Title AND/OR Client Short Name to indicate what this screen is doing
                Call SetFormTitle(FormTitle)

                'Kill the DEV-level SRS/SSR Processing Status strip, if on.
                With Me.aaDEV_tsmSearchingProcessing
                    ' This runs for every non-blank code that reaches the end of the Select,
                    ' including codes that matched no case.
                    .Visible = False
                End With

            End If
        Catch QExcept As Exception
            ' Exceptions from any case or from SetFormTitle end up here. Only the AFT100/AFTSUB
            ' case sets __milestone in this method, so for any other code the bracketed number is
            ' whatever value it already held. The caption is the FormTitle reached so far. After
            ' the message, SetFormTitle and hiding the DEV strip are skipped, but the sizing check
            ' and cleanup still run.
            MessageBox.Show("[" & __milestone.ToString() & "] An error occurred loading " & selTree.ToUpper() & ControlChars.NewLine & QExcept.Message, FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            ' The check receives the final width and height after any case has overridden them.
            ' The blank and refusal paths jump past it, and any exception it throws is ignored.
            ValidateFormSizing(Me, Me.Width, Me.Height, 0, 0, -1, -1, -1, -1)
        Catch ex As Exception
            'only needed for development - ignore it when it errors (screen captures get irrelevent and it errors)
        End Try

' Reached after normal loading and from the blank-selection and access-refusal jumps, so the main
' form's status is cleared on every path.
ClearMainStatus:
        ' Emptying the status and closing progress share one Try. If DisplayStatus throws,
        ' CloseProgress is skipped and only the message below appears.
        Try
            'clear the mess on the main form
            EntryPoint._frmMain.DisplayStatus("")
            TELTANORGlobal.CloseProgress()
        Catch ex As Exception
            ' A failure here produces only this message; nothing is rethrown to the caller of
            ' Load.
            MsgBox("problem closing progress")
        End Try


    End Sub


End Class

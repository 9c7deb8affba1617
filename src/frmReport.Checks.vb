Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Validate Methods"
    ' Each Check<X> below runs before the Send of its panel (see Submit in frmReport.Submit.vb). Every
    ' check stops at the first failing field: it shows the reason with DisplayMsg, moves focus to
    ' that field and returns False. True lets the report go to the job server.

#Region "Shared helpers for the checks in this file"
    ''' <summary>
    ''' True only when strValue is one or more of the digits 0 to 9. Used for the boxes whose text a
    ''' panel zero-fills into its request, where a sign, point or space would break the layout.
    ''' </summary>
    Private Function IsAllDigits(ByVal strValue As String) As Boolean
        Return strValue <> "" AndAlso Not (strValue Like "*[!0-9]*")
    End Function

    ''' <summary>
    ''' A blank box passes. Anything else must be digits only, after trimming.
    ''' </summary>
    Private Function CheckDigitsField(ByVal txtBox As Control, ByVal strName As String) As Boolean
        If Trim(txtBox.Text) <> "" AndAlso Not IsAllDigits(Trim(txtBox.Text)) Then
            DisplayMsg("'" & strName & "' must be numeric")
            txtBox.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Number range in the way of CheckPCL100 and CheckPC0100: each end that is entered must be
    ''' numeric, and when either end is entered a blank end counts as 0, so From 5 with To blank
    ''' fails while From blank with To 5 passes. Equal ends pass.
    ''' </summary>
    Private Function CheckNumberRange(ByVal FromBox As Control, ByVal ToBox As Control, ByVal strName As String) As Boolean
        Dim decFrom As Decimal
        Dim decTo As Decimal

        If Not CheckDigitsField(FromBox, "From " & strName) Then Return False
        If Not CheckDigitsField(ToBox, "To " & strName) Then Return False
        If Trim(FromBox.Text & ToBox.Text) <> "" Then
            If Trim(FromBox.Text) <> "" Then decFrom = CDec(Trim(FromBox.Text))
            If Trim(ToBox.Text) <> "" Then decTo = CDec(Trim(ToBox.Text))
            If decTo < decFrom Then
                DisplayMsg("'From' " & strName & " must be before 'To' " & strName)
                FromBox.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' The GetDistString routines of GLD330, GLDSB45 and GLIA00 read the district number from the
    ''' first two characters of the district combo, so those must be a number. In multi-district
    ''' mode the panels keep their "pageDistricts" tab, and then at least one district must be
    ''' chosen there, as ucDCRMT.IsDistrictSelected requires.
    ''' </summary>
    Private Function CheckDistrictSelection(ByVal tabSelections As TabControl, ByVal cboDistrict As ComboBox, ByVal ucDistrictList As ucDistricts) As Boolean
        If tabSelections.TabPages.ContainsKey("pageDistricts") Then
            If Not ucDistrictList.SelectedDistrictsString.Contains("Y") Then
                DisplayMsg("Please select a district")
                tabSelections.SelectedTab = tabSelections.TabPages("pageDistricts")
                ucDistrictList.Focus()
                Return False
            End If
        ElseIf Not IsAllDigits(Strings.Left(Trim(cboDistrict.Text), 2)) Then
            DisplayMsg("Please select a district")
            cboDistrict.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' FARSBL and GLD330 send the template of the current row of their control file grid.
    ''' </summary>
    Private Function CheckControlFileSelected(ByVal grdControlFiles As TELTANORSystem.GUI.Controls.TELTANORGridNET) As Boolean
        If grdControlFiles.RowCount = 0 OrElse grdControlFiles.GetCurrentRow() < 0 Then
            DisplayMsg("You must select a Control File.")
            grdControlFiles.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

    ''' <summary>
    ''' The year is required and numeric, the sort needs a value, and any conversion ID entered must
    ''' be on file.
    ''' </summary>
    Private Function CheckACN100() As Boolean
        CheckACN100 = True
        With ACN100
            If Trim(.qtxtBxYr.Text) = "" Then
                DisplayMsg("Year can't be blank")
                .qtxtBxYr.Focus()
                CheckACN100 = False
            ElseIf Not CheckDigitsField(.qtxtBxYr, "Year") Then
                CheckACN100 = False
            ElseIf .qcboSort.SelectedValue Is Nothing Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckACN100 = False
            ElseIf Not .UcMFConversionID1.ValidateValues() Then
                ' ValidateValues has already focused the unmatched code.
                DisplayMsg("Conversion ID not found.")
                CheckACN100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' As ACN100, plus a run mode.
    ''' </summary>
    Private Function CheckACN200() As Boolean
        CheckACN200 = True
        With ACN200
            If Trim(.qtxtBxYr.Text) = "" Then
                DisplayMsg("Year can't be blank")
                .qtxtBxYr.Focus()
                CheckACN200 = False
            ElseIf Not CheckDigitsField(.qtxtBxYr, "Year") Then
                CheckACN200 = False
            ElseIf .qcboSort.SelectedValue Is Nothing Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckACN200 = False
            ElseIf .qcmbRunMode.SelectedValue Is Nothing Then
                DisplayMsg("You must select Run Mode.")
                .qcmbRunMode.Focus()
                CheckACN200 = False
            ElseIf Not .UcMFConversionID1.ValidateValues() Then
                DisplayMsg("Conversion ID not found.")
                CheckACN200 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves AFT100 and AFTSUB. GetDistString reads the district number from the first two
    ''' characters of the district combo. The reference numbers are zero-filled, so they must be
    ''' numeric; a blank end leaves the range open, and two entered ends must be in order. Each date
    ''' pair goes through CheckGenericRange. A custom stream needs its file name.
    ''' </summary>
    Private Function CheckAFTSUBMD() As Boolean
        CheckAFTSUBMD = True
        With AFTSUBMD
            If Not IsAllDigits(Strings.Left(Trim(.qcboDistrict.Text), 2)) Then
                DisplayMsg("Please select a district")
                .qcboDistrict.Focus()
                CheckAFTSUBMD = False
            ElseIf Not CheckDigitsField(.qtbRangeFrom, "From Reference") Then
                CheckAFTSUBMD = False
            ElseIf Not CheckDigitsField(.qtbRangeTo, "To Reference") Then
                CheckAFTSUBMD = False
            ElseIf Trim(.qtbRangeFrom.Text) <> "" AndAlso Trim(.qtbRangeTo.Text) <> "" _
                    AndAlso CDec(Trim(.qtbRangeTo.Text)) < CDec(Trim(.qtbRangeFrom.Text)) Then
                DisplayMsg("'From' Reference must be before 'To' Reference")
                .qtbRangeFrom.Focus()
                CheckAFTSUBMD = False
            ElseIf Not CheckGenericRange(.qdpPostedFrom, .qdpPostedTo) Then
                CheckAFTSUBMD = False
            ElseIf Not CheckGenericRange(.qdpEnteredFrom, .qdpEnteredTo) Then
                CheckAFTSUBMD = False
            ElseIf Not CheckGenericRange(.qdpApprovedFrom, .qdpApprovedTo) Then
                CheckAFTSUBMD = False
            ElseIf .rdoStreamCustom.Checked AndAlso Trim(.qtbCustom.Text) = "" Then
                DisplayMsg("Custom stream file is required.")
                .qtbCustom.Focus()
                CheckAFTSUBMD = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData sends the report type's value, so one must be selected.
    ''' </summary>
    Private Function CheckAPBVCM() As Boolean
        CheckAPBVCM = True
        With APBVCM
            If .qcmbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcmbReportType.Focus()
                CheckAPBVCM = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The import file must be named and exist; VerifyFile shows the reason itself.
    ''' </summary>
    Private Function CheckAPCL00() As Boolean
        CheckAPCL00 = True
        With APCL00
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckAPCL00 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, an interest amount GetData can format, and, when a transfer is to be
    ''' created, the transfer's description and date.
    ''' </summary>
    Private Function CheckAPFLOAT() As Boolean
        CheckAPFLOAT = True
        With APFLOAT
            If Not CheckGenericRange(.qdateDateFrom, .qdateDateTo) Then
                CheckAPFLOAT = False
            ElseIf Trim(.qtxtAmount.Text) = "" Then
                DisplayMsg("Interest Amount is required.")
                .qtxtAmount.Focus()
                CheckAPFLOAT = False
            ElseIf Not IsNumeric(Replace(.qtxtAmount.Text, ",", "")) Then
                DisplayMsg("Interest Amount must be numeric.")
                .qtxtAmount.Focus()
                CheckAPFLOAT = False
            ElseIf .qchkCreateTransfer.Checked AndAlso Trim(.qtxtDesc.Text) = "" Then
                DisplayMsg("Description is required to create a transfer.")
                .qtxtDesc.Focus()
                CheckAPFLOAT = False
            ElseIf .qchkCreateTransfer.Checked AndAlso isZeroDate(.qdateTransferDate.DateOnScreen) Then
                DisplayMsg("Date is required to create a transfer.")
                .qdateTransferDate.Focus()
                CheckAPFLOAT = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The import file must be named and exist (VerifyFile shows why not), and report-and-update
    ''' needs the APPV10 update right, which ucAPPV10.Send takes as already verified.
    ''' </summary>
    Private Function CheckAPPV10() As Boolean
        CheckAPPV10 = True
        With APPV10
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckAPPV10 = False
            ElseIf .rdoReportAndUpdate.Checked AndAlso Not TalnoLio.APPV10.Allow_Update Then
                ' Focus first: leaving the import file box checks the file again and clears the message.
                .rdoReportOnly.Focus()
                DisplayMsg("You are not allowed to update.")
                CheckAPPV10 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The import file must be named and exist; VerifyFile shows the reason itself.
    ''' </summary>
    Private Function CheckAPPV15() As Boolean
        CheckAPPV15 = True
        With APPV15
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckAPPV15 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The A/P date is the whole request, so it is required.
    ''' </summary>
    Private Function CheckAPY105() As Boolean
        CheckAPY105 = True
        With APY105
            If isZeroDate(.qdatAPDate.DateOnScreen) Then
                DisplayMsg("A/P Date is required.")
                .qdatAPDate.Focus()
                CheckAPY105 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves APY250RA. As WARBRDSC: dates in order, then the warrant range (GetData zero-fills it).
    ''' </summary>
    Private Function CheckAPY250() As Boolean
        CheckAPY250 = True
        With APY250
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckAPY250 = False
            ElseIf Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Warrant") Then
                CheckAPY250 = False
            End If
        End With
    End Function

    Private Function CheckAPY250LH() As Boolean
        CheckAPY250LH = CheckWarrantRegister(APY250LH)
    End Function

    Private Function CheckAPY250OU() As Boolean
        CheckAPY250OU = CheckWarrantRegister(APY250OU)
    End Function

    ''' <summary>
    ''' APY250OU and APY250LH (one panel). As WARBRDOU: the warrant range (GetData zero-fills it),
    ''' then dates in order.
    ''' </summary>
    Private Function CheckWarrantRegister(ByVal panel As ucAPY250OU) As Boolean
        CheckWarrantRegister = True
        With panel
            If Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Warrant") Then
                CheckWarrantRegister = False
            ElseIf Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckWarrantRegister = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves APY330 and APY331. GetData sends the run mode's value, so one must be selected.
    ''' </summary>
    Private Function CheckAPY330() As Boolean
        CheckAPY330 = True
        With APY330
            If .qcmbBxRunMode.SelectedValue Is Nothing Then
                DisplayMsg("You must select Run Mode.")
                .qcmbBxRunMode.Focus()
                CheckAPY330 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves APY485, APY255 and APYOPC. The history file name is the whole request after the
    ''' prefix and is a date in yyyymmdd form, as its label says.
    ''' </summary>
    Private Function CheckAPY485() As Boolean
        CheckAPY485 = True
        With APY485
            If Trim(.qtxtFileName.Text) = "" Then
                DisplayMsg("History File Name is required.")
                .qtxtFileName.Focus()
                CheckAPY485 = False
            ElseIf Not IsAllDigits(.qtxtFileName.Text) OrElse .qtxtFileName.Text.Length <> 8 _
                    OrElse isZeroDate(getDateFromCCYYMMDDString(.qtxtFileName.Text)) Then
                DisplayMsg("History File Name must be a date in yyyymmdd form.")
                .qtxtFileName.Focus()
                CheckAPY485 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' As WARBRDSC: dates in order, then the warrant range (GetData zero-fills it).
    ''' </summary>
    Private Function CheckAPY900() As Boolean
        CheckAPY900 = True
        With APY900
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckAPY900 = False
            ElseIf Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Warrant") Then
                CheckAPY900 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Checks the panel of APYBRP (ucAPYPRE): a status, and a batch range that GetData zero-fills.
    ''' </summary>
    Private Function CheckAPYBRP() As Boolean
        CheckAPYBRP = True
        With APYBRP
            If .qcboStatus.SelectedValue Is Nothing Then
                DisplayMsg("You must select a Status.")
                .qcboStatus.Focus()
                CheckAPYBRP = False
            ElseIf Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Batch") Then
                CheckAPYBRP = False
            End If
        End With
    End Function

    ''' <summary>
    ''' A status, and a batch range that GetData zero-fills.
    ''' </summary>
    Private Function CheckAPYBRPLO() As Boolean
        CheckAPYBRPLO = True
        With APYBRPLO
            If .qcboStatus.SelectedValue Is Nothing Then
                DisplayMsg("You must select a Status.")
                .qcboStatus.Focus()
                CheckAPYBRPLO = False
            ElseIf Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Batch") Then
                CheckAPYBRPLO = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves APYUDI and VLDUDI. The file name is the whole request, so it is required.
    ''' </summary>
    Private Function CheckAPYUDI() As Boolean
        CheckAPYUDI = True
        With APYUDI
            If Trim(.qtxtFileName.Text) = "" Then
                DisplayMsg("Agency Document File is required.")
                .qtxtFileName.Focus()
                CheckAPYUDI = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The A/P date is the whole request, so it is required.
    ''' </summary>
    Private Function CheckAPYUPD() As Boolean
        CheckAPYUPD = True
        With APYUPD
            If isZeroDate(.qdatAPDate.DateOnScreen) Then
                DisplayMsg("A/P Date is required.")
                .qdatAPDate.Focus()
                CheckAPYUPD = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves ARRISE and ARXGTRSE. The import file must be named and exist; VerifyFile shows the
    ''' reason itself.
    ''' </summary>
    Private Function CheckARRISE() As Boolean
        CheckARRISE = True
        With ARRISE
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckARRISE = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, both combo values that GetData sends, and an interim number that GetData
    ''' zero-fills. The blank interface type is an item of its own and is allowed.
    ''' </summary>
    Private Function CheckBAXPRT() As Boolean
        CheckBAXPRT = True
        With BAXPRT
            If Not CheckGenericRange(.qdtpDateStart, .qdtpDateEnd) Then
                CheckBAXPRT = False
            ElseIf .qcmbInterfaceType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Budget Interface Type.")
                .qcmbInterfaceType.Focus()
                CheckBAXPRT = False
            ElseIf .qcmbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcmbReportType.Focus()
                CheckBAXPRT = False
            ElseIf Not CheckDigitsField(.qtbInterim, "Interim Number") Then
                CheckBAXPRT = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The fiscal year is required and numeric (GetData zero-fills it), and the report type's value
    ''' is sent, so one must be selected.
    ''' </summary>
    Private Function CheckBO0100() As Boolean
        CheckBO0100 = True
        With BO0100
            If Trim(.qtbFY.Text) = "" Then
                DisplayMsg("Fiscal Year can't be blank")
                .qtbFY.Focus()
                CheckBO0100 = False
            ElseIf Not CheckDigitsField(.qtbFY, "Fiscal Year") Then
                CheckBO0100 = False
            ElseIf .qcbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select a District.")
                .qcbReportType.Focus()
                CheckBO0100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Each of the three combos must have an item selected; their codes are sent and saved.
    ''' </summary>
    Private Function CheckBTR100() As Boolean
        CheckBTR100 = True
        With BTR100
            If .qcboRunMode.SelectedIndex < 0 Then
                DisplayMsg("You must select Run Mode.")
                .qcboRunMode.Focus()
                CheckBTR100 = False
            ElseIf .qcboTransStatus.SelectedIndex < 0 Then
                DisplayMsg("You must select Transaction Status.")
                .qcboTransStatus.Focus()
                CheckBTR100 = False
            ElseIf .qcboCreateBTAs.SelectedIndex < 0 Then
                DisplayMsg("You must select Create BT As.")
                .qcboCreateBTAs.Focus()
                CheckBTR100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The mode's value is sent, so one must be selected.
    ''' </summary>
    Private Function CheckCBT100() As Boolean
        CheckCBT100 = True
        With CBT100
            If .qcmbMode.SelectedValue Is Nothing Then
                DisplayMsg("You must select Run Option.")
                .qcmbMode.Focus()
                CheckCBT100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, and the three codes that GetData takes from the first character of each
    ''' combo's text.
    ''' </summary>
    Private Function CheckE542KL() As Boolean
        CheckE542KL = True
        With E542KL
            If Not CheckGenericRange(.qdtFrom, .qdtTo) Then
                CheckE542KL = False
            ElseIf .qcbSelectVendorsBy1099Flag.Text = "" Then
                DisplayMsg("You must select vendors by 1099 flag.")
                .qcbSelectVendorsBy1099Flag.Focus()
                CheckE542KL = False
            ElseIf .qcbSelectPaymentsBy1099Flag.Text = "" Then
                DisplayMsg("You must select payments by 1099 flag.")
                .qcbSelectPaymentsBy1099Flag.Focus()
                CheckE542KL = False
            ElseIf .qcbSelectVendorsBy1099Name.Text = "" Then
                DisplayMsg("You must select vendors by 1099 name.")
                .qcbSelectVendorsBy1099Name.Focus()
                CheckE542KL = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The three codes that GetData takes from the first character of each combo's text.
    ''' </summary>
    Private Function CheckE542RP() As Boolean
        CheckE542RP = True
        With E542RP
            If .qcbSelectReportedStatus.Text = "" Then
                DisplayMsg("You must select Reported Status.")
                .qcbSelectReportedStatus.Focus()
                CheckE542RP = False
            ElseIf .qcbSelectBy542Flag.Text = "" Then
                DisplayMsg("You must select 542 Flag.")
                .qcbSelectBy542Flag.Focus()
                CheckE542RP = False
            ElseIf .qcbRunMode.Text = "" Then
                DisplayMsg("You must select Run Mode.")
                .qcbRunMode.Focus()
                CheckE542RP = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The reset takes no input.
    ''' </summary>
    Private Function CheckE542RS() As Boolean
        CheckE542RS = True
    End Function

    ''' <summary>
    ''' Both flag values are sent, the calendar year is required, and the year and dollar limit are
    ''' zero-filled, so they must be numeric.
    ''' </summary>
    Private Function CheckE542SB() As Boolean
        CheckE542SB = True
        With E542SB
            If .qcbSelectVendorsBy1099Flag.SelectedValue Is Nothing Then
                DisplayMsg("You must select vendors by 1099 flag.")
                .qcbSelectVendorsBy1099Flag.Focus()
                CheckE542SB = False
            ElseIf .qcbSelectPaymentsBy1099Flag.SelectedValue Is Nothing Then
                DisplayMsg("You must select payments by 1099 flag.")
                .qcbSelectPaymentsBy1099Flag.Focus()
                CheckE542SB = False
            ElseIf Trim(.qtbCalendarYear.Text) = "" Then
                DisplayMsg("Calendar Year can't be blank")
                .qtbCalendarYear.Focus()
                CheckE542SB = False
            ElseIf Not CheckDigitsField(.qtbCalendarYear, "Calendar Year") Then
                CheckE542SB = False
            ElseIf Not CheckDigitsField(.qtbDollarLimit, "Dollar limit") Then
                CheckE542SB = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData turns the year and the calendar month into the fiscal month, so both are required;
    ''' the month must be 1 to 12 as the panel's own Validating says. The dates must be in order.
    ''' </summary>
    Private Function CheckEOMFINLU() As Boolean
        CheckEOMFINLU = True
        With EOMFINLU
            ' Focus moves before the message: leaving the year or month box clears the message
            ' (the panel's Validating handlers).
            If Trim(.qtxtYear.Text) = "" Then
                .qtxtYear.Focus()
                DisplayMsg("Fiscal Year can't be blank")
                CheckEOMFINLU = False
            ElseIf Not CheckDigitsField(.qtxtYear, "Fiscal Year") Then
                CheckEOMFINLU = False
            ElseIf Trim(.qtxtMonth.Text) = "" Then
                .qtxtMonth.Focus()
                DisplayMsg("Calendar Month can't be blank")
                CheckEOMFINLU = False
            ElseIf Not IsAllDigits(Trim(.qtxtMonth.Text)) OrElse CInt(Trim(.qtxtMonth.Text)) < 1 _
                    OrElse CInt(Trim(.qtxtMonth.Text)) > 12 Then
                .qtxtMonth.Focus()
                DisplayMsg("Calendar Month must be between 1 and 12")
                CheckEOMFINLU = False
            ElseIf Not CheckGenericRange(.qdateDateFrom, .qdateDateTo) Then
                CheckEOMFINLU = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, a control file chosen, then the account ranges.
    ''' </summary>
    Private Function CheckFARSBL() As Boolean
        CheckFARSBL = True
        With FARSBL
            If Not CheckGenericRange(.qdatFromDate, .qdatToDate) Then
                CheckFARSBL = False
            ElseIf Not CheckControlFileSelected(.qgrdControlFiles) Then
                CheckFARSBL = False
            ElseIf Not .UcAccountSelection1.ValidateRanges() Then
                CheckFARSBL = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData sends two characters of source year for each included field, so an included field
    ''' that is fiscal-year controlled, or any year entered, must be two digits.
    ''' </summary>
    Private Function CheckFD0110() As Boolean
        Dim chkIncl As CheckBox
        Dim qtbYear As Control
        Dim qtbCont As Control
        Dim qtbField As Control
        Dim i As Integer

        CheckFD0110 = True
        With FD0110
            For i = 1 To 16
                chkIncl = CType(.grpFields.Controls("chkIncl" & i.ToString("00")), CheckBox)
                qtbYear = .grpFields.Controls("qtxtYear" & i.ToString("00"))
                qtbCont = .grpFields.Controls("qtxtCont" & i.ToString("00"))
                qtbField = .grpFields.Controls("qtxtField" & i.ToString("00"))
                If chkIncl.Checked AndAlso (Trim(qtbCont.Text) = "Yes" OrElse Trim(qtbYear.Text) <> "") _
                        AndAlso Not (IsAllDigits(qtbYear.Text) AndAlso qtbYear.Text.Length = 2) Then
                    DisplayMsg("Source Year for " & Trim(qtbField.Text) & " must be 2 digits.")
                    qtbYear.Focus()
                    CheckFD0110 = False
                    Exit For
                End If
            Next
        End With
    End Function

    ''' <summary>
    ''' A district, dates in order, a transaction choice (its first character is sent), a numeric
    ''' interest rate if one is entered, a control file, then the account ranges.
    ''' </summary>
    Private Function CheckGLD330() As Boolean
        CheckGLD330 = True
        With GLD330
            If Not CheckDistrictSelection(.tabSelections, .qcboDistrict, .UcDistricts1) Then
                CheckGLD330 = False
            ElseIf Not CheckGenericRange(.qdatFromDate, .qdatToDate) Then
                CheckGLD330 = False
            ElseIf .qcboInclTrans.Text = "" Then
                DisplayMsg("You must select Include Transactions value.")
                .qcboInclTrans.Focus()
                CheckGLD330 = False
            ElseIf Trim(.qtxtIntRate.Text) <> "" AndAlso Not IsNumeric(.qtxtIntRate.Text) Then
                DisplayMsg("Interest Rate must be numeric.")
                .qtxtIntRate.Focus()
                CheckGLD330 = False
            ElseIf Not CheckControlFileSelected(.qgrdControlFiles) Then
                CheckGLD330 = False
            ElseIf Not .UcAccountSelection1.ValidateRanges() Then
                CheckGLD330 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves GLDSB45N. A district, dates in order, the transaction choice and restricted field
    ''' that GetData sends, the account ranges, then the fund ranges and rollups of the sorts
    ''' control (ValidateRollups is meant to be called from here and shows its own message).
    ''' </summary>
    Private Function CheckGLDSB45() As Boolean
        CheckGLDSB45 = True
        With GLDSB45
            If Not CheckDistrictSelection(.tabSelections, .qcboDistrict, .UcDistricts1) Then
                CheckGLDSB45 = False
            ElseIf Not CheckGenericRange(.qdatFromDate, .qdatToDate) Then
                CheckGLDSB45 = False
            ElseIf .qcboInclTrans.Text = "" Then
                DisplayMsg("You must select Include Transactions value.")
                .qcboInclTrans.Focus()
                CheckGLDSB45 = False
            ElseIf .qcboRestricted.SelectedValue Is Nothing Then
                DisplayMsg("You must select Restricted Field.")
                .qcboRestricted.Focus()
                CheckGLDSB45 = False
            ElseIf Not .UcAccountSelection1.ValidateRanges() Then
                CheckGLDSB45 = False
            ElseIf Not .UcSortsRollups1.ValidateRanges() Then
                CheckGLDSB45 = False
            ElseIf Not .UcSortsRollups1.ValidateRollups() Then
                CheckGLDSB45 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' A district, dates in order, a transaction choice, max lines from 2 to 500 as the panel
    ''' states, a numeric interest amount if entered, then the account ranges.
    ''' </summary>
    Private Function CheckGLIA00() As Boolean
        CheckGLIA00 = True
        With GLIA00
            If Not IsAllDigits(Strings.Left(Trim(.qcboDistrict.Text), 2)) Then
                DisplayMsg("Please select a district")
                .qcboDistrict.Focus()
                CheckGLIA00 = False
            ElseIf Not CheckGenericRange(.qdatFromDate, .qdatToDate) Then
                CheckGLIA00 = False
            ElseIf .qcboInclTrans.Text = "" Then
                DisplayMsg("You must select Include Approved/Unapproved GL Trans value.")
                .qcboInclTrans.Focus()
                CheckGLIA00 = False
            ElseIf Not IsAllDigits(Trim(.qtxtMaxLines.Text)) OrElse CInt(Trim(.qtxtMaxLines.Text)) < 2 _
                    OrElse CInt(Trim(.qtxtMaxLines.Text)) > 500 Then
                DisplayMsg("Max Lines per Transaction value should be between 2 and 500.")
                .qtxtMaxLines.Focus()
                CheckGLIA00 = False
            ElseIf Trim(.qtxtAmount.Text) <> "" AndAlso Not IsNumeric(Replace(Replace(.qtxtAmount.Text, "$", ""), ",", "")) Then
                DisplayMsg("Interest Amount must be numeric.")
                .qtxtAmount.Focus()
                CheckGLIA00 = False
            ElseIf Not .UcAccountSelection1.ValidateRanges() Then
                CheckGLIA00 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The panel has no fields to check.
    ''' </summary>
    Private Function CheckGLIC00() As Boolean
        CheckGLIC00 = True
    End Function

    ''' <summary>
    ''' The rules are picked from the panel's list and may all be left blank; nothing to check.
    ''' </summary>
    Private Function CheckGLIC55() As Boolean
        CheckGLIC55 = True
    End Function

    ''' <summary>
    ''' Dates in order, both combo values that GetData sends (the blank reference type is an item
    ''' of its own), and a cutoff day that GetData zero-fills.
    ''' </summary>
    Private Function CheckGLXPRT() As Boolean
        CheckGLXPRT = True
        With GLXPRT
            If Not CheckGenericRange(.qdtpDateStart, .qdtpDateEnd) Then
                CheckGLXPRT = False
            ElseIf .qcmbReferenceType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Reference Type.")
                .qcmbReferenceType.Focus()
                CheckGLXPRT = False
            ElseIf .qcmbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcmbReportType.Focus()
                CheckGLXPRT = False
            ElseIf Not CheckDigitsField(.qtbCutoff, "Cutoff Day") Then
                CheckGLXPRT = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The generic panel's title and data lines are free text; nothing to check.
    ''' </summary>
    Private Function CheckGeneric() As Boolean
        CheckGeneric = True
    End Function

    ''' <summary>
    ''' Serves OPEUPD and OPERPT. The file name is the whole request after the title: the "OP"
    ''' prefix that ClearField puts in, followed by the date as mmddyy, as the panel's label says.
    ''' </summary>
    Private Function CheckOPEUPD() As Boolean
        CheckOPEUPD = True
        With OPEUPD
            If Trim(.qtxtFileName.Text) = "" OrElse Trim(.qtxtFileName.Text) = "OP" Then
                DisplayMsg("File name is required.")
                .qtxtFileName.Focus()
                CheckOPEUPD = False
            ElseIf .qtxtFileName.Text.Length <> 8 OrElse Not .qtxtFileName.Text.StartsWith("OP") _
                    OrElse Not IsAllDigits(.qtxtFileName.Text.Substring(2)) Then
                DisplayMsg("File name must be OP followed by the date (mmddyy).")
                .qtxtFileName.Focus()
                CheckOPEUPD = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The type's value is sent, so one must be selected.
    ''' </summary>
    Private Function CheckPMTEST() As Boolean
        CheckPMTEST = True
        With PMTEST
            If .qcboType.SelectedValue Is Nothing Then
                DisplayMsg("You must select a Type.")
                .qcboType.Focus()
                CheckPMTEST = False
            End If
        End With
    End Function

    ''' <summary>
    ''' A sort (its first character is sent), the PO and vendor number ranges that GetData
    ''' zero-fills, the PO date range and the vendor name range.
    ''' </summary>
    Private Function CheckPOBORDCS() As Boolean
        CheckPOBORDCS = True
        With POBORDCS
            If .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOBORDCS = False
            ElseIf Not CheckNumberRange(.qtbPORangeFrom, .qtbPORangeTo, "PO") Then
                CheckPOBORDCS = False
            ElseIf Not CheckGenericRange(.qdpPODateEnteredRangeFrom, .qdpPODateEnteredRangeTo) Then
                CheckPOBORDCS = False
            ElseIf Not CheckNumberRange(.qtbVendorRangeFrom, .qtbVendorRangeTo, "Vendor") Then
                CheckPOBORDCS = False
            ElseIf Not CheckGenericRange(.qtbVendorNameRangeFrom, .qtbVendorNameRangeTo) Then
                CheckPOBORDCS = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The same fields as POBORDCS.
    ''' </summary>
    Private Function CheckPOBORDOU() As Boolean
        CheckPOBORDOU = True
        With POBORDOU
            If .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOBORDOU = False
            ElseIf Not CheckNumberRange(.qtbPORangeFrom, .qtbPORangeTo, "PO") Then
                CheckPOBORDOU = False
            ElseIf Not CheckGenericRange(.qdpPODateEnteredRangeFrom, .qdpPODateEnteredRangeTo) Then
                CheckPOBORDOU = False
            ElseIf Not CheckNumberRange(.qtbVendorRangeFrom, .qtbVendorRangeTo, "Vendor") Then
                CheckPOBORDOU = False
            ElseIf Not CheckGenericRange(.qtbVendorNameRangeFrom, .qtbVendorNameRangeTo) Then
                CheckPOBORDOU = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order and a sort (its first character is sent).
    ''' </summary>
    Private Function CheckPOBORDSC() As Boolean
        CheckPOBORDSC = True
        With POBORDSC
            If Not CheckGenericRange(.dtpFrom, .dtpTo) Then
                CheckPOBORDSC = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOBORDSC = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates entered in order.
    ''' </summary>
    Private Function CheckPOC100() As Boolean
        CheckPOC100 = True
        With POC100
            If Not CheckGenericRange(.dtpFrom, .dtpTo) Then
                CheckPOC100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, then the sort and report format, whose first characters GetData sends
    ''' unpadded.
    ''' </summary>
    Private Function CheckPOR200() As Boolean
        CheckPOR200 = True
        With POR200
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckPOR200 = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOR200 = False
            ElseIf .qcboReportFormat.Text = "" Then
                DisplayMsg("You must select Report Format.")
                .qcboReportFormat.Focus()
                CheckPOR200 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, the four dollar ranges (money boxes, compared by value), then the sort, sort
    ''' type and report format, whose first characters GetData sends unpadded.
    ''' </summary>
    Private Function CheckPOR210() As Boolean
        CheckPOR210 = True
        With POR210
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckPOR210 = False
            ElseIf Not CheckGenericRangeRequired(.qmbDollarFrom1, .qmbDollarTo1, False) Then
                CheckPOR210 = False
            ElseIf Not CheckGenericRangeRequired(.qmbDollarFrom2, .qmbDollarTo2, False) Then
                CheckPOR210 = False
            ElseIf Not CheckGenericRangeRequired(.qmbDollarFrom3, .qmbDollarTo3, False) Then
                CheckPOR210 = False
            ElseIf Not CheckGenericRangeRequired(.qmbDollarFrom4, .qmbDollarTo4, False) Then
                CheckPOR210 = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOR210 = False
            ElseIf .qcboSortType.Text = "" Then
                DisplayMsg("You must select Sort Type.")
                .qcboSortType.Focus()
                CheckPOR210 = False
            ElseIf .qcboReportFormat.Text = "" Then
                DisplayMsg("You must select Report Format.")
                .qcboReportFormat.Focus()
                CheckPOR210 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Sort, mode and cancellation type, whose first characters GetData sends unpadded; a numeric
    ''' fiscal year (zero-filled); and a cancellation post date when the mode cancels.
    ''' </summary>
    Private Function CheckPOX086() As Boolean
        CheckPOX086 = True
        With POX086
            If .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOX086 = False
            ElseIf .qcboMode.Text = "" Then
                DisplayMsg("You must select Mode.")
                .qcboMode.Focus()
                CheckPOX086 = False
            ElseIf Not CheckDigitsField(.qtxtFY, "Fiscal Year") Then
                CheckPOX086 = False
            ElseIf .qcboCancelType.Text = "" Then
                DisplayMsg("You must select Cancellation Type.")
                .qcboCancelType.Focus()
                CheckPOX086 = False
            ElseIf Strings.Left(.qcboMode.Text, 1) = "2" AndAlso isZeroDate(.qdatCancelPost.DateOnScreen) Then
                DisplayMsg("Cancellation Post Date is required to cancel.")
                .qdatCancelPost.Focus()
                CheckPOX086 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, sort and message (first characters sent unpadded), and PO numbers that
    ''' GetData zero-fills.
    ''' </summary>
    Private Function CheckPOX600() As Boolean
        CheckPOX600 = True
        With POX600
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckPOX600 = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOX600 = False
            ElseIf .qcboMessage.Text = "" Then
                DisplayMsg("You must select Message.")
                .qcboMessage.Focus()
                CheckPOX600 = False
            Else
                For Each qtbPO As Control In New Control() {.qtbPO01, .qtbPO02, .qtbPO03, .qtbPO04, .qtbPO05,
                                                            .qtbPO06, .qtbPO07, .qtbPO08, .qtbPO09, .qtbPO10,
                                                            .qtbPO11, .qtbPO12, .qtbPO13, .qtbPO14, .qtbPO15,
                                                            .qtbPO16, .qtbPO17, .qtbPO18, .qtbPO19, .qtbPO20}
                    If Not CheckDigitsField(qtbPO, "PO Number") Then
                        CheckPOX600 = False
                        Exit For
                    End If
                Next
            End If
        End With
    End Function

    ''' <summary>
    ''' As POX600, plus the report type, whose value is sent.
    ''' </summary>
    Private Function CheckPOX602() As Boolean
        CheckPOX602 = True
        With POX602
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckPOX602 = False
            ElseIf .qcboReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcboReportType.Focus()
                CheckPOX602 = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPOX602 = False
            ElseIf .qcboMessage.Text = "" Then
                DisplayMsg("You must select Message.")
                .qcboMessage.Focus()
                CheckPOX602 = False
            Else
                For Each qtbPO As Control In New Control() {.qtbPO01, .qtbPO02, .qtbPO03, .qtbPO04, .qtbPO05,
                                                            .qtbPO06, .qtbPO07, .qtbPO08, .qtbPO09, .qtbPO10,
                                                            .qtbPO11, .qtbPO12, .qtbPO13, .qtbPO14, .qtbPO15,
                                                            .qtbPO16, .qtbPO17, .qtbPO18, .qtbPO19, .qtbPO20}
                    If Not CheckDigitsField(qtbPO, "PO Number") Then
                        CheckPOX602 = False
                        Exit For
                    End If
                Next
            End If
        End With
    End Function

    ''' <summary>
    ''' The line-up count is zero-filled into one position, so it must be a digit.
    ''' </summary>
    Private Function CheckPOX700() As Boolean
        CheckPOX700 = True
        With POX700
            If Not CheckDigitsField(.qtxtLineUp, "Line Up") Then
                CheckPOX700 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The line-up count is zero-filled into one position, so it must be a digit.
    ''' </summary>
    Private Function CheckPOX800() As Boolean
        CheckPOX800 = True
        With POX800
            If Not CheckDigitsField(.qtxtLineUp, "Line Up") Then
                CheckPOX800 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData formats both cutoff dates as they stand, so both are required and in order; the
    ''' sort's value is sent.
    ''' </summary>
    Private Function CheckPQU010() As Boolean
        CheckPQU010 = True
        With PQU010
            If Not CheckGenericRangeRequired(.qdateDateFrom, .qdateDateTo, True) Then
                CheckPQU010 = False
            ElseIf .qcmbSort.SelectedValue Is Nothing Then
                DisplayMsg("You must select Sort Option.")
                .qcmbSort.Focus()
                CheckPQU010 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData formats the cutoff date as it stands, so it is required.
    ''' </summary>
    Private Function CheckPQU020() As Boolean
        CheckPQU020 = True
        With PQU020
            If isZeroDate(.qdateDate.DateOnScreen) Then
                DisplayMsg("Date is required.")
                .qdateDate.Focus()
                CheckPQU020 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' As CheckPC0100 over the PV panel: dates in order, the PV range, a sort, then the batch
    ''' range. GetData zero-fills both ranges.
    ''' </summary>
    Private Function CheckPV0100() As Boolean
        CheckPV0100 = True
        With PV0100
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckPV0100 = False
            ElseIf Not CheckNumberRange(.qtxtPVFrom, .qtxtPVTo, "PV") Then
                CheckPV0100 = False
            ElseIf .qcboSort.Text = "" Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckPV0100 = False
            ElseIf Not CheckNumberRange(.qtxtBatchFrom, .qtxtBatchTo, "Batch") Then
                CheckPV0100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, the report type's value, and the fund and resource ranges.
    ''' </summary>
    Private Function CheckPYXPRT() As Boolean
        CheckPYXPRT = True
        With PYXPRT
            If Not CheckGenericRange(.qdtpDateStart, .qdtpDateEnd) Then
                CheckPYXPRT = False
            ElseIf .qcmbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcmbReportType.Focus()
                CheckPYXPRT = False
            ElseIf Not CheckGenericRange(.txtFundFrom, .txtFundTo) Then
                CheckPYXPRT = False
            ElseIf Not CheckGenericRange(.txtResourceFrom, .txtResourceTo) Then
                CheckPYXPRT = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The RFQ is built for a requisition, so its number is required; the requisition and year are
    ''' numbers; each message ID pair goes through CheckGenericRange.
    ''' </summary>
    Private Function CheckRFQ300() As Boolean
        CheckRFQ300 = True
        With RFQ300
            If Trim(.qtxtRequisition.Text) = "" Then
                DisplayMsg("'Req' number required")
                .qtxtReqMain.Focus()
                CheckRFQ300 = False
            ElseIf Not CheckDigitsField(.qtxtReqMain, "Requisition") Then
                CheckRFQ300 = False
            ElseIf Not CheckDigitsField(.qtxtYrMain, "Year") Then
                CheckRFQ300 = False
            ElseIf Not CheckGenericRange(.qtxtBegMsgID1, .qtxtEndMsgID1) Then
                CheckRFQ300 = False
            ElseIf Not CheckGenericRange(.qtxtBegMsgID2, .qtxtEndMsgID2) Then
                CheckRFQ300 = False
            ElseIf Not CheckGenericRange(.qtxtBegMsgID3, .qtxtEndMsgID3) Then
                CheckRFQ300 = False
            ElseIf Not CheckGenericRange(.qtxtBegMsgID4, .qtxtEndMsgID4) Then
                CheckRFQ300 = False
            ElseIf Not CheckGenericRange(.qtxtBegMsgID5, .qtxtEndMsgID5) Then
                CheckRFQ300 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' A district (its number is sent) and both Yes/No values that GetData sends.
    ''' </summary>
    Private Function CheckRQR930() As Boolean
        CheckRQR930 = True
        With RQR930
            If .qcboDistrict.SelectedIndex < 0 Then
                DisplayMsg("Please select a district")
                .qcboDistrict.Focus()
                CheckRQR930 = False
            ElseIf .qcmbPrintReport.SelectedValue Is Nothing Then
                DisplayMsg("You must select Print Report value.")
                .qcmbPrintReport.Focus()
                CheckRQR930 = False
            ElseIf .qcmbReset.SelectedValue Is Nothing Then
                DisplayMsg("You must select Reset value.")
                .qcmbReset.Focus()
                CheckRQR930 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order and the run option, whose value is sent.
    ''' </summary>
    Private Function CheckSFT100() As Boolean
        CheckSFT100 = True
        With SFT100
            If Not CheckGenericRange(.qdateDateFrom, .qdateDateTo) Then
                CheckSFT100 = False
            ElseIf .qcmbMode.SelectedValue Is Nothing Then
                DisplayMsg("You must select Run Option.")
                .qcmbMode.Focus()
                CheckSFT100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves TFIMSE and ARIGTRSE. The import file must be named and exist; VerifyFile shows the
    ''' reason itself.
    ''' </summary>
    Private Function CheckTFIMSE() As Boolean
        CheckTFIMSE = True
        With TFIMSE
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckTFIMSE = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Serves TGIMSE and ARDGTRSE. The import file must be named and exist; VerifyFile shows the
    ''' reason itself.
    ''' </summary>
    Private Function CheckTGIMSE() As Boolean
        CheckTGIMSE = True
        With TGIMSE
            If Not .VerifyFile() Then
                .qtbImportFile.Focus()
                CheckTGIMSE = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData reads the vendor type through SelectedIndex, so one must be selected.
    ''' </summary>
    Private Function CheckTN0100() As Boolean
        CheckTN0100 = True
        With TN0100
            If .qcmbVendorType.SelectedIndex < 0 Then
                DisplayMsg("You must select Vendor Type.")
                .qcmbVendorType.Focus()
                CheckTN0100 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' In the order of CheckDCRMT: the district first, then the main tab (activity dates, minimum
    ''' dollar total that GetData zero-fills, the two 1099 flags), then the additional selections
    ''' (bank codes on file, account and rating ranges, SSN choice, last used dates). The tab that
    ''' holds a failing field is selected before it is focused.
    ''' </summary>
    Private Function CheckVE0322() As Boolean
        CheckVE0322 = True
        With VE0322
            If Not .IsDistrictSelected Then
                DisplayMsg("Please select a district")
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qdpActivityFrom, .qdpActivityTo) Then
                .tabcontrol1.SelectedTab = .tabMainSelection
                .qdpActivityFrom.Focus()
                CheckVE0322 = False
            ElseIf Not IsAllDigits(Trim(.qtbMinimumDollarTotal.Text)) AndAlso Trim(.qtbMinimumDollarTotal.Text) <> "" Then
                .tabcontrol1.SelectedTab = .tabMainSelection
                DisplayMsg("'Minimum Dollar Total' must be numeric")
                .qtbMinimumDollarTotal.Focus()
                CheckVE0322 = False
            ElseIf .qcboVendor1099Flag.SelectedValue Is Nothing Then
                .tabcontrol1.SelectedTab = .tabMainSelection
                DisplayMsg("You must select Vendor 1099 Flag.")
                .qcboVendor1099Flag.Focus()
                CheckVE0322 = False
            ElseIf .qcboPayment1099Flag.SelectedValue Is Nothing Then
                .tabcontrol1.SelectedTab = .tabMainSelection
                DisplayMsg("You must select Payments 1099 Flag.")
                .qcboPayment1099Flag.Focus()
                CheckVE0322 = False
            ElseIf Not .UcMFBankCodes1.ValidateData() Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                DisplayMsg("Bank Code not found.")
                .UcMFBankCodes1.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbAccountFrom, .qtbAccountTo) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbAccountFrom.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbRatingFrom1, .qtbRatingTo1) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbRatingFrom1.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbRatingFrom2, .qtbRatingTo2) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbRatingFrom2.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbRatingFrom3, .qtbRatingTo3) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbRatingFrom3.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbRatingFrom4, .qtbRatingTo4) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbRatingFrom4.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qtbRatingFrom5, .qtbRatingTo5) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qtbRatingFrom5.Focus()
                CheckVE0322 = False
            ElseIf .qcbSSNExistence.SelectedValue Is Nothing Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                DisplayMsg("You must select SSN Existence.")
                .qcbSSNExistence.Focus()
                CheckVE0322 = False
            ElseIf Not CheckGenericRange(.qdpLastUsedFrom, .qdpLastUsedTo) Then
                .tabcontrol1.SelectedTab = .tabAdditionalSelections
                .qdpLastUsedFrom.Focus()
                CheckVE0322 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Mode, data and element, whose first characters GetData sends unpadded.
    ''' </summary>
    Private Function CheckVE0900() As Boolean
        CheckVE0900 = True
        With VE0900
            If .qcboMode.Text = "" Then
                DisplayMsg("You must select Mode.")
                .qcboMode.Focus()
                CheckVE0900 = False
            ElseIf .qcboData.Text = "" Then
                DisplayMsg("You must select Data.")
                .qcboData.Focus()
                CheckVE0900 = False
            ElseIf .qcboElement.Text = "" Then
                DisplayMsg("You must select Element.")
                .qcboElement.Focus()
                CheckVE0900 = False
            End If
        End With
    End Function

    ''' <summary>
    ''' The report type's value is sent, so one must be selected.
    ''' </summary>
    Private Function CheckVEXPRT() As Boolean
        CheckVEXPRT = True
        With VEXPRT
            If .qcmbReportType.SelectedValue Is Nothing Then
                DisplayMsg("You must select Report Type.")
                .qcmbReportType.Focus()
                CheckVEXPRT = False
            End If
        End With
    End Function

    ''' <summary>
    ''' GetData zero-fills every month, year, start and end box, so each entry must be numeric, and
    ''' a month must be 1 to 12.
    ''' </summary>
    Private Function CheckVLD100() As Boolean
        Dim qtbBox As Control
        Dim i As Integer

        CheckVLD100 = True
        With VLD100
            For i = 1 To 20
                If .Controls.ContainsKey("qtbMonth" & i.ToString) Then
                    qtbBox = .Controls.Item("qtbMonth" & i.ToString)
                    If Trim(qtbBox.Text) <> "" AndAlso (Not IsAllDigits(Trim(qtbBox.Text)) OrElse CInt(Trim(qtbBox.Text)) < 1 _
                            OrElse CInt(Trim(qtbBox.Text)) > 12) Then
                        DisplayMsg("Month must be between 1 and 12")
                        qtbBox.Focus()
                        CheckVLD100 = False
                        Exit For
                    End If
                    If Not CheckDigitsField(.Controls.Item("qtbYr" & i.ToString), "Year") OrElse
                            Not CheckDigitsField(.Controls.Item("qtbStart" & i.ToString), "Start") OrElse
                            Not CheckDigitsField(.Controls.Item("qtbEnd" & i.ToString), "End") Then
                        CheckVLD100 = False
                        Exit For
                    End If
                End If
            Next
        End With
    End Function

    ''' <summary>
    ''' The VLD date is the whole request, so it is required.
    ''' </summary>
    Private Function CheckVLDUPD() As Boolean
        CheckVLDUPD = True
        With VLDUPD
            If isZeroDate(.qdatVLDDate.DateOnScreen) Then
                DisplayMsg("VLD Date is required.")
                .qdatVLDDate.Focus()
                CheckVLDUPD = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Warrant range (GetData zero-fills it), dates in order and the sort's value.
    ''' </summary>
    Private Function CheckWARBRDOU() As Boolean
        CheckWARBRDOU = True
        With WARBRDOU
            If Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Warrant") Then
                CheckWARBRDOU = False
            ElseIf Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckWARBRDOU = False
            ElseIf .qcboSort.SelectedValue Is Nothing Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckWARBRDOU = False
            End If
        End With
    End Function

    ''' <summary>
    ''' Dates in order, warrant range (GetData zero-fills it) and the sort's value.
    ''' </summary>
    Private Function CheckWARBRDSC() As Boolean
        CheckWARBRDSC = True
        With WARBRDSC
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                CheckWARBRDSC = False
            ElseIf Not CheckNumberRange(.qtxtFrom, .qtxtTo, "Warrant") Then
                CheckWARBRDSC = False
            ElseIf .qcboSort.SelectedValue Is Nothing Then
                DisplayMsg("You must select Sort Option.")
                .qcboSort.Focus()
                CheckWARBRDSC = False
            End If
        End With
    End Function
#End Region

End Class

' Checks the options on each report panel before a job is sent, and takes the job server's replies
' afterwards. Each Check function reads one panel through the DCRMT, POXEXT, APVSUB, APKE00,
' GLDAFTMN, UTRCOA, UTRSP or UTRPY member. On the first problem it shows a message with
' DisplayMsg, puts focus on the control at fault and returns False; only CheckAPKE00 collects
' several messages into one. CheckGenericRange and CheckGenericRangeRequired hold the shared
' from/to rules, and CheckPOXEXT and CheckTNXDoesNotExist also ask the server whether a file or
' transaction already exists. ProcessReport and HandleTimeout handle the submit reply: they add to
' holdJobScript, clear _IsSearching and _IsProcessing, and detach themselves.
Imports QSSNETControls
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.DateTimePicker
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetClients
Imports TELTANORSystem.TELTANORNetDatabases
Imports TELTANORSystem.TELTANORNetDataUtility
Imports TELTANORSystem.TELTANORNetExceptionManagement
Imports TELTANORSystem.TELTANORNetWebRequest
Imports TELTANORSystem.TELTANORNetCustomServices
Imports TELTANORSystem.TELTANORNetImportExport
Imports TELTANORSystem.TELTANORNetJSONClasses
Imports TELTANORSystem.TELTANORNetRestClients
Imports TELTANORSystem.TELTANORTypes

Partial Public Class frmReport
    Inherits Form

#Region "Form Constants"

#End Region
    '************************************************************************
    '************************************************************************

#Region "Form Variables"

    ''' <summary>
    ''' One field per report panel type. The Check functions below reach the panels through the
    ''' members of the same name without the underscore, not through these fields.
    ''' </summary>
    Private _GLDAFTMN As ucGLDAFTMN
    Private _UTRCOA As ucUTRCOA
    Private _UTRSP As ucUTRSP
    Private _UTRPY As ucUTRPY
    Private _DCRMT As ucDCRMT
    Private _POXEXT As ucPOXEXT
    Private _APVSUB As ucAPVSUB
    Private _APKE00 As ucAPKE00
#End Region

#Region "Our SharedAssembly REF"

#End Region

#Region "Form Properties"

#End Region

#Region "TELTANORDateTimePicker Properties"

#End Region

#Region "Events"

#End Region

#Region "Validate Methods"
    ''' <summary>
    ''' The ElseIf chain reports only the first rule that fails. A blank (zero) date skips the
    ''' fiscal-year test, so each date may be left empty. CheckGenericRange then makes each from/to
    ''' pair both filled or both blank. A missing district changes neither the tab nor the focus.
    ''' </summary>
    Private Function CheckDCRMT() As Boolean
        CheckDCRMT = True
        With Me.DCRMT
            If Not .IsDistrictSelected Then
                DisplayMsg("Please select a district")
                CheckDCRMT = False
            ElseIf Not isZeroDate(.qdatFromDate.DateOnScreen) AndAlso Not IsDateInFiscalYear(UserYear, .qdatFromDate.DateOnScreen) Then
                ' The dates are on tab 0, so that tab is selected before Focus. This way the field
                ' being focused is the one shown.
                .TabControl1.SelectedIndex = 0
                .qdatFromDate.Focus()
                Me.DisplayMsg("Date must be in the logged on fiscal year.")
                CheckDCRMT = False
            ElseIf Not isZeroDate(.qdatToDate.DateOnScreen) AndAlso Not IsDateInFiscalYear(UserYear, .qdatToDate.DateOnScreen) Then
                .TabControl1.SelectedIndex = 0
                .qdatToDate.Focus()
                Me.DisplayMsg("Date must be in the logged on fiscal year.")
                CheckDCRMT = False
            ElseIf Not CheckGenericRange(.qdatFromDate, .qdatToDate) Then
                .TabControl1.SelectedIndex = 0
                .qdatFromDate.Focus()
                CheckDCRMT = False
            ElseIf Not isZeroDate(.qdatDateEnteredFrom.DateOnScreen) AndAlso Not IsDateInFiscalYear(UserYear, .qdatDateEnteredFrom.DateOnScreen) Then
                .TabControl1.SelectedIndex = 0
                .qdatDateEnteredFrom.Focus()
                Me.DisplayMsg("Date must be in the logged on fiscal year.")
                CheckDCRMT = False
            ElseIf Not isZeroDate(.qdatDateEnteredTo.DateOnScreen) AndAlso Not IsDateInFiscalYear(UserYear, .qdatDateEnteredTo.DateOnScreen) Then
                .TabControl1.SelectedIndex = 0
                .qdatDateEnteredTo.Focus()
                Me.DisplayMsg("Date must be in the logged on fiscal year.")
                CheckDCRMT = False
            ElseIf Not CheckGenericRange(.qdatDateEnteredFrom, .qdatDateEnteredTo) Then
                .TabControl1.SelectedIndex = 0
                .qdatDateEnteredFrom.Focus()
                CheckDCRMT = False
            ElseIf Not CheckGenericRange(.qtxtRefFrom, .qtxtRefTo) Then
                .TabControl1.SelectedIndex = 1
                .qtxtRefFrom.Focus()
                CheckDCRMT = False
            End If
        End With

    End Function


    ''' <summary>
    ''' Both PO dates are required, and then their order is checked. After that, the output file
    ''' name is checked in one of two ways, chosen by the server's data type. Only a No to the
    ''' overwrite prompt makes the file step fail.
    ''' </summary>
    Private Function CheckPOXEXT() As Boolean
        Dim CFS As GlobalServerCalls.CheckFileSpecs
        Dim strListOfFiles() As String
        Dim strFileSpec As String
        Dim strFileNameWith20 As String
        Dim intCounter As Integer
        CheckPOXEXT = True

        With POXEXT
            If isZeroDate(.qdatPODateFrom.DateOnScreen) Then
                DisplayMsg("PO Date From is required")
                .qdatPODateFrom.Focus()
                CheckPOXEXT = False
            ElseIf isZeroDate(.qdatPODateTo.DateOnScreen) Then
                DisplayMsg("PO Date To is required")
                .qdatPODateTo.Focus()
                CheckPOXEXT = False
            ElseIf Not CheckGenericRange(.qdatPODateFrom, .qdatPODateTo) Then
                CheckPOXEXT = False
            ElseIf EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                'QDBI
                ReDim strListOfFiles(0) 'Intitialize QDBI
                ' Builds the 110-character first argument for CheckFileQDBI: "data" padded to 20,
                ' then "04", then four blocks of 22 spaces.
                strFileNameWith20 = "data".ToString.PadRight(20, " ")
                strFileNameWith20 = strFileNameWith20 & "04"
                For intCounter = 0 To 3
                    strFileNameWith20 = strFileNameWith20 & Space(22)
                Next

                If Trim$(.qtxtControlFile.Text) = "" Then
                    ' A blank name gets a default, which is written back to the box so the message
                    ' and later steps use it. For example, district "7" becomes "POXEXT007" here.
                    .qtxtControlFile.Text = "POXEXT" & UserDiNo.PadLeft(3, "0")
                End If
                ' Only one name is checked, so the list has one slot.
                strListOfFiles(0) = .qtxtControlFile.Text

                ' Answering Yes leaves the result True, so an existing file only stops the check
                ' when the user declines.
                If CheckFileQDBI(strFileNameWith20, strListOfFiles) Then
                    'file exists ask if user wants to replace
                    If MsgBox("WARNING: The file '" & .qtxtControlFile.Text & "' already exists." & _
                        vbCrLf & vbCrLf & "Do you wish to overwrite this file?", _
                        MsgBoxStyle.YesNo, "Extract PO Detail and Create CSV File ( POXEXT )") = MsgBoxResult.No Then
                        .qtxtControlFile.Focus()
                        CheckPOXEXT = False
                    End If
                End If
            Else
                If Trim$(.qtxtControlFile.Text) = "" Then
                    ' The non-QDBI default pads the district to two digits and adds ".DATA". For
                    ' example, district "7" gives "POXEXT07.DATA".
                    .qtxtControlFile.Text = "POXEXT" & UserDiNo.PadLeft(2, "0") & ".DATA"
                End If
                ' The name is upper-cased only for the lookup. The text box and the warning keep
                ' it as the user typed it.
                strFileSpec = .qtxtControlFile.Text.ToUpper
                CFS = Nothing
                If CheckFile(strFileSpec, CFS) Then
                    'file exists ask if user wants to replace
                    If MsgBox("WARNING: The file '" & .qtxtControlFile.Text & "' already exists." & _
                        vbCrLf & vbCrLf & "Do you wish to overwrite this file?", _
                        MsgBoxStyle.YesNo, "Extract PO Detail and Create CSV File ( POXEXT )") = MsgBoxResult.No Then
                        .qtxtControlFile.Focus()
                        CheckPOXEXT = False
                    End If
                End If
            End If

        End With

    End Function


    ''' <summary>
    ''' Unlike CheckDCRMT, both dates are required here and there is no fiscal-year test, only the
    ''' order check in CheckGenericRange.
    ''' </summary>
    Private Function CheckAPVSUB() As Boolean
        CheckAPVSUB = True
        With Me.APVSUB
            If isZeroDate(.qdateDateFrom.DateOnScreen) Then
                Me.DisplayMsg("From Date is required.")
                .qdateDateFrom.Focus()
                CheckAPVSUB = False
            ElseIf isZeroDate(.qdateDateTo.DateOnScreen) Then
                Me.DisplayMsg("To Date is required.")
                .qdateDateTo.Focus()
                CheckAPVSUB = False
            ElseIf Not CheckGenericRange(.qdateDateFrom, .qdateDateTo) Then
                CheckAPVSUB = False
            End If
        End With
    End Function


    ''' <summary>
    ''' Messages are added to strMessage instead of being shown one at a time. Exit Try jumps
    ''' straight to the single DisplayMsg at the end, which runs on every path, with an empty string
    ''' when all checks pass. A missing import file, a missing existing batch or a blank PV number
    ''' stops further checks. A bad new batch number does not, so its message can appear together
    ''' with a PV message.
    ''' </summary>
    Private Function CheckAPKE00() As Boolean
        Dim strMessage As String = ""
        Dim strError As String = ""

        CheckAPKE00 = True

        Try
            If Trim(APKE00.qtbImportFile.Text) = "" Then
                strMessage += "Import file is required.  "
                CheckAPKE00 = False
                APKE00.qtbImportFile.Focus()
                Exit Try
            End If


            If APKE00.rbBatch_Create.Checked Then
                If APKE00.qtbBatchCreate.Text.Trim() = "" Then
                    strMessage += "Batch number required if '2 - Create batch' is selected.  "
                    CheckAPKE00 = False
                    APKE00.qtbBatchCreate.Focus()
                Else
                    strError = ""
                    ' CheckBatchNumber fills strError with the reason, which is added to the other
                    ' messages.
                    If Not APKE00.CheckBatchNumber(strError) Then
                        strMessage += strError
                        CheckAPKE00 = False
                        APKE00.qtbBatchCreate.Focus()
                    End If
                End If
            End If


            If APKE00.rbBatch_Existing.Checked Then
                ' The list's blank first row has a null value (DBNull), which is no batch either.
                If APKE00.qcbBatches.SelectedValue Is Nothing OrElse IsDBNull(APKE00.qcbBatches.SelectedValue) Then
                    strMessage += "Batch number required if '3 - Existing' is selected.  "
                    CheckAPKE00 = False
                    APKE00.qcbBatches.Focus()
                    Exit Try
                End If
            End If


            If APKE00.rbPV_Create.Checked Then
                If APKE00.qtbPVNumber.Text.Trim() = "" Then
                    strMessage += "PV number required if '2 - Create PV #' is selected.  "
                    CheckAPKE00 = False
                    APKE00.qtbPVNumber.Focus()
                    Exit Try
                Else
                    Dim strPV As String = APKE00.qtbPVNumber.Text.Trim()
                    ' The number goes through GetFixedLengthString with length 6 and fill '0'
                    ' before the lookup. The server therefore gets this fixed-width form, not the
                    ' raw typed text.
                    strPV = GetFixedLengthString(strPV, 6, "0"c, False)

                    strError = ""
                    ' The blank district and year make CheckTNXDoesNotExist use the signed-in
                    ' district and year.
                    If Not CheckTNXDoesNotExist(EntryPoint._MySocketProxy, "PV", strPV, strError, "", "") Then
                        strMessage += strError
                        CheckAPKE00 = False
                        APKE00.qtbPVNumber.Focus()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception is reported as part of the message and fails the check, instead of
            ' leaving the form.
            strMessage += ex.Message & "  "
            CheckAPKE00 = False
        End Try


        DisplayMsg(strMessage)
    End Function


    ''' <summary>
    ''' Asks the GL server (command 39/01) whether a transaction of this type and number is on file
    ''' for the district and year (blank: the signed-in ones). True when the server answers "not
    ''' found" (status 4); otherwise False with the reason in strError.
    ''' </summary>
    Private Function CheckTNXDoesNotExist(ByVal socket As TELTANORSocketProxy, ByVal strType As String, ByVal strNumber As String, ByRef strError As String, ByVal strDistrict As String, ByVal strYear As String) As Boolean
        ' Blank or all-space district and year fall back to the signed-in values before being
        ' padded below.
        If Trim(strDistrict) = "" Then strDistrict = UserDiNo
        If Trim(strYear) = "" Then strYear = UserYear
        ' The task info is set on the shared socket before sending, because the command is built
        ' from socket.TaskInfo.
        socket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
        ' The handler is attached only for this lookup and removed after the wait, so
        ' ProcessGLServerCommands does not keep getting later replies. The answer is read
        ' afterwards from the shared fields booServerResponse and booValidRecord.
        AddHandler EntryPoint._SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        EntryPoint._SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        ' The flag is cleared before sending so that an earlier reply is not taken as the answer
        ' to this one.
        booServerResponse = False
        ' The payload is district (2), year (2), type (2), then the number. For example, district
        ' "5", year "3", type "PV" and number "000123" give "0503PV000123". PadLeft never
        ' shortens, so a three-character district would shift every field after it.
        socket.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(socket.TaskInfo, "39", "01", "00", "N",
                           strDistrict.PadLeft(2, "0"c) & strYear.PadLeft(2, "0"c) & GetFixedLengthString(strType, 2, " "c, True) & strNumber))
        ' ServerResponse waits on the flag. Its result tells whether an answer came at all, which
        ' is different from what the answer was.
        Dim booResponded As Boolean = ServerResponse(booServerResponse)
        ' The handler is removed on both the answered and the unanswered path, before the result
        ' is looked at.
        RemoveHandler EntryPoint._SocketCallBack.NotifyProcessCommand, AddressOf ProcessGLServerCommands
        If booResponded Then
            ' A record that is not valid means the number was not found, which is the only case
            ' returning True.
            If Not booValidRecord Then Return True
            strError = strType & " number " & strNumber & " already exists.  "
        Else
            strError = "No answer from the server for " & strType & " number " & strNumber & ".  "
        End If
        Return False
    End Function


    ''' <summary>
    ''' ValidateChildren runs first so that each child control's Validating handlers have run before
    ''' DateOnScreen is read. Unlike CheckDCRMT, a blank date is not skipped before the fiscal-year
    ''' test.
    ''' </summary>
    Private Function CheckGLDAFTMN() As Boolean
        ValidateChildren()
        CheckGLDAFTMN = True
        With GLDAFTMN
            If Not IsDateInFiscalYear(UserYear, .qdateDateFrom.DateOnScreen) Then
                DisplayMsg("Date must be in the logon fiscal year.")
                .qdateDateFrom.Focus()
                CheckGLDAFTMN = False
            ElseIf Not IsDateInFiscalYear(UserYear, .qdateDateTo.DateOnScreen) Then
                DisplayMsg("Date must be in the logon fiscal year.")
                .qdateDateTo.Focus()
                CheckGLDAFTMN = False
            ElseIf Not CheckGenericRange(.qdateDateFrom, .qdateDateTo) Then
                CheckGLDAFTMN = False
            End If
        End With

    End Function


    ''' <summary>
    ''' The FY text must be non-empty. ValidateFY is consulted only when the user's access level is
    ''' CanChangeRange, so users with any other level pass with any non-blank year.
    ''' </summary>
    Private Function CheckUTRCOA() As Boolean
        CheckUTRCOA = True
        ValidateChildren()
        With Me.UTRCOA
            If String.IsNullOrEmpty(.qtxtBxYr.Text) Then
                DisplayMsg("FY can't be blank")
                .qtxtBxYr.Focus()
                CheckUTRCOA = False
            ElseIf UTRCOAUserSec.FiscalYearAccess = UTRCOAUserSec.FYAccessOptions.CanChangeRange Then
                Dim strError As String = String.Empty
                If Not UTRCOAUserSec.ValidateFY(.qtxtBxYr.Text, strError) Then
                    DisplayMsg(strError)
                    .qtxtBxYr.Focus()
                    CheckUTRCOA = False
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' The order of checks is: the year is present, the year passes the access check, both pre-list
    ''' dates are present, from is not after to, and both dates fall in the typed year. An access
    ''' failure leaves at once with Exit Function.
    ''' </summary>
    Private Function CheckUTRSP() As Boolean
        ValidateChildren()
        CheckUTRSP = True
        With Me.UTRSP
            If String.IsNullOrEmpty(.txtYear.Text) Then
                Me.DisplayMsg("Year can't be blank")
                .txtYear.Focus()
                CheckUTRSP = False
            Else
                If UTRSPAUserSec.FiscalYearAccess = UTRSPAUserSec.FYAccessOptions.CanChangeRange Then
                    Dim strError As String = String.Empty
                    If Not UTRSPAUserSec.ValidateFY(.txtYear.Text, strError) Then
                        Me.DisplayMsg(strError)
                        .txtYear.Focus()
                        CheckUTRSP = False
                        Exit Function
                    End If
                End If

                If isZeroDate(.dtpPrelistFrom.DateOnScreen) Then
                    Me.DisplayMsg("Pre-list from cannot be blank")
                    .dtpPrelistFrom.Focus()
                    CheckUTRSP = False
                ElseIf isZeroDate(.dtpPrelistTo.DateOnScreen) Then
                    Me.DisplayMsg("Pre-list to cannot be blank")
                    .dtpPrelistTo.Focus()
                    CheckUTRSP = False
                Else
                    'See that prelistfrom date is less than prelist to date
                    Try
                        ' The comparison sits in its own Try. If it throws, the exception is
                        ' swallowed and the fiscal-year checks below still run.
                        If .dtpPrelistFrom.DateOnScreen > .dtpPrelistTo.DateOnScreen Then
                            Me.DisplayMsg("Pre-list from cannot be after Pre-list to date")
                            .dtpPrelistFrom.Focus()
                            CheckUTRSP = False
                            Exit Function
                        End If
                    Catch ex As Exception
                    End Try

                    ' The year tested is the one typed in txtYear, not UserYear, so the pre-list
                    ' dates follow the chosen year.
                    If Not IsDateInFiscalYear(.txtYear.Text, .dtpPrelistFrom.DateOnScreen) Then
                        Me.DisplayMsg("The Pre-List From date must be in the current fiscal year.")
                        .dtpPrelistFrom.Focus()
                        CheckUTRSP = False
                    ElseIf Not IsDateInFiscalYear(.txtYear.Text, .dtpPrelistTo.DateOnScreen) Then
                        Me.DisplayMsg("The Pre-List To date must be in the current fiscal year.")
                        .dtpPrelistTo.Focus()
                        CheckUTRSP = False
                    Else
                        CheckUTRSP = True
                    End If
                End If
            End If
        End With

    End Function
    ''' <summary>
    ''' Every path assigns the result, so no starting True is needed. Unlike CheckUTRSP, there is no
    ''' ValidateChildren call first.
    ''' </summary>
    Private Function CheckUTRPY() As Boolean
        With Me.UTRPY
            If String.IsNullOrEmpty(.txtPreListFY.Text) Then
                DisplayMsg("FY can't be blank")
                .txtPreListFY.Focus()
                CheckUTRPY = False
            Else
                If UTRPYAUserSec.FiscalYearAccess = UTRPYAUserSec.FYAccessOptions.CanChangeRange Then
                    Dim strError As String = String.Empty
                    If Not UTRPYAUserSec.ValidateFY(.txtPreListFY.Text, strError) Then
                        DisplayMsg(strError)
                        .txtPreListFY.Focus()
                        CheckUTRPY = False
                        Exit Function
                    End If
                End If

                ' The two values are labels, so a blank one cannot be fixed where it is shown.
                ' Focus goes back to the FY box instead.
                If String.IsNullOrEmpty(.lblLastReportFY.Text) Then
                    DisplayMsg("Last Report FY can't be blank")
                    .txtPreListFY.Focus()
                    CheckUTRPY = False
                ElseIf String.IsNullOrEmpty(.lblLastFileFY.Text) Then
                    DisplayMsg("Last File Created FY can't be blank")
                    .txtPreListFY.Focus()
                    CheckUTRPY = False
                Else
                    CheckUTRPY = True
                End If
            End If
        End With

    End Function

    ''' <summary>
    ''' Applies the both-or-neither and from-not-after-to rules to a pair of TELTANORTextBox or
    ''' TELTANORDateTimePicker2 controls. Any other control type passes. Two blanks pass. An
    ''' exception is swallowed and the pair is treated as valid, since control reaches Return True.
    ''' </summary>
    Public Function CheckGenericRange(ByVal FromControl As Control, _
                                      ByVal ToControl As Control, _
                                      Optional ByVal booIsnumeric As Boolean = False) As Boolean
        Try
            If TypeOf FromControl Is TELTANORTextBox Then
                If FromControl.Text Is Nothing OrElse _
                    FromControl.Text.Length = 0 Then
                    ' blank meaning they have erased the value -- just return true
                    If Not (ToControl.Text Is Nothing) AndAlso _
                        ToControl.Text.Length > 0 Then
                        DisplayMsg("From is required when To is entered")
                        FromControl.Focus()
                        Return False
                    End If
                Else
                    If ToControl.Text Is Nothing OrElse _
                        ToControl.Text.Length = 0 Then
                        DisplayMsg("To is required when From is entered")
                        ToControl.Focus()
                        Return False
                    End If
                    If booIsnumeric = True Then
                        With CType(FromControl, TELTANORTextBox)
                            ' Both values are padded to the From box's MaxLength and written back
                            ' into the controls, so the string comparison below acts like a number
                            ' comparison. For example, with MaxLength 6, "42" and "100" become
                            ' "000042" and "000100", which compare correctly, while unpadded "42"
                            ' would sort after "100".
                            .Text = .Text.PadLeft(.MaxLength, "0")
                            CType(ToControl, TELTANORTextBox).Text = CType(ToControl, TELTANORTextBox).Text.PadLeft(.MaxLength, "0")
                        End With
                    End If
                    ' This is an ordinary string comparison, so without booIsnumeric, digits of
                    ' different lengths can compare out of numeric order.
                    If FromControl.Text > ToControl.Text Then
                        DisplayMsg("From may not be greater than To")
                        FromControl.Focus()
                        Return False
                    End If
                End If
            End If

            If TypeOf FromControl Is TELTANORDateTimePicker2 Then
                With CType(FromControl, TELTANORDateTimePicker2)
                    ' ZERO_DATE is how the picker shows that no date was entered, so equality with
                    ' it is the blank test for both ends.
                    If .DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                        'if from date is not entered, user cannot enter a To date
                        With CType(ToControl, TELTANORDateTimePicker2)
                            If Not .DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                                DisplayMsg("From date is required when To date is entered")
                                FromControl.Focus()
                                Return False
                            End If
                        End With

                    Else
                        'if from date is entered, to date is required
                        With CType(ToControl, TELTANORDateTimePicker2)
                            If .DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                                DisplayMsg("To date is required when From date is entered")
                                ToControl.Focus()
                                Return False
                            Else
                                If CType(FromControl, TELTANORDateTimePicker2).DateOnScreen > .DateOnScreen Then
                                    DisplayMsg("From date may not be greater than To date")
                                    FromControl.Focus()
                                    Return False
                                End If
                            End If
                        End With
                    End If
                End With
            End If
        Catch ex As Exception

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Adds a required flag and an upper limit to the CheckGenericRange rules, and handles money
    ''' boxes too. The limit applies only when booIsnumeric is True and decMaxValue is not 0. On an
    ''' exception, such as CDec on non-numeric text, control leaves the Catch without a Return, so
    ''' the function gives False. This is the opposite of CheckGenericRange.
    ''' </summary>
    Private Function CheckGenericRangeRequired(ByVal FromControl As Control, _
                                              ByVal ToControl As Control, _
                                              ByVal booIsRequired As Boolean, _
                                              Optional ByVal booIsnumeric As Boolean = False, _
                                              Optional ByVal decMaxValue As Decimal = 0) As Boolean
        Try
            If TypeOf FromControl Is TELTANORTextBox Then
                If booIsRequired = True Then
                    If FromControl.Text Is Nothing OrElse _
                       FromControl.Text.Length = 0 Then
                        DisplayMsg("From is required.")
                        FromControl.Focus()
                        Return False
                    End If
                    If ToControl.Text Is Nothing OrElse _
                       ToControl.Text.Length = 0 Then
                        DisplayMsg("To is required.")
                        ToControl.Focus()
                        Return False
                    End If
                End If
                ' This part runs whether or not booIsRequired is set, so an optional pair must
                ' still be both filled or both blank.
                If FromControl.Text Is Nothing OrElse _
                    FromControl.Text.Length = 0 Then
                    ' blank meaning they have erased the value -- just return true
                    If Not (ToControl.Text Is Nothing) AndAlso _
                        ToControl.Text.Length > 0 Then
                        DisplayMsg("From is required when To is entered")
                        FromControl.Focus()
                        Return False
                    End If
                Else
                    If ToControl.Text Is Nothing OrElse _
                        ToControl.Text.Length = 0 Then
                        DisplayMsg("To is required when From is entered")
                        ToControl.Focus()
                        Return False
                    End If
                    If booIsnumeric = True Then
                        With CType(FromControl, TELTANORTextBox)
                            ' Padding happens before the limit test, and it writes the zeros back
                            ' into both boxes even if the limit check then fails.
                            .Text = .Text.PadLeft(.MaxLength, "0")
                            CType(ToControl, TELTANORTextBox).Text = CType(ToControl, TELTANORTextBox).Text.PadLeft(.MaxLength, "0")
                            ' 0 means "no limit", so a real limit of zero cannot be expressed.
                            If decMaxValue <> 0 Then
                                If CDec(.Text) > decMaxValue Then
                                    DisplayMsg("From max value is " & decMaxValue.ToString)
                                    FromControl.Focus()
                                    Return False
                                End If
                                If CDec(CType(ToControl, TELTANORTextBox).Text) > decMaxValue Then
                                    DisplayMsg("To max value is " & decMaxValue.ToString)
                                    ToControl.Focus()
                                    Return False
                                End If
                            End If
                        End With
                    End If
                    If FromControl.Text > ToControl.Text Then
                        DisplayMsg("From may not be greater than To")
                        FromControl.Focus()
                        Return False
                    End If
                End If
            End If

            ' Money boxes are not padded. Their values are compared as Decimals, so "9.50" is
            ' correctly less than "10.00".
            If TypeOf FromControl Is TELTANORMoneyTextBoxControl Then
                If booIsRequired = True Then
                    If FromControl.Text Is Nothing OrElse _
                       FromControl.Text.Length = 0 Then
                        DisplayMsg("From is required.")
                        FromControl.Focus()
                        Return False
                    End If
                    If ToControl.Text Is Nothing OrElse _
                       ToControl.Text.Length = 0 Then
                        DisplayMsg("To is required.")
                        ToControl.Focus()
                        Return False
                    End If
                End If
                If FromControl.Text Is Nothing OrElse _
                    FromControl.Text.Length = 0 Then
                    ' blank meaning they have erased the value -- just return true
                    If Not (ToControl.Text Is Nothing) AndAlso _
                        ToControl.Text.Length > 0 Then
                        DisplayMsg("From is required when To is entered")
                        FromControl.Focus()
                        Return False
                    End If
                Else
                    If ToControl.Text Is Nothing OrElse _
                        ToControl.Text.Length = 0 Then
                        DisplayMsg("To is required when From is entered")
                        ToControl.Focus()
                        Return False
                    End If
                    If booIsnumeric = True Then
                        If decMaxValue <> 0 Then
                            If CDec(FromControl.Text) > decMaxValue Then
                                DisplayMsg("From max value is " & decMaxValue.ToString)
                                FromControl.Focus()
                                Return False
                            End If
                            If CDec(ToControl.Text) > decMaxValue Then
                                DisplayMsg("To max value is " & decMaxValue.ToString)
                                ToControl.Focus()
                                Return False
                            End If
                        End If
                    End If

                    ' CDec throws on text that is not a number. The Catch below turns that into a
                    ' False result.
                    If CDec(FromControl.Text) > CDec(ToControl.Text) Then
                        DisplayMsg("From may not be greater than To")
                        FromControl.Focus()
                        Return False
                    End If
                End If
            End If

            ' For dates, booIsRequired is ignored: a blank From or To always fails, unlike the
            ' date branch of CheckGenericRange.
            If TypeOf FromControl Is TELTANORDateTimePicker2 Then
                With CType(FromControl, TELTANORDateTimePicker2)
                    If .DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                        'from date is required 
                        DisplayMsg("From date is required")
                        FromControl.Focus()
                        Return False
                    End If
                    With CType(ToControl, TELTANORDateTimePicker2)
                        If .DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                            DisplayMsg("To date is required.")
                            ToControl.Focus()
                            Return False
                        End If
                        If CType(FromControl, TELTANORDateTimePicker2).DateOnScreen > .DateOnScreen Then
                            DisplayMsg("From date may not be greater than To date")
                            FromControl.Focus()
                            Return False
                        End If
                    End With
                End With
            End If
            ' True comes back only from inside the Try. Every exception path falls out with the
            ' default False.
            Return True
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Called on a server timeout. It detaches both submit handlers and clears the flags Submit
    ''' waits on, without showing a message or adding to the job script. Each RemoveHandler has its
    ''' own Try, so a failure on the first one still lets the second run and the flags get cleared.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler EntryPoint._SocketCallBack.NotifyProcessCommand, AddressOf ProcessReport
        Catch ex As Exception

        End Try

        Try
            RemoveHandler EntryPoint._SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Handles the job server's replies to Submit. Each reply's text is added to the job script
    ''' (View Job Script). Statuses 1 and 2 mean the server is still working: searching is over and
    ''' Submit keeps waiting on _IsProcessing. Status 3 (submitted) or 4 (refused) is the answer: it
    ''' is shown on the status line, both handlers are detached and both flags cleared, which ends
    ''' Submit's wait.
    ''' </summary>
    Private Sub ProcessReport(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' The array keeps one unused slot at the end, as View Job Script reads up to UBound - 1.
        ReDim Preserve holdJobScript(intJobScriptEntries + 1)
        ' Trace: with intJobScriptEntries at 0, the array is resized to slots 0..1, the reply goes
        ' into slot 0 and the count becomes 1. The next reply resizes the array to 0..2 and goes
        ' into slot 1.
        holdJobScript(intJobScriptEntries) = strInfo
        intJobScriptEntries += 1

        ' The status arrives as text and is turned into a number with CInt. Text that is not
        ' numeric raises an exception here, because there is no Try in this handler.
        Select Case CInt(MH.strStatus)
            Case 1, 2
                _IsSearching = False
                ' Setting _IsProcessing keeps Submit waiting for a later reply, while clearing
                ' _IsSearching records that the server has answered.
                _IsProcessing = True
            Case Else
                ' Every status other than 1 or 2 counts as final, not only 3 and 4. Both handlers
                ' are detached here so later replies no longer reach this form.
                RemoveHandler EntryPoint._SocketCallBack.NotifyProcessCommand, AddressOf ProcessReport
                RemoveHandler EntryPoint._SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
                DisplayMsg(strInfo)
                _IsSearching = False
                _IsProcessing = False
        End Select
    End Sub
#End Region


End Class

' A Windows form that lists the outcome of a mass close or mass open of accounts across districts,
' and can send that list back to the server to be applied. A caller sets HoldFrmAcctClose, the
' shared selTree mode ("clsacct" or "openacct") and AccountList, and may call DisableSave so the
' form shows a finished result rather than a list still to be applied. Setting AccountList
' rebuilds _dtAccountGrid, which grdMain is bound to. SaveData reads the districts and accounts
' back out of the grid and posts them through VerifyAccounts. On success the returned list
' replaces AccountList, so the grid then shows the server's result. While a server call runs, the
' program-wide progress callback drives the status-strip progress bar through three handlers that
' attach and detach one another.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Class frmAcctCloseResolved
    ''' <summary>
    ''' One account's district number, fiscal year, account class and the seven balance figures, all
    ''' held as strings.
    ''' </summary>
    Public Class AccountLayout
        Public DiNO As String
        Public FY As String
        Public AccountClass As String
        Public AC_APP As String
        Public AC_REV As String
        Public AC_WORK As String
        Public AC_EXP As String
        Public AC_PEND As String
        Public AC_ENC As String
        Public AC_PRE_ENC As String
    End Class

    Private _firstTime As Boolean = True
    ''' <summary>
    ''' Cleared by SaveData; when True, tsbClose_Click asks to save before closing.
    ''' </summary>
    Private _booDataVerified As Boolean = False
    Private _booDataSaved As Boolean = False
    ''' <summary>
    ''' Holds this form's copy of the district's account layout; VerifyAccounts uses it to turn a
    ''' formatted grid account back into its undelimited text. SetupInternalAcct configures it
    ''' during Load.
    ''' </summary>
    Private _InternalAcctControl As New TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Private WithEvents _InternalBackgroundWorker As New BackgroundWorker
    Private WithEvents inpMain As New TELTANORSystem.TELTANORInstaPrint
    Private _FilePathTemp As String
    Private _booGotMaster As Boolean = False
    Private Shared _IsProcessing As Boolean
    Private Shared _MySocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    Private _CurrGLDSYSDistrict As TELTANORSystem.Databases.GLDSYS.DISTRICT
    Private _UpdateError As String = ""
    Private _UpdateOK As Boolean = True
    Private _AccountRecords() As AccountLayout
    Private _SortByName As Boolean = False
    Private _OKToPay As Boolean
    Private _ReportRunTime As DateTime = Nothing
    Private _ErrorMessage As String = ""
    Private RecordPtr As Integer = -1
    Private ValididatedAccounts As New List(Of String)
    Private _SSManager As TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager
    ''' <summary>
    ''' Progress bar from _SSManager; it is only valid after setUpStatusStrips has run.
    ''' </summary>
    Private tspStatus As ToolStripProgressBar
    ''' <summary>
    ''' Built by SetupGridAcct as one "?" per account character; _strDefaultAcctSpaces gets the same
    ''' length in spaces.
    ''' </summary>
    Private _strDefaultAcct As String
    Private _strDefaultAcctSpaces As String

    Private _HoldFrmAcctClose As frmAcctClose
    ''' <summary>
    ''' Copy of the shared selTree taken at Load, so SaveData keeps this instance's close or open
    ''' mode even if the shared value is changed later.
    ''' </summary>
    Private _selTree As String
    ''' <summary>
    ''' Shared by every instance; it must be set through TheselTree before the form loads, because
    ''' Load, the menu and toolbar setup and the caption all read it.
    ''' </summary>
    Public Shared selTree As String

    ''' <summary>
    ''' The parent form. BuildGridDatatable formats accounts through its account control and
    ''' VerifyAccounts reads the fiscal year from it, so it must be set before AccountList.
    ''' </summary>
    Public Property HoldFrmAcctClose() As frmAcctClose
        Get
            Return _HoldFrmAcctClose
        End Get
        Set(value As frmAcctClose)
            _HoldFrmAcctClose = value
        End Set
    End Property

    ''' <summary>
    ''' Each assignment rebuilds the grid table from the new list. That includes the one
    ''' VerifyAccounts makes after the server replies.
    ''' </summary>
    Public Property AccountList() As List(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto)
        Get
            Return _accountlist
        End Get
        Set(value As List(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto))
            _accountlist = value
            BuildGridDatatable()
        End Set
    End Property

    ''' <summary>
    ''' Called by the parent to open the form in finished mode; Load then reports "complete" instead
    ''' of "Verified accounts".
    ''' </summary>
    Public Function DisableSave() As Boolean
        tsbSave.Enabled = False
        tsmCloseAccounts.Enabled = False
    End Function

    ''' <summary>
    ''' Writes the shared selTree, not the instance copy, so the value reaches every instance loaded
    ''' after it.
    ''' </summary>
    Public Property TheselTree() As String
        Get
            Return selTree
        End Get
        Set(value As String)
            selTree = value
        End Set
    End Property

#Region "Account Processing Properties"

    ''' <summary>
    ''' Backing table for grdMain. Its columns are created once, by FormatMainGrid, and its rows are
    ''' replaced on every AccountList assignment.
    ''' </summary>
    Private _dtAccountGrid As DataTable = New DataTable("_dtAccountGrid")
    Private _accountlist As New List(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto)

#End Region

#Region "Grid Constant"
    'Budget Grid
    Const AcctDINo As Integer = 0
    ''' <summary>
    ''' These integer constants, from AcctDINo at 0 upward, are grid column positions. They must
    ''' stay in the order FormatMainGrid adds the columns, because VerifyAccounts reads cells by
    ''' position and BuildGridDatatable fills the update flag by index 10.
    ''' </summary>
    Const AcctAccount As Integer = 1
    Const AcctAC_APP As Integer = 2
    Const AcctAC_REV As Integer = 3
    Const AcctAC_WORK As Integer = 4
    Const AcctAC_EXP As Integer = 5
    Const AcctAC_PEND As Integer = 6
    Const AcctAC_ENC As Integer = 7
    Const AcctAC_PRE_ENC As Integer = 8
    Const AcctStatus As Integer = 9
    Const AcctUpdateFlag As Integer = 10

    ''' <summary>
    ''' Names of the DataTable columns. Each grid column is linked to one of these through its
    ''' DataPropertyName.
    ''' </summary>
    Const AcctDINoStr As String = "AcctDINoStr"
    Const AcctAccountStr As String = "AcctAccountStr"
    Const AcctAC_APPStr As String = "AcctAC_APPStr"
    Const AcctAC_REVStr As String = "AcctAC_REVStr"
    Const AcctAC_WORKStr As String = "AcctAC_WORKStr"
    Const AcctAC_EXPStr As String = "AcctAC_EXPStr"
    Const AcctAC_PENDStr As String = "AcctAC_PENDStr"
    Const AcctAC_ENCStr As String = "AcctAC_ENCStr"
    Const AcctAC_PRE_ENCStr As String = "AcctAC_PRE_ENCStr"
    ''' <summary>
    ''' The value "AcctStatus" differs from the grid column name "AcctStatusStr"; FormatMainGrid
    ''' links the two through DataPropertyName.
    ''' </summary>
    Const AcctStatusStr As String = "AcctStatus"
    Const AcctUpdateFlagStr As String = "AcctUpdateFlagStr"

#End Region

#Region "Form Events"
    ''' <summary>
    ''' Stores the window position and size under an empty key; Load reads them back with the same
    ''' key.
    ''' </summary>
    Private Sub frmPDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveCustomSettings.SaveFormSettings(Me, "")
    End Sub

    ''' <summary>
    ''' Detaches this instance from the program-wide progress callback once the form is gone.
    ''' </summary>
    Private Sub frmPDI_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        UnregisterEventDelegates()
    End Sub

    ''' <summary>
    ''' Steps run in order. The status strip comes before the progress handlers that use it, the
    ''' account layout comes before any account parsing, and the grid is built before a status
    ''' message reports its row count.
    ''' </summary>
    Private Sub frmPDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 999 by 583 is the default size used when no saved settings exist.
        SaveCustomSettings.LoadFormSettings(Me, 999, 583, "")
        ' Takes the mode once, here; from this point SaveData depends on this copy.
        _selTree = selTree
        setUpStatusStrips()
        ' After the status strips, which give the progress bar these handlers show.
        RegisterEventDelegates()
        SetupInternalAcct()
        SetupMenuIcons()
        SetupToolbar()
        ' If AccountList was set before Load, BuildGridDatatable has already built the columns,
        ' and this call returns without adding them again.
        FormatMainGrid()
        grdMain.FileSaveLocation = TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"
        EnableDisableMenu()

        ' A disabled save button means the caller called DisableSave, so the list is a finished
        ' result. Otherwise it is a verified list still waiting to be applied.
        If tsbSave.Enabled = False Then
            Select Case selTree
                Case "clsacct"
                    DisplayStatus("Close complete. Updated accounts: " & AccountList.Count.ToString)
                Case "openacct"
                    DisplayStatus("Open complete. Updated accounts: " & AccountList.Count.ToString)
            End Select

        Else
            DisplayStatus("Verified accounts: " & AccountList.Count.ToString)
        End If

        ' Fills in the temporary file folder only when nothing set it earlier.
        If _FilePathTemp = Nothing Then
            _FilePathTemp = TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"
        End If
    End Sub

    ''' <summary>
    ''' Resize also fires when the form is minimised or restored, which is what switches the caption
    ''' between its short and full form.
    ''' </summary>
    Private Sub frmPDI_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        UpdateFormCaption()
    End Sub

    Private Sub frmPDI_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Activate()
    End Sub
#End Region

#Region "Toolbar and Menu Strip Events"
    ''' <summary>
    ''' The toolbar button and the menu item run the same save path.
    ''' </summary>
    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click, tsmCloseAccounts.Click
        SaveData()
    End Sub

    ''' <summary>
    ''' Cancel keeps the form open. Yes runs SaveData, and the form stays open when SaveData returns
    ''' False. No closes the form without saving.
    ''' </summary>
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click, tsmClose.Click
        If _booDataVerified Then
            Dim result As Windows.Forms.DialogResult = _
                MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Cancel OrElse _
                    (result = Windows.Forms.DialogResult.Yes AndAlso SaveData() = False) Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    Private Sub tsbGridOutput_Click(sender As Object, e As EventArgs) Handles tsbGridOutput.Click, tsmGridOutput.Click
        grdMain.OutputGrid()
    End Sub

#End Region

    ''' <summary>
    ''' Runs the close or open on the server for every account in the grid, then disables saving for
    ''' this instance. The form is disabled during the call so the user cannot start a second
    ''' request.
    ''' </summary>
    Private Function SaveData() As Boolean
        SaveData = False
        Me.Enabled = False
        DisplayStatus("Saving data...")

        ' "U" is the action and "C" or "O" is the update type sent to the server. Any other mode
        ' sends nothing but still falls through to the steps below.
        Select Case _selTree
            Case "clsacct"
                VerifyAccounts("U", "C")
            Case "openacct"
                VerifyAccounts("U", "O")
        End Select

        ' These steps run whatever the server answered, so a form can send its list only once.
        tsbSave.Enabled = False
        tsmCloseAccounts.Enabled = False
        _booDataVerified = False
        _booDataSaved = True
        Me.Enabled = True
        EnableDisableMenu()
    End Function


    'Sends data to backend to validate accounts
    Private Function VerifyAccounts(strAction As String, strUpdateType As String) As String


        ' Builds the request from the grid rather than from AccountList, so it carries exactly the
        ' rows on screen. Every path returns an empty string; results appear only in the status
        ' bar and the grid.
        Dim postData As New TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeMultiDistDto()
        With postData
            .Action = strAction
            .UpdateType = strUpdateType
            Try
                ' If GetYear throws, the request is not sent.
                .YrNo = HoldFrmAcctClose.GetYear
            Catch ex As Exception
                'Without a fiscal year nothing is sent
                DisplayStatus(ex.Message)
                Return ""
            End Try

            ' Both lists start empty for each call, so a repeated call builds them again from the
            ' grid.
            .Accounts = New List(Of String)
            .DiNo = New List(Of Integer)

            ' For each row, the district number is added once and the account is added as
            ' undelimited text. Rows that fail to parse are skipped and do not stop the loop.
            For RowIndex = 0 To grdMain.RowCount - 1
                Try
                    'add dino
                    If .DiNo.Contains(CInt(grdMain.Item(AcctDINo, RowIndex).Value.ToString())) = False Then
                        ' The grid holds the district zero-padded, for example "07", and CInt
                        ' turns it back into 7. The Contains check keeps districts from repeating,
                        ' so ten rows in district 7 send a single 7.
                        .DiNo.Add(CInt(grdMain.Item(AcctDINo, RowIndex).Value.ToString()))
                    End If
                    'add account
                    If grdMain.Item(AcctAccount, RowIndex).Value IsNot Nothing _
                            AndAlso grdMain.Item(AcctAccount, RowIndex).Value.ToString() <> "" Then
                        ' Putting the formatted account into Text and reading ClipText strips the
                        ' delimiters using the layout set by SetupInternalAcct.
                        _InternalAcctControl.Text = grdMain.Item(AcctAccount, RowIndex).Value.ToString()
                        .Accounts.Add(_InternalAcctControl.ClipText)
                    End If
                Catch ex As Exception
                    'blank lines are not an issue. Catching errors because
                    'qssnet account class is being used to get clip text.
                End Try
            Next
        End With

        Dim strMessage As String = ""
        Dim resultList As List(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto) = Nothing
        Dim pokEnterDetails As TELTANORNetRestClients.WebApiSyncCalls(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto) _
               = New TELTANORNetRestClients.WebApiSyncCalls(Of TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto)()
        ' Posts the request to the REST endpoint. On success resultList holds the server's rows;
        ' on failure strMessage holds the reason.
        Dim booUpdated As Boolean = pokEnterDetails.UpDateListRecord("/Accounts/masschangeaccountsalldistricts", resultList, strMessage, postData)
        Dim form As New frmAcctCloseResolved

        If booUpdated Then
            'Build the list here as we show the results immediately
            If resultList.Count > 0 Then
                ' Assigning the property, not the field, rebuilds the grid, so the form now shows
                ' the server's result in place of the list it sent.
                AccountList = resultList
                Select Case _selTree
                    Case "clsacct"
                        DisplayStatus("Close complete. Updated accounts: " & resultList.Count.ToString)
                    Case "openacct"
                        DisplayStatus("Open complete. Updated accounts: " & resultList.Count.ToString)
                End Select
            Else
                DisplayStatus("No matching records found")
            End If
        Else
            ' On failure the grid is left as it was, and only the server's message is shown.
            DisplayStatus(strMessage)

        End If

        Return ""

    End Function

    ''' <summary>
    ''' Creates the table columns once, then the grid columns once, and binds the grid to the table.
    ''' Both steps check for existing columns first, so the method can be called more than once.
    ''' </summary>
    Private Function FormatMainGrid() As String
        With _dtAccountGrid
            ' The table is checked on its own because BuildGridDatatable may need its columns
            ' before the grid exists in a usable state.
            If .Columns.Count = 0 Then
                .Columns.Add(AcctDINoStr)
                .Columns.Add(AcctAccountStr)
                .Columns.Add(AcctAC_APPStr)
                .Columns.Add(AcctAC_REVStr)
                .Columns.Add(AcctAC_WORKStr)
                .Columns.Add(AcctAC_EXPStr)
                .Columns.Add(AcctAC_PENDStr)
                .Columns.Add(AcctAC_ENCStr)
                .Columns.Add(AcctAC_PRE_ENCStr)
                .Columns.Add(AcctStatusStr)
                .Columns.Add(AcctUpdateFlagStr)
            End If
        End With

        With grdMain
            ' Returns early so that a second call from Load or BuildGridDatatable does not add
            ' duplicate columns.
            If .Columns.Count > 0 Then
                Return ""
            End If


            ' Grid columns are created by hand and linked to the table through DataPropertyName,
            ' so the table's column names never show as headers.
            .AutoGenerateColumns = False

            .ClearGrid()


            ' The district column is hidden but still read by VerifyAccounts at position 0.
            .Columns.Add("DiNo", "DiNo")
            .Columns(0).HeaderText = "District"
            .Columns(0).Width = 85
            .Columns(0).ReadOnly = True
            .Columns(0).Visible = False
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Account", "Account")
            ' The account header uses the district's own title for accounts.
            .Columns(1).HeaderText = objDistrict.AcctTitle
            .Columns(1).Width = 350
            .Columns(1).Visible = True
            .Columns(1).ReadOnly = True
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_APP", "AcctAC_APP")
            .Columns(2).HeaderText = "Approved"
            .Columns(2).Width = 85
            .Columns(2).ReadOnly = True
            .Columns(2).Visible = True
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_REV", "AcctAC_REV")
            .Columns(3).HeaderText = "Revised"
            .Columns(3).Width = 85
            .Columns(3).ReadOnly = True
            .Columns(3).Visible = True
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_WORK", "AcctAC_WORK")
            .Columns(4).HeaderText = "Working"
            .Columns(4).Width = 85
            .Columns(4).ReadOnly = True
            .Columns(4).Visible = True
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_EXP", "AcctAC_EXP")
            .Columns(5).HeaderText = "Expense"
            .Columns(5).Width = 85
            .Columns(5).ReadOnly = True
            .Columns(5).Visible = True
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_PEND", "AcctAC_PEND")
            .Columns(6).HeaderText = "Pending"
            .Columns(6).Width = 85
            .Columns(6).ReadOnly = True
            .Columns(6).Visible = True
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_ENC", "AcctAC_ENC")
            .Columns(7).HeaderText = "Encumbered"
            .Columns(7).Width = 85
            .Columns(7).ReadOnly = True
            .Columns(7).Visible = True
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctAC_PRE_ENC", "AcctAC_PRE_ENC")
            .Columns(8).HeaderText = "Pre-Encumbered"
            .Columns(8).Width = 85
            .Columns(8).ReadOnly = True
            .Columns(8).Visible = True
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AcctStatusStr", "AcctStatusStr")
            .Columns(9).HeaderText = "Status"
            .Columns(9).Width = 85
            .Columns(9).ReadOnly = True
            .Columns(9).Visible = True
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' This column is added by its constant name, and the lines below reach it by its index
            ' constant, 10.
            .Columns.Add(AcctUpdateFlagStr, AcctUpdateFlagStr)
            .Columns(AcctUpdateFlag).HeaderText = "Update Status"
            .Columns(AcctUpdateFlag).Width = 85
            .Columns(AcctUpdateFlag).ReadOnly = True
            .Columns(AcctUpdateFlag).Visible = True
            .Columns(AcctUpdateFlag).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(AcctUpdateFlag).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .GridFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .HeaderFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            ' The grid is marked editable, but each column is read-only, so cells cannot be
            ' edited.
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing

            ' Binding happens after every column exists, so each DataPropertyName below connects
            ' to a column the table already has.
            .DataSource = _dtAccountGrid

            .Columns("DiNo").DataPropertyName = AcctDINoStr
            .Columns("Account").DataPropertyName = AcctAccountStr
            .Columns("AcctAC_APP").DataPropertyName = AcctAC_APPStr
            .Columns("AcctAC_REV").DataPropertyName = AcctAC_REVStr
            .Columns("AcctAC_WORK").DataPropertyName = AcctAC_WORKStr
            .Columns("AcctAC_EXP").DataPropertyName = AcctAC_EXPStr
            .Columns("AcctAC_PEND").DataPropertyName = AcctAC_PENDStr
            .Columns("AcctAC_ENC").DataPropertyName = AcctAC_ENCStr
            .Columns("AcctAC_PRE_ENC").DataPropertyName = AcctAC_PRE_ENCStr
            .Columns("AcctStatusStr").DataPropertyName = AcctStatusStr
            .Columns(AcctUpdateFlagStr).DataPropertyName = AcctUpdateFlagStr
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Replaces every row of the grid table with one row per entry in _accountlist. The bound grid
    ''' then redraws.
    ''' </summary>
    Private Sub BuildGridDatatable()
        'first Ensure the datatable is correctly built
        With _dtAccountGrid
            If .Columns.Count = 0 Then
                FormatMainGrid()
            End If
        End With


        ' Clearing first means the grid shows only the latest list, never one appended to an older
        ' list.
        _dtAccountGrid.Rows.Clear()


        Dim row As DataRow
        For Each account As TELTANORNetRestClients.DTO.Finance.Account.AccountMassChangeReturnDto In _accountlist
            row = _dtAccountGrid.NewRow()
            ' The district is padded to two digits: 7 becomes "07", and 123 stays "123" because
            ' PadLeft does not truncate.
            row(AcctDINoStr) = Convert.ToInt32(account.DiNo).ToString.PadLeft(2, "0"c)
            ' Formats the account through the parent form's control, so this works even before
            ' this form's Load has set up its own control.
            HoldFrmAcctClose._InternalAcctControl.ClipText = account.Acctclass
            row(AcctAccountStr) = HoldFrmAcctClose._InternalAcctControl.FormattedText
            row(AcctAC_APPStr) = account.AppBdg
            row(AcctAC_REVStr) = account.RevBdg
            row(AcctAC_WORKStr) = account.WorkBdg
            row(AcctAC_EXPStr) = account.Expense
            row(AcctAC_PENDStr) = account.Pend
            row(AcctAC_ENCStr) = account.Enc
            row(AcctAC_PRE_ENCStr) = account.PreEnc
            row(AcctStatusStr) = account.Status
            ' Written by position 10, which is the update flag column because FormatMainGrid adds
            ' it last.
            row(AcctUpdateFlag) = account.UpdateFlag

            _dtAccountGrid.Rows.Add(row)
        Next
        ' Marks the new rows as unchanged, so the table holds no pending edits after a rebuild.
        _dtAccountGrid.AcceptChanges()
        grdMain.Invalidate()

    End Sub

    ''' <summary>
    ''' Configures a grid's shared account class from the login district's layout. It uses "?" as
    ''' the fill character and allows "?" as input, and turns off lookup and drop lists.
    ''' </summary>
    Private Function SetupGridAcct(grid As TELTANORSystem.GUI.Controls.TELTANORGridNET) As String
        With grid
            Dim intLoop1 As Integer
            Dim intLoop2 As Integer

            ' Clears the old layout first, so fields from an earlier setup do not carry over.
            .GlobalAccountClass.ClearAcctInfo()
            .GlobalAccountClass.AllowQuestionMark = True
            .GlobalAccountClass.AllowLookUp = False
            .GlobalAccountClass.AllowDropList = False
            .GlobalAccountClass.FldCount = objDistrict.AcNoFields
            _strDefaultAcct = ""
            _strDefaultAcctSpaces = ""

            ' Visits indexes 0 through AcNoFields inclusive. For each index it copies the field
            ' length, delimiter and type, and adds one "?" and one space per character. For
            ' example, fields of length 2 and 3 add five of each.
            For intLoop1 = 0 To CInt(objDistrict.AcNoFields)
                .GlobalAccountClass.FldLen(intLoop1) = objDistrict.AcFieldLen(intLoop1)
                For intLoop2 = 1 To objDistrict.AcFieldLen(intLoop1)
                    _strDefaultAcct = _strDefaultAcct & "?"
                    _strDefaultAcctSpaces = _strDefaultAcctSpaces & " "
                Next
                .GlobalAccountClass.FldDelimiter(intLoop1) = CChar(objDistrict.AcFieldDelim(intLoop1))
                .GlobalAccountClass.FldDefaultFillChar(intLoop1) = "?"c
                If UCase(objDistrict.AcFieldType(intLoop1)) = "A" Then
                    .GlobalAccountClass.FldNumeric(intLoop1) = False
                Else
                    .GlobalAccountClass.FldNumeric(intLoop1) = True
                End If
            Next
            Dim strTemp As String = ""
            ' A string of AcctclassLen spaces, used as the preset value for every field.
            strTemp = strTemp.PadRight(objDistrict.AcctclassLen)
            .GlobalAccountClass.FldPresetAllFields = strTemp
            .GlobalAccountClass.Setup()
            .GlobalGLDSYSDistrict = objDistrict
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Gives _InternalAcctControl the layout of the login district's accounts, so that it can take
    ''' the delimiters out of the formatted accounts in the grid.
    ''' </summary>
    Private Sub SetupInternalAcct()
        Dim intLoop1 As Integer
        With _InternalAcctControl
            ' Clears any earlier layout so that each field is defined only by the loop below.
            .ClearAcctInfo()
            .FldCount = objDistrict.AcNoFields
            For intLoop1 = 0 To objDistrict.AcNoFields - 1
                .FldLen(intLoop1) = objDistrict.AcFieldLen(intLoop1)
                .FldDelimiter(intLoop1) = CChar(objDistrict.AcFieldDelim(intLoop1))
                ' Only field type "A" is alphanumeric; every other type is numeric.
                .FldNumeric(intLoop1) = UCase(objDistrict.AcFieldType(intLoop1)) <> "A"
            Next
            ' Setup is called after every field is defined, so the control sees the complete
            ' layout.
            .Setup()
        End With
    End Sub

    Private Sub EnableDisableMenu()

    End Sub

    ''' <summary>
    ''' Goes through the shared status-strip helper for this form, while DisplayMsg goes through
    ''' this form's own manager.
    ''' </summary>
    Private Sub DisplayStatus(msg As String)
        TELTANORStatusStripManager.setStatusMessage(Me, msg)
    End Sub

    ''' <summary>
    ''' Creates the status strip with a progress-bar panel and keeps that panel in tspStatus for the
    ''' progress handlers.
    ''' </summary>
    Private Sub setUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, True, False, True, True, True, True, TELTANORStatusStripMode.DataBaseWithProgressBar, DATA_FORM_MODE.NormalDataMode)
        tspStatus = _SSManager.ProgressbarPanel
    End Sub

    ''' <summary>
    ''' Friend so that other forms in the program can post a message to this form's status strip.
    ''' </summary>
    Friend Sub DisplayMsg(msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Private Sub RegisterEventDelegates()
        ' StartProgress stays attached until a run starts; StartProgressInStatusBar then swaps in
        ' the Progress and CloseProgress handlers.
        AddHandler EntryPoint._ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar
    End Sub

    ''' <summary>
    ''' A new instance of this form is shown for each verified list, so its handlers are taken off
    ''' the program-wide callback when it closes.
    ''' </summary>
    Private Sub UnregisterEventDelegates()
        RemoveHandler EntryPoint._ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar
        RemoveHandler EntryPoint._ServerStatusCallBack.Progress, AddressOf UpdateProgressinStatusBar
        RemoveHandler EntryPoint._ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
    End Sub

    ''' <summary>
    ''' The value must lie within the bar's Minimum and Maximum, otherwise ToolStripProgressBar
    ''' throws.
    ''' </summary>
    Private Sub UpdateProgressinStatusBar(sender As Object, progress As Integer, msg As String)
        tspStatus.Value = progress
    End Sub

    ''' <summary>
    ''' Swaps itself out for the Progress and CloseProgress handlers, so each is attached only once
    ''' per run and the bar shows while the run lasts.
    ''' </summary>
    Private Sub StartProgressInStatusBar(sender As Object)
        RemoveHandler EntryPoint._ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar
        AddHandler EntryPoint._ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
        AddHandler EntryPoint._ServerStatusCallBack.Progress, AddressOf UpdateProgressinStatusBar

        tspStatus.Visible = True
    End Sub

    ''' <summary>
    ''' Undoes the swap made by StartProgressInStatusBar and attaches StartProgress again, so the
    ''' next server run shows the bar once more.
    ''' </summary>
    Private Sub CloseProgressInStatusBar(sender As Object)
        RemoveHandler EntryPoint._ServerStatusCallBack.CloseProgress, AddressOf CloseProgressInStatusBar
        RemoveHandler EntryPoint._ServerStatusCallBack.Progress, AddressOf UpdateProgressinStatusBar
        AddHandler EntryPoint._ServerStatusCallBack.StartProgress, AddressOf StartProgressInStatusBar

        tspStatus.Visible = False
    End Sub



    ''' <summary>
    ''' Sets the form icon and the menu labels. Only the open mode relabels the close menu item; the
    ''' close mode keeps its text and changes only the tooltip.
    ''' </summary>
    Private Sub SetupMenuIcons()
        Me.Icon = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERSONNEL24")
        ' Me.Text set here is replaced whenever UpdateFormCaption runs on Resize.
        Select Case selTree
            Case "clsacct"
                tsmCloseAccounts.ToolTipText = "Close Accounts"
                Me.Text = "Mass Close"
            Case "openacct"
                tsmCloseAccounts.Text = "Open Accounts"
                tsmCloseAccounts.ToolTipText = "Open Accounts"
                tsbSave.Text = "Open Accounts"
                tsbSave.ToolTipText = "Open Accounts"
                Me.Text = "Mass Open"
        End Select

        tsmCloseAccounts.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tsmGridOutput.ToolTipText = "Grid Output"
        tsmGridOutput.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap
    End Sub

    ''' <summary>
    ''' The toolbar counterpart of SetupMenuIcons. The shortcut keys in the tooltips are text only;
    ''' nothing in this form handles the keys.
    ''' </summary>
    Private Sub SetupToolbar()
        Select Case selTree
            Case "clsacct"
                tsbSave.ToolTipText = "Close Accounts [F9]"

            Case "openacct"
                tsmCloseAccounts.Text = "Open Accounts"
                tsbSave.ToolTipText = "Open Accounts [F9]"
                tsbSave.Text = "Open Accounts"
        End Select

        tsbSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsbGridOutput.ToolTipText = "Grid Output [Shift + F11]"
        tsbGridOutput.Image = TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap
    End Sub

    ''' <summary>
    ''' Builds the caption from the mode title and the user's district, for example "07 - name of
    ''' the district". When the form is minimised, only the title is shown.
    ''' </summary>
    Private Sub UpdateFormCaption()
        Dim dctm As New TELTANORSystem.Databases.PERPAY.DISTRICT(Nothing)
        Dim strDescTitle As String = TELTANORClass.UserDiNo
        '
        If dctDistrict.ContainsKey(strDescTitle) Then
            ' Falls back to the empty district object when the user's district is not in
            ' dctDistrict, and then the caption shows only the district number.
            dctm = CType(dctDistrict(strDescTitle), TELTANORSystem.Databases.PERPAY.DISTRICT)
        End If
        ' The name is added only when the lookup found a district with a name.
        If Not dctm.Name Is Nothing Then strDescTitle = strDescTitle & " - " & dctm.Name

        Dim strTitle As String = "Mass Account Close"
        ' Any mode other than "openacct", including an unset one, gives the close title.
        If selTree = "openacct" Then

            strTitle = "Mass Account Open"
        End If


        ' The full caption is built only when the form is visible; a minimised form shows just the
        ' short title.
        If Me.WindowState <> FormWindowState.Minimized Then
            CoreRoutines.SetupFormCaption(Me, strTitle, strDescTitle, "TELTANOR/OASIS")
        Else
            Me.Text = strTitle
        End If
    End Sub

End Class

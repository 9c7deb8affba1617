Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORNetRestClients.DTO.Finance.Account

''' <summary>
''' Mass account close (clsacct) and open (openacct): the user gives the fiscal year, the districts
''' and the accounts; Verify Accounts checks them through the Web API and hands the accounts found to
''' frmAcctCloseResolved, where they are closed or opened.
''' </summary>
Public Class frmAcctClose

    ''' <summary>
    ''' "clsacct" or "openacct", set by LoadSelection before the form is shown. Any value other than
    ''' "openacct" closes accounts.
    ''' </summary>
    Private Shared selTree As String

    ''' <summary>
    ''' Set up with the district's account layout. It turns the accounts entered into the clip text
    ''' the Web API expects, and frmAcctCloseResolved formats the accounts found through it.
    ''' </summary>
    Friend _InternalAcctControl As New TELTANORSystem.GUI.Controls.TELTANORAccountClass

    Private _SSManager As TELTANORStatusStripManager

    Public Shared Sub LoadSelection(ByVal selectTree As String)

        selTree = selectTree

    End Sub

    ''' <summary>
    ''' The fiscal year entered, as typed (two digits).
    ''' </summary>
    Public ReadOnly Property GetYear() As String
        Get
            Return qtxtYear.Text.Trim
        End Get
    End Property

#Region "Form Events"
    Private Sub frmAcctClose_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveCustomSettings.SaveFormSettings(Me, "")
    End Sub

    Private Sub frmAcctClose_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The designed size is used when no saved settings exist for this form.
        SaveCustomSettings.LoadFormSettings(Me, Me.Width, Me.Height, "")
        setUpStatusStrips()
        SetupMenuIcons()
        SetupToolbar()
        SetUpAccountDataEntry(_InternalAcctControl)
        SetUpAccountDataEntry(grdAccounts.GlobalAccountClass)
        FormatAccountGrid()
        ClearForm()
    End Sub

    Private Sub frmAcctClose_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        UpdateFormCaption()
    End Sub
#End Region

#Region "Toolbar and Menu Strip Events"
    Private Sub tsbVerify_Click(sender As Object, e As EventArgs) Handles tsbVerify.Click, tsmVerify.Click
        ' A pending cell edit is committed first, so the account being typed is verified too.
        grdAccounts.EndEdit()
        VerifyAccounts()
    End Sub

    Private Sub tsbClear_Click(sender As Object, e As EventArgs) Handles tsbClear.Click, tsmClear.Click
        ClearForm()
    End Sub

    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click, tsmClose.Click
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Sends the year, districts and accounts to the Web API to be verified. An account found in
    ''' none of the districts is refused with a message; otherwise the accounts found are shown in
    ''' frmAcctCloseResolved, which closes or opens them.
    ''' </summary>
    Private Sub VerifyAccounts()
        Dim strYear As String = GetYear
        If strYear.Length <> 2 OrElse Not IsNumeric(strYear) Then
            MessageBox.Show("Enter the fiscal year as two digits.", FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            qtxtYear.Focus()
            Exit Sub
        End If

        Dim postData As New AccountMassChangeMultiDistDto()
        With postData
            .Action = "V"
            .UpdateType = UpdateType()
            .YrNo = CInt(strYear)
            .DiNo = New List(Of Integer)
            .Accounts = New List(Of String)

            ' Character N of the string flags district N.
            Dim strDistricts As String = UcDistricts1.SelectedDistrictsString
            For intDistrict As Integer = 1 To strDistricts.Length
                If Mid(strDistricts, intDistrict, 1) = "Y" Then .DiNo.Add(intDistrict)
            Next

            For Each row As DataGridViewRow In grdAccounts.Rows
                If row.IsNewRow Then Continue For
                ' The cell holds the formatted account; the account control gives its clip text.
                _InternalAcctControl.Text = Convert.ToString(row.Cells(0).Value)
                Dim strAccount As String = _InternalAcctControl.ClipText.TrimEnd
                If strAccount.Trim <> "" AndAlso Not .Accounts.Contains(strAccount) Then .Accounts.Add(strAccount)
            Next
        End With

        If postData.DiNo.Count = 0 Then
            MessageBox.Show("Select at least one district.", FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If postData.Accounts.Count = 0 Then
            MessageBox.Show("Enter at least one account.", FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            grdAccounts.Focus()
            Exit Sub
        End If

        DisplayStatus("Verifying accounts...")
        Dim strMessage As String = ""
        Dim resultList As List(Of AccountMassChangeReturnDto) = Nothing
        Dim pokVerify As New TELTANORNetRestClients.WebApiSyncCalls(Of AccountMassChangeReturnDto)()
        Me.Cursor = Cursors.WaitCursor
        Dim booVerified As Boolean = pokVerify.UpDateListRecord("/Accounts/masschangeaccountsalldistricts", resultList, strMessage, postData)
        Me.Cursor = Cursors.Default

        If Not booVerified Then
            DisplayStatus(strMessage)
            MessageBox.Show(strMessage, FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' An account the Web API found in none of the selected districts is refused.
        Dim wrongAccounts As New List(Of String)
        For Each strAccount As String In postData.Accounts
            If Not resultList.Exists(Function(found) found.Acctclass.TrimEnd = strAccount) Then
                _InternalAcctControl.ClipText = strAccount
                wrongAccounts.Add(_InternalAcctControl.FormattedText)
            End If
        Next
        If wrongAccounts.Count > 0 Then
            DisplayStatus("Accounts not found: " & wrongAccounts.Count.ToString)
            MessageBox.Show("These accounts were not found in the selected districts for year " & strYear & ":" & vbCrLf & vbCrLf &
                            String.Join(vbCrLf, wrongAccounts) & vbCrLf & vbCrLf &
                            "Correct or remove them and verify again.", FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        DisplayStatus("Verified accounts: " & resultList.Count.ToString)

        ' HoldFrmAcctClose is assigned before AccountList, which formats the accounts through this
        ' form's account control.
        Dim frmResolved As New frmAcctCloseResolved
        frmResolved.HoldFrmAcctClose = Me
        frmResolved.TheselTree = selTree
        frmResolved.AccountList = resultList
        frmResolved.ShowDialog(Me)
        frmResolved.Dispose()
    End Sub

    ''' <summary>
    ''' The update the accounts are verified for: "O" opens them, "C" closes them.
    ''' </summary>
    Private Function UpdateType() As String
        If selTree = "openacct" Then Return "O"
        Return "C"
    End Function

    ''' <summary>
    ''' Gives the account control the layout of the login district's accounts.
    ''' </summary>
    Private Sub SetUpAccountDataEntry(ByVal actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass)
        Dim i As Integer
        actin.ClearAcctInfo()
        actin.FldCount = objDistrict.AcNoFields
        For i = 0 To objDistrict.AcNoFields - 1
            actin.FldLen(i) = objDistrict.AcFieldLen(i)
            actin.FldDelimiter(i) = CChar(objDistrict.AcFieldDelim(i))
            ' Only field type "A" is alphanumeric; every other type is numeric.
            actin.FldNumeric(i) = UCase(objDistrict.AcFieldType(i)) <> "A"
        Next
        actin.AcctTitle = objDistrict.AcctTitle
        actin.AllowLookUp = False
        actin.Setup()
    End Sub

    Private Sub FormatAccountGrid()
        With grdAccounts
            .AutoGenerateColumns = False
            .Columns.Clear()

            .Columns.Add(New TELTANORAccountClassColumn)
            .Columns(0).Name = "Account"
            .Columns(0).HeaderText = objDistrict.AcctTitle
            .Columns(0).Width = 270
            .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .GridFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Editable = True
        End With
    End Sub

    ''' <summary>
    ''' Back to the start: the login year and district, and no accounts.
    ''' </summary>
    Private Sub ClearForm()
        qtxtYear.Text = TELTANORClass.UserYear
        UcDistricts1.ClearForm()
        grdAccounts.Rows.Clear()
        If selTree = "openacct" Then
            DisplayStatus("Enter the year, districts and accounts to open, then Verify Accounts.")
        Else
            DisplayStatus("Enter the year, districts and accounts to close, then Verify Accounts.")
        End If
    End Sub

    Private Sub DisplayStatus(msg As String)
        TELTANORStatusStripManager.setStatusMessage(Me, msg)
    End Sub

    Private Sub setUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORStatusStripMode.StatusOnly, DATA_FORM_MODE.NormalDataMode)
    End Sub

    Private Sub SetupMenuIcons()
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERSONNEL24")
        tsmVerify.ToolTipText = "Verify Accounts"
        tsmVerify.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsmClear.ToolTipText = "Clear Screen"
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
    End Sub

    Private Sub SetupToolbar()
        tsbVerify.ToolTipText = "Verify Accounts [F9]"
        tsbVerify.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsbClear.ToolTipText = "Clear Screen [Shift + F1]"
        tsbClear.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
    End Sub

    ''' <summary>
    ''' "Mass Account Open" for openacct, "Mass Account Close" otherwise.
    ''' </summary>
    Private ReadOnly Property FormTitle() As String
        Get
            If selTree = "openacct" Then Return "Mass Account Open"
            Return "Mass Account Close"
        End Get
    End Property

    Private Sub UpdateFormCaption()
        If Me.WindowState <> FormWindowState.Minimized Then
            CoreRoutines.SetupFormCaption(Me, FormTitle, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
        Else
            Me.Text = FormTitle
        End If
    End Sub

End Class

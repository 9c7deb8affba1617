' Builds and drives the form's three grids: a header grid of conversion IDs bound to dtHeader, a
' from-account grid bound to dtDetails, and an unbound to-account grid of six account and percent
' lines. Each from-account row carries its distribution in hidden columns (Action, Rule, six
' to-accounts, six percents). Entering a from row moves that data into the to-account grid through
' UpdateDetailLines and LoadDetailLines. The flags booIsLoaded, booLoadDetail, booUpdateDetail and
' booToAccountsChanged are shared with the rest of the form and decide whether a cell change
' counts as a user edit. FormatMainGrid must run before LoadGrid, because SetupGridAcct builds the
' blank account string that LoadGrid uses.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Partial Public Class frmACN010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Positional indexes of AuditTime and AuditDate in grdAccountFrom. They come after the lookup,
    ''' account, Action, Rule, six to-account and six percent columns (0 to 15) and AuditID (16), so
    ''' inserting a column earlier shifts them and these values must change too.
    ''' </summary>
    Private Const CAuditTime As Integer = 17
    Private Const CAuditDate As Integer = 18

#Region " Grids "

    ''' <summary>
    ''' Adds the columns of grdHeader, grdAccountFrom and grdAccountTo in a fixed order, because
    ''' later code reaches several of them by position: header column 8, from columns 4 to 9 and 16
    ''' to 18, and to column 2. Columns are created by hand with AutoGenerateColumns off, then tied
    ''' to table fields through DataPropertyName. Always returns an empty string.
    ''' </summary>
    Private Function FormatMainGrid() As String
        Dim strRetMessage As String = ""
        With grdHeader
            .AutoGenerateColumns = False
            Dim ConversionCol As New DataGridViewTextBoxColumn
            ' Typed conversion IDs are capped at six characters, and names below are capped at 30.
            ConversionCol.MaxInputLength = 6
            .Columns.Add(ConversionCol)
            .Columns(0).Name = "Conversion ID"
            .Columns(0).HeaderText = "Conversion ID"
            .Columns("Conversion ID").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            Dim NameCol As New DataGridViewTextBoxColumn
            NameCol.MaxInputLength = 30
            .Columns.Add(NameCol)
            .Columns(1).Name = "Name"
            .Columns(1).HeaderText = "Name"
            .Columns("Name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(2).Name = "LastUsedID"
            .Columns(2).HeaderText = "Last Used ID"
            .Columns(2).Visible = True
            .Columns(2).ReadOnly = True

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(3).Name = "LastUsedTime"
            .Columns(3).HeaderText = "Last Used Time"
            .Columns(3).Visible = True
            .Columns(3).ReadOnly = True
            .Columns(3).DefaultCellStyle.Format = "HH:mm:ss"

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(4).Name = "LastUsedDate"
            .Columns(4).HeaderText = "Last Used Date"
            .Columns(4).Visible = True
            .Columns(4).ReadOnly = True
            .Columns(4).DefaultCellStyle.Format = "MM/dd/yyyy"

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(5).Name = "AuditID"
            .Columns(5).HeaderText = "AuditID"
            .Columns(5).Visible = True
            .Columns(5).ReadOnly = True

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(6).Name = "AuditTime"
            .Columns(6).HeaderText = "AuditTime"
            .Columns(6).Visible = True
            .Columns(6).ReadOnly = True
            .Columns(6).DefaultCellStyle.Format = "HH:mm:ss"

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(7).Name = "AuditDate"
            .Columns(7).HeaderText = "AuditDate"
            .Columns(7).Visible = True
            .Columns(7).ReadOnly = True
            .Columns(7).DefaultCellStyle.Format = "MM/dd/yyyy"

            .Columns.Add(New DataGridViewTextBoxColumn)
            ' Hidden flag column at index 8; grdHeader_CellValueChanged writes Y here on the first
            ' edit of a row.
            .Columns(8).Name = "Record Changed"
            .Columns(8).HeaderText = "Record Changed"
            .Columns(8).Visible = False

            .DataSource = dtHeader

            ' The Conversion ID column is fed from the table field named Header, not from a field
            ' with the column's own name.
            .Columns("Conversion ID").DataPropertyName = "Header"
            .Columns("Name").DataPropertyName = "Name"
            .Columns("Record Changed").DataPropertyName = "Record Changed"
            .Columns("LastUsedID").DataPropertyName = "LastUsedID"
            .Columns("LastUsedTime").DataPropertyName = "LastUsedTime"
            .Columns("LastUsedDate").DataPropertyName = "LastUsedDate"
            .Columns("AuditID").DataPropertyName = "AuditID"
            .Columns("AuditTime").DataPropertyName = "AuditTime"
            .Columns("AuditDate").DataPropertyName = "AuditDate"
            Dim intCounter As Integer
            ' Locks the ID cell of each row present at bind time, so existing conversion IDs
            ' cannot be edited; rows added later keep an editable ID cell.
            For intCounter = 0 To grdHeader.RowCount - 1
                grdHeader.Item(0, intCounter).ReadOnly = True
            Next
            .Sort(.Columns("Conversion ID"), System.ComponentModel.ListSortDirection.Ascending)
            ' A saved layout under the key frmACN010Header is applied if one is available; any
            ' failure is ignored and the layout set above stays.
            Try
                SaveCustomSettings.LoadGridSettings(grdHeader, True, False, False, "frmACN010Header")
            Catch ex As Exception
            End Try
        End With
        With grdAccountFrom
            'Configure the details section
            .AutoGenerateColumns = False
            .GridFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .HeaderFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            ' The lookup column goes in first at index 0; SetupGridAcct then configures the grid's
            ' account handling before the account column itself is added.
            .Columns.Add(_LookupCol)
            .Columns(0).Name = "AcctLookup"
            .Columns(0).HeaderText = ""
            .Columns("AcctLookup").Width = 20
            .Columns("AcctLookup").ReadOnly = False
            .Columns("AcctLookup").Visible = True
            .Columns("AcctLookup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            SetupGridAcct(grdAccountFrom)

            .Columns.Add(_AcctCol)
            .Columns(1).Name = "Account"
            .Columns(1).HeaderText = objDistrict.AcctTitle
            .Columns("Account").Width = 300
            .Columns("Account").Visible = True
            .Columns("Account").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Account").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Action, Rule, the six AccountTo columns and the six Percent columns stay hidden;
            ' they hold each from row's distribution, which is shown and edited in grdAccountTo
            ' instead.
            .Columns.Add("Action", "")
            .Columns("Action").Visible = False

            .Columns.Add("Rule", "")
            .Columns("Rule").Visible = False

            ' Indexes 4 to 9 are named by position, so these adds must keep their order after
            ' Action and Rule.
            .Columns.Add(_AcctColTo1)
            .Columns(4).Name = "AccountTo1"
            .Columns("AccountTo1").Visible = False

            .Columns.Add(_AcctColTo2)
            .Columns(5).Name = "AccountTo2"
            .Columns("AccountTo2").Visible = False

            .Columns.Add(_AcctColTo3)
            .Columns(6).Name = "AccountTo3"
            .Columns("AccountTo3").Visible = False

            .Columns.Add(_AcctColTo4)
            .Columns(7).Name = "AccountTo4"
            .Columns("AccountTo4").Visible = False

            .Columns.Add(_AcctColTo5)
            .Columns(8).Name = "AccountTo5"
            .Columns("AccountTo5").Visible = False

            .Columns.Add(_AcctColTo6)
            .Columns(9).Name = "AccountTo6"
            .Columns("AccountTo6").Visible = False

            .Columns.Add("Percent1", "")
            .Columns("Percent1").Visible = False

            .Columns.Add("Percent2", "")
            .Columns("Percent2").Visible = False

            .Columns.Add("Percent3", "")
            .Columns("Percent3").Visible = False

            .Columns.Add("Percent4", "")
            .Columns("Percent4").Visible = False

            .Columns.Add("Percent5", "")
            .Columns("Percent5").Visible = False

            .Columns.Add("Percent6", "")
            .Columns("Percent6").Visible = False

            ' AuditID lands at index 16, just before the CAuditTime and CAuditDate positions.
            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(16).Name = "AuditID"
            .Columns(16).HeaderText = "AuditID"
            .Columns(16).Visible = True

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(CAuditTime).Name = "AuditTime"
            .Columns(CAuditTime).HeaderText = "AuditTime"
            .Columns(CAuditTime).Visible = True
            .Columns(CAuditTime).DefaultCellStyle.Format = "HH:mm:ss"

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(CAuditDate).Name = "AuditDate"
            .Columns(CAuditDate).HeaderText = "AuditDate"
            .Columns(CAuditDate).Visible = True
            .Columns(CAuditDate).DefaultCellStyle.Format = "MM/dd/yyyy"

            ' Hidden flag set to Y by grdAccountFrom_CellValueChanged when a row is edited during
            ' an update.
            .Columns.Add("Record Changed", "")
            .Columns("Record Changed").Visible = False

            .DataSource = dtDetails

            .Columns("Account").DataPropertyName = "Account"
            .Columns("Action").DataPropertyName = "Action"
            .Columns("Rule").DataPropertyName = "Rule"
            .Columns("AccountTo1").DataPropertyName = "Account To1"
            .Columns("AccountTo2").DataPropertyName = "Account To2"
            .Columns("AccountTo3").DataPropertyName = "Account To3"
            .Columns("AccountTo4").DataPropertyName = "Account To4"
            .Columns("AccountTo5").DataPropertyName = "Account To5"
            .Columns("AccountTo6").DataPropertyName = "Account To6"
            .Columns("Percent1").DataPropertyName = "Percent1"
            .Columns("Percent2").DataPropertyName = "Percent2"
            .Columns("Percent3").DataPropertyName = "Percent3"
            .Columns("Percent4").DataPropertyName = "Percent4"
            .Columns("Percent5").DataPropertyName = "Percent5"
            .Columns("Percent6").DataPropertyName = "Percent6"
            .Columns("AuditID").DataPropertyName = "AuditID"
            .Columns("AuditTime").DataPropertyName = "AuditTime"
            .Columns("AuditDate").DataPropertyName = "AuditDate"
            .Columns("Record Changed").DataPropertyName = "Record Changed"
        End With
        ' grdAccountTo is not bound to a table; LoadGrid fills its six rows, and the detail
        ' routines move values between it and the hidden from-row columns.
        With grdAccountTo
            'Configure the details section
            .GridFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .HeaderFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            .Columns.Add(_LookupCol2)
            .Columns(0).Name = "AcctLookup"
            .Columns(0).HeaderText = ""
            .Columns("AcctLookup").Width = 20
            .Columns("AcctLookup").ReadOnly = False
            .Columns("AcctLookup").Visible = True
            .Columns("AcctLookup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            SetupGridAcct(grdAccountTo)

            .Columns.Add(_AcctCol2)
            .Columns(1).Name = "Account"
            .Columns(1).HeaderText = objDistrict.AcctTitle
            .Columns("Account").Width = 300
            .Columns("Account").Visible = True
            .Columns("Account").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Account").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Percent entry takes up to four decimals, no negatives and nothing above 100, shown
            ' without a dollar sign or commas.
            .GlobalMoneyTextBox.DisplayZeroWhenEmpty = False
            .GlobalMoneyTextBox.DisplayDollarSign = False
            .GlobalMoneyTextBox.DisplayCommas = False
            .GlobalMoneyTextBox.MoneyPrecision = 4
            .GlobalMoneyTextBox.GridReturnUnformatted = False
            .GlobalMoneyTextBox.UnformattedLength = 8
            .GlobalMoneyTextBox.AllowNegativeNumbers = False
            .GlobalMoneyTextBox.MaxAmount = 100

            .Columns.Add(_PercentCol)
            .Columns(2).Name = "Percent"
            .Columns(2).HeaderText = "Percent"
            .Columns("Percent").Width = 100
            .Columns("Percent").DefaultCellStyle.Format = "N4"
            .Columns("Percent").Visible = True
            .Columns("Percent").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Percent").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        Return strRetMessage
    End Function

    ''' <summary>
    ''' Configures a grid's account entry from objDistrict's field layout and rebuilds the shared
    ''' default account strings. Both strings are reset first, so calling this once for each grid
    ''' does not append twice. Always returns an empty string.
    ''' </summary>
    Private Function SetupGridAcct(ByVal grid As TELTANORGridNET) As String
        Dim intCurrentField As Integer, intCounter As Integer
        With grid
            .GlobalAccountClass.ClearAcctInfo()

            .GlobalAccountClass.AllowQuestionMark = True
            .GlobalAccountClass.AllowLookUp = False
            .GlobalAccountClass.AllowDropList = False

            .GlobalAccountClass.FldCount = objDistrict.AcNoFields
            _strDefaultAcct = ""
            _strDefaultAcctSpaces = ""
            ' Visits field indexes 0 through AcNoFields inclusive. Each field adds one ? and one
            ' space per character of its length, so field lengths 3 and 4 give ??????? and seven
            ' spaces, with no delimiters.
            For intCurrentField = 0 To objDistrict.AcNoFields
                .GlobalAccountClass.FldLen(intCurrentField) = objDistrict.AcFieldLen(intCurrentField)
                For intCounter = 1 To objDistrict.AcFieldLen(intCurrentField)
                    _strDefaultAcct &= "?"
                    _strDefaultAcctSpaces &= " "
                Next intCounter
                .GlobalAccountClass.FldDelimiter(intCurrentField) = CChar(objDistrict.AcFieldDelim(intCurrentField))
                .GlobalAccountClass.FldDefaultFillChar(intCurrentField) = "?"c
                ' Only type A, in either case, is non-numeric; any other type code makes the field
                ' numeric.
                If UCase(objDistrict.AcFieldType(intCurrentField)) = "A" Then
                    .GlobalAccountClass.FldNumeric(intCurrentField) = False
                Else
                    .GlobalAccountClass.FldNumeric(intCurrentField) = True
                End If
            Next

            Dim strPresetAccount As String = ""
            ' Presets every field to spaces, AcctclassLen characters in all.
            strPresetAccount = strPresetAccount.PadRight(objDistrict.AcctclassLen, " "c)
            .GlobalAccountClass.FldPresetAllFields = strPresetAccount

            ' Setup runs only after the lengths, delimiters, fill characters and types of all
            ' fields are set.
            .GlobalAccountClass.Setup()

            .GlobalGLDSYSDistrict = objDistrict
        End With
        ' The hidden account control gets the same district layout, so its FormatAcct output
        ' matches the grids' account format.
        SetUpAccountDataEntry(Me.internalAcctControl, objDistrict)
        Return ""
    End Function

    ''' <summary>
    ''' Resets grdAccountTo to six lines, one per AccountTo/Percent pair of a from row, each holding
    ''' the blank account from _strDefaultAcctSpaces formatted by internalAcctControl. SetupGridAcct
    ''' must have run first to build that string.
    ''' </summary>
    Private Sub LoadGrid()
        Me.grdAccountTo.ClearGrid()
        Dim intRowCount As Integer
        For intRowCount = 0 To 5
            Me.grdAccountTo.AddRow()
            grdAccountTo.SetCellValue(1, intRowCount, internalAcctControl.FormatAcct(_strDefaultAcctSpaces))
        Next

    End Sub


    Private Sub grdHeader_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdHeader.CellValidated
        ' Only the Conversion ID column is upper-cased; errors while reading or writing the cell
        ' are ignored.
        If e.ColumnIndex = 0 Then
            Try
                ' Written back only when the case changes: under Mono each write re-sorts the bound rows
                ' while the grid is still in the cell, which leaves the grid pointing at another row.
                If grdHeader.Item(0, e.RowIndex).Value IsNot Nothing AndAlso grdHeader.Item(0, e.RowIndex).Value.ToString <> grdHeader.Item(0, e.RowIndex).Value.ToString.ToUpper Then
                    grdHeader.Item(0, e.RowIndex).Value = grdHeader.Item(0, e.RowIndex).Value.ToString.ToUpper
                End If
            Catch ex As Exception
                'ignore
            End Try
        End If
    End Sub

    Private Sub grdHeader_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdHeader.CellValueChanged
        ' Changes made while the form is still loading are not edits. Changes to column 8 are
        ' skipped, since writing the flag raises this event again.
        If Not booIsLoaded Then Exit Sub
        If e.ColumnIndex = 8 Then Exit Sub

        ' Only the first change to a row writes Y and sets _IsDirty. The row is taken from the
        ' grid's RowIndex, not from e.RowIndex.
        If grdHeader.Item(8, grdHeader.RowIndex).Value Is Nothing OrElse _
               grdHeader.Item(8, grdHeader.RowIndex).Value.ToString = "" Then
            grdHeader.Item(8, grdHeader.RowIndex).Value = "Y"
            _IsDirty = True
        End If
    End Sub

    Private Sub grdAccountTo_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccountTo.CellValueChanged
        ' Edits made while RowEnter loads detail lines, or made with no from row current, are not
        ' counted.
        If Not booLoadDetail AndAlso Me.grdAccountFrom.RowIndex <> -1 Then
            booToAccountsChanged = True
        End If 'Make sure to track that a To account change if there are changes that are not entered via load, delete or add. Possibly due to what user did.
    End Sub

    Private Sub grdAccountFrom_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccountFrom.CellValueChanged
        ' Not binds looser than =, so this reads as Not (booUpdateDetail = True): leave when no
        ' update is in progress or no row is current.
        If Not booUpdateDetail = True Or grdAccountFrom.RowIndex = -1 Then Exit Sub ' if not update the grid disregard
        ' Writing Y raises this event again, but the flag is then no longer empty, so the write
        ' does not repeat.
        If grdAccountFrom.Item("Record Changed", grdAccountFrom.RowIndex).Value Is Nothing OrElse _
            grdAccountFrom.Item("Record Changed", grdAccountFrom.RowIndex).Value.ToString = "" Then
            grdAccountFrom.Item("Record Changed", grdAccountFrom.RowIndex).Value = "Y"
        End If
    End Sub


#End Region

    Private Sub qcmbRule_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbRule.SelectedValueChanged
        ' The event can fire before FormatMainGrid has added the Percent column; nothing is done
        ' then.
        If Me.grdAccountTo.Columns("Percent") Is Nothing Then Exit Sub
        If Me.qcmbRule.SelectedValue Is Nothing Then Me.qcmbRule.SelectedValue = ""
        Try
            ' Any rule but P locks the Percent column and clears all six percentages; with P they
            ' can be typed. If fewer than six rows exist, the out-of-range error is caught and the
            ' clearing stops at the missing row.
            If Me.qcmbRule.SelectedValue.ToString <> "P" Then
                Me.grdAccountTo.Columns("Percent").ReadOnly = True
                Dim intRowCount As Integer
                For intRowCount = 0 To 5
                    grdAccountTo.Item(2, intRowCount).Value = ""
                Next
            Else
                Me.grdAccountTo.Columns("Percent").ReadOnly = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' intRowIndex holds the from row whose to-accounts grdAccountTo currently shows; re-entering
    ''' that row, or an index of -1, changes nothing.
    ''' </summary>
    Private Sub grdAccountFrom_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAccountFrom.RowEnter
        'Figure out if the row changed, mark as new and save off the current information, if needed
        If intRowIndex = e.RowIndex Or e.RowIndex = -1 Then Exit Sub
        ' booLoadDetail stays True while lines are moved, so grdAccountTo_CellValueChanged does
        ' not count the load as a user change.
        booLoadDetail = True
        ' The old row is saved before the new one loads, because LoadDetailLines overwrites
        ' grdAccountTo. Example: after editing a percent on row 2 and moving to row 5,
        ' UpdateDetailLines(2) runs, then LoadDetailLines(5), and intRowIndex becomes 5. The save
        ' is skipped while deleting, when no row was shown before, or when nothing changed.
        If Not booDeleteDetail AndAlso intRowIndex <> -1 AndAlso booToAccountsChanged Then
            UpdateDetailLines(CInt(intRowIndex))
        End If
        LoadDetailLines(CInt(e.RowIndex))
        booLoadDetail = False
        ' Cleared after the load, so only later user edits mark the newly shown row.
        booToAccountsChanged = False
        intRowIndex = e.RowIndex
    End Sub

End Class

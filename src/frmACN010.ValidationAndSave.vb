' Checks and saves the header rows and detail rows of a conversion setup form, and handles adding
' rows, deleting rows and switching tabs. Edits are tracked in a "Record Changed" column of
' dtHeader and dtDetails with the values Add, Y and Delete, not in DataRow state, because new rows
' are accepted at once; the validators and savers read that column. Leaving a tab with unsaved
' changes validates that tab's rows and then saves them. Changed rows are packed into fixed-size
' records, each prefixed by an action letter, and sent in batches over the shared socket proxy.
' After each send the code waits on the _IsProcessing flag.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.ConstantsAndStructures
Imports System.Text

Partial Public Class frmACN010
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    'Register Control

#End Region

#Region "Validation"
    ''' <summary>
    ''' Returns False at the first error it finds, after showing a message and moving focus to the
    ''' offending row. So the user only ever sees one problem at a time, in grid order.
    ''' </summary>
    Private Function ValidateDetails() As Boolean
        Dim intCount As Integer
        Dim intCount2 As Integer

        ' intCount3 is the second slot index in the pairwise duplicate check among the six To
        ' accounts of one row.
        Dim intCount3 As Integer
        Dim strAccount As String
        Dim strAccount2 As String
        Dim decPercent As Decimal
        Dim booEntered As Boolean

        ' Holds the server's reply when account-class checking is switched on. Only the
        ' format-error outcome stops the check; every other outcome is accepted here.
        Dim objValInfo As TELTANORSystem.TELTANORNetBase.AccountClassValidator.AcctClassValidationInfo

        ' Rows flagged for deletion and rows with no account are skipped. Any repeated account
        ' among the remaining rows means at least two rows share an account.
        If HasDuplicateValues(dtDetails, "Account", True) Then
            DisplayMsg("Duplicate Accounts are not allowed")
            grdAccountFrom.Focus()
            Return False
        End If

        With grdAccountFrom
            ' Loops over grid rows rather than dtDetails rows. Unchanged rows have an empty
            ' "Record Changed" and are skipped along with deleted ones, so only added or edited
            ' rows are checked.
            For intCount = 0 To .RowCount - 1

                If grdAccountFrom.Item("Record Changed", intCount).Value.ToString <> "" AndAlso _
                    grdAccountFrom.Item("Record Changed", intCount).Value.ToString <> "Delete" Then

                    ' booEntered is reset for each row. It turns True only when at least one To
                    ' slot holds a non-blank account.
                    booEntered = False

                    'Account From
                    If grdAccountFrom.Item("Account", intCount).Value.ToString <> "" AndAlso _
                        grdAccountFrom.Item("Account", intCount).Value.ToString <> _strDefaultAcct AndAlso _
                        grdAccountFrom.Item("Account", intCount).Value.ToString <> _strDefaultAcctSpaces Then

                        ' Assigning Text and reading ClipText turns the grid's formatted account
                        ' into its raw characters, with the mask literals removed. The same
                        ' control is reused this way throughout the file.
                        internalAcctControl.Text = grdAccountFrom.Item("Account", intCount).Value.ToString

                        ' Removing spaces and comparing the length with the default account
                        ' catches gaps and partial entries. For example, if the default account is
                        ' ten characters long, a raw value of "12345 7890" becomes nine characters
                        ' and is rejected.
                        If internalAcctControl.ClipText.ToString.Replace(" ", "").Length <> _strDefaultAcct.Length Then
                            DisplayMsg("Account may not contain spaces.")
                            .GotoCell(intCount, 1, True)
                            Return False
                        Else
                            ' The server round trip only happens when account validation is
                            ' enabled for this form.
                            If ACN010.Validate_Account = True Then
                                objValInfo = TELTANORSystem.TELTANORNetBase.AccountClassValidator.GetAccountClassValidationInfo(_MySocketProxy, objDistrict, strCurrentYear, internalAcctControl.ClipText, True)

                                If objValInfo.Info = TELTANORSystem.TELTANORNetBase.AccountClassValidator.AcctClassValidationInfo.eAcctClassValidationInfo.AccountIsFormatError Then
                                    DisplayMsg(objValInfo.ToString)
                                    .GotoCell(intCount, 1, True)
                                    Return False
                                End If
                            End If
                        End If
                    End If

                    If grdAccountFrom.Item("Action", intCount).Value.ToString = "" Then
                        DisplayMsg("Action is required")
                        .GotoCell(intCount, 1, True)
                        Return False
                    End If

                    If grdAccountFrom.Item("Rule", intCount).Value.ToString = "" Then
                        DisplayMsg("Rule is required")
                        .GotoCell(intCount, 1, True)
                        Return False
                    End If

                    ' Rule K only pairs with Action K. Any other action combined with rule K is
                    ' rejected.
                    If grdAccountFrom.Item("Rule", intCount).Value.ToString = "K" Then
                        If grdAccountFrom.Item("Action", intCount).Value.ToString <> "K" Then
                            DisplayMsg("Cannot keep amounts in replaced From Account")
                            .GotoCell(intCount, 1, True)
                            Return False
                        End If
                    End If

                    ' decPercent collects the filled percents of this row's six To slots, for the
                    ' rule P total check below.
                    decPercent = 0D
                    ' The six To slots are named with suffixes 1 to 6. The error handling below
                    ' points grdAccountTo at row intCount2 - 1, so that grid shows one slot per
                    ' row.
                    For intCount2 = 1 To 6

                        If grdAccountFrom.Item("Percent" & intCount2, intCount).Value.ToString <> "" Then

                            internalAcctControl.Text = grdAccountFrom.Item("AccountTo" & intCount2, intCount).Value.ToString

                            ' A percent without an account is rejected, but an account without a
                            ' percent is only rejected under rule P, further down.
                            If internalAcctControl.ClipText = "" Then
                                DisplayMsg("Account is required when percent is entered")
                                .GotoCell(intCount, 1, True)
                                grdAccountTo.Focus()
                                grdAccountTo.GotoCell(intCount2 - 1, 1, True)
                                Return False
                            End If

                            ' A percent that CDec cannot parse adds nothing to the total. Under
                            ' rule P the row then fails the 100 check instead of failing here.
                            Try
                                decPercent += CDec(grdAccountFrom.Item("Percent" & intCount2, intCount).Value.ToString)
                            Catch ex As Exception
                                ' Ignore the error
                            End Try

                        End If

                        ' This compares the trimmed formatted text, so two accounts count as the
                        ' same only when they are typed identically, including the mask literals.
                        If grdAccountFrom.Item("AccountTo" & intCount2, intCount).Value.ToString.Trim = grdAccountFrom.Item("Account", intCount).Value.ToString.Trim Then
                            DisplayMsg("To account must be different than from account")
                            .GotoCell(intCount, 1, True)
                            grdAccountTo.Focus()
                            grdAccountTo.GotoCell(intCount2 - 1, 1, True)
                            Return False
                        End If

                        ' For slot intCount2, this loop runs over it and every later slot. The
                        ' pass where intCount3 = intCount2 validates slot intCount2 itself, and
                        ' each later pass compares it with one later slot. So each pair of slots
                        ' is compared once; slot 6, for example, gets a single pass.
                        For intCount3 = intCount2 To 6

                            internalAcctControl.Text = grdAccountFrom.Item("AccountTo" & intCount2, intCount).Value.ToString

                            ' A slot is treated as entered only when its raw text is neither empty
                            ' nor the all-spaces default. That default is what a new row holds in
                            ' every To column.
                            If grdAccountFrom.Item("AccountTo" & intCount2, intCount).Value.ToString <> "" AndAlso _
                                internalAcctControl.ClipText <> _strDefaultAcctSpaces AndAlso _
                                internalAcctControl.ClipText <> "" Then

                                If internalAcctControl.ClipText.ToString.Replace(" ", "").Length <> _strDefaultAcct.Length Then
                                    DisplayMsg("Account may not contain spaces.")
                                    .GotoCell(intCount, 1, True)
                                    grdAccountTo.Focus()
                                    grdAccountTo.GotoCell(intCount2 - 1, 1, True)
                                    Return False
                                Else
                                    If ACN010.Validate_Account = True Then
                                        objValInfo = TELTANORSystem.TELTANORNetBase.AccountClassValidator.GetAccountClassValidationInfo(_MySocketProxy, objDistrict, strCurrentYear, internalAcctControl.ClipText, True)

                                        If objValInfo.Info = TELTANORSystem.TELTANORNetBase.AccountClassValidator.AcctClassValidationInfo.eAcctClassValidationInfo.AccountIsFormatError Then
                                            DisplayMsg(objValInfo.ToString)
                                            .GotoCell(intCount, 1, True)
                                            grdAccountTo.Focus()
                                            grdAccountTo.GotoCell(intCount2 - 1, 1, True)
                                            Return False
                                        End If
                                    End If
                                End If

                                ' Reaching this point means a real To account passed its format
                                ' checks, which satisfies the at-least-one rule below.
                                booEntered = True

                                If intCount3 <> intCount2 Then

                                    internalAcctControl.Text = grdAccountFrom.Item("AccountTo" & intCount2, intCount).Value.ToString
                                    strAccount = internalAcctControl.ClipText

                                    internalAcctControl.Text = grdAccountFrom.Item("AccountTo" & intCount3, intCount).Value.ToString
                                    strAccount2 = internalAcctControl.ClipText

                                    ' Blank or default slots never count as duplicates of each
                                    ' other. Only two real, equal raw accounts in the same row are
                                    ' rejected.
                                    If strAccount <> _strDefaultAcctSpaces AndAlso strAccount2 <> _strDefaultAcctSpaces AndAlso _
                                        strAccount <> "" AndAlso strAccount2 <> "" AndAlso _
                                        strAccount = strAccount2 Then

                                        DisplayMsg("Duplicate Accounts are not allowed")
                                        .GotoCell(intCount, 1, True)
                                        grdAccountTo.Focus()
                                        Return False
                                    End If
                                End If

                                ' Under rule P every entered To account needs a percent. This is
                                ' checked once per pass, so a missing percent is reported on the
                                ' first pass for that slot.
                                If grdAccountFrom.Item("Rule", intCount).Value.ToString = "P" AndAlso _
                                     grdAccountFrom.Item("Percent" & intCount2, intCount).Value.ToString = "" Then

                                    DisplayMsg("Percent is required.")
                                    .GotoCell(intCount, 1, True)
                                    grdAccountTo.Focus()
                                    Return False
                                End If
                            End If

                        Next intCount3
                    Next intCount2

                    ' The sum must be exactly 100. For example, 50 + 30 + 20 passes, while 33.33
                    ' three times gives 99.99 and fails.
                    If grdAccountFrom.Item("Rule", intCount).Value.ToString = "P" AndAlso decPercent <> 100 Then
                        DisplayMsg("Total percent must equal 100.")
                        .GotoCell(intCount, 1, True)
                        grdAccountTo.Focus()
                        Return False
                    End If

                    If booEntered = False Then
                        DisplayMsg("At least one Account To must be entered.")
                        .GotoCell(intCount, 1, True)
                        grdAccountTo.Focus()
                        Return False
                    End If

                End If
            Next intCount
        End With

        Return True

    End Function
    Private Function ValidateHeaders() As Boolean
        Dim intCount As Integer

        ' ValidateChildren pushes any pending cell edit into dtHeader first, so the duplicate
        ' check and the row checks see the latest typed values.
        Me.ValidateChildren()

        ' Passing False compares the raw Header text with no mask handling. The comparison is
        ' exact and case-sensitive, so "a1" and "A1" are not duplicates.
        If HasDuplicateValues(dtHeader, "Header", False) Then
            DisplayMsg("Duplicate Conversion IDs are not allowed")
            grdHeader.Focus()
            Return False
        End If

        With grdHeader
            For intCount = 0 To .RowCount - 1
                ' Column 0 is the conversion ID and column 1 the name. Each must be filled if the
                ' other is; a row with both empty passes.
                If Not .Item(0, intCount).Value Is Nothing AndAlso .Item(0, intCount).Value.ToString <> "" Then
                    If .Item(1, intCount).Value Is Nothing OrElse .Item(1, intCount).Value.ToString = "" Then
                        DisplayMsg("Name is required")
                        .GotoCell(intCount, 1, True)
                        Return False
                    End If
                ElseIf Not .Item(1, intCount).Value Is Nothing AndAlso .Item(1, intCount).Value.ToString <> "" Then
                    DisplayMsg("Conversion ID is required")
                    .GotoCell(intCount, 0, True)
                    Return False
                End If
            Next intCount
        End With

        Return True

    End Function

    ''' <summary>
    ''' Returns True as soon as any non-blank value appears twice among live rows. HashSet.Add
    ''' returns False for a value already present.
    ''' </summary>
    Private Function HasDuplicateValues(ByVal dt As DataTable, ByVal strColumn As String, ByVal booAccount As Boolean) As Boolean
        Dim colSeen As New System.Collections.Generic.HashSet(Of String)
        Dim strValue As String

        For Each objRow As DataRow In dt.Rows
            ' The RowState test comes first, and OrElse stops there for a deleted row. Reading a
            ' field of a Deleted DataRow throws, so swapping the order would break this.
            If objRow.RowState = DataRowState.Deleted OrElse objRow("Record Changed").ToString = "Delete" Then Continue For
            strValue = objRow(strColumn).ToString
            If booAccount Then
                ' For account columns, the formatted text is turned into raw ClipText, so the same
                ' account with different spacing in its literals still matches. The all-spaces
                ' default counts as blank.
                internalAcctControl.Text = strValue
                strValue = internalAcctControl.ClipText
                If strValue = _strDefaultAcctSpaces Then strValue = ""
            End If
            If strValue.Trim <> "" AndAlso Not colSeen.Add(strValue) Then Return True
        Next

        Return False

    End Function

#End Region

#Region "Header Save"

    ''' <summary>
    ''' Sends every added, edited or deleted header row to the server in batches of up to 100,
    ''' waiting for each batch to finish before building the next.
    ''' </summary>
    Private Function SaveDataHeaders() As String
        Dim strErrMessage As String = Nothing
        Dim objRow As DataRow
        Dim objCommandInfo As TELTANORDataStructures.ServerCommandInfo
        Dim intRows As Integer
        Dim intProcessed As Integer
        Dim strBuffer As StringBuilder

        ' If a server command is still in progress, this returns without sending anything.
        If _IsProcessing Then Return Nothing

        intRows = 0
        intProcessed = 0
        strBuffer = New StringBuilder

        For Each objRow In dtHeader.Rows

            ' Every row is counted, changed or not, so the final flush triggers on the last row of
            ' the table even when that row is unchanged.
            intProcessed += 1

            ' Unchanged rows append nothing. Y becomes U (update), Add becomes A and Delete
            ' becomes D, each followed by the fixed-width record.
            Select Case objRow("Record Changed").ToString

                Case "Y"
                    strBuffer.Append("U")
                    strBuffer.Append(BuildHeaderRecord(objRow))
                    intRows += 1

                Case "Add"
                    strBuffer.Append("A")
                    strBuffer.Append(BuildHeaderRecord(objRow))
                    intRows += 1

                Case "Delete"
                    strBuffer.Append("D")
                    strBuffer.Append(BuildHeaderRecord(objRow))
                    intRows += 1

            End Select

            'Send data when buffer reaches 100 or we have gone thru all the records.
            If intRows >= 100 OrElse intProcessed >= dtHeader.Rows.Count Then

                '******************************************************************
                'Set call back properties for database processing
                _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
                ' These handlers are attached again before each batch is sent.
                _SocketCallBack.ResetRecords()
                AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
                AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
                AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
                _IsProcessing = True
                _SearchSocket = _MySocketProxy

                '******************************************************************
                'Execute database command
                _SearchSocket.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
                ' The payload starts with the record count padded to four digits, followed by the
                ' packed records. For example, 7 changed rows give "0007" and then 7
                ' action-prefixed records. If no row changed but the table has rows, the last-row
                ' flush still sends a count of "0000".
                objCommandInfo = New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "60", "01", "02", "N", intRows.ToString.PadLeft(4, "0"c) & strBuffer.ToString)
                objCommandInfo.NumberOfRecords = intRows.ToString
                ' The plus one covers the action letter in front of each fixed-size header record.
                objCommandInfo.RecordSize = (D_CONVERSION_HDR.GetSize(_MySocketProxy.ServerDataType) + 1).ToString
                objCommandInfo.DatabaseName = "GLDSYS"
                _IsProcessing = True

                With _SearchSocket
                    .CommandInfo = objCommandInfo
                    .SendCommand(.TaskInfo, .CommandInfo)
                End With

                'Wait until the database comes back
                While _IsProcessing
                    ' DoEvents keeps the form responsive while it waits. Nothing in this loop
                    ' clears _IsProcessing, so the loop only ends once a handler sets it to False.
                    Application.DoEvents()
                End While

                ' The count and buffer are cleared so the next batch starts empty. If they were
                ' kept, rows already sent would be sent again.
                intRows = 0
                strBuffer.Clear()

            End If
        Next

        Return strErrMessage

    End Function

    ''' <summary>
    ''' Packs one header row into the server's fixed layout, filling the district number from the
    ''' logged-in user and both year fields from strCurrentYear.
    ''' </summary>
    Private Function BuildHeaderRecord(ByVal row As DataRow) As String
        Dim objRecord As D_CONVERSION_HDR

        objRecord = New D_CONVERSION_HDR

        objRecord.DchDiNo = TELTANORClass.UserDiNo
        objRecord.DchYearNo = strCurrentYear
        objRecord.DchYrNo = strCurrentYear
        objRecord.DchCnvId = row("Header").ToString
        objRecord.DchDistNo = TELTANORClass.UserDiNo
        objRecord.DchName = row("Name").ToString

        ' Last-used and audit stamps are only copied when their date parses. New rows hold "0",
        ' which IsDate rejects, so those stamp fields keep their defaults. The time columns are
        ' converted with CInt, which throws if the date is valid but the time is not numeric.
        If IsDate(row("RecordLastUsedDate").ToString) Then
            objRecord.DchLastUsedDate = CDate(row("RecordLastUsedDate").ToString)
            objRecord.DchLastUsedId = row("RecordLastUsedID").ToString
            objRecord.DchLastUsedTime = CInt(row("RecordLastUsedTime").ToString)
        End If

        If IsDate(row("RecordAuditDate").ToString) Then
            objRecord.DchAuditDate = CDate(row("RecordAuditDate").ToString)
            objRecord.DchAuditId = row("RecordAuditID").ToString
            objRecord.DchAuditTime = CInt(row("RecordAuditTime").ToString)
        End If

        Return objRecord.AsString(_MySocketProxy.ServerDataType)

    End Function

#End Region

#Region "Details Save"

    ''' <summary>
    ''' Works like SaveDataHeaders but for dtDetails, with batches of up to 20 rows and its own
    ''' command code and record size.
    ''' </summary>
    Private Function SaveDataDetails() As String
        Dim strErrMessage As String = Nothing
        Dim objRow As DataRow
        Dim objCommandInfo As TELTANORDataStructures.ServerCommandInfo
        Dim intRows As Integer
        Dim intProcessed As Integer
        Dim strBuffer As StringBuilder

        ' Sends nothing while another server command is in flight.
        If _IsProcessing Then Return Nothing

        intRows = 0
        intProcessed = 0
        strBuffer = New StringBuilder

        For Each objRow In dtDetails.Rows

            ' Unchanged rows are counted too, so the final flush happens on the table's last row.
            intProcessed += 1

            Select Case objRow("Record Changed").ToString

                Case "Y"
                    strBuffer.Append("U")
                    strBuffer.Append(BuildDetailRecord(objRow))
                    intRows += 1

                Case "Add"
                    strBuffer.Append("A")
                    strBuffer.Append(BuildDetailRecord(objRow))
                    intRows += 1

                Case "Delete"
                    strBuffer.Append("D")
                    strBuffer.Append(BuildDetailRecord(objRow))
                    intRows += 1

            End Select

            'Send data when buffer reaches 20 or we have gone thru all the records.
            If intRows >= 20 OrElse intProcessed >= dtDetails.Rows.Count Then

                '******************************************************************
                'Set call back properties for database processing
                _SocketCallBack.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
                _SocketCallBack.ResetRecords()
                AddHandler _SocketCallBack.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
                AddHandler _SocketCallBack.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
                AddHandler _SocketCallBack.NotifyServerTimeout, AddressOf HandleTimeout
                _IsProcessing = True
                _SearchSocket = _MySocketProxy

                '******************************************************************
                'Execute database command
                _SearchSocket.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("GLD", "GLD", "GENERAL")
                ' The payload is the four-digit record count followed by the records. Apart from
                ' the command codes, it matches the header save.
                objCommandInfo = New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "60", "02", "02", "N", intRows.ToString.PadLeft(4, "0"c) & strBuffer.ToString)
                objCommandInfo.NumberOfRecords = intRows.ToString
                ' The record size includes one extra character for the U, A or D prefix.
                objCommandInfo.RecordSize = (D_CONVERSION_DET.GetSize(_MySocketProxy.ServerDataType) + 1).ToString
                objCommandInfo.DatabaseName = "GLDSYS"
                _IsProcessing = True

                With _SearchSocket
                    .CommandInfo = objCommandInfo
                    .SendCommand(.TaskInfo, .CommandInfo)
                End With

                'Wait until the database comes back
                While _IsProcessing
                    ' The loop pumps messages until the callback side clears _IsProcessing.
                    Application.DoEvents()
                End While

                ' This reset keeps each batch to its own rows.
                intRows = 0
                strBuffer.Clear()

            End If
        Next

        Return strErrMessage

    End Function

    ''' <summary>
    ''' Packs one detail row, storing raw ClipText account values so the mask literals are not sent.
    ''' </summary>
    Private Function BuildDetailRecord(ByVal row As DataRow) As String
        Dim objRecord As D_CONVERSION_DET

        objRecord = New D_CONVERSION_DET

        internalAcctControl.Text = row("Account").ToString
        objRecord.DcdAcctclass = internalAcctControl.ClipText
        objRecord.DcdAction = row("Action").ToString
        objRecord.DcdAmtRule = row("Rule").ToString
        ' The conversion ID comes from strCurrentHeader, not from the row, so every detail row
        ' saved is filed under the header currently selected.
        objRecord.DcdCnvId = strCurrentHeader
        objRecord.DcdConvId = strCurrentHeader
        objRecord.DcdDiNo = TELTANORClass.UserDiNo
        objRecord.DcdDistNo = TELTANORClass.UserDiNo
        ' New String(6) {} creates seven elements, indexes 0 to 6. The loop below fills indexes 0
        ' to 5, so index 6 keeps its default.
        objRecord.DcdToAcctclass = New String(6) {}
        objRecord.DcdToPercent = New Double(6) {}
        objRecord.DcdToRfuFlag = New String(6) {}

        For intCount As Integer = 0 To 5
            internalAcctControl.Text = row("Account To" & (intCount + 1).ToString).ToString
            objRecord.DcdToAcctclass(intCount) = internalAcctControl.ClipText
            ' A blank or non-numeric percent is stored as 0. For example, an empty "Percent2"
            ' becomes 0 at index 1.
            If IsNumeric(row("Percent" & (intCount + 1).ToString).ToString) Then
                objRecord.DcdToPercent(intCount) = CDbl(row("Percent" & (intCount + 1).ToString).ToString)
            Else
                objRecord.DcdToPercent(intCount) = 0
            End If
        Next

        objRecord.DcdYearNo = strCurrentYear
        objRecord.DcdYrNo = strCurrentYear

        Return objRecord.AsString(_MySocketProxy.ServerDataType)

    End Function

#End Region

#Region "Header Buttons"

    ''' <summary>
    ''' Hides a flagged row. Mono hides no row at the currency manager's position, suspended or not, so
    ''' the current cell moves to another shown row first; the only row left stays shown until the save.
    ''' </summary>
    Private Sub HideRow(ByVal grid As DataGridView, ByVal rowIndex As Integer)
        ' FirstOrDefault picks the lowest-index visible row other than the one being hidden.
        Dim otherRow As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) r.Visible AndAlso r.Index <> rowIndex)
        If otherRow Is Nothing Then Return
        ' The current cell is moved before the row is hidden, which is the order the summary above
        ' requires.
        grid.CurrentCell = otherRow.Cells(1)
        grid.Rows(rowIndex).Visible = False
    End Sub

    Private Sub tlStrpBttnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAddRow.Click, tlStrpBttnAdd.Click

        Dim objRow As DataRow

        ' The tab's Name decides which table gets the new row; any other tab adds nothing but
        ' still marks the form dirty.
        Select Case qtbTabControl.SelectedTab.Name

            Case "tbHeaders"
                With dtHeader

                    objRow = .NewRow
                    objRow("Header") = ""
                    objRow("Name") = ""
                    objRow("RecordLastUsedID") = ""
                    ' Time and date stamps start as "0". BuildHeaderRecord treats "0" as no date,
                    ' so a new header is sent without last-used or audit stamps.
                    objRow("RecordLastUsedTime") = "0"
                    objRow("RecordLastUsedDate") = "0"
                    objRow("RecordAuditID") = ""
                    objRow("RecordAuditTime") = "0"
                    objRow("RecordAuditDate") = "0"
                    ' Add marks the row for insertion at save time, and lets the delete button
                    ' remove the row outright because it was never stored.
                    objRow("Record Changed") = "Add"
                    .Rows.Add(objRow)

                    ' AcceptChanges makes the new row Unchanged in the DataTable, so the "Record
                    ' Changed" column, not RowState, is what tells the save code to insert it.
                    dtHeader.AcceptChanges()

                End With

            Case "tbDetails"

                ' Setting ClipText to the all-spaces default makes FormattedText return the empty
                ' masked form. That form is copied into the From column and all six To columns.
                internalAcctControl.ClipText = _strDefaultAcctSpaces

                With dtDetails

                    objRow = .NewRow
                    objRow("Account") = internalAcctControl.FormattedText
                    objRow("Action") = ""
                    objRow("Rule") = ""
                    objRow("Account To1") = internalAcctControl.FormattedText
                    objRow("Account To2") = internalAcctControl.FormattedText
                    objRow("Account To3") = internalAcctControl.FormattedText
                    objRow("Account To4") = internalAcctControl.FormattedText
                    objRow("Account To5") = internalAcctControl.FormattedText
                    objRow("Account To6") = internalAcctControl.FormattedText
                    objRow("Percent1") = ""
                    objRow("Percent2") = ""
                    objRow("Percent3") = ""
                    objRow("Percent4") = ""
                    objRow("Percent5") = ""
                    objRow("Percent6") = ""
                    objRow("Record Changed") = "Add"
                    .Rows.Add(objRow)

                    ' As with headers, AcceptChanges leaves the row Unchanged, and the "Add"
                    ' marker carries the pending insert.
                    dtDetails.AcceptChanges()

                End With

        End Select

        ' Marking the form dirty makes the next tab switch offer to save.
        _IsDirty = True

    End Sub
    Private Sub tsbDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDeleteRow.Click, tsbDeleteRow.Click

        Dim intCtr As Integer

        Select Case qtbTabControl.SelectedTab.Name

            Case "tbHeaders"
                With grdHeader
                    ' A RowIndex of -1 means no row is current, and then nothing is deleted.
                    If .RowIndex <> -1 Then


                        ' Rows added since the last save are removed from the grid directly,
                        ' because no delete needs to be sent for them. Returning here leaves
                        ' _IsDirty unchanged.
                        If .CurrentRow.Cells("Record Changed").Value.ToString = "Add" Then
                            .RemoveRow(.CurrentRow)
                            Return
                        End If

                        intCtr = .RowIndex

                        ' Binding is suspended while the flag is set and the row hidden, then
                        ' resumed. HideRow's summary describes the row-position handling this
                        ' depends on.
                        Dim cm As CurrencyManager = CType(BindingContext(.DataSource), CurrencyManager)
                        cm.SuspendBinding()

                        ' The row stays in dtHeader with a Delete marker, so SaveDataHeaders sends
                        ' a D record for it. HasDuplicateValues and ValidateDetails skip rows with
                        ' this marker.
                        .Item("Record Changed", intCtr).Value = "Delete"

                        HideRow(grdHeader, intCtr)

                        cm.ResumeBinding()

                        _IsDirty = True

                        If .RowCount > 0 Then
                            Try
                                ' The current cell is moved back to the top visible cell. Any
                                ' error from that is ignored, so a failed move does not stop the
                                ' delete.
                                .CurrentCell = .FirstDisplayedCell
                            Catch ex As Exception
                                ' Ignore the error.
                            End Try
                        End If

                    End If
                End With

            Case "tbDetails"
                With grdAccountFrom
                    If .RowIndex <> -1 Then

                        If .CurrentRow.Cells("Record Changed").Value.ToString = "Add" Then
                            .RemoveRow(.CurrentRow)
                            Return
                        End If

                        ' booDeleteDetail is True only while the row is being marked and hidden.
                        booDeleteDetail = True

                        intCtr = .RowIndex

                        Dim cm As CurrencyManager = CType(BindingContext(.DataSource), CurrencyManager)
                        cm.SuspendBinding()

                        .Item("Record Changed", intCtr).Value = "Delete"

                        HideRow(grdAccountFrom, intCtr)

                        cm.ResumeBinding()

                        booDeleteDetail = False
                        ' booUpdateFromAcct is cleared after the delete.
                        booUpdateFromAcct = False

                        _IsDirty = True

                        If .RowCount > 0 Then
                            ' Mono's FirstDisplayedCell is never set (Nothing): the row made current above stays current.
                            If .FirstDisplayedCell IsNot Nothing Then .CurrentCell = .FirstDisplayedCell

                            ' After the delete, the detail lines are reloaded for whichever row is
                            ' now current; with no current row, or no rows at all, the whole grid
                            ' is reloaded.
                            If .RowIndex <> -1 Then
                                LoadDetailLines(.RowIndex)
                            Else
                                LoadGrid()
                            End If
                        Else
                            LoadGrid()
                        End If

                    End If
                End With
        End Select

    End Sub

#End Region

#Region "Tab Selection"

    ''' <summary>
    ''' Runs before the selected tab changes. strCurrentTab still names the tab being left, so that
    ''' tab's rows are the ones validated and saved.
    ''' </summary>
    Private Sub qtbACN010_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles qtbTabControl.Selecting

        Dim strButton As DialogResult

        ' A TabPageIndex of -1 means no page is being selected, and then nothing here runs.
        If e.TabPageIndex <> -1 Then


            If _IsDirty = True Then

                strButton = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            Else
                ' With no unsaved changes the code acts as if the user chose No, so the switch
                ' goes ahead without saving.
                strButton = Windows.Forms.DialogResult.No
            End If

            If strButton = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Return
            ElseIf strButton = Windows.Forms.DialogResult.Yes Then

                Select Case strCurrentTab
                    Case "tbHeaders"
                        ' A failed check returns before strCurrentTab and _IsDirty are updated.
                        ' e.Cancel is set so the current tab stays selected.
                        If ValidateHeaders() = False Then
                            e.Cancel = True
                            Return
                        Else
                            Me.SaveDataHeaders()
                        End If

                    Case "tbDetails"
                        ' UpdateDetailLines is called with intRowIndex before validation, so the
                        ' checks and the save work on the detail values as they are after that
                        ' call.
                        UpdateDetailLines(intRowIndex)

                        If ValidateDetails() = False Then
                            e.Cancel = True
                            Return
                        Else
                            ' booSaveDetails is True only while SaveDataDetails runs.
                            booSaveDetails = True
                            Me.SaveDataDetails()
                            booSaveDetails = False
                        End If

                End Select

            End If


            ' Both Yes after a successful save and No reach this point. On No the dirty flag is
            ' cleared without saving, and the edits stay in the tables unsent.
            Me.strCurrentTab = e.TabPage.Name
            _IsDirty = False

            ' Button security is re-evaluated after strCurrentTab changes.
            CheckButtonSecurity()

        End If

    End Sub

#End Region

End Class

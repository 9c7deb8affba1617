Imports TELTANORSystem.GUI.Controls

''' <summary>
''' The Accounts page of the financial reports: ten account masks (qacct01 to qacct10, in
''' grpAcctSelect) and twelve field ranges (cboFieldName1 to 12 with txtRangeFrom01/txtRangeTo01 to
''' 12, in grpRangeSelect). Callers read the controls by these names, some through the group boxes'
''' Controls collections, so the names and parents must stay as they are.
''' </summary>
Public Class ucAccountSelection

    Private _DoSort As Boolean = False

    ''' <summary>
    ''' When True, LoadRangeDropDowns lists the fields in description order instead of the
    ''' district's field order.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)>
    Public Property DoSort() As Boolean
        Get
            Return _DoSort
        End Get
        Set(ByVal value As Boolean)
            _DoSort = value
        End Set
    End Property

    ''' <summary>
    ''' True when any account mask, field or range differs from the cleared state.
    ''' </summary>
    Public ReadOnly Property DefaultsChanged() As Boolean
        Get
            For Each acct As TELTANORAccountClass In AccountControls()
                If Trim(acct.ClipText) <> "" Then Return True
            Next
            For i As Integer = 1 To 12
                If FieldCombo(i).SelectedIndex > 0 Then Return True
                If Trim(RangeFrom(i).Text) <> "" OrElse Trim(RangeTo(i).Text) <> "" Then Return True
            Next
            Return False
        End Get
    End Property

    Private Function AccountControls() As TELTANORAccountClass()
        Return New TELTANORAccountClass() {qacct01, qacct02, qacct03, qacct04, qacct05, qacct06, qacct07, qacct08, qacct09, qacct10}
    End Function

    Private Function FieldCombo(ByVal index As Integer) As TELTANORComboBox
        Return CType(grpRangeSelect.Controls("cboFieldName" & index.ToString), TELTANORComboBox)
    End Function

    Private Function RangeFrom(ByVal index As Integer) As TELTANORTextBox
        Return CType(grpRangeSelect.Controls("txtRangeFrom" & String.Format("{0:00}", index)), TELTANORTextBox)
    End Function

    Private Function RangeTo(ByVal index As Integer) As TELTANORTextBox
        Return CType(grpRangeSelect.Controls("txtRangeTo" & String.Format("{0:00}", index)), TELTANORTextBox)
    End Function

    ''' <summary>
    ''' Lays out each account mask from the district's account structure: field count, lengths,
    ''' delimiters and numeric fields. "?" may be typed to match any character.
    ''' </summary>
    Public Sub SetupAccounts()
        For Each acct As TELTANORAccountClass In AccountControls()
            Try
                With acct
                    .AllowQuestionMark = True
                    .AllowLookUp = False
                    .AllowDropList = False
                    .ClearAcctInfo()
                    .AcctTitle = objDistrict.AcctTitle
                    .FldCount = objDistrict.AcNoFields
                    For i As Integer = 0 To objDistrict.AcNoFields - 1
                        .FldLen(i) = objDistrict.AcFieldLen(i)
                        .FldDelimiter(i) = CChar(objDistrict.AcFieldDelim(i))
                        .FldNumeric(i) = (UCase(objDistrict.AcFieldType(i)) <> "A")
                    Next i
                    .Setup()
                End With
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Fills the twelve field drop-downs from the district's account fields. Each gets its own
    ''' copy of the field table, whose first row is blank; the text is "mnemonic - name" and the
    ''' value the mnemonic.
    ''' </summary>
    Public Sub LoadRangeDropDowns()
        For i As Integer = 1 To 12
            Try
                ' Combos bound to one table would share a currency manager and move together.
                Dim dt As DataTable = _dtM_Field_Master.Copy()
                If _DoSort Then dt.DefaultView.Sort = "Description ASC"
                With FieldCombo(i)
                    .DataSource = dt
                    .DisplayMember = "Description"
                    .ValueMember = "FieldMnemonic"
                    If .Items.Count > 0 Then .SelectedIndex = 0
                End With
            Catch ex As Exception

            End Try
        Next
    End Sub

    Public Sub ClearFields()
        For Each acct As TELTANORAccountClass In AccountControls()
            acct.ClipText = ""
        Next
        For i As Integer = 1 To 12
            ' Index 0 is the blank field, so a cleared range has a selection and no field.
            If FieldCombo(i).Items.Count > 0 Then FieldCombo(i).SelectedIndex = 0
            RangeFrom(i).Clear()
            RangeTo(i).Clear()
        Next
    End Sub

    ''' <summary>
    ''' The ten account masks, each fitted to 40 characters: 400 in all.
    ''' </summary>
    Public Function GetAccountsString() As String
        Dim sb As New System.Text.StringBuilder(400)
        For Each acct As TELTANORAccountClass In AccountControls()
            sb.Append(GetFixedLengthString(acct.ClipText, 40, " "c, True))
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The twelve ranges, each the field's two-digit position in the account (00 for none), then
    ''' From and To fitted to 8: 216 characters in all.
    ''' </summary>
    Public Function GetFieldRangesString() As String
        Dim sb As New System.Text.StringBuilder(216)
        For i As Integer = 1 To 12
            ' The combo's value is the field mnemonic; the blank field gives position 0.
            Dim mnemonic As String = ""
            If FieldCombo(i).SelectedValue IsNot Nothing Then mnemonic = Trim(FieldCombo(i).SelectedValue.ToString)
            sb.Append(GetFixedLengthString(GetFieldPosition(mnemonic), 2, "0"c, False))
            sb.Append(GetFixedLengthString(RangeFrom(i).Text, 8, " "c, True))
            sb.Append(GetFixedLengthString(RangeTo(i).Text, 8, " "c, True))
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' A range needs a field, and its From may not be greater than its To. The first failing range
    ''' shows a message, takes the focus and makes this return False.
    ''' </summary>
    Public Function ValidateRanges() As Boolean
        For i As Integer = 1 To 12
            If (Trim(RangeFrom(i).Text) <> "" OrElse Trim(RangeTo(i).Text) <> "") AndAlso FieldCombo(i).SelectedIndex <= 0 Then
                frmReport.DisplayMsg("A field is required for range " & i.ToString & ".")
                Try
                    FieldCombo(i).Focus()
                Catch ex As Exception
                End Try
                Return False
            End If
            If Not frmReport.CheckGenericRange(RangeFrom(i), RangeTo(i), False) Then Return False
        Next
        Return True
    End Function

End Class

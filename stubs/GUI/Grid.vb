' Stand-in for the maker's control library: the framework's data grid (a DataGridView with the
' framework's cell, row and output calls), its text, account and money columns, and the editing
' controls those columns use in the grid.
Imports System.ComponentModel
Imports System.IO

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A DataGridView that works on cells by (column, row), adds and removes rows in a bound or
    ''' unbound grid, writes its contents to a file (OutputGrid), and lends its GlobalAccountClass and
    ''' GlobalMoneyTextBox settings to the account and money columns while their cells are edited.
    ''' </summary>
    Public Class TELTANORGridNET
        Inherits DataGridView

        ''' <summary>The kind of column the grid was designed with.</summary>
        Public Enum GridColumnType
            Undefined = 0
            textbox
            combobox
            DataColumn
            DataGridViewTextBoxColumn
            MasterDataGrid
            Normal
            Regular
            SmartOrCapAlphaNumeric20
            StringColumn
            TELTANORText
        End Enum

        ''' <summary>How the grid picks the columns of a file it imports.</summary>
        Public Enum ImportColumnOption
            AutoChooseImportColumns = 0
        End Enum

        Private _editable As Boolean = True
        Private _gridBold As Boolean
        Private _headerBold As Boolean
        Private _globalAccountClass As TELTANORAccountClass
        Private _globalMoneyTextBox As TELTANORMoneyTextBoxControl
        Private _rebinding As Boolean

        Public Property AutoTabInReadOnlyCell As Boolean
        Public Property ChangeCellOnRightClick As Boolean
        Public Property ColumnType As GridColumnType
        ''' <summary>Folder OutputGrid writes to (the stand-in work folder when empty).</summary>
        Public Property FileSaveLocation As String = ""
        Public Property GlobalGLDSYSDistrict As TELTANORSystem.Databases.GLDSYS.DISTRICT
        Public Property GrowingCombo As Boolean
        Public Property ImportAllowFixedLengthFile As Boolean
        Public Property ImportAppendData As Boolean
        Public Property ImportBypassRowsWithDuplicateData As Boolean
        Public Property ImportColumns As Integer
        Public Property ImportFileLocation As Object
        Public Property ImportFixedLengthFileFilter As String = ""
        Public Property ImportFixedLengthFileFilterCol As Integer = -1
        Public Property ImportMaximumRows As Integer
        Public Property ImportProcessEveryAcctLine As Boolean
        Public Property ImportRemoveHeader As Boolean
        Public Property ImportReturnFixedLengthFileRow As Boolean
        Public Property InterceptTabs As Boolean
        Public Property JustCalculateNoOfPages As Boolean
        Public Property Persistence As Boolean
        Public Property PresetNewAccountClassColumnWithWildCards As Boolean
        Public Property ProcessBackTabKeyPressed As Boolean
        Public Property SmartCombo As Boolean

        ''' <summary>The account control whose layout and rules the account columns use while a cell is edited.</summary>
        Public ReadOnly Property GlobalAccountClass As TELTANORAccountClass
            Get
                If _globalAccountClass Is Nothing Then _globalAccountClass = New TELTANORAccountClass
                Return _globalAccountClass
            End Get
        End Property

        ''' <summary>The money box whose settings the money columns use while a cell is edited.</summary>
        Public ReadOnly Property GlobalMoneyTextBox As TELTANORMoneyTextBoxControl
            Get
                If _globalMoneyTextBox Is Nothing Then _globalMoneyTextBox = New TELTANORMoneyTextBoxControl
                Return _globalMoneyTextBox
            End Get
        End Property

        ''' <summary>False makes the grid read-only.</summary>
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property AllowAddNew As Boolean
            Get
                Return AllowUserToAddRows
            End Get
            Set(ByVal value As Boolean)
                AllowUserToAddRows = value
            End Set
        End Property

        ''' <summary>The font of the cells.</summary>
        Public Property GridFont As Font
            Get
                Return DefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                DefaultCellStyle.Font = Bolded(value, _gridBold)
            End Set
        End Property

        ''' <summary>The font of the column headers.</summary>
        Public Property HeaderFont As Font
            Get
                Return ColumnHeadersDefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                ColumnHeadersDefaultCellStyle.Font = Bolded(value, _headerBold)
            End Set
        End Property

        Public Property GridBold As Boolean
            Get
                Return _gridBold
            End Get
            Set(ByVal value As Boolean)
                _gridBold = value
                If DefaultCellStyle.Font IsNot Nothing Then DefaultCellStyle.Font = Bolded(DefaultCellStyle.Font, value)
            End Set
        End Property

        Public Property HeaderBold As Boolean
            Get
                Return _headerBold
            End Get
            Set(ByVal value As Boolean)
                _headerBold = value
                If ColumnHeadersDefaultCellStyle.Font IsNot Nothing Then ColumnHeadersDefaultCellStyle.Font = Bolded(ColumnHeadersDefaultCellStyle.Font, value)
            End Set
        End Property

        Private Shared Function Bolded(ByVal f As Font, ByVal bold As Boolean) As Font
            If f Is Nothing OrElse f.Bold = bold Then Return f
            Return New Font(f, If(bold, f.Style Or FontStyle.Bold, f.Style And Not FontStyle.Bold))
        End Function

        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                RowTemplate.Height = value
            End Set
        End Property

        Public Property WordWrap As Boolean
            Get
                Return DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(ByVal value As Boolean)
                DefaultCellStyle.WrapMode = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property

        ''' <summary>Row of the current cell, -1 when there is none.</summary>
        Public ReadOnly Property RowIndex As Integer
            Get
                Return CurrentCellAddress.Y
            End Get
        End Property

        ''' <summary>Column of the current cell, -1 when there is none.</summary>
        Public ReadOnly Property ColIndex As Integer
            Get
                Return CurrentCellAddress.X
            End Get
        End Property

        Public Function GetCurrentRow() As Integer
            Return CurrentCellAddress.Y
        End Function

        Public Function GetCellValue(ByVal col As Integer, ByVal row As Integer) As Object
            Return Me(col, row).Value
        End Function

        Public Sub SetCellValue(ByVal col As Integer, ByVal row As Integer, ByVal value As String)
            Me(col, row).Value = value
        End Sub

        ''' <summary>The widths of the columns, in column order.</summary>
        Public ReadOnly Property GetColumnWidths As Integer()
            Get
                Return Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.Index).Select(Function(c) c.Width).ToArray()
            End Get
        End Property

        ''' <summary>The data table behind the grid, when it is bound to one.</summary>
        Private Function BoundTable() As DataTable
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable)
            If TypeOf DataSource Is DataView Then Return DirectCast(DataSource, DataView).Table
            If TypeOf DataSource Is BindingSource Then
                Dim list As Object = DirectCast(DataSource, BindingSource).List
                If TypeOf list Is DataView Then Return DirectCast(list, DataView).Table
            End If
            Return Nothing
        End Function

        ''' <summary>Adds an empty row at the end (a new data row when the grid is bound to a table).</summary>
        Public Sub AddRow()
            Dim table As DataTable = BoundTable()
            If table IsNot Nothing Then
                table.Rows.Add(table.NewRow())
            Else
                Rows.Add()
            End If
        End Sub

        ''' <summary>Removes a row (deleting its data row when the grid is bound to a table).</summary>
        Public Sub RemoveRow(ByVal row As DataGridViewRow)
            If TypeOf row.DataBoundItem Is DataRowView Then
                DirectCast(row.DataBoundItem, DataRowView).Row.Delete()
            Else
                Rows.Remove(row)
            End If
        End Sub

        ''' <summary>Empties the grid (and the table it is bound to).</summary>
        Public Sub ClearGrid()
            Dim table As DataTable = BoundTable()
            If table IsNot Nothing Then
                table.Rows.Clear()
            ElseIf DataSource Is Nothing Then
                Rows.Clear()
            End If
        End Sub

        ''' <summary>Makes the cell current and, when edit is set, starts editing it.</summary>
        Public Sub GotoCell(ByVal row As Integer, ByVal col As Integer, ByVal edit As Boolean)
            CurrentCell = Me(col, row)
            If edit Then BeginEdit(True)
        End Sub

        ''' <summary>Makes the first visible cell of the row current.</summary>
        Public Sub GoToRow(ByVal row As Integer)
            For Each cell As DataGridViewCell In Rows(row).Cells
                If cell.Visible Then
                    CurrentCell = cell
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>Sorts on a column; SortOrder.None leaves the rows in their order.</summary>
        Public Sub SortByColumn(ByVal col As Integer, ByVal order As SortOrder)
            Select Case order
                Case SortOrder.Ascending
                    Sort(Columns(col), ListSortDirection.Ascending)
                Case SortOrder.Descending
                    Sort(Columns(col), ListSortDirection.Descending)
            End Select
        End Sub

        ''' <summary>
        ''' Writes the visible columns and rows, as shown, to a comma-separated file named after the
        ''' grid in FileSaveLocation (or the stand-in work folder).
        ''' </summary>
        Public Sub OutputGrid()
            Dim folder As String = FileSaveLocation
            If String.IsNullOrEmpty(folder) Then
                folder = TELTANORSystem.StandIn.StubData.WorkFolder
            ElseIf Path.DirectorySeparatorChar <> "\"c Then
                folder = folder.Replace("\"c, Path.DirectorySeparatorChar)
            End If
            Directory.CreateDirectory(folder)
            Dim shown As List(Of DataGridViewColumn) = Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Using w As New StreamWriter(Path.Combine(folder, If(Name = "", "grid", Name) & ".csv"))
                w.WriteLine(String.Join(",", shown.Select(Function(c) CsvField(c.HeaderText))))
                For Each row As DataGridViewRow In Rows
                    If row.IsNewRow OrElse Not row.Visible Then Continue For
                    w.WriteLine(String.Join(",", shown.Select(Function(c) CsvField(Convert.ToString(row.Cells(c.Index).FormattedValue)))))
                Next
            End Using
        End Sub

        Private Shared Function CsvField(ByVal s As String) As String
            If s Is Nothing Then Return ""
            If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function

        ''' <summary>
        ''' A column given its DataPropertyName after the data source was set is bound at once, as
        ''' the screens expect (they read the cells right after naming the columns); Mono binds
        ''' columns only when the source is set, so the source is set again.
        ''' </summary>
        Protected Overrides Sub OnColumnDataPropertyNameChanged(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnDataPropertyNameChanged(e)
            If DataSource IsNot Nothing AndAlso Not AutoGenerateColumns AndAlso Not _rebinding Then
                _rebinding = True
                Try
                    Dim source As Object = DataSource
                    DataSource = Nothing
                    DataSource = source
                Finally
                    _rebinding = False
                End Try
            End If
        End Sub

        ''' <summary>With ChangeCellOnRightClick, a right click makes the clicked cell current.</summary>
        Protected Overrides Sub OnCellMouseDown(ByVal e As DataGridViewCellMouseEventArgs)
            If ChangeCellOnRightClick AndAlso e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                CurrentCell = Me(e.ColumnIndex, e.RowIndex)
            End If
            MyBase.OnCellMouseDown(e)
        End Sub
    End Class

    ''' <summary>A text column whose cells drop tabs and new lines from the text entered, when asked to.</summary>
    Public Class TELTANORTextBoxColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New TextBoxCell
        End Sub

        Public Property StripTabsAndNewlinesFromClipboard As Boolean

        Private Class TextBoxCell
            Inherits DataGridViewTextBoxCell

            Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle,
                                                          ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
                Dim column As TELTANORTextBoxColumn = TryCast(OwningColumn, TELTANORTextBoxColumn)
                If column IsNot Nothing AndAlso column.StripTabsAndNewlinesFromClipboard AndAlso TypeOf formattedValue Is String Then
                    formattedValue = CStr(formattedValue).Replace(vbTab, "").Replace(vbCr, "").Replace(vbLf, "")
                End If
                Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            End Function
        End Class
    End Class

    ''' <summary>A column of accounts, edited with an account control in the layout of the grid's GlobalAccountClass.</summary>
    Public Class TELTANORAccountClassColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New AccountClassCell
        End Sub
    End Class

    ''' <summary>A column of amounts, edited with a money box set up like the grid's GlobalMoneyTextBox.</summary>
    Public Class TELTANORMoneyTextBoxColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New MoneyCell
        End Sub
    End Class

    Friend Class AccountClassCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(AccountClassEditingControl)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            Dim editor As AccountClassEditingControl = TryCast(DataGridView.EditingControl, AccountClassEditingControl)
            If editor Is Nothing Then Return
            Dim grid As TELTANORGridNET = TryCast(DataGridView, TELTANORGridNET)
            If grid IsNot Nothing Then editor.CopyLayoutFrom(grid.GlobalAccountClass)
            editor.Editable = True
            editor.Text = Convert.ToString(initialFormattedValue)
            editor.EditingControlValueChanged = False
        End Sub
    End Class

    Friend Class MoneyCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(MoneyEditingControl)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            Dim editor As MoneyEditingControl = TryCast(DataGridView.EditingControl, MoneyEditingControl)
            If editor Is Nothing Then Return
            Dim grid As TELTANORGridNET = TryCast(DataGridView, TELTANORGridNET)
            If grid IsNot Nothing Then
                Dim model As TELTANORMoneyTextBoxControl = grid.GlobalMoneyTextBox
                editor.DisplayZeroWhenEmpty = model.DisplayZeroWhenEmpty
                editor.DisplayDollarSign = model.DisplayDollarSign
                editor.DisplayCommas = model.DisplayCommas
                editor.MoneyPrecision = model.MoneyPrecision
                editor.GridReturnUnformatted = model.GridReturnUnformatted
                editor.UnformattedLength = model.UnformattedLength
                editor.AllowNegativeNumbers = model.AllowNegativeNumbers
                editor.MaxAmount = model.MaxAmount
                editor.MinAmount = model.MinAmount
            End If
            editor.Text = Convert.ToString(initialFormattedValue)
            editor.EditingControlValueChanged = False
        End Sub
    End Class

    Friend Class AccountClassEditingControl
        Inherits TELTANORAccountClass
        Implements IDataGridViewEditingControl

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return FormattedText
            End Get
            Set(ByVal value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.IBeam
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return FormattedText
        End Function

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            If selectAll Then
                Me.SelectAll()
            Else
                SelectionStart = 0
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If EditingControlDataGridView IsNot Nothing AndAlso EditingControlDataGridView.IsCurrentCellInEditMode Then
                EditingControlValueChanged = True
                EditingControlDataGridView.NotifyCurrentCellDirty(True)
            End If
        End Sub
    End Class

    Friend Class MoneyEditingControl
        Inherits TELTANORMoneyTextBoxControl
        Implements IDataGridViewEditingControl

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
            End Get
            Set(ByVal value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.IBeam
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End
                    Return True
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        ''' <summary>The amount the cell gets: UnformattedValue with GridReturnUnformatted, else the formatted amount.</summary>
        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            If GridReturnUnformatted Then Return UnformattedValue
            Return FormattedValue
        End Function

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            If selectAll Then
                Me.SelectAll()
            Else
                SelectionStart = Text.Length
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If EditingControlDataGridView IsNot Nothing AndAlso EditingControlDataGridView.IsCurrentCellInEditMode Then
                EditingControlValueChanged = True
                EditingControlDataGridView.NotifyCurrentCellDirty(True)
            End If
        End Sub
    End Class

End Namespace

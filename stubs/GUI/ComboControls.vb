' Stand-in for the maker's control library: the framework's combo box, its list item, and the
' account-class control that enters a general-ledger account in the district's account layout.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls.SharedClasses

Namespace TELTANORSystem.GUI.Controls.SharedClasses

    ''' <summary>A combo box entry: the text it shows and the object it carries.</summary>
    Public Class TELTANORListItem
        Private ReadOnly _text As String

        Public Sub New(ByVal text As String, ByVal tag As Object)
            _text = text
            ListItemTag = tag
        End Sub

        Public Property ListItemTag As Object

        Public Overrides Function ToString() As String
            Return _text
        End Function
    End Class

End Namespace

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A ComboBox with AddItem (text and the object it stands for), Clear, ListCount and SortItems,
    ''' a caption label, the uneditable look, and growing to its longest entry while focused.
    ''' </summary>
    Public Class TELTANORComboBox
        Inherits ComboBox

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook
        Private _widthBeforeGrow As Integer

        Public Sub New()
            _caption = New CaptionLabel(Me)
            _look = New EditLook(Me)
        End Sub

        Public Property GrowOnGotFocus As Boolean
        Public Property GrowToFit As TELTANORControlGrowToFitSpecs
        Public Property IsMasterFile As Boolean

        ''' <summary>Adds an entry; text given with a tag becomes a TELTANORListItem carrying the tag.</summary>
        Public Sub AddItem(ByVal item As Object, Optional ByVal tag As Object = Nothing)
            If tag Is Nothing OrElse TypeOf item Is TELTANORListItem Then
                Items.Add(item)
            Else
                Items.Add(New TELTANORListItem(CStr(item), tag))
            End If
        End Sub

        ''' <summary>Removes every entry and the text.</summary>
        Public Sub Clear()
            Items.Clear()
            Text = ""
        End Sub

        Public ReadOnly Property ListCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>Puts the entries in order of their text, keeping the selected one selected.</summary>
        Public Sub SortItems()
            Dim selected As Object = SelectedItem
            Dim list As New List(Of Object)
            For Each o As Object In Items
                list.Add(o)
            Next
            Dim sorted As List(Of Object) = list.OrderBy(Function(o) GetItemText(o), StringComparer.CurrentCulture).ToList()
            BeginUpdate()
            Items.Clear()
            Items.AddRange(sorted.ToArray())
            EndUpdate()
            If selected IsNot Nothing Then SelectedItem = selected
        End Sub

        Public Property AssociateLabel As Object
            Get
                Return _caption.Label
            End Get
            Set(ByVal value As Object)
                _caption.Label = value
            End Set
        End Property

        Public Property AssociateLabelAutoSize As Boolean
            Get
                Return _caption.AutoSize
            End Get
            Set(ByVal value As Boolean)
                _caption.AutoSize = value
            End Set
        End Property

        Public Property AssociateLabelHighlightOnFocus As Boolean
            Get
                Return _caption.HighlightOnFocus
            End Get
            Set(ByVal value As Boolean)
                _caption.HighlightOnFocus = value
            End Set
        End Property

        Public Property AssociateLabelPadding As Integer
            Get
                Return _caption.Padding
            End Get
            Set(ByVal value As Integer)
                _caption.Padding = value
            End Set
        End Property

        Public Property AssociateLabelPosition As TELTANORCaptionlabelPosition
            Get
                Return _caption.Position
            End Get
            Set(ByVal value As TELTANORCaptionlabelPosition)
                _caption.Position = value
            End Set
        End Property

        Public Property AssociateLabelText As String
            Get
                Return _caption.Text
            End Get
            Set(ByVal value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property HasAssociateLabel As Boolean
            Get
                Return _caption.HasLabel
            End Get
            Set(ByVal value As Boolean)
                _caption.HasLabel = value
            End Set
        End Property

        Public Property BackColorOnUnEditable As Color
            Get
                Return _look.BackColorOnUnEditable
            End Get
            Set(ByVal value As Color)
                _look.BackColorOnUnEditable = value
            End Set
        End Property

        ''' <summary>False keeps the user from typing, dropping the list down or scrolling the selection.</summary>
        Public Property Editable As Boolean
            Get
                Return _look.Editable
            End Get
            Set(ByVal value As Boolean)
                _look.Editable = value
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Editable Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Not Editable AndAlso e.KeyCode <> Keys.Tab Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            If Not Editable Then Return
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            MyBase.OnDropDown(e)
            If Not Editable AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If GrowOnGotFocus Then
                Dim widest As Integer = Width
                Using g As Graphics = CreateGraphics()
                    For Each o As Object In Items
                        widest = Math.Max(widest, CInt(g.MeasureString(GetItemText(o), Font).Width) + SystemInformation.VerticalScrollBarWidth + 8)
                    Next
                End Using
                _widthBeforeGrow = Width
                Width = widest
            End If
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If _widthBeforeGrow > 0 Then
                Width = _widthBeforeGrow
                _widthBeforeGrow = 0
            End If
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>
    ''' Enters a general-ledger account in the layout of the district: FldCount fields of FldLen
    ''' characters, each followed by its FldDelimiter. ClipText is the account without delimiters
    ''' (the fields side by side, as the servers keep it); FormattedText and Text show it with the
    ''' delimiters. Typing overwrites the field positions and skips the delimiters; a numeric field
    ''' takes digits, an alphanumeric one letters and digits, and both take "?" when
    ''' AllowQuestionMark is set. Until Setup has been given a layout, the text is taken as it is.
    ''' </summary>
    Public Class TELTANORAccountClass
        Inherits ComboBox

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook
        Private ReadOnly _fldLen As New List(Of Integer)
        Private ReadOnly _fldDelimiter As New List(Of Char)
        Private ReadOnly _fldFill As New List(Of Char)
        Private ReadOnly _fldNumeric As New List(Of Boolean)

        Public Sub New()
            _caption = New CaptionLabel(Me)
            _look = New EditLook(Me)
        End Sub

        Public Property AcctTitle As String = ""
        Public Property AllowDropList As Boolean
        Public Property AllowLookUp As Boolean
        Public Property AllowPseudo As Boolean
        Public Property AllowQuestionMark As Boolean
        Public Property AllowQuestionMarksHistory As Boolean
        Public Property DataName As String = ""
        Public Property FldCount As Integer
        ''' <summary>The text Setup puts in an empty control (formatted into the fields).</summary>
        Public Property FldPresetAllFields As String = ""
        Public Property GrowOnGotFocus As Boolean
        Public Property GrowToFit As TELTANORControlGrowToFitSpecs
        Public Property IsMasterFile As Boolean
        Public Property PromptChar As Char = "_"c
        Public Property PseudoMode As Boolean

        Private Sub EnsureField(ByVal index As Integer)
            While _fldLen.Count <= index
                _fldLen.Add(0)
                _fldDelimiter.Add(ChrW(0))
                _fldFill.Add(" "c)
                _fldNumeric.Add(False)
            End While
        End Sub

        Public Property FldLen(ByVal index As Integer) As Integer
            Get
                EnsureField(index)
                Return _fldLen(index)
            End Get
            Set(ByVal value As Integer)
                EnsureField(index)
                _fldLen(index) = value
            End Set
        End Property

        Public Property FldDelimiter(ByVal index As Integer) As Char
            Get
                EnsureField(index)
                Return _fldDelimiter(index)
            End Get
            Set(ByVal value As Char)
                EnsureField(index)
                _fldDelimiter(index) = value
            End Set
        End Property

        Public Property FldDefaultFillChar(ByVal index As Integer) As Char
            Get
                EnsureField(index)
                Return _fldFill(index)
            End Get
            Set(ByVal value As Char)
                EnsureField(index)
                _fldFill(index) = value
            End Set
        End Property

        Public Property FldNumeric(ByVal index As Integer) As Boolean
            Get
                EnsureField(index)
                Return _fldNumeric(index)
            End Get
            Set(ByVal value As Boolean)
                EnsureField(index)
                _fldNumeric(index) = value
            End Set
        End Property

        ''' <summary>Forgets the account layout and empties the control.</summary>
        Public Sub ClearAcctInfo()
            _fldLen.Clear()
            _fldDelimiter.Clear()
            _fldFill.Clear()
            _fldNumeric.Clear()
            FldCount = 0
            FldPresetAllFields = ""
            Text = ""
        End Sub

        ''' <summary>Takes the layout set through the Fld properties into use.</summary>
        Public Sub Setup()
            If HasLayout() Then
                MaxLength = FormatAcct("").Length
                If Text = "" AndAlso FldPresetAllFields <> "" Then Text = FormatAcct(FldPresetAllFields)
            End If
        End Sub

        ''' <summary>Copies the account layout and entry rules of another account control.</summary>
        Friend Sub CopyLayoutFrom(ByVal other As TELTANORAccountClass)
            ClearAcctInfo()
            For i As Integer = 0 To other._fldLen.Count - 1
                FldLen(i) = other._fldLen(i)
                FldDelimiter(i) = other._fldDelimiter(i)
                FldDefaultFillChar(i) = other._fldFill(i)
                FldNumeric(i) = other._fldNumeric(i)
            Next
            FldCount = other.FldCount
            AllowQuestionMark = other.AllowQuestionMark
            AcctTitle = other.AcctTitle
            MaxLength = other.MaxLength
        End Sub

        ''' <summary>The fields in use: those with a length, in index order.</summary>
        Private Iterator Function Fields() As IEnumerable(Of Integer)
            For i As Integer = 0 To _fldLen.Count - 1
                If _fldLen(i) > 0 Then Yield i
            Next
        End Function

        Private Function HasLayout() As Boolean
            Return Fields().Any()
        End Function

        ''' <summary>The delimiter written after field i, or ChrW(0) for none (the last field has none).</summary>
        Private Function DelimiterAfter(ByVal i As Integer) As Char
            If i = Fields().Last() Then Return ChrW(0)
            Return _fldDelimiter(i)
        End Function

        ''' <summary>Puts an account given without delimiters into the layout, padding or cutting it to its length.</summary>
        Public Function FormatAcct(ByVal clipText As String) As String
            If Not HasLayout() Then Return If(clipText, "")
            Dim total As Integer = Fields().Sum(Function(i) _fldLen(i))
            Dim raw As String = If(clipText, "").PadRight(total).Substring(0, total)
            Dim sb As New System.Text.StringBuilder
            Dim pos As Integer = 0
            For Each i As Integer In Fields()
                sb.Append(raw.Substring(pos, _fldLen(i)))
                pos += _fldLen(i)
                If DelimiterAfter(i) <> ChrW(0) Then sb.Append(DelimiterAfter(i))
            Next
            Return sb.ToString
        End Function

        ''' <summary>Takes the delimiters out of a formatted account (text typed without them is taken as it is).</summary>
        Private Function Unformat(ByVal formatted As String) As String
            If Not HasLayout() OrElse formatted = "" Then Return formatted
            Dim sb As New System.Text.StringBuilder
            Dim pos As Integer = 0
            For Each i As Integer In Fields()
                If pos >= formatted.Length Then Exit For
                Dim take As Integer = Math.Min(_fldLen(i), formatted.Length - pos)
                sb.Append(formatted.Substring(pos, take))
                pos += take
                Dim d As Char = DelimiterAfter(i)
                If d <> ChrW(0) AndAlso pos < formatted.Length AndAlso formatted(pos) = d Then pos += 1
            Next
            Return sb.ToString
        End Function

        Public Property ClipText As String
            Get
                Return Unformat(Text)
            End Get
            Set(ByVal value As String)
                Text = If(String.IsNullOrEmpty(value), "", FormatAcct(value))
            End Set
        End Property

        Public Property FormattedText As String
            Get
                If Text = "" Then Return ""
                Return FormatAcct(Unformat(Text))
            End Get
            Set(ByVal value As String)
                Text = If(String.IsNullOrEmpty(value), "", FormatAcct(Unformat(value)))
            End Set
        End Property

        Public Property SelStart As Integer
            Get
                Return SelectionStart
            End Get
            Set(ByVal value As Integer)
                SelectionStart = value
            End Set
        End Property

        Public Property SelLength As Integer
            Get
                Return SelectionLength
            End Get
            Set(ByVal value As Integer)
                SelectionLength = value
            End Set
        End Property

        ''' <summary>For position pos of the formatted text: the field it is in, or -1 for a delimiter.</summary>
        Private Function FieldAt(ByVal pos As Integer) As Integer
            Dim start As Integer = 0
            For Each i As Integer In Fields()
                If pos < start + _fldLen(i) Then Return i
                start += _fldLen(i)
                If DelimiterAfter(i) <> ChrW(0) Then
                    If pos = start Then Return -1
                    start += 1
                End If
            Next
            Return -1
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Editable Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Not HasLayout() Then Return
            Dim shape As String = FormatAcct("")
            If Text.Length <> shape.Length Then
                Dim caret As Integer = SelectionStart
                Text = FormatAcct(Unformat(Text))
                SelectionStart = Math.Min(caret, Text.Length)
            End If
            Dim pos As Integer = SelectionStart
            If e.KeyChar = ChrW(Keys.Back) Then
                pos -= 1
                While pos >= 0 AndAlso FieldAt(pos) < 0
                    pos -= 1
                End While
                If pos >= 0 Then
                    Text = Text.Remove(pos, 1).Insert(pos, CStr(_fldFill(FieldAt(pos))))
                    SelectionStart = pos
                End If
                e.Handled = True
            ElseIf Not Char.IsControl(e.KeyChar) Then
                While pos < Text.Length AndAlso FieldAt(pos) < 0
                    pos += 1
                End While
                If pos < Text.Length AndAlso IsAllowedIn(FieldAt(pos), e.KeyChar) Then
                    Text = Text.Remove(pos, 1).Insert(pos, CStr(e.KeyChar))
                    pos += 1
                    While pos < Text.Length AndAlso FieldAt(pos) < 0
                        pos += 1
                    End While
                    SelectionStart = pos
                End If
                e.Handled = True
            End If
        End Sub

        Private Function IsAllowedIn(ByVal field As Integer, ByVal ch As Char) As Boolean
            If ch = "?"c Then Return AllowQuestionMark
            If _fldNumeric(field) Then Return Char.IsDigit(ch)
            Return Char.IsLetterOrDigit(ch) OrElse ch = " "c
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Not Editable AndAlso e.KeyCode <> Keys.Tab Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            If Not Editable Then Return
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            MyBase.OnDropDown(e)
            If Not (Editable AndAlso AllowDropList) AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub

        Public Property AssociateLabel As Object
            Get
                Return _caption.Label
            End Get
            Set(ByVal value As Object)
                _caption.Label = value
            End Set
        End Property

        Public Property AssociateLabelAutoSize As Boolean
            Get
                Return _caption.AutoSize
            End Get
            Set(ByVal value As Boolean)
                _caption.AutoSize = value
            End Set
        End Property

        Public Property AssociateLabelHighlightOnFocus As Boolean
            Get
                Return _caption.HighlightOnFocus
            End Get
            Set(ByVal value As Boolean)
                _caption.HighlightOnFocus = value
            End Set
        End Property

        Public Property AssociateLabelPadding As Integer
            Get
                Return _caption.Padding
            End Get
            Set(ByVal value As Integer)
                _caption.Padding = value
            End Set
        End Property

        Public Property AssociateLabelPosition As TELTANORCaptionlabelPosition
            Get
                Return _caption.Position
            End Get
            Set(ByVal value As TELTANORCaptionlabelPosition)
                _caption.Position = value
            End Set
        End Property

        Public Property AssociateLabelText As String
            Get
                Return _caption.Text
            End Get
            Set(ByVal value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property HasAssociateLabel As Boolean
            Get
                Return _caption.HasLabel
            End Get
            Set(ByVal value As Boolean)
                _caption.HasLabel = value
            End Set
        End Property

        Public Property BackColorOnFocus As Color
            Get
                Return _look.BackColorOnFocus
            End Get
            Set(ByVal value As Color)
                _look.BackColorOnFocus = value
            End Set
        End Property

        Public Property BackColorOnUnEditable As Color
            Get
                Return _look.BackColorOnUnEditable
            End Get
            Set(ByVal value As Color)
                _look.BackColorOnUnEditable = value
            End Set
        End Property

        Public Property ChangeBackColorOnFocus As Boolean
            Get
                Return _look.ChangeOnFocus
            End Get
            Set(ByVal value As Boolean)
                _look.ChangeOnFocus = value
            End Set
        End Property

        Public Property Editable As Boolean
            Get
                Return _look.Editable
            End Get
            Set(ByVal value As Boolean)
                _look.Editable = value
            End Set
        End Property
    End Class

End Namespace

' Stand-in for the maker's control library: the text box, money box, label, check box, command
' button and panel of the framework, as real WinForms controls with the members the program uses.
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A TextBox that filters keys by ContentSpec, enforces a letter case, strips tabs and new lines
    ''' from pasted text, colours itself on focus and when not editable, and can show a caption label.
    ''' </summary>
    Public Class TELTANORTextBox
        Inherits TextBox

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook
        Private _enforceLowerCase As Boolean
        Private _enforceNormalCase As Boolean
        Private _enforceUpperCase As Boolean

        Public Sub New()
            _caption = New CaptionLabel(Me)
            _look = New EditLook(Me)
        End Sub

        Public Property AllowNegativeNumbers As Boolean
        Public Property ContentSpec As TELTANORTextSpec
        ''' <summary>Decimal places a ContentSpec of Amount or FixedPoint accepts.</summary>
        Public Property MoneyPrecision As Integer = 2
        Public Property StripTabsAndNewlinesFromClipboardText As Boolean
        Public Property StripTabsFromClipboardText As Boolean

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

        ''' <summary>False makes the box read-only.</summary>
        Public Property Editable As Boolean
            Get
                Return _look.Editable
            End Get
            Set(ByVal value As Boolean)
                Me.ReadOnly = Not value
                _look.Editable = value
            End Set
        End Property

        Public Property EnforceLowerCase As Boolean
            Get
                Return _enforceLowerCase
            End Get
            Set(ByVal value As Boolean)
                _enforceLowerCase = value
                ApplyCasing()
            End Set
        End Property

        ''' <summary>Text is kept as typed.</summary>
        Public Property EnforceNormalCase As Boolean
            Get
                Return _enforceNormalCase
            End Get
            Set(ByVal value As Boolean)
                _enforceNormalCase = value
                ApplyCasing()
            End Set
        End Property

        Public Property EnforceUpperCase As Boolean
            Get
                Return _enforceUpperCase
            End Get
            Set(ByVal value As Boolean)
                _enforceUpperCase = value
                ApplyCasing()
            End Set
        End Property

        Private Sub ApplyCasing()
            If _enforceUpperCase Then
                CharacterCasing = CharacterCasing.Upper
            ElseIf _enforceLowerCase Then
                CharacterCasing = CharacterCasing.Lower
            Else
                CharacterCasing = CharacterCasing.Normal
            End If
        End Sub

        ''' <summary>The program's own KeyPress handlers see the key first; then the ContentSpec rules apply.</summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not IsKeyAllowed(e.KeyChar) Then e.Handled = True
        End Sub

        Private Function IsKeyAllowed(ByVal ch As Char) As Boolean
            If Char.IsControl(ch) Then Return True
            Select Case ContentSpec
                Case TELTANORTextSpec.NumericSpec, TELTANORTextSpec.Numeric, TELTANORTextSpec.teltanorNumeric,
                     TELTANORTextSpec.Numbers, TELTANORTextSpec.DigitsOnly, TELTANORTextSpec.Integers,
                     TELTANORTextSpec.NumericOnlyAllowed, TELTANORTextSpec.qsPositiveInteger
                    Return Char.IsDigit(ch) OrElse IsMinusAllowed(ch)
                Case TELTANORTextSpec.Amount, TELTANORTextSpec.FixedPoint
                    If ch = "."c Then Return MoneyPrecision > 0 AndAlso Not TextOutsideSelection().Contains(".")
                    Return Char.IsDigit(ch) OrElse IsMinusAllowed(ch)
                Case TELTANORTextSpec.Alpha
                    Return Char.IsLetter(ch) OrElse ch = " "c
                Case TELTANORTextSpec.AlphaNumeric, TELTANORTextSpec.ContentAlphanum, TELTANORTextSpec.qAlphaNumerics,
                     TELTANORTextSpec.Alphanumeric_and_Spaces
                    Return Char.IsLetterOrDigit(ch) OrElse ch = " "c
                Case Else
                    Return True
            End Select
        End Function

        Private Function IsMinusAllowed(ByVal ch As Char) As Boolean
            Return ch = "-"c AndAlso AllowNegativeNumbers AndAlso SelectionStart = 0 AndAlso Not TextOutsideSelection().Contains("-")
        End Function

        Private Function TextOutsideSelection() As String
            Return Text.Remove(SelectionStart, SelectionLength)
        End Function

        ''' <summary>Ctrl+V and Shift+Insert paste the clipboard text without tabs (and new lines) when asked to.</summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            ' Only Ctrl+V and Shift+Insert are caught here; a paste chosen from the box's built-in
            ' context menu goes straight to the WinForms edit control and keeps its tabs and new
            ' lines.
            If (keyData = (Keys.Control Or Keys.V) OrElse keyData = (Keys.Shift Or Keys.Insert)) _
                    AndAlso (StripTabsFromClipboardText OrElse StripTabsAndNewlinesFromClipboardText) _
                    AndAlso Not Me.ReadOnly AndAlso Clipboard.ContainsText() Then
                Dim pasted As String = Clipboard.GetText().Replace(vbTab, "")
                If StripTabsAndNewlinesFromClipboardText Then pasted = pasted.Replace(vbCr, "").Replace(vbLf, "")
                SelectedText = pasted
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ''' <summary>
    ''' A TextBox for an amount: it accepts digits (a point when MoneyPrecision allows decimals, a
    ''' minus when AllowNegativeNumbers), shows the amount formatted when it loses the focus and keeps
    ''' it between MinAmount and MaxAmount. UnformattedValue is the amount as digits with the decimals
    ''' implied, zero-filled to UnformattedLength (0 with UnformattedLength 8 is "00000000").
    ''' </summary>
    Public Class TELTANORMoneyTextBoxControl
        Inherits TextBox

        Private ReadOnly _look As EditLook
        Private _moneyPrecision As Integer = 2

        Public Sub New()
            _look = New EditLook(Me)
            TextAlign = HorizontalAlignment.Right
        End Sub

        Public Property AllowNegativeNumbers As Boolean
        Public Property DisplayCommas As Boolean = True
        Public Property DisplayDollarSign As Boolean
        ''' <summary>An empty box shows (and gives) 0.</summary>
        Public Property DisplayZeroWhenEmpty As Boolean = True
        ''' <summary>In a grid cell, the cell gets UnformattedValue instead of the formatted amount.</summary>
        Public Property GridReturnUnformatted As Boolean
        Public Property MaxAmount As Double = 999999999999.99
        Public Property MinAmount As Double
        Public Property UnformattedLength As Integer

        ' The designer files set these three to False; the control has no auto-complete list and
        ' holds one line.
        Public Shadows Property AutoCompleteCustomSource As Boolean
        ''' <summary>
        ''' AutoCompleteSource and Lines are plain Boolean flags here that hide the TextBox members
        ''' of the same names, so setting them has no effect on the box, whereas on a WinForms
        ''' TextBox AutoCompleteSource chooses where suggestions come from and Lines replaces the
        ''' text line by line.
        ''' </summary>
        Public Shadows Property AutoCompleteSource As Boolean
        Public Shadows Property Lines As Boolean

        Public Property MoneyPrecision As Integer
            Get
                Return _moneyPrecision
            End Get
            Set(ByVal value As Integer)
                _moneyPrecision = value
                If Text <> "" Then Text = FormatAmount(Amount())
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
                Me.ReadOnly = Not value
                _look.Editable = value
            End Set
        End Property

        ''' <summary>The amount as typed, without dollar sign and commas ("" when empty).</summary>
        Public Property ClipText As String
            Get
                Return Text.Replace("$", "").Replace(",", "").Trim
            End Get
            Set(ByVal value As String)
                SetAmountText(value)
            End Set
        End Property

        ''' <summary>The amount with the dollar sign, commas and decimals the control is set to show.</summary>
        Public Property FormattedValue As String
            Get
                If ClipText = "" AndAlso Not DisplayZeroWhenEmpty Then Return ""
                Return FormatAmount(Amount())
            End Get
            Set(ByVal value As String)
                SetAmountText(value)
            End Set
        End Property

        Public Property UnformattedValue As String
            Get
                If ClipText = "" AndAlso Not DisplayZeroWhenEmpty Then Return ""
                Dim scaled As Decimal = Math.Round(Amount() * CDec(10 ^ _moneyPrecision), 0)
                Dim digits As String = Math.Abs(scaled).ToString("0", CultureInfo.InvariantCulture)
                If scaled < 0 Then Return "-" & digits.PadLeft(Math.Max(UnformattedLength - 1, 0), "0"c)
                Return digits.PadLeft(UnformattedLength, "0"c)
            End Get
            Set(ByVal value As String)
                Dim scaled As Decimal
                If Decimal.TryParse(If(value, "").Trim, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, scaled) Then
                    Text = FormatAmount(scaled / CDec(10 ^ _moneyPrecision))
                Else
                    SetAmountText("")
                End If
            End Set
        End Property

        Private Sub SetAmountText(ByVal value As String)
            Dim amount As Decimal
            Dim plain As String = If(value, "").Replace("$", "").Replace(",", "").Trim
            If plain <> "" AndAlso Decimal.TryParse(plain, NumberStyles.Number, CultureInfo.InvariantCulture, amount) Then
                Text = FormatAmount(amount)
            ElseIf DisplayZeroWhenEmpty Then
                Text = FormatAmount(0D)
            Else
                Text = ""
            End If
        End Sub

        ''' <summary>The amount in the box (0 when empty or not a number).</summary>
        Private Function Amount() As Decimal
            Dim result As Decimal
            Decimal.TryParse(ClipText, NumberStyles.Number, CultureInfo.InvariantCulture, result)
            Return result
        End Function

        Private Function FormatAmount(ByVal value As Decimal) As String
            Dim pattern As String = If(DisplayCommas, "#,##0", "0")
            If _moneyPrecision > 0 Then pattern &= "." & New String("0"c, _moneyPrecision)
            Dim shown As String = Math.Round(Math.Abs(value), _moneyPrecision).ToString(pattern, CultureInfo.InvariantCulture)
            If DisplayDollarSign Then shown = "$" & shown
            If value < 0 Then shown = "-" & shown
            Return shown
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim rest As String = Text.Remove(SelectionStart, SelectionLength)
            If Char.IsDigit(e.KeyChar) Then Return
            If e.KeyChar = "."c AndAlso _moneyPrecision > 0 AndAlso Not rest.Contains(".") Then Return
            If e.KeyChar = "-"c AndAlso AllowNegativeNumbers AndAlso SelectionStart = 0 AndAlso Not rest.Contains("-") Then Return
            e.Handled = True
        End Sub

        ''' <summary>On leaving, the amount is kept within MinAmount and MaxAmount and shown formatted.</summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If ClipText <> "" OrElse DisplayZeroWhenEmpty Then
                Dim value As Decimal = Amount()
                Dim lowest As Double = If(AllowNegativeNumbers, Math.Min(MinAmount, -MaxAmount), Math.Max(MinAmount, 0))
                If value > CDec(MaxAmount) Then value = CDec(MaxAmount)
                If value < CDec(lowest) Then value = CDec(lowest)
                Text = FormatAmount(value)
            End If
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>
    ''' A Label that marks the control it names (the next control in tab order): while that control
    ''' has the focus the label shows OnFocusForeColor and, with WillDrawBorder, a border drawn in
    ''' BorderColor, BorderDashStyle and BorderWidth.
    ''' </summary>
    Public Class TELTANORLabel
        Inherits Label

        Private _partner As Control
        Private _partnerFocused As Boolean
        Private _normalForeColor As Color

        Public Property BorderColor As Color = Color.Blue
        Public Property BorderDashStyle As DashStyle = DashStyle.Dash
        Public Property BorderWidth As Single = 1.3!
        Public Property OnFocusForeColor As Color = Color.Blue
        Public Property WillDrawBorder As Boolean

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _partner Is Nothing AndAlso Parent IsNot Nothing Then
                _partner = Parent.GetNextControl(Me, True)
                If _partner IsNot Nothing AndAlso Not TypeOf _partner Is Label Then
                    AddHandler _partner.Enter, AddressOf PartnerEnter
                    AddHandler _partner.Leave, AddressOf PartnerLeave
                Else
                    _partner = Nothing
                End If
            End If
        End Sub

        Private Sub PartnerEnter(ByVal sender As Object, ByVal e As EventArgs)
            If _partnerFocused Then Return
            _partnerFocused = True
            _normalForeColor = ForeColor
            ForeColor = OnFocusForeColor
            Invalidate()
        End Sub

        Private Sub PartnerLeave(ByVal sender As Object, ByVal e As EventArgs)
            If Not _partnerFocused Then Return
            _partnerFocused = False
            ForeColor = _normalForeColor
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If WillDrawBorder AndAlso _partnerFocused Then
                Using p As New Pen(BorderColor, BorderWidth)
                    p.DashStyle = BorderDashStyle
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A CheckBox that the user cannot change while Editable is False.</summary>
    Public Class TELTANORCheckBox
        Inherits CheckBox

        Public Property Editable As Boolean
            Get
                Return AutoCheck
            End Get
            Set(ByVal value As Boolean)
                AutoCheck = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A Button that shows EnabledImage or DisabledImage (or the image in the named file) by its
    ''' state, and draws a highlight rectangle while the mouse is over it.
    ''' </summary>
    Public Class TELTANORCommandButton
        Inherits Button

        Private _enabledImage As Object
        Private _disabledImage As Object
        Private _enabledImageFileName As Object
        Private _disabledImageFileName As Object
        Private _hover As Boolean

        Public Property HighlightColor As Color = Color.Blue
        Public Property HighlightOnMouseHover As Boolean
        Public Property HighlightPattern As DashStyle = DashStyle.Solid
        Public Property HighlightRectOffset As Integer = 3
        Public Property HighlightWidth As Single = 1.0!

        Public Property EnabledImage As Object
            Get
                Return _enabledImage
            End Get
            Set(ByVal value As Object)
                _enabledImage = value
                ShowImage()
            End Set
        End Property

        Public Property DisabledImage As Object
            Get
                Return _disabledImage
            End Get
            Set(ByVal value As Object)
                _disabledImage = value
                ShowImage()
            End Set
        End Property

        Public Property EnabledImageFileName As Object
            Get
                Return _enabledImageFileName
            End Get
            Set(ByVal value As Object)
                _enabledImageFileName = value
                If value IsNot Nothing AndAlso IO.File.Exists(CStr(value)) Then EnabledImage = Image.FromFile(CStr(value))
            End Set
        End Property

        Public Property DisabledImageFileName As Object
            Get
                Return _disabledImageFileName
            End Get
            Set(ByVal value As Object)
                _disabledImageFileName = value
                If value IsNot Nothing AndAlso IO.File.Exists(CStr(value)) Then DisabledImage = Image.FromFile(CStr(value))
            End Set
        End Property

        Private Sub ShowImage()
            Dim wanted As Image = TryCast(If(Enabled OrElse _disabledImage Is Nothing, _enabledImage, _disabledImage), Image)
            If wanted IsNot Nothing Then Image = wanted
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            ShowImage()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            _hover = True
            If HighlightOnMouseHover Then Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            _hover = False
            If HighlightOnMouseHover Then Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If HighlightOnMouseHover AndAlso _hover AndAlso Enabled Then
                Using p As New Pen(HighlightColor, HighlightWidth)
                    p.DashStyle = HighlightPattern
                    e.Graphics.DrawRectangle(p, HighlightRectOffset, HighlightRectOffset,
                                             Width - 1 - 2 * HighlightRectOffset, Height - 1 - 2 * HighlightRectOffset)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>The corners of a TELTANORPanel that are drawn rounded.</summary>
    Public Enum CornerCurveMode
        None = 0
        UpperLeftAndLowerRight
    End Enum

    ''' <summary>A Panel with a border in BorderColor whose corners named by CurveMode are rounded by Curvature pixels.</summary>
    Public Class TELTANORPanel
        Inherits Panel

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Property BorderColor As Color = Color.Black
        Public Property Curvature As Integer
        Public Property CurveMode As CornerCurveMode

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Dim d As Integer = Math.Min(Curvature * 2, Math.Min(r.Width, r.Height))
            Using path As New GraphicsPath(), p As New Pen(BorderColor)
                If CurveMode = CornerCurveMode.UpperLeftAndLowerRight AndAlso d > 0 Then
                    path.AddArc(r.Left, r.Top, d, d, 180, 90)
                    path.AddLine(r.Left + d \ 2, r.Top, r.Right, r.Top)
                    path.AddLine(r.Right, r.Top, r.Right, r.Bottom - d \ 2)
                    path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                    path.AddLine(r.Right - d \ 2, r.Bottom, r.Left, r.Bottom)
                    path.CloseFigure()
                Else
                    path.AddRectangle(r)
                End If
                e.Graphics.DrawPath(p, path)
            End Using
        End Sub
    End Class

End Namespace

' Stand-in for the maker's control library: the framework's date pickers. A picker can be cleared
' (ClearDate): it then shows no date, and DateOnScreen gives ZERO_DATE (12/31/1899), the value the
' program's checks and request builders test for "no date entered".
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>A DateTimePicker that can be cleared and made uneditable.</summary>
    Public Class TELTANORDateTimePicker
        Inherits DateTimePicker

        Private _format As DateTimePickerFormat = DateTimePickerFormat.Custom
        Private _customFormat As String = "MM/dd/yyyy"
        Private _cleared As Boolean
        Private _settingValue As Boolean

        Public Sub New()
            ShowDate()
        End Sub

        ''' <summary>False disables the picker.</summary>
        Public Overridable Property Editable As Boolean
            Get
                Return Enabled
            End Get
            Set(ByVal value As Boolean)
                Enabled = value
            End Set
        End Property

        ''' <summary>The display format used while a date is shown.</summary>
        Public Shadows Property Format As DateTimePickerFormat
            Get
                Return _format
            End Get
            Set(ByVal value As DateTimePickerFormat)
                _format = value
                ShowDate()
            End Set
        End Property

        Public Shadows Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = value
                ShowDate()
            End Set
        End Property

        ''' <summary>The earliest date; a value it moves into range does not end the cleared state.</summary>
        Public Shadows Property MinDate As Date
            Get
                Return MyBase.MinDate
            End Get
            Set(ByVal value As Date)
                _settingValue = True
                Try
                    MyBase.MinDate = value
                Finally
                    _settingValue = False
                End Try
                ShowDate()
            End Set
        End Property

        ''' <summary>The latest date; a value it moves into range does not end the cleared state.</summary>
        Public Shadows Property MaxDate As Date
            Get
                Return MyBase.MaxDate
            End Get
            Set(ByVal value As Date)
                _settingValue = True
                Try
                    MyBase.MaxDate = value
                Finally
                    _settingValue = False
                End Try
                ShowDate()
            End Set
        End Property

        ''' <summary>The picker's date; one set from code shows and ticks the check box, even when a cleared picker already holds it.</summary>
        Public Shadows Property Value As Date
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Date)
                MyBase.Value = value
                If Not _settingValue Then EndCleared()
            End Set
        End Property

        ''' <summary>Empties the picker: no date shows, the check box (if shown) is cleared and the value becomes ZERO_DATE where the picker's range allows it.</summary>
        Public Sub ClearDate()
            _settingValue = True
            Try
                If ShowCheckBox Then Checked = False
                If ZeroDate >= MinDate AndAlso ZeroDate <= MaxDate Then Value = ZeroDate
            Finally
                _settingValue = False
            End Try
            _cleared = True
            ShowDate()
        End Sub

        ''' <summary>The date as shown, empty while cleared; blank text clears, date text sets that date.</summary>
        Public Overrides Property Text As String
            Get
                If IsBlank Then Return ""
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If value Is Nothing OrElse value.Trim = "" Then
                    ClearDate()
                Else
                    SetDate(Date.Parse(value))
                End If
            End Set
        End Property

        ''' <summary>True while the picker shows no date.</summary>
        Protected ReadOnly Property IsBlank As Boolean
            Get
                Return _cleared OrElse Value.Date = ZeroDate OrElse (ShowCheckBox AndAlso Not Checked)
            End Get
        End Property

        ''' <summary>Sets a date (or clears the picker for ZERO_DATE and the other "no date" values).</summary>
        Protected Sub SetDate(ByVal d As Date)
            If d.Date = ZeroDate OrElse d.Date <= #1/1/1900# Then
                ClearDate()
            Else
                SetValueQuietly(d)
                EndCleared()
            End If
        End Sub

        Private Sub SetValueQuietly(ByVal d As Date)
            _settingValue = True
            Try
                Value = d
            Finally
                _settingValue = False
            End Try
        End Sub

        ''' <summary>Ends the cleared state: the date shows and the check box (if shown) is ticked.</summary>
        Private Sub EndCleared()
            _cleared = False
            If ShowCheckBox Then Checked = True
            ShowDate()
        End Sub

        Private Sub ShowDate()
            If IsBlank Then
                MyBase.Format = DateTimePickerFormat.Custom
                MyBase.CustomFormat = " "
            Else
                MyBase.CustomFormat = _customFormat
                MyBase.Format = _format
            End If
        End Sub

        ''' <summary>A date the user picks, or the code sets, ends the cleared state and (as in the Windows control) ticks the check box.</summary>
        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            If _settingValue Then ShowDate() Else EndCleared()
            MyBase.OnValueChanged(eventargs)
        End Sub

        ''' <summary>A cleared picker opens its calendar on today (Mono sets up the calendar before it raises DropDown, so this is done on the click).</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If IsBlank AndAlso Date.Today >= MinDate AndAlso Date.Today <= MaxDate Then SetValueQuietly(Date.Today)
            MyBase.OnMouseDown(e)
        End Sub

        ''' <summary>Opening the calendar shows the date it opens on and, as the base picker does, ticks the check box (Mono raises DropDown without calling OnDropDown).</summary>
        Private Sub ShowCalendarDate(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.DropDown
            EndCleared()
        End Sub
    End Class

    ''' <summary>
    ''' The date picker of the screens: a TELTANORDateTimePicker with DateOnScreen, a caption label
    ''' and the focus and uneditable colours.
    ''' </summary>
    Public Class TELTANORDateTimePicker2
        Inherits TELTANORDateTimePicker

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook

        Public Sub New()
            _caption = New CaptionLabel(Me)
            _look = New EditLook(Me)
        End Sub

        ''' <summary>The date a cleared picker gives: 12/31/1899.</summary>
        Public Shared ReadOnly Property ZERO_DATE As Date
            Get
                Return ZeroDate
            End Get
        End Property

        Public Property DateOnError As TELTANORDateOnErrorSpecs
        Public Property DateTimeFormat As TELTANORDateTimeFormat
        Public Property Style As TELTANORDatePickerStyle

        ''' <summary>The date shown, or ZERO_DATE when the picker shows none; setting ZERO_DATE clears it.</summary>
        Public Property DateOnScreen As Date
            Get
                If IsBlank Then Return ZeroDate
                Return Value.Date
            End Get
            Set(ByVal value As Date)
                SetDate(value)
            End Set
        End Property

        Public Overrides Property Editable As Boolean
            Get
                Return MyBase.Editable
            End Get
            Set(ByVal value As Boolean)
                MyBase.Editable = value
                _look.Editable = value
            End Set
        End Property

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

        Public Property ChangeBackColorOnFocus As Boolean
            Get
                Return _look.ChangeOnFocus
            End Get
            Set(ByVal value As Boolean)
                _look.ChangeOnFocus = value
            End Set
        End Property
    End Class

End Namespace

' Stand-in for the maker's control library: the parts its controls share. CaptionLabel is the
' caption ("associate") label that a text box, combo box, date picker or account control can show
' beside itself; EditLook is the colouring of a control that is focused or cannot be edited.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    Friend Module ControlSupport
        ''' <summary>The date a cleared date picker holds: DateOnScreen gives it back for "no date".</summary>
        Friend ReadOnly ZeroDate As Date = #12/31/1899#
    End Module

    ''' <summary>
    ''' The caption label of a control: a Label that the control places in its own parent, beside
    ''' itself, while HasAssociateLabel is set and the caption text is not empty.
    ''' </summary>
    Friend Class CaptionLabel
        Private Enum Placement
            LeftOf
            Above
            Below
            RightOf
            NoCaption
        End Enum

        Private ReadOnly _host As Control
        Private _label As Label
        Private _hasLabel As Boolean
        Private _text As String = ""
        Private _position As TELTANORCaptionlabelPosition
        Private _padding As Integer
        Private _autoSize As Boolean
        Private _normalForeColor As Color
        Private _highlighted As Boolean

        Friend HighlightOnFocus As Boolean

        Friend Sub New(ByVal host As Control)
            _host = host
            AddHandler host.ParentChanged, AddressOf HostMoved
            AddHandler host.LocationChanged, AddressOf HostMoved
            AddHandler host.SizeChanged, AddressOf HostMoved
            AddHandler host.VisibleChanged, AddressOf HostMoved
            AddHandler host.Enter, AddressOf HostEnter
            AddHandler host.Leave, AddressOf HostLeave
        End Sub

        ''' <summary>The label that shows the caption; a Label set here is used instead of a new one.</summary>
        Friend Property Label As Object
            Get
                Return _label
            End Get
            Set(ByVal value As Object)
                _label = TryCast(value, Label)
                Update()
            End Set
        End Property

        Friend Property HasLabel As Boolean
            Get
                Return _hasLabel
            End Get
            Set(ByVal value As Boolean)
                _hasLabel = value
                Update()
            End Set
        End Property

        Friend Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Update()
            End Set
        End Property

        Friend Property Position As TELTANORCaptionlabelPosition
            Get
                Return _position
            End Get
            Set(ByVal value As TELTANORCaptionlabelPosition)
                _position = value
                Update()
            End Set
        End Property

        Friend Property Padding As Integer
            Get
                Return _padding
            End Get
            Set(ByVal value As Integer)
                _padding = value
                Update()
            End Set
        End Property

        Friend Property AutoSize As Boolean
            Get
                Return _autoSize
            End Get
            Set(ByVal value As Boolean)
                _autoSize = value
                Update()
            End Set
        End Property

        Private Shared Function PlacementOf(ByVal position As TELTANORCaptionlabelPosition) As Placement
            Select Case position
                Case TELTANORCaptionlabelPosition.TopLeft, TELTANORCaptionlabelPosition.qCapLblTopLeft,
                     TELTANORCaptionlabelPosition.North, TELTANORCaptionlabelPosition.Top,
                     TELTANORCaptionlabelPosition.LeftTopJustified, TELTANORCaptionlabelPosition.eTopLeft,
                     TELTANORCaptionlabelPosition.TopLeftFromControl, TELTANORCaptionlabelPosition.UpperLeft,
                     TELTANORCaptionlabelPosition.TopLeftCorner, TELTANORCaptionlabelPosition.qCaptionlabelTopLeft
                    Return Placement.Above
                Case TELTANORCaptionlabelPosition.South, TELTANORCaptionlabelPosition.BelowLeft
                    Return Placement.Below
                Case TELTANORCaptionlabelPosition.teltanorEast
                    Return Placement.RightOf
                Case TELTANORCaptionlabelPosition.None, TELTANORCaptionlabelPosition.NoLabel,
                     TELTANORCaptionlabelPosition.qsNoCaption
                    Return Placement.NoCaption
                Case Else
                    Return Placement.LeftOf
            End Select
        End Function

        Private Sub HostMoved(ByVal sender As Object, ByVal e As EventArgs)
            Update()
        End Sub

        ''' <summary>Shows, places or hides the label after any change of the caption or the control.</summary>
        Friend Sub Update()
            Dim where As Placement = PlacementOf(_position)
            If Not _hasLabel OrElse _text = "" OrElse _host.Parent Is Nothing OrElse where = Placement.NoCaption Then
                If _label IsNot Nothing Then _label.Visible = False
                Return
            End If
            If _label Is Nothing Then
                _label = New Label()
                _label.Name = _host.Name & "Caption"
            End If
            If _label.Parent IsNot _host.Parent Then _host.Parent.Controls.Add(_label)
            _label.Text = _text
            _label.AutoSize = _autoSize
            If Not _autoSize Then _label.Size = _label.PreferredSize
            Select Case where
                Case Placement.LeftOf
                    _label.Location = New Point(_host.Left - _padding - _label.Width, _host.Top + (_host.Height - _label.Height) \ 2)
                Case Placement.RightOf
                    _label.Location = New Point(_host.Right + _padding, _host.Top + (_host.Height - _label.Height) \ 2)
                Case Placement.Above
                    _label.Location = New Point(_host.Left, _host.Top - _padding - _label.Height)
                Case Placement.Below
                    _label.Location = New Point(_host.Left, _host.Bottom + _padding)
            End Select
            _label.Visible = _host.Visible
        End Sub

        Private Sub HostEnter(ByVal sender As Object, ByVal e As EventArgs)
            If HighlightOnFocus AndAlso _label IsNot Nothing AndAlso Not _highlighted Then
                _normalForeColor = _label.ForeColor
                _label.ForeColor = Color.Blue
                _highlighted = True
            End If
        End Sub

        Private Sub HostLeave(ByVal sender As Object, ByVal e As EventArgs)
            If _highlighted Then
                _label.ForeColor = _normalForeColor
                _highlighted = False
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The back colour of an input control: BackColorOnFocus while it has the focus (when
    ''' ChangeBackColorOnFocus is set), BackColorOnUnEditable while it is not editable, else the colour
    ''' it was given.
    ''' </summary>
    Friend Class EditLook
        Private ReadOnly _host As Control
        Private _editable As Boolean = True
        Private _focused As Boolean
        Private _normalBackColor As Color
        Private _overridden As Boolean
        Private _backColorOnFocus As Color = Color.FromArgb(240, 248, 255)
        Private _backColorOnUnEditable As Color = Color.FromArgb(255, 250, 205)
        Private _changeOnFocus As Boolean

        Friend Sub New(ByVal host As Control)
            _host = host
            AddHandler host.Enter, AddressOf HostEnter
            AddHandler host.Leave, AddressOf HostLeave
        End Sub

        Friend Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                Apply()
            End Set
        End Property

        Friend Property BackColorOnFocus As Color
            Get
                Return _backColorOnFocus
            End Get
            Set(ByVal value As Color)
                _backColorOnFocus = value
                Apply()
            End Set
        End Property

        Friend Property BackColorOnUnEditable As Color
            Get
                Return _backColorOnUnEditable
            End Get
            Set(ByVal value As Color)
                _backColorOnUnEditable = value
                Apply()
            End Set
        End Property

        Friend Property ChangeOnFocus As Boolean
            Get
                Return _changeOnFocus
            End Get
            Set(ByVal value As Boolean)
                _changeOnFocus = value
                Apply()
            End Set
        End Property

        Private Sub HostEnter(ByVal sender As Object, ByVal e As EventArgs)
            _focused = True
            Apply()
        End Sub

        Private Sub HostLeave(ByVal sender As Object, ByVal e As EventArgs)
            _focused = False
            Apply()
        End Sub

        Private Sub Apply()
            Dim wanted As Color
            If Not _editable Then
                wanted = _backColorOnUnEditable
            ElseIf _focused AndAlso _changeOnFocus Then
                wanted = _backColorOnFocus
            ElseIf _overridden Then
                _host.BackColor = _normalBackColor
                _overridden = False
                Return
            Else
                Return
            End If
            If Not _overridden Then
                _normalBackColor = _host.BackColor
                _overridden = True
            End If
            _host.BackColor = wanted
        End Sub
    End Class

End Namespace

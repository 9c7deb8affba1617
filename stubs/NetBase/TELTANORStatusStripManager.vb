' Stand-in for the maker's framework library: the manager of a form's status strips. It adds real
' StatusStrips to the form: an upper strip under the form's tool strips (user, district, year, date and
' the user-security string) and a lower strip at the bottom with the message label and, when asked for,
' a ToolStripProgressBar (hidden until the form shows it).
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORStatusStripManager

        Private Const MESSAGE_LABEL_NAME As String = "tslStatusMessage"

        Private ReadOnly _Form As Form
        Private _MessageLabel As ToolStripStatusLabel
        Private _UsersecLabel As ToolStripStatusLabel

        Public Property UpperStatusStrip As StatusStrip
        Public Property ProgressbarPanel As ToolStripProgressBar

        Public Sub New(ByVal frm As Form)
            _Form = frm
        End Sub

        ''' <summary>
        ''' Adds the strips: upperStrip / lowerStrip the two strips, messagePanel the message label of the lower
        ''' strip, progressBar its progress bar, showUser / showDistrict / showYear / showDate those labels of
        ''' the upper strip. a5 and the two modes change nothing in the stand-in.
        ''' </summary>
        Public Sub SetUpStatusStrips(ByVal upperStrip As Boolean, ByVal lowerStrip As Boolean, ByVal messagePanel As Boolean, ByVal progressBar As Boolean, ByVal a5 As Boolean,
                                     ByVal showUser As Boolean, ByVal showDistrict As Boolean, ByVal showYear As Boolean, ByVal showDate As Boolean,
                                     ByVal stripMode As TELTANORStatusStripMode, ByVal formMode As DATA_FORM_MODE)
            If upperStrip Then
                UpperStatusStrip = New StatusStrip With {.Name = "ssUpperStatus", .Dock = DockStyle.Top, .SizingGrip = False}
                If showUser Then UpperStatusStrip.Items.Add(New ToolStripStatusLabel("User: " & TELTANORClass.UserName))
                If showDistrict Then UpperStatusStrip.Items.Add(New ToolStripStatusLabel("Dist: " & TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName.Trim))
                If showYear Then UpperStatusStrip.Items.Add(New ToolStripStatusLabel("Yr: " & TELTANORClass.UserYear))
                If showDate Then UpperStatusStrip.Items.Add(New ToolStripStatusLabel(Today.ToShortDateString))
                _UsersecLabel = New ToolStripStatusLabel With {.Spring = True, .TextAlign = ContentAlignment.MiddleRight}
                UpperStatusStrip.Items.Add(_UsersecLabel)
                _Form.Controls.Add(UpperStatusStrip)
                ' Front of the z-order: docked last, so it sits under the form's own top-docked strips.
                _Form.Controls.SetChildIndex(UpperStatusStrip, 0)
            End If
            If lowerStrip Then
                Dim strip As New StatusStrip With {.Name = "ssLowerStatus", .Dock = DockStyle.Bottom}
                If messagePanel Then
                    _MessageLabel = New ToolStripStatusLabel With {.Name = MESSAGE_LABEL_NAME, .Spring = True, .TextAlign = ContentAlignment.MiddleLeft}
                    strip.Items.Add(_MessageLabel)
                End If
                If progressBar Then
                    ProgressbarPanel = New ToolStripProgressBar With {.Name = "tspProgress", .Minimum = 0, .Maximum = 100, .Visible = False}
                    strip.Items.Add(ProgressbarPanel)
                End If
                _Form.Controls.Add(strip)
            End If
        End Sub

        ''' <summary>Shows the message in the message label of the lower strip.</summary>
        Public Sub setStatusMessage(ByVal msg As String)
            If _MessageLabel IsNot Nothing Then _MessageLabel.Text = msg
        End Sub

        ''' <summary>Shows the message in the message label of the form's lower status strip.</summary>
        Public Shared Sub setStatusMessage(ByVal frm As Form, ByVal msg As String)
            For Each strip As StatusStrip In frm.Controls.OfType(Of StatusStrip)()
                Dim found As ToolStripItem() = strip.Items.Find(MESSAGE_LABEL_NAME, False)
                If found.Length > 0 Then found(0).Text = msg
            Next
        End Sub

        ''' <summary>Shows the user-security string in the upper strip.</summary>
        Public Sub setUsersecString(ByVal usersec As String)
            If _UsersecLabel IsNot Nothing Then _UsersecLabel.Text = usersec
        End Sub

    End Class

End Namespace

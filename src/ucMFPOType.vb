''' <summary>
''' Up to ten PO type codes, typed in or chosen through frmMFSelect's PO type list. The dialog reads
''' and writes qtbCode1 to qtbCode10 directly, so the boxes must keep those names and stay direct
''' children of this control.
''' </summary>
Public Class ucMFPOType

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ClearField()

    End Sub

    ''' <summary>
    ''' The number of code boxes shown and returned, 1 to 10; other values store 10.
    ''' </summary>
    <System.ComponentModel.DefaultValue(10)>
    <System.ComponentModel.Category("Custom")>
    <System.ComponentModel.Browsable(True)>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            If value <= 0 OrElse value > 10 Then _Count = 10
            ' Boxes 1 to _Count are shown and the rest are hidden.
            For i As Integer = 1 To 10
                Dim name As String = "qtbCode" + i.ToString()
                If Me.Controls.ContainsKey(name) Then
                    Me.Controls.Item(name).Visible = (i <= _Count)
                End If
            Next
        End Set
    End Property
    Private _Count As Integer = 10

    Public Sub ClearField()
        On Error Resume Next
        For i As Integer = 1 To 10
            Dim name As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                tb.Clear()
            End If
        Next
    End Sub

    Public Sub SetValues(values() As String)
        ' Clearing first means boxes beyond values.Length end up empty. Entries past the tenth are
        ' ignored.
        ClearField()
        If values Is Nothing Then Exit Sub
        Try
            For i As Integer = 1 To values.Length
                Dim name As String = "qtbCode" + i.ToString
                If Me.Controls.ContainsKey(name) Then
                    Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                    tb = Me.Controls.Item(name)
                    tb.Text = Trim(values(i - 1))
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' One entry per box up to Count, each fitted to the box's MaxLength (2) with spaces.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim vals(Count - 1) As String
        For i As Integer = 1 To Count
            Dim name As String = "qtbCode" + i.ToString()
            If Me.Controls.ContainsKey(name) Then
                Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
                tb = Me.Controls.Item(name)
                vals(i - 1) = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tb.Text, tb.MaxLength, " "c, padvalues)
            End If
        Next
        Return vals
    End Function

    ''' <summary>
    ''' Selecting all on entry lets typing replace the existing code.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter,
        qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox
        tb = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If tb Is Nothing Then Exit Sub
        tb.SelectAll()
    End Sub

    Private Sub ucMFPOType_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.btnPOTypeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap()
            Me.btnPOTypeSelections.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The dialog lists the PO types of the user's district, preselects the codes in the boxes,
    ''' and on Return writes the chosen codes back into qtbCode1 to qtbCode10.
    ''' </summary>
    Private Sub btnPOTypeSelections_Click(sender As System.Object, e As System.EventArgs) Handles btnPOTypeSelections.Click
        Try
            ' The casing of both arguments must match frmMFSelect's case labels exactly.
            Dim selectorForm As New frmMFSelect("user control", "PO Type", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
            selectorForm._frmReport = frmReport
            selectorForm._UCPOType = Me
            selectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub

End Class

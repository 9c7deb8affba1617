' Hosts up to ten two-digit code boxes (qtbCode1 to qtbCode10) and checks their entries against a
' fixed in-memory table of allowed codes. Count decides how many boxes are shown and shrinks the
' control to the last visible box. Callers move values in and out either as a string array or as
' one concatenated string, two characters per box. A button opens a frmMFSelect picker over the
' same table. Its SetupData and ReturnData events carry box contents out to the picker and back
' into the boxes.
Imports System.ComponentModel
Imports System.Text
Imports QSSSystem
Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase


Public Class ucMFBankCodes
    Private WithEvents _SelectorForm As frmMFSelect
    ''' <summary>
    ''' Matches the DefaultValue(10) attribute on Count, so all ten boxes start visible.
    ''' </summary>
    Private _Count As Integer = 10

    ''' <summary>
    ''' Allowed-code table, filled once in the constructor. ValidateData looks codes up here, and
    ''' the selector form is given this same instance.
    ''' </summary>
    Dim _currDataTable As New DataTable("_currDataTable")


    Public Sub New()

        'This call is required by the designer.
        InitializeComponent()
        ' Fills the table before anything can validate against it.
        BuildDatatable
        On Error Resume Next

        ClearField()
    End Sub

    ''' <summary>
    ''' Adds two string columns and 35 rows (00, 22, 23, 32, 33, then 70 through 99), with
    ''' Description equal to Value. A second call would throw on the duplicate column names. The
    ''' return value is always an empty string.
    ''' </summary>
    Private Function BuildDatatable() As String

        With _currDataTable
            Dim row As DataRow


            .Columns.Add("Value")
            .Columns.Add("Description")

            row = .NewRow
            row("Value") = "00"
            row("Description") = "00"
            .Rows.Add(row)
            row = .NewRow
            row("Value") = "22"
            row("Description") = "22"
            .Rows.Add(row)
            row = .NewRow
            row("Value") = "23"
            row("Description") = "23"
            .Rows.Add(row)
            row = .NewRow
            row("Value") = "32"
            row("Description") = "32"
            .Rows.Add(row)
            row = .NewRow
            row("Value") = "33"
            row("Description") = "33"
            .Rows.Add(row)

            ' Every number in these loops is at least 70, so ToString already yields two digits
            ' with no padding needed.
            For i As Integer = 70 To 79
                row = .NewRow
                row("Value") = i.ToString
                row("Description") = i.ToString
                .Rows.Add(row)
            Next i

            For i As Integer = 80 To 89
                row = .NewRow
                row("Value") = i.ToString
                row("Description") = i.ToString
                .Rows.Add(row)
            Next i

            For i As Integer = 90 To 99
                row = .NewRow
                row("Value") = i.ToString
                row("Description") = i.ToString
                .Rows.Add(row)
            Next i
        End With


        Return ""


    End Function


    ''' <summary>
    ''' Setting Count shows boxes 1 to Count, hides the rest and narrows the control. For example,
    ''' Count = 3 sets Width to qtbCode3's right edge plus one pixel and hides boxes 4 to 10. A
    ''' value outside 1 to 10 stores 10 and leaves Width unchanged.
    ''' </summary>
    <Browsable(True), Category("Custom"), DefaultValue(10)> _
   Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value


            Select Case value
                Case 1
                    Me.Width = qtbCode1.Left + qtbCode1.Width + 1
                Case 2
                    Me.Width = qtbCode2.Left + qtbCode2.Width + 1
                Case 3
                    Me.Width = qtbCode3.Left + qtbCode3.Width + 1
                Case 4
                    Me.Width = qtbCode4.Left + qtbCode4.Width + 1
                Case 5
                    Me.Width = qtbCode5.Left + qtbCode5.Width + 1
                Case 6
                    Me.Width = qtbCode6.Left + qtbCode6.Width + 1
                Case 7
                    Me.Width = qtbCode7.Left + qtbCode7.Width + 1
                Case 8
                    Me.Width = qtbCode8.Left + qtbCode8.Width + 1
                Case 9
                    Me.Width = qtbCode9.Left + qtbCode9.Width + 1
                Case 10
                    Me.Width = qtbCode10.Left + qtbCode10.Width + 1
                Case Else
                    _Count = 10
            End Select

            On Error Resume Next
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            For i As Integer = 1 To _Count

                ' Boxes are found by control Name among this control's direct children, so
                ' renaming a box or moving it into a container breaks every lookup in this class.
                Dim name As String = "qtbCode" + i.ToString
                If (Me.Controls.ContainsKey(name)) Then

                    Dim co As QSSTextBox = Me.Controls(name)
                    co.Visible = True
                End If
            Next

            ' With ten boxes there is nothing left to hide.
            If _Count = 10 Then
                Exit Property
            End If

            For i As Integer = _Count + 1 To 10
                Dim name As String = "qtbCode" + i.ToString
                If (Me.Controls.ContainsKey(name)) Then

                    Dim co As QSSTextBox = Me.Controls(name)
                    co.Visible = False
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Clears all ten boxes, including ones hidden by Count, so later writes start from empty.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next

        Dim s(Count - 1) As String

        For i As Integer = 1 To 10

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                co.Clear()

            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes values(0) into box 1, values(1) into box 2, and so on, after clearing everything.
    ''' Entries past the tenth have no box and are skipped. Entries beyond Count go into hidden
    ''' boxes. Nothing passed leaves all boxes empty.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        ClearField()
        If values Is Nothing Then
            Exit Sub
        End If
        Try
            For c As Integer = 1 To values.Length

                Dim name As String = "qtbCode" + c.ToString
                If (Me.Controls.ContainsKey(name)) Then
                    Dim co As QSSTextBox = Me.Controls(name)
                    Dim value As String = values(c - 1)

                    co.Text = value
                    FormatNumericTextBox(co)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Returns an array of exactly Count elements, each taken from FormatNumericTextBox's result
    ''' for the matching visible box.
    ''' </summary>
    Public Function GetValues(Optional padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim result(Count - 1) As String

        For i As Integer = 1 To Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                result(i - 1) = FormatNumericTextBox(co)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Concatenates the visible boxes' formatted contents in box order with no separator, which is
    ''' the shape SetValuesString reads back.
    ''' </summary>
    Public Function GetValuesString(Optional padvalues As Boolean = True) As String

        Dim sb As New StringBuilder
        On Error Resume Next

        For i As Integer = 1 To Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                sb.Append(FormatNumericTextBox(co))
            End If
        Next

        Return sb.ToString
    End Function

    ''' <summary>
    ''' Box i takes characters 2i-1 and 2i of the string. With Count = 3 and "227590", the boxes get
    ''' "22", "75" and "90". A shorter string leaves the later boxes empty. Unlike SetValues, it
    ''' neither clears hidden boxes nor formats. It always returns an empty string.
    ''' </summary>
    Public Function SetValuesString(strvalues As String) As String
        Dim sb As New StringBuilder

        On Error Resume Next

        For i As Integer = 1 To Me.Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                co.Text = Mid(strvalues, i * 2 - 1, 2)
            End If
        Next

        Return ""


    End Function


    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbCode1.KeyPress, qtbCode2.KeyPress, qtbCode3.KeyPress, qtbCode4.KeyPress, qtbCode5.KeyPress, qtbCode6.KeyPress, qtbCode7.KeyPress, qtbCode8.KeyPress, qtbCode9.KeyPress, qtbCode10.KeyPress
        ' Rejects every character outside '0' to '9'. Backspace is re-allowed afterwards, so the
        ' order of these two checks matters.
        If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        End If
    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter, qtbCode6.Enter, qtbCode7.Enter, qtbCode8.Enter, qtbCode9.Enter, qtbCode10.Enter
        Dim ct As QSSTextBox = TryCast(sender, QSSTextBox)
        If ct IsNot Nothing Then
            ' Selecting the whole entry on focus lets a typed code replace the old one.
            ct.SelectAll()
        End If
        Exit Sub
    End Sub



    ''' <summary>
    ''' The picker's selection fills boxes from box 1 in order. Boxes past the returned array keep
    ''' their previous contents.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next

        If s Is Nothing Then Exit Sub
        For i As Integer = 0 To s.Length - 1

            Dim name As String = "qtbCode" + (i + 1).ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                co.Text = s(i)
                FormatNumericTextBox(co)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resizes the picker's ByRef array to Count and fills it with the formatted visible values, so
    ''' the picker opens showing the current entries.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next

        ReDim s(Count - 1)
        itemCount = Count
        For i As Integer = 1 To Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                s(i - 1) = FormatNumericTextBox(co)
            End If
        Next

    End Sub

    Private Sub ucPayCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            btnPayCodeSelections.Image = QSSNetBase.QSSGlobal.GetQSSIcon("icoPROPS16").ToBitmap
            btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Returns False at the first visible, non-empty box whose formatted text is not a Value in the
    ''' table. For example, "75" passes and "45" fails. Empty boxes are skipped, so all-empty input
    ''' returns True.
    ''' </summary>
    Public Function ValidateData() As Boolean
        On Error Resume Next

        For i As Integer = 1 To Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                If (co.Text Is Nothing) OrElse (co.Text = "") Then
                  Continue For
                End If
                FormatNumericTextBox(co)
                ' Doubling single quotes keeps the text a valid literal inside the
                ' DataTable.Select filter expression.
                Dim whereClause As String = "Value = '" & co.Text.Replace("'", "''") & "'"
                Dim rows() As DataRow = _currDataTable.Select(whereClause)
                If rows.Length = 0 Then
                    Return False
                End If
            End If
        Next

        Return True


    End Function

    ''' <summary>
    ''' Has an event-handler signature but no Handles clause; the selector button calls it directly
    ''' to normalize the visible boxes.
    ''' </summary>
    Private Sub FormatNumericTextBoxes(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        For i As Integer = 1 To Count

            Dim name As String = "qtbCode" + i.ToString
            If (Me.Controls.ContainsKey(name)) Then
                Dim co As QSSTextBox = Me.Controls(name)
                FormatNumericTextBox(co)

            End If
        Next
    End Sub

    ''' <summary>
    ''' Reformats a box as soon as it passes validation, so stored text is normalized before any
    ''' getter reads it.
    ''' </summary>
    Private Sub qtbCode1_Validated(sender As Object, e As EventArgs) Handles qtbCode1.Validated, qtbCode2.Validated, qtbCode3.Validated, qtbCode4.Validated, qtbCode5.Validated, qtbCode6.Validated, qtbCode7.Validated, qtbCode8.Validated, qtbCode9.Validated, qtbCode10.Validated
        On Error Resume Next
        Dim ct As QSSTextBox = DirectCast(sender, QSSTextBox)
        FormatNumericTextBox(ct)

    End Sub

    ''' <summary>
    ''' Formats the boxes first, then opens a non-modal picker bound to the allowed-code table,
    ''' using Value as the code column and Description for every description lookup. Show returns
    ''' immediately, and results arrive later through ReturnData.
    ''' </summary>
    Private Sub btnPayCodeSelections_Click(sender As Object, e As EventArgs) Handles btnPayCodeSelections.Click

        Try
            FormatNumericTextBoxes(sender, e)
            Dim selectorForm As New frmMFSelect("user control", "bank code", "")
            selectorForm._frmReport = frmReport
            selectorForm._UCBankCodes = Me
            selectorForm.CurrDataTable = Me._currDataTable
            selectorForm.CodeColumnName = "Value"
            selectorForm.DescColumnName = "Description"
            selectorForm.DescByCodeColumnName = "Description"
            selectorForm.DescByNameColumnName = "Description"
            selectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class

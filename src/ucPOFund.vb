' Holds five code text boxes and moves their values in and out either as an array or as one
' fixed-width string of five 8-character slots. Both setters call ClearField first, so any code
' not supplied ends up blank instead of keeping an older value. GetValuesAsString and
' SetValuesFromString use the same 8-character width and the same order, box 1 to box 5. On load
' the lookup button is hidden and the caption label is sized to end just before the first box.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Imports TELTANORSystem

Imports TELTANORSystem.GUI.Controls
Public Class ucPOFund
    Private Sub TextBox_Enter(sender As Object, e As EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter,
        qtbCode5.Enter

        Try
            ' Selecting the whole text on entry lets a typed code replace the old one; a sender
            ' that is not a TELTANORTextBox fails the cast and the error is ignored.
            CType(sender, TELTANORTextBox).SelectAll()
        Catch ex As Exception

        End Try


    End Sub

    Public Function GetValues() As String()
        Return {qtbCode1.Text, qtbCode2.Text, qtbCode3.Text, qtbCode4.Text, qtbCode5.Text}
    End Function
    Public Sub SetValues(ByVal values() As String)
        ClearField()
        If values IsNot Nothing Then
            ' Each index is checked against the upper bound, so an empty array (bound -1) sets
            ' nothing and entries past index 4 are dropped.
            If values.GetUpperBound(0) >= 0 Then qtbCode1.Text = values(0)
            If values.GetUpperBound(0) >= 1 Then qtbCode2.Text = values(1)
            If values.GetUpperBound(0) >= 2 Then qtbCode3.Text = values(2)
            If values.GetUpperBound(0) >= 3 Then qtbCode4.Text = values(3)
            If values.GetUpperBound(0) >= 4 Then qtbCode5.Text = values(4)
        End If
    End Sub
    Public Function GetValuesAsString() As String

        Dim codeLen As Integer = 8
        Dim strBuilder As New System.Text.StringBuilder(40)
        strBuilder.Append(GetFixedLengthString(Trim(qtbCode1.Text), codeLen, " "c, True))
        strBuilder.Append(GetFixedLengthString(Trim(qtbCode2.Text), codeLen, " "c, True))
        strBuilder.Append(GetFixedLengthString(Trim(qtbCode3.Text), codeLen, " "c, True))
        strBuilder.Append(GetFixedLengthString(Trim(qtbCode4.Text), codeLen, " "c, True))
        strBuilder.Append(GetFixedLengthString(Trim(qtbCode5.Text), codeLen, " "c, True))

        Return strBuilder.ToString


    End Function
    Public Sub SetValuesFromString(ByVal values As String)
        ClearField()
        If values Is Nothing OrElse Trim(values) = "" Then Exit Sub

        Dim codeLen As Integer = 8
        ' Padding to 40 keeps every Mid read full length; "AB" becomes "AB" plus 38 spaces, giving
        ' code 1 "AB" and four empty codes.
        values = values.PadRight(codeLen * 5)
        ' Mid is 1-based, so the slots start at 1, 9, 17, 25 and 33.
        Dim pos As Integer = 1

        qtbCode1.Text = Trim(Mid(values, pos, codeLen))
        pos += codeLen
        qtbCode2.Text = Trim(Mid(values, pos, codeLen))

        pos += codeLen
        qtbCode3.Text = Trim(Mid(values, pos, codeLen))

        pos += codeLen
        qtbCode4.Text = Trim(Mid(values, pos, codeLen))
        pos += codeLen
        qtbCode5.Text = Trim(Mid(values, pos, codeLen))

    End Sub
    Public Sub ClearField()
        qtbCode1.Clear()
        qtbCode2.Clear()
        qtbCode3.Clear()
        qtbCode4.Clear()
        qtbCode5.Clear()


    End Sub

    Private Sub ucPOFund_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            btnLookup.Visible = False

            ' Leaves a 3-pixel gap between the label's right edge and the first box.
            TeltanorLabel1.Width = qtbCode1.Left - 3 - TeltanorLabel1.Left

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLookup_Click(sender As Object, e As EventArgs) Handles btnLookup.Click

    End Sub
End Class

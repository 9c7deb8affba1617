' Shows a row of code text boxes named qtbCode1 to qtbCode20, with Count setting how many are
' visible and how wide and tall the control is. Values go in and out box by box, or as one
' fixed-width string in which each box owns a slice. ClearField, GetValuesString and
' SetValuesString walk boxes 1 to Count by name, so Count must be set before they are used.
' GetValues, SetValues, GetValuesAsString and SetValuesFromString always use the first five boxes.
Option Strict Off
Option Explicit On

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures


Public Class ucVendorCategory

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub

  Private WithEvents _SelectorForm As frmMFSelect

  ''' <summary>
  ''' Starts at 5 to match the designer's DefaultValue, so the Count-driven methods use five boxes
  ''' until Count is set.
  ''' </summary>
  Private _Count As Integer = 5

  <System.ComponentModel.Browsable(True)>
  <System.ComponentModel.DefaultValue(5)>
  <System.ComponentModel.Category("Custom")>
  Public Property Count As Integer
    Get
      Return _Count
    End Get
    Set(value As Integer)
      ' Width ends one pixel past the right edge of the last shown box; 20 keeps the width of ten
      ' boxes and doubles the height to 52.
      _Count = value
      Me.Height = 26
      Select Case value
        Case 1
          Me.Width = Me.qtbCode1.Left + Me.qtbCode1.Width + 1
        Case 2
          Me.Width = Me.qtbCode2.Left + Me.qtbCode2.Width + 1
        Case 3
          Me.Width = Me.qtbCode3.Left + Me.qtbCode3.Width + 1
        Case 4
          Me.Width = Me.qtbCode4.Left + Me.qtbCode4.Width + 1
        Case 5
          Me.Width = Me.qtbCode5.Left + Me.qtbCode5.Width + 1
        Case 6
          Me.Width = Me.qtbCode6.Left + Me.qtbCode6.Width + 1
        Case 7
          Me.Width = Me.qtbCode7.Left + Me.qtbCode7.Width + 1
        Case 8
          Me.Width = Me.qtbCode8.Left + Me.qtbCode8.Width + 1
        Case 9
          Me.Width = Me.qtbCode9.Left + Me.qtbCode9.Width + 1
        Case 10
          Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
        Case 20
          Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
          Me.Height = 52 '2*26
        ' Any other value leaves the width unchanged. For example, 15 ends with _Count 10, while 0
        ' or 25 become 10 here and then 20 on the check below.
        Case Else
          _Count = 10
      End Select
      On Error Resume Next
      If value <= 0 OrElse value > 20 Then _Count = 20
      ' Boxes 1 to _Count are shown and the rest up to 20 are hidden, found by name, so any name
      ' missing from Controls is skipped.
      For i As Integer = 1 To _Count
        Dim tbName = $"qtbCode{i.ToString}"
        If Me.Controls.ContainsKey(tbName) Then
          Dim qtbc As TELTANORTextBox = CType(Me.Controls.Item(tbName), TELTANORTextBox)
          qtbc.Visible = True
        End If
      Next
      ' With all 20 shown there is nothing left to hide.
      If _Count = 20 Then Exit Property
      For i As Integer = _Count + 1 To 20
        Dim tbName = $"qtbCode{i.ToString}"
        If Me.Controls.ContainsKey(tbName) Then
          Dim qtbc As TELTANORTextBox = CType(Me.Controls.Item(tbName), TELTANORTextBox)
          qtbc.Visible = False
        End If
      Next
    End Set
  End Property

  ''' <summary>
  ''' Only the first five boxes select all their text on entry, so typing replaces the old code.
  ''' </summary>
  Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter
    Try
      CType(sender, TELTANORTextBox).SelectAll()
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Ignores Count and always returns five entries.
  ''' </summary>
  Public Function GetValues() As String()
    Return {qtbCode1.Text, qtbCode2.Text, qtbCode3.Text, qtbCode4.Text, qtbCode5.Text}
  End Function

  ''' <summary>
  ''' Boxes 1 to Count are joined in order; with padvalues False the parts are not padded, so box
  ''' boundaries cannot be recovered.
  ''' </summary>
  Public Function GetValuesString(Optional padvalues As Boolean = True) As String
    Dim sb As New Text.StringBuilder
    On Error Resume Next
    For i As Integer = 1 To Me.Count
      Dim tbName = $"qtbCode{i.ToString}"
      If Me.Controls.ContainsKey(tbName) Then
        Dim qtb As TELTANORTextBox = CType(Me.Controls.Item(tbName), TELTANORTextBox)
        ' With padvalues, each box is padded to its MaxLength of 4. For example, Count 2 with "AB" and "CDEF"
        ' gives "AB  CDEF".
        sb.Append(If(padvalues, qtb.Text.PadRight(qtb.MaxLength, " "c), qtb.Text))
      End If
    Next
    Return sb.ToString
  End Function

  ''' <summary>
  ''' Reverses the padded GetValuesString: box i takes the MaxLength-wide slice starting at (i - 1)
  ''' * MaxLength + 1, so with MaxLength 4, box 3 reads characters 9 to 12. Slices past the end come
  ''' back empty, and the return value is always empty.
  ''' </summary>
  Public Function SetValuesString(strvalues As String) As String
    Dim sb As New Text.StringBuilder
    On Error Resume Next
    For i As Integer = 1 To Me.Count
      Dim tbName = $"qtbCode{i.ToString}"
      If Me.Controls.ContainsKey(tbName) Then
        Dim qtb As TELTANORTextBox = CType(Me.Controls.Item(tbName), TELTANORTextBox)
        qtb.Text = Mid$(strvalues, (i - 1) * qtb.MaxLength + 1, qtb.MaxLength)
      End If
    Next
    Return ""
  End Function

  ''' <summary>
  ''' Clears first, so a null or short array leaves the later boxes empty; elements after the fifth
  ''' are ignored.
  ''' </summary>
  Public Sub SetValues(values() As String)
    ClearField()
    If values Is Nothing Then Exit Sub
    If values.GetUpperBound(0) >= 0 Then qtbCode1.Text = values(0)
    If values.GetUpperBound(0) >= 1 Then qtbCode2.Text = values(1)
    If values.GetUpperBound(0) >= 2 Then qtbCode3.Text = values(2)
    If values.GetUpperBound(0) >= 3 Then qtbCode4.Text = values(3)
    If values.GetUpperBound(0) >= 4 Then qtbCode5.Text = values(4)
  End Sub

  ''' <summary>
  ''' Each of the first five boxes is trimmed and passed to GetFixedLengthString with length 4 and a
  ''' space.
  ''' </summary>
  Public Function GetValuesAsString() As String
    Const len As Integer = 4
    Dim sb As New Text.StringBuilder(40)
    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(qtbCode1.Text), len, " "c, True))
    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(qtbCode2.Text), len, " "c, True))
    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(qtbCode3.Text), len, " "c, True))
    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(qtbCode4.Text), len, " "c, True))
    sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(Trim(qtbCode5.Text), len, " "c, True))
    Return sb.ToString
  End Function

  Public Sub SetValuesFromString(values As String)
    ClearField()
    If values Is Nothing OrElse Trim(values) = "" Then Exit Sub
    Const len As Integer = 4
    ' Padding to 20 keeps every slice in range; for example, "AB  CD" puts "AB" and "CD" in boxes
    ' 1 and 2 and leaves the other three empty.
    values = values.PadRight(len * 5)
    Dim start As Integer = 1
    qtbCode1.Text = Trim(Mid$(values, start, len))
    start += len
    qtbCode2.Text = Trim(Mid$(values, start, len))
    start += len
    qtbCode3.Text = Trim(Mid$(values, start, len))
    start += len
    qtbCode4.Text = Trim(Mid$(values, start, len))
    start += len
    qtbCode5.Text = Trim(Mid$(values, start, len))
  End Sub


  ''' <summary>
  ''' Clears only boxes 1 to Count, so boxes beyond it keep their text.
  ''' </summary>
  Public Sub ClearField()
    For i As Integer = 1 To Count
      Dim tbName = "qtbCode" & i.ToString
      If Me.Controls.ContainsKey(tbName) Then
        CType(Me.Controls.Item(tbName), TELTANORTextBox).Clear()
      End If
    Next
  End Sub

  Private Sub ucVendorCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try
      btnLookup.Visible = False
      ' Stretches the label to end 3 pixels left of the first box.
      TeltanorLabel1.Width = Me.qtbCode1.Left - 3 - TeltanorLabel1.Left
    Catch ex As Exception
    End Try
  End Sub


  Private Sub btnLookup_Click(sender As Object, e As EventArgs) Handles btnLookup.Click

  End Sub

End Class

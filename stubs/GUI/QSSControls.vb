' Stand-in for the maker's control library under its older name QSSSystem: each QSS control is the
' TELTANOR control of the same kind (it only derives from it), and the QSS global dialogs hand on to
' the framework's own.
Imports TELTANORSystem.GUI.Controls

Namespace QSSSystem.GUI.Controls

    Public Class QSSTextBox
        Inherits TELTANORTextBox
    End Class

    Public Class QSSLabel
        Inherits TELTANORLabel
    End Class

    Public Class QSSComboBox
        Inherits TELTANORComboBox
    End Class

    Public Class QSSCommandButton
        Inherits TELTANORCommandButton
    End Class

    Public Class QSSDateTimePicker2
        Inherits TELTANORDateTimePicker2
    End Class

End Namespace

Namespace QSSSystem.GUI.GlobalDialogs

    ''' <summary>Prints a picture of a form; hands on to TELTANORFormPrinter.</summary>
    Public Class QSSFormPrinter
        Public Shared Sub PrintForm(ByVal frm As Form, ByVal a2 As Boolean, ByVal a3 As Boolean)
            TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(frm, a2, a3)
        End Sub
    End Class

    ''' <summary>The About box: the program's name, version and copyright.</summary>
    Public Class QSSAbout
        Public Shared Sub LaunchAbout()
            Using box As New Form
                box.Text = "About " & Application.ProductName
                box.FormBorderStyle = FormBorderStyle.FixedDialog
                box.MaximizeBox = False
                box.MinimizeBox = False
                box.ShowInTaskbar = False
                box.StartPosition = FormStartPosition.CenterParent
                box.ClientSize = New Size(320, 130)
                Dim info As New Label
                info.Name = "lblInfo"
                info.Location = New Point(12, 12)
                info.Size = New Size(296, 70)
                Dim asm As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
                Dim copyright As String = ""
                If asm IsNot Nothing Then
                    Dim attrs As Object() = asm.GetCustomAttributes(GetType(Reflection.AssemblyCopyrightAttribute), False)
                    If attrs.Length > 0 Then copyright = DirectCast(attrs(0), Reflection.AssemblyCopyrightAttribute).Copyright
                End If
                info.Text = Application.ProductName & vbCrLf & "Version " & Application.ProductVersion & vbCrLf & copyright
                Dim ok As New Button
                ok.Name = "btnOK"
                ok.Text = "OK"
                ok.DialogResult = DialogResult.OK
                ok.Location = New Point(233, 95)
                box.Controls.Add(info)
                box.Controls.Add(ok)
                box.AcceptButton = ok
                box.CancelButton = ok
                box.ShowDialog()
            End Using
        End Sub
    End Class

End Namespace

Namespace TELTANORSystem

    ''' <summary>
    ''' Stand-in for the framework's instant-print device object. The program only declares one
    ''' (frmAcctCloseResolved) and calls none of its members, so it has none.
    ''' </summary>
    Public Class TELTANORInstaPrint
    End Class

End Namespace

' Lets the user pick the main tree's back colour, fore colour and bold setting, previewing each
' change on a sample tree before anything is saved. Loading copies the current settings from
' modGlobal into private working fields, and the colour buttons and bold check box update those
' fields and redraw the preview. Only OK writes the working values back to modGlobal and asks the
' main form to recolour its tree; Cancel closes and discards them.
Imports System.Windows.Forms.Form

Public Class frmPreferences

    Private _TreeBackColor As Color
    Private _TreeForeColor As Color
    Private _PreviewFont As Font

    Private Sub frmPreferences_Load(sender As Object, e As EventArgs) Handles Me.Load

        SetupColorPrefs()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As System.EventArgs) Handles btnOK.Click
        Try
            ApplyColorPrefs()
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub MainTreeColorButton_Click(sender As Object, e As EventArgs) Handles btnMainTreeForeColor.Click, btnMainTreeBackColor.Click
        ChangeColorHandler(sender, e)
    End Sub

    Private Sub ChangeColorHandler(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim btn As Button
            Dim colorD As ColorDialog
            btn = CType(sender, Button)
            colorD = Me.ColorDialog1
            ' Both colour buttons share this handler, so the button name picks which working
            ' colour seeds the dialog and which one receives the result; a button with any other
            ' name leaves the dialog colour unchanged.
            Select Case btn.Name
                Case "btnMainTreeForeColor"
                    colorD.Color = Me._TreeForeColor
                Case "btnMainTreeBackColor"
                    colorD.Color = Me._TreeBackColor
            End Select

            If colorD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Select Case btn.Name
                    Case "btnMainTreeForeColor"
                        ' An ARGB value of 0 is fully transparent black, so it is replaced with a
                        ' solid default (black for text, white for background) to keep the tree
                        ' readable.
                        If colorD.Color.ToArgb().ToString = "0" Then
                            colorD.Color = Color.Black
                        End If
                        Me._TreeForeColor = colorD.Color
                    Case "btnMainTreeBackColor"
                        If colorD.Color.ToArgb().ToString = "0" Then
                            colorD.Color = Color.White
                        End If
                        Me._TreeBackColor = colorD.Color
                End Select
                Me.ShowMainTreePreview()
            End If
            colorD = Nothing
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ShowMainTreePreview()
        Try
            Me.treeMain.BackColor = Me._TreeBackColor
            Me.treeMain.ForeColor = Me._TreeForeColor
            Me.btnMainTreeBackColor.BackColor = Me._TreeBackColor
            Me.btnMainTreeForeColor.BackColor = Me._TreeForeColor
            ' The old font is disposed only after the tree has been given the new one. On the
            ' first call there is no previous preview font, so the tree's original font is left
            ' alone.
            Dim oldFont As Font = Me._PreviewFont
            If Me.chkMainTreeBold.Checked = True Then
                Me._PreviewFont = New Font(Me.treeMain.Font, FontStyle.Bold)
            Else
                Me._PreviewFont = New Font(Me.treeMain.Font, FontStyle.Regular)
            End If
            Me.treeMain.Font = Me._PreviewFont
            If oldFont IsNot Nothing Then oldFont.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkMainTreeBold_CheckedChanged(sender As Object, e As EventArgs) Handles chkMainTreeBold.CheckedChanged
        Me.ShowMainTreePreview()
    End Sub

    ''' <summary>
    ''' The settings are stored before the Try block, so they persist even if recolouring the main
    ''' form fails.
    ''' </summary>
    Private Sub ApplyColorPrefs()
        modGlobal.SettingsTreeBackColor = Me._TreeBackColor
        modGlobal.SettingsTreeForeColor = Me._TreeForeColor
        modGlobal.SettingsTreeBold = Me.chkMainTreeBold.Checked
        Try
            EntryPoint._frmMain.SetTreeColors()
        Catch ex As Exception
        Finally
            ' Pending window messages, such as the main form's repaint, are processed before the
            ' dialog closes.
            Application.DoEvents()
        End Try
    End Sub

    Private Sub btnDefault_Click(sender As Object, e As EventArgs) Handles btnDefault.Click
        Me._TreeBackColor = Color.White
        Me._TreeForeColor = Color.Black
        ' Setting Checked may already raise CheckedChanged and redraw, so the colours are set
        ' first; the explicit redraw below covers the case where the box was already checked.
        Me.chkMainTreeBold.Checked = True
        Me.ShowMainTreePreview()
    End Sub

    Private Sub SetupColorPrefs()
        Me._TreeBackColor = modGlobal.SettingsTreeBackColor
        Me._TreeForeColor = modGlobal.SettingsTreeForeColor
        Me.chkMainTreeBold.Checked = modGlobal.SettingsTreeBold
        Me.ShowMainTreePreview()
    End Sub

End Class

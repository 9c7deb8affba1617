<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteSel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSites = New System.Windows.Forms.Label()
        Me.clbSites = New System.Windows.Forms.CheckedListBox()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSites
        '
        Me.lblSites.AutoSize = True
        Me.lblSites.Location = New System.Drawing.Point(12, 9)
        Me.lblSites.Name = "lblSites"
        Me.lblSites.Size = New System.Drawing.Size(200, 13)
        Me.lblSites.TabIndex = 3
        Me.lblSites.Text = "Select up to 10 sites:"
        '
        'clbSites
        '
        Me.clbSites.CheckOnClick = True
        Me.clbSites.FormattingEnabled = True
        Me.clbSites.Location = New System.Drawing.Point(12, 28)
        Me.clbSites.Name = "clbSites"
        Me.clbSites.Size = New System.Drawing.Size(300, 289)
        Me.clbSites.TabIndex = 0
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(156, 327)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 24)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(237, 327)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmSiteSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 363)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.clbSites)
        Me.Controls.Add(Me.lblSites)
        Me.AcceptButton = Me.btnReturn
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Site Selection"
        Me.Name = "frmSiteSel"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSites As System.Windows.Forms.Label
    Friend WithEvents clbSites As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class

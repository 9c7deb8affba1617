<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPYUDI
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.SuspendLayout()
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(87, 75)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(116, 13)
        Me.TeltanorLabel22.TabIndex = 335
        Me.TeltanorLabel22.Text = "Agency Document File:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtFileName
        '
        Me.qtxtFileName.AllowNegativeNumbers = False
        Me.qtxtFileName.AssociateLabel = Nothing
        Me.qtxtFileName.AssociateLabelAutoSize = False
        Me.qtxtFileName.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileName.AssociateLabelPadding = 0
        Me.qtxtFileName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFileName.AssociateLabelText = Nothing
        Me.qtxtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileName.ChangeBackColorOnFocus = True
        Me.qtxtFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.qtxtFileName.Editable = True
        Me.qtxtFileName.EnforceLowerCase = False
        Me.qtxtFileName.EnforceNormalCase = False
        Me.qtxtFileName.EnforceUpperCase = False
        Me.qtxtFileName.HasAssociateLabel = False
        Me.qtxtFileName.Location = New System.Drawing.Point(209, 72)
        Me.qtxtFileName.MaxLength = 8
        Me.qtxtFileName.MoneyPrecision = 2
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(143, 20)
        Me.qtxtFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileName.StripTabsFromClipboardText = True
        Me.qtxtFileName.TabIndex = 334
        '
        'ucAPYUDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtFileName)
        Me.Name = "ucAPYUDI"
        Me.Size = New System.Drawing.Size(453, 162)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPY485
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
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPrefix = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(118, 79)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel22.TabIndex = 333
        Me.TeltanorLabel22.Text = "History File Name:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtFileName
        '
        Me.qtxtFileName.AllowNegativeNumbers = False
        Me.qtxtFileName.AssociateLabel = Nothing
        Me.qtxtFileName.AssociateLabelAutoSize = False
        Me.qtxtFileName.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileName.AssociateLabelPadding = 0
        Me.qtxtFileName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.quxLeft
        Me.qtxtFileName.AssociateLabelText = Nothing
        Me.qtxtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileName.ChangeBackColorOnFocus = True
        Me.qtxtFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qtxNormal
        Me.qtxtFileName.Editable = True
        Me.qtxtFileName.EnforceLowerCase = False
        Me.qtxtFileName.EnforceNormalCase = False
        Me.qtxtFileName.EnforceUpperCase = False
        Me.qtxtFileName.HasAssociateLabel = False
        Me.qtxtFileName.Location = New System.Drawing.Point(238, 76)
        Me.qtxtFileName.MaxLength = 8
        Me.qtxtFileName.MoneyPrecision = 2I
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(117, 20)
        Me.qtxtFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileName.StripTabsFromClipboardText = True
        Me.qtxtFileName.TabIndex = 332
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(361, 79)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel1.TabIndex = 334
        Me.TeltanorLabel1.Text = "(yyyymmdd)"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtPrefix
        '
        Me.qtxtPrefix.AllowNegativeNumbers = False
        Me.qtxtPrefix.AssociateLabel = Nothing
        Me.qtxtPrefix.AssociateLabelAutoSize = False
        Me.qtxtPrefix.AssociateLabelHighlightOnFocus = False
        Me.qtxtPrefix.AssociateLabelPadding = 0
        Me.qtxtPrefix.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.quxLeft
        Me.qtxtPrefix.AssociateLabelText = Nothing
        Me.qtxtPrefix.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPrefix.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPrefix.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPrefix.ChangeBackColorOnFocus = True
        Me.qtxtPrefix.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qtxNormal
        Me.qtxtPrefix.Editable = False
        Me.qtxtPrefix.Enabled = False
        Me.qtxtPrefix.EnforceLowerCase = False
        Me.qtxtPrefix.EnforceNormalCase = False
        Me.qtxtPrefix.EnforceUpperCase = False
        Me.qtxtPrefix.HasAssociateLabel = False
        Me.qtxtPrefix.Location = New System.Drawing.Point(216, 76)
        Me.qtxtPrefix.MaxLength = 8
        Me.qtxtPrefix.MoneyPrecision = 2I
        Me.qtxtPrefix.Name = "qtxtPrefix"
        Me.qtxtPrefix.ReadOnly = True
        Me.qtxtPrefix.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPrefix.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPrefix.StripTabsFromClipboardText = True
        Me.qtxtPrefix.TabIndex = 335
        '
        'ucAPY485
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtPrefix)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtFileName)
        Me.Name = "ucAPY485"
        Me.Size = New System.Drawing.Size(588, 211)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPrefix As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class

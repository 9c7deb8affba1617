<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucOPEUPD
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(378, 104)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel1.TabIndex = 337
        Me.TeltanorLabel1.Text = "(mmddyy)"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(46, 104)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel22.TabIndex = 336
        Me.TeltanorLabel22.Text = "BELRERA Outgoing Payment eFile:"
        Me.TeltanorLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.qtxtFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpecificContent
        Me.qtxtFileName.Editable = True
        Me.qtxtFileName.EnforceLowerCase = False
        Me.qtxtFileName.EnforceNormalCase = False
        Me.qtxtFileName.EnforceUpperCase = False
        Me.qtxtFileName.HasAssociateLabel = False
        Me.qtxtFileName.Location = New System.Drawing.Point(229, 101)
        Me.qtxtFileName.MaxLength = 8
        Me.qtxtFileName.MoneyPrecision = CType(2, Short)
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(143, 20)
        Me.qtxtFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileName.StripTabsFromClipboardText = True
        Me.qtxtFileName.TabIndex = 335
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpecificContent
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(229, 75)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 334
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(136, 79)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 339
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucOPEUPD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtFileName)
        Me.Name = "ucOPEUPD"
        Me.Size = New System.Drawing.Size(588, 211)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRQR930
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbPrintReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbReset = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblDist = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(68, 53)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 325
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(137, 50)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'qcmbPrintReport
        '
        Me.qcmbPrintReport.AssociateLabel = Nothing
        Me.qcmbPrintReport.AssociateLabelAutoSize = False
        Me.qcmbPrintReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrintReport.AssociateLabelPadding = 0
        Me.qcmbPrintReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbPrintReport.AssociateLabelText = Nothing
        Me.qcmbPrintReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbPrintReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbPrintReport.BackColor = System.Drawing.Color.White
        Me.qcmbPrintReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrintReport.Editable = True
        Me.qcmbPrintReport.FormattingEnabled = True
        Me.qcmbPrintReport.GrowOnGotFocus = False
        Me.qcmbPrintReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrintReport.HasAssociateLabel = False
        Me.qcmbPrintReport.IsMasterFile = False
        Me.qcmbPrintReport.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbPrintReport.Location = New System.Drawing.Point(137, 76)
        Me.qcmbPrintReport.Name = "qcmbPrintReport"
        Me.qcmbPrintReport.Size = New System.Drawing.Size(50, 21)
        Me.qcmbPrintReport.TabIndex = 2
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(64, 79)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel7.TabIndex = 327
        Me.TeltanorLabel7.Text = "Print Report:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbReset
        '
        Me.qcmbReset.AssociateLabel = Nothing
        Me.qcmbReset.AssociateLabelAutoSize = False
        Me.qcmbReset.AssociateLabelHighlightOnFocus = False
        Me.qcmbReset.AssociateLabelPadding = 0
        Me.qcmbReset.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbReset.AssociateLabelText = Nothing
        Me.qcmbReset.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReset.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReset.BackColor = System.Drawing.Color.White
        Me.qcmbReset.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReset.Editable = True
        Me.qcmbReset.FormattingEnabled = True
        Me.qcmbReset.GrowOnGotFocus = False
        Me.qcmbReset.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbReset.HasAssociateLabel = False
        Me.qcmbReset.IsMasterFile = False
        Me.qcmbReset.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbReset.Location = New System.Drawing.Point(137, 103)
        Me.qcmbReset.Name = "qcmbReset"
        Me.qcmbReset.Size = New System.Drawing.Size(50, 21)
        Me.qcmbReset.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(92, 106)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel1.TabIndex = 329
        Me.TeltanorLabel1.Text = "Reset:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcboDistrict.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.Enabled = False
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(137, 23)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 0
        '
        'lblDist
        '
        Me.lblDist.BorderColor = System.Drawing.Color.Blue
        Me.lblDist.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblDist.BorderWidth = 1.3!
        Me.lblDist.Location = New System.Drawing.Point(16, 26)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblDist.Size = New System.Drawing.Size(115, 13)
        Me.lblDist.TabIndex = 330
        Me.lblDist.Text = "District:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDist.WillDrawBorder = True
        '
        'ucRQR930
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcboDistrict)
        Me.Controls.Add(Me.lblDist)
        Me.Controls.Add(Me.qcmbReset)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbPrintReport)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Name = "ucRQR930"
        Me.Size = New System.Drawing.Size(694, 158)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbPrintReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbReset As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

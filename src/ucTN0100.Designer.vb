<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTN0100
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qchkAllDistricts = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbVendorType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qcmbVendorType)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel5)
        Me.grpGroupBox.Controls.Add(Me.qchkAllDistricts)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 128)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qchkAllDistricts
        '
        Me.qchkAllDistricts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkAllDistricts.Editable = True
        Me.qchkAllDistricts.Location = New System.Drawing.Point(53, 62)
        Me.qchkAllDistricts.Name = "qchkAllDistricts"
        Me.qchkAllDistricts.Size = New System.Drawing.Size(147, 24)
        Me.qchkAllDistricts.TabIndex = 2
        Me.qchkAllDistricts.Text = "Report for All Districts?"
        Me.qchkAllDistricts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkAllDistricts.UseVisualStyleBackColor = True
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(112, 36)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 0
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(186, 33)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 1
        '
        'qcmbVendorType
        '
        Me.qcmbVendorType.AssociateLabel = Nothing
        Me.qcmbVendorType.AssociateLabelAutoSize = False
        Me.qcmbVendorType.AssociateLabelHighlightOnFocus = False
        Me.qcmbVendorType.AssociateLabelPadding = 0
        Me.qcmbVendorType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbVendorType.AssociateLabelText = Nothing
        Me.qcmbVendorType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbVendorType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbVendorType.BackColor = System.Drawing.Color.White
        Me.qcmbVendorType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbVendorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbVendorType.Editable = True
        Me.qcmbVendorType.FormattingEnabled = True
        Me.qcmbVendorType.GrowOnGotFocus = False
        Me.qcmbVendorType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbVendorType.HasAssociateLabel = False
        Me.qcmbVendorType.IsMasterFile = False
        Me.qcmbVendorType.Items.AddRange(New Object() {"A - Active Only", "I - Inactive Only", "B - Both Active and Inactive"})
        Me.qcmbVendorType.Location = New System.Drawing.Point(186, 91)
        Me.qcmbVendorType.Name = "qcmbVendorType"
        Me.qcmbVendorType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbVendorType.TabIndex = 191
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(113, 94)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(71, 13)
        Me.TeltanorLabel5.TabIndex = 192
        Me.TeltanorLabel5.Text = "Vendor Type:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'ucTN0100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucTN0100"
        Me.Size = New System.Drawing.Size(613, 158)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qchkAllDistricts As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcmbVendorType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

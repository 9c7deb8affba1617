<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucE542SB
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
        Me.qlTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qckIgnore542Reported = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtbCalendarYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpIncludeOnReport = New System.Windows.Forms.GroupBox()
        Me.rbShowAccounts = New System.Windows.Forms.RadioButton()
        Me.rbShowDescriptions = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qcbSelectPaymentsBy1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qckIgnoreVendorsBelowLimit = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtbReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qcbSelectVendorsBy1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtbDollarLimit = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qckAllDistricts = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.grpGroupBox.SuspendLayout()
        Me.grpIncludeOnReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qlTitle)
        Me.grpGroupBox.Controls.Add(Me.qckIgnore542Reported)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.qtbCalendarYear)
        Me.grpGroupBox.Controls.Add(Me.grpIncludeOnReport)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectPaymentsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.qckAllDistricts)
        Me.grpGroupBox.Controls.Add(Me.qckIgnoreVendorsBelowLimit)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtbReportName)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectVendorsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.qtbDollarLimit)
        Me.grpGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(748, 320)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qlTitle
        '
        Me.qlTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qlTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlTitle.BorderWidth = 1.3!
        Me.qlTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlTitle.Location = New System.Drawing.Point(0, 12)
        Me.qlTitle.Name = "qlTitle"
        Me.qlTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlTitle.Size = New System.Drawing.Size(746, 17)
        Me.qlTitle.TabIndex = 0
        Me.qlTitle.Text = "Request list of AP payments flagged for 1099 reporting"
        Me.qlTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.qlTitle.WillDrawBorder = True
        '
        'qckIgnore542Reported
        '
        Me.qckIgnore542Reported.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckIgnore542Reported.Checked = True
        Me.qckIgnore542Reported.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qckIgnore542Reported.Editable = True
        Me.qckIgnore542Reported.Location = New System.Drawing.Point(122, 138)
        Me.qckIgnore542Reported.Name = "qckIgnore542Reported"
        Me.qckIgnore542Reported.Size = New System.Drawing.Size(191, 17)
        Me.qckIgnore542Reported.TabIndex = 9
        Me.qckIgnore542Reported.Text = "Skip 542 reported vendors?"
        Me.qckIgnore542Reported.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckIgnore542Reported.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(123, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Calendar Year:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbCalendarYear
        '
        Me.qtbCalendarYear.AllowNegativeNumbers = False
        Me.qtbCalendarYear.AssociateLabel = Nothing
        Me.qtbCalendarYear.AssociateLabelAutoSize = False
        Me.qtbCalendarYear.AssociateLabelHighlightOnFocus = False
        Me.qtbCalendarYear.AssociateLabelPadding = 0
        Me.qtbCalendarYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCalendarYear.AssociateLabelText = Nothing
        Me.qtbCalendarYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCalendarYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCalendarYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCalendarYear.ChangeBackColorOnFocus = True
        Me.qtbCalendarYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbCalendarYear.Editable = True
        Me.qtbCalendarYear.EnforceLowerCase = False
        Me.qtbCalendarYear.EnforceNormalCase = False
        Me.qtbCalendarYear.EnforceUpperCase = False
        Me.qtbCalendarYear.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtbCalendarYear.HasAssociateLabel = False
        Me.qtbCalendarYear.Location = New System.Drawing.Point(299, 59)
        Me.qtbCalendarYear.MaxLength = 2
        Me.qtbCalendarYear.MoneyPrecision = 0
        Me.qtbCalendarYear.Name = "qtbCalendarYear"
        Me.qtbCalendarYear.Size = New System.Drawing.Size(20, 21)
        Me.qtbCalendarYear.TabIndex = 4
        '
        'grpIncludeOnReport
        '
        Me.grpIncludeOnReport.Controls.Add(Me.rbShowAccounts)
        Me.grpIncludeOnReport.Controls.Add(Me.rbShowDescriptions)
        Me.grpIncludeOnReport.Location = New System.Drawing.Point(201, 163)
        Me.grpIncludeOnReport.Name = "grpIncludeOnReport"
        Me.grpIncludeOnReport.Size = New System.Drawing.Size(130, 58)
        Me.grpIncludeOnReport.TabIndex = 10
        Me.grpIncludeOnReport.TabStop = False
        Me.grpIncludeOnReport.Text = "Include on Report "
        '
        'rbShowAccounts
        '
        Me.rbShowAccounts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbShowAccounts.Checked = True
        Me.rbShowAccounts.Location = New System.Drawing.Point(8, 17)
        Me.rbShowAccounts.Name = "rbShowAccounts"
        Me.rbShowAccounts.Size = New System.Drawing.Size(104, 17)
        Me.rbShowAccounts.TabIndex = 0
        Me.rbShowAccounts.TabStop = True
        Me.rbShowAccounts.Text = "Accounts?"
        Me.rbShowAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbShowAccounts.UseVisualStyleBackColor = True
        '
        'rbShowDescriptions
        '
        Me.rbShowDescriptions.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbShowDescriptions.Location = New System.Drawing.Point(8, 32)
        Me.rbShowDescriptions.Name = "rbShowDescriptions"
        Me.rbShowDescriptions.Size = New System.Drawing.Size(104, 17)
        Me.rbShowDescriptions.TabIndex = 1
        Me.rbShowDescriptions.Text = "or Descriptions?"
        Me.rbShowDescriptions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbShowDescriptions.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(123, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Select payments by 1099 flag:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcbSelectPaymentsBy1099Flag
        '
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabel = Nothing
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelAutoSize = False
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelPadding = 0
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelText = Nothing
        Me.qcbSelectPaymentsBy1099Flag.BackColor = System.Drawing.Color.White
        Me.qcbSelectPaymentsBy1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectPaymentsBy1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectPaymentsBy1099Flag.Editable = True
        Me.qcbSelectPaymentsBy1099Flag.FormattingEnabled = True
        Me.qcbSelectPaymentsBy1099Flag.GrowOnGotFocus = False
        Me.qcbSelectPaymentsBy1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbSelectPaymentsBy1099Flag.HasAssociateLabel = False
        Me.qcbSelectPaymentsBy1099Flag.IsMasterFile = False
        Me.qcbSelectPaymentsBy1099Flag.Items.AddRange(New Object() {""})
        Me.qcbSelectPaymentsBy1099Flag.Location = New System.Drawing.Point(299, 259)
        Me.qcbSelectPaymentsBy1099Flag.Name = "qcbSelectPaymentsBy1099Flag"
        Me.qcbSelectPaymentsBy1099Flag.Size = New System.Drawing.Size(136, 21)
        Me.qcbSelectPaymentsBy1099Flag.TabIndex = 14
        '
        'qckIgnoreVendorsBelowLimit
        '
        Me.qckIgnoreVendorsBelowLimit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckIgnoreVendorsBelowLimit.Checked = True
        Me.qckIgnoreVendorsBelowLimit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qckIgnoreVendorsBelowLimit.Editable = True
        Me.qckIgnoreVendorsBelowLimit.Location = New System.Drawing.Point(122, 113)
        Me.qckIgnoreVendorsBelowLimit.Name = "qckIgnoreVendorsBelowLimit"
        Me.qckIgnoreVendorsBelowLimit.Size = New System.Drawing.Size(191, 17)
        Me.qckIgnoreVendorsBelowLimit.TabIndex = 8
        Me.qckIgnoreVendorsBelowLimit.Text = "Ignore vendors below limit?"
        Me.qckIgnoreVendorsBelowLimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckIgnoreVendorsBelowLimit.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(123, 235)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(173, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Select vendors by 1099 flag:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(123, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Dollar limit:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbReportName
        '
        Me.qtbReportName.AcceptsTab = True
        Me.qtbReportName.AllowNegativeNumbers = False
        Me.qtbReportName.AssociateLabel = Nothing
        Me.qtbReportName.AssociateLabelAutoSize = False
        Me.qtbReportName.AssociateLabelHighlightOnFocus = False
        Me.qtbReportName.AssociateLabelPadding = 0
        Me.qtbReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbReportName.AssociateLabelText = Nothing
        Me.qtbReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportName.ChangeBackColorOnFocus = True
        Me.qtbReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alphanumeric
        Me.qtbReportName.Editable = True
        Me.qtbReportName.EnforceLowerCase = False
        Me.qtbReportName.EnforceNormalCase = False
        Me.qtbReportName.EnforceUpperCase = False
        Me.qtbReportName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtbReportName.HasAssociateLabel = False
        Me.qtbReportName.Location = New System.Drawing.Point(299, 32)
        Me.qtbReportName.MaxLength = 30
        Me.qtbReportName.MoneyPrecision = 2
        Me.qtbReportName.Name = "qtbReportName"
        Me.qtbReportName.Size = New System.Drawing.Size(222, 21)
        Me.qtbReportName.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(362, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "(In whole dollars)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(123, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Report title:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcbSelectVendorsBy1099Flag
        '
        Me.qcbSelectVendorsBy1099Flag.AssociateLabel = Nothing
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelAutoSize = False
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelPadding = 0
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelText = Nothing
        Me.qcbSelectVendorsBy1099Flag.BackColor = System.Drawing.Color.White
        Me.qcbSelectVendorsBy1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectVendorsBy1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectVendorsBy1099Flag.Editable = True
        Me.qcbSelectVendorsBy1099Flag.FormattingEnabled = True
        Me.qcbSelectVendorsBy1099Flag.GrowOnGotFocus = False
        Me.qcbSelectVendorsBy1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbSelectVendorsBy1099Flag.HasAssociateLabel = False
        Me.qcbSelectVendorsBy1099Flag.IsMasterFile = False
        Me.qcbSelectVendorsBy1099Flag.Items.AddRange(New Object() {""})
        Me.qcbSelectVendorsBy1099Flag.Location = New System.Drawing.Point(299, 232)
        Me.qcbSelectVendorsBy1099Flag.Name = "qcbSelectVendorsBy1099Flag"
        Me.qcbSelectVendorsBy1099Flag.Size = New System.Drawing.Size(136, 21)
        Me.qcbSelectVendorsBy1099Flag.TabIndex = 12
        '
        'qtbDollarLimit
        '
        Me.qtbDollarLimit.AllowNegativeNumbers = False
        Me.qtbDollarLimit.AssociateLabel = Nothing
        Me.qtbDollarLimit.AssociateLabelAutoSize = False
        Me.qtbDollarLimit.AssociateLabelHighlightOnFocus = False
        Me.qtbDollarLimit.AssociateLabelPadding = 0
        Me.qtbDollarLimit.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbDollarLimit.AssociateLabelText = Nothing
        Me.qtbDollarLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbDollarLimit.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbDollarLimit.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbDollarLimit.ChangeBackColorOnFocus = True
        Me.qtbDollarLimit.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbDollarLimit.Editable = True
        Me.qtbDollarLimit.EnforceLowerCase = False
        Me.qtbDollarLimit.EnforceNormalCase = False
        Me.qtbDollarLimit.EnforceUpperCase = False
        Me.qtbDollarLimit.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtbDollarLimit.HasAssociateLabel = False
        Me.qtbDollarLimit.Location = New System.Drawing.Point(299, 86)
        Me.qtbDollarLimit.MaxLength = 6
        Me.qtbDollarLimit.MoneyPrecision = 0
        Me.qtbDollarLimit.Name = "qtbDollarLimit"
        Me.qtbDollarLimit.Size = New System.Drawing.Size(57, 21)
        Me.qtbDollarLimit.TabIndex = 6
        Me.qtbDollarLimit.Text = "000600"
        Me.qtbDollarLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qckAllDistricts
        '
        Me.qckAllDistricts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckAllDistricts.Editable = True
        Me.qckAllDistricts.Enabled = False
        Me.qckAllDistricts.Location = New System.Drawing.Point(0, 289)
        Me.qckAllDistricts.Name = "qckAllDistricts"
        Me.qckAllDistricts.Size = New System.Drawing.Size(313, 17)
        Me.qckAllDistricts.TabIndex = 15
        Me.qckAllDistricts.Text = "All Districts (disabled until futher insight is attained)"
        Me.qckAllDistricts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckAllDistricts.UseVisualStyleBackColor = True
        Me.qckAllDistricts.Visible = False
        '
        'ucE542SB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucE542SB"
        Me.Size = New System.Drawing.Size(748, 320)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpIncludeOnReport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qckIgnore542Reported As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtbCalendarYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpIncludeOnReport As System.Windows.Forms.GroupBox
    Friend WithEvents rbShowAccounts As System.Windows.Forms.RadioButton
    Friend WithEvents rbShowDescriptions As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents qcbSelectPaymentsBy1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qckIgnoreVendorsBelowLimit As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtbReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qcbSelectVendorsBy1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtbDollarLimit As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qckAllDistricts As TELTANORSystem.GUI.Controls.TELTANORCheckBox
End Class

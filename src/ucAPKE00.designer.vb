<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPKE00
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
        Me.components = New System.ComponentModel.Container()
        Me.rdoReportAndUpdate = New System.Windows.Forms.RadioButton()
        Me.rdoReportOnly = New System.Windows.Forms.RadioButton()
        Me.rdoDetail = New System.Windows.Forms.RadioButton()
        Me.rdoSummary = New System.Windows.Forms.RadioButton()
        Me.grpUpdateMode = New System.Windows.Forms.GroupBox()
        Me.grpReportType = New System.Windows.Forms.GroupBox()
        Me.grpSelectBatch = New System.Windows.Forms.GroupBox()
        Me.qcbBatches = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.csmSortByBatchNumberAscending = New System.Windows.Forms.ToolStripMenuItem()
        Me.csmSortByBatchNumberDescending = New System.Windows.Forms.ToolStripMenuItem()
        Me.csmSortByDescriptionAscending = New System.Windows.Forms.ToolStripMenuItem()
        Me.csmSortByDescriptionDescending = New System.Windows.Forms.ToolStripMenuItem()
        Me.qlBatch_ODO_Off = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlBatch_ODO = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.rbBatch_UseOdometer = New System.Windows.Forms.RadioButton()
        Me.qtbBatchCreate = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.rbBatch_Create = New System.Windows.Forms.RadioButton()
        Me.rbBatch_Existing = New System.Windows.Forms.RadioButton()
        Me.grpStartingPVNumber = New System.Windows.Forms.GroupBox()
        Me.qlPV_ODO_Off = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlPV_ODO = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbPVNumber = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.rbPV_UseOdometer = New System.Windows.Forms.RadioButton()
        Me.rbPV_Create = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.qtbImportFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCreatedBy = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCreateDate = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRecordCount = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpUpdateMode.SuspendLayout()
        Me.grpReportType.SuspendLayout()
        Me.grpSelectBatch.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.grpStartingPVNumber.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoReportAndUpdate
        '
        Me.rdoReportAndUpdate.AutoSize = True
        Me.rdoReportAndUpdate.Location = New System.Drawing.Point(19, 19)
        Me.rdoReportAndUpdate.Name = "rdoReportAndUpdate"
        Me.rdoReportAndUpdate.Size = New System.Drawing.Size(116, 17)
        Me.rdoReportAndUpdate.TabIndex = 0
        Me.rdoReportAndUpdate.Text = "Report and &Update"
        Me.rdoReportAndUpdate.UseVisualStyleBackColor = True
        '
        'rdoReportOnly
        '
        Me.rdoReportOnly.AutoSize = True
        Me.rdoReportOnly.Checked = True
        Me.rdoReportOnly.Location = New System.Drawing.Point(19, 42)
        Me.rdoReportOnly.Name = "rdoReportOnly"
        Me.rdoReportOnly.Size = New System.Drawing.Size(81, 17)
        Me.rdoReportOnly.TabIndex = 1
        Me.rdoReportOnly.TabStop = True
        Me.rdoReportOnly.Text = "&Report Only"
        Me.rdoReportOnly.UseVisualStyleBackColor = True
        '
        'rdoDetail
        '
        Me.rdoDetail.AutoSize = True
        Me.rdoDetail.Location = New System.Drawing.Point(19, 19)
        Me.rdoDetail.Name = "rdoDetail"
        Me.rdoDetail.Size = New System.Drawing.Size(52, 17)
        Me.rdoDetail.TabIndex = 0
        Me.rdoDetail.Text = "&Detail"
        Me.rdoDetail.UseVisualStyleBackColor = True
        '
        'rdoSummary
        '
        Me.rdoSummary.AutoSize = True
        Me.rdoSummary.Checked = True
        Me.rdoSummary.Location = New System.Drawing.Point(19, 42)
        Me.rdoSummary.Name = "rdoSummary"
        Me.rdoSummary.Size = New System.Drawing.Size(68, 17)
        Me.rdoSummary.TabIndex = 1
        Me.rdoSummary.TabStop = True
        Me.rdoSummary.Text = "&Summary"
        Me.rdoSummary.UseVisualStyleBackColor = True
        '
        'grpUpdateMode
        '
        Me.grpUpdateMode.Controls.Add(Me.rdoReportAndUpdate)
        Me.grpUpdateMode.Controls.Add(Me.rdoReportOnly)
        Me.grpUpdateMode.Location = New System.Drawing.Point(178, 100)
        Me.grpUpdateMode.Name = "grpUpdateMode"
        Me.grpUpdateMode.Size = New System.Drawing.Size(159, 67)
        Me.grpUpdateMode.TabIndex = 9
        Me.grpUpdateMode.TabStop = False
        Me.grpUpdateMode.Text = "Report Mode"
        '
        'grpReportType
        '
        Me.grpReportType.Controls.Add(Me.rdoDetail)
        Me.grpReportType.Controls.Add(Me.rdoSummary)
        Me.grpReportType.Location = New System.Drawing.Point(343, 100)
        Me.grpReportType.Name = "grpReportType"
        Me.grpReportType.Size = New System.Drawing.Size(117, 67)
        Me.grpReportType.TabIndex = 10
        Me.grpReportType.TabStop = False
        Me.grpReportType.Text = "Report Type"
        '
        'grpSelectBatch
        '
        Me.grpSelectBatch.BackColor = System.Drawing.SystemColors.Control
        Me.grpSelectBatch.Controls.Add(Me.qcbBatches)
        Me.grpSelectBatch.Controls.Add(Me.qlBatch_ODO_Off)
        Me.grpSelectBatch.Controls.Add(Me.qlBatch_ODO)
        Me.grpSelectBatch.Controls.Add(Me.rbBatch_UseOdometer)
        Me.grpSelectBatch.Controls.Add(Me.qtbBatchCreate)
        Me.grpSelectBatch.Controls.Add(Me.rbBatch_Create)
        Me.grpSelectBatch.Controls.Add(Me.rbBatch_Existing)
        Me.grpSelectBatch.Location = New System.Drawing.Point(178, 173)
        Me.grpSelectBatch.Name = "grpSelectBatch"
        Me.grpSelectBatch.Size = New System.Drawing.Size(282, 107)
        Me.grpSelectBatch.TabIndex = 11
        Me.grpSelectBatch.TabStop = False
        Me.grpSelectBatch.Text = "Select batch #"
        '
        'qcbBatches
        '
        Me.qcbBatches.AssociateLabel = Nothing
        Me.qcbBatches.AssociateLabelAutoSize = False
        Me.qcbBatches.AssociateLabelHighlightOnFocus = False
        Me.qcbBatches.AssociateLabelPadding = 0
        Me.qcbBatches.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcbBatches.AssociateLabelText = Nothing
        Me.qcbBatches.BackColor = System.Drawing.Color.White
        Me.qcbBatches.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbBatches.ContextMenuStrip = Me.ContextMenuStrip1
        Me.qcbBatches.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbBatches.Editable = True
        Me.qcbBatches.FormattingEnabled = True
        Me.qcbBatches.GrowOnGotFocus = False
        Me.qcbBatches.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbBatches.HasAssociateLabel = False
        Me.qcbBatches.IsMasterFile = False
        Me.qcbBatches.Location = New System.Drawing.Point(149, 79)
        Me.qcbBatches.Name = "qcbBatches"
        Me.qcbBatches.Size = New System.Drawing.Size(115, 21)
        Me.qcbBatches.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.qcbBatches, "right-click for sorting options")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.csmSortByBatchNumberAscending, Me.csmSortByBatchNumberDescending, Me.csmSortByDescriptionAscending, Me.csmSortByDescriptionDescending})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(257, 114)
        '
        'csmSortByBatchNumberAscending
        '
        Me.csmSortByBatchNumberAscending.Name = "csmSortByBatchNumberAscending"
        Me.csmSortByBatchNumberAscending.Size = New System.Drawing.Size(256, 22)
        Me.csmSortByBatchNumberAscending.Text = "Sort By Batch Number Ascending"
        '
        'csmSortByBatchNumberDescending
        '
        Me.csmSortByBatchNumberDescending.Name = "csmSortByBatchNumberDescending"
        Me.csmSortByBatchNumberDescending.Size = New System.Drawing.Size(256, 22)
        Me.csmSortByBatchNumberDescending.Text = "Sort By Batch Number Descending"
        '
        'csmSortByDescriptionAscending
        '
        Me.csmSortByDescriptionAscending.Name = "csmSortByDescriptionAscending"
        Me.csmSortByDescriptionAscending.Size = New System.Drawing.Size(256, 22)
        Me.csmSortByDescriptionAscending.Text = "Sort By Description Ascending"
        '
        'csmSortByDescriptionDescending
        '
        Me.csmSortByDescriptionDescending.Name = "csmSortByDescriptionDescending"
        Me.csmSortByDescriptionDescending.Size = New System.Drawing.Size(256, 22)
        Me.csmSortByDescriptionDescending.Text = "Sort By Description Descending"
        '
        'qlBatch_ODO_Off
        '
        Me.qlBatch_ODO_Off.AutoSize = True
        Me.qlBatch_ODO_Off.BorderColor = System.Drawing.Color.Blue
        Me.qlBatch_ODO_Off.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlBatch_ODO_Off.BorderWidth = 1.3!
        Me.qlBatch_ODO_Off.Location = New System.Drawing.Point(35, 19)
        Me.qlBatch_ODO_Off.Name = "qlBatch_ODO_Off"
        Me.qlBatch_ODO_Off.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlBatch_ODO_Off.Size = New System.Drawing.Size(139, 13)
        Me.qlBatch_ODO_Off.TabIndex = 0
        Me.qlBatch_ODO_Off.Text = "Batch Auto-numbering is Off"
        Me.qlBatch_ODO_Off.Visible = False
        Me.qlBatch_ODO_Off.WillDrawBorder = True
        '
        'qlBatch_ODO
        '
        Me.qlBatch_ODO.AutoSize = True
        Me.qlBatch_ODO.BorderColor = System.Drawing.Color.Blue
        Me.qlBatch_ODO.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlBatch_ODO.BorderWidth = 1.3!
        Me.qlBatch_ODO.Location = New System.Drawing.Point(146, 36)
        Me.qlBatch_ODO.Name = "qlBatch_ODO"
        Me.qlBatch_ODO.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlBatch_ODO.Size = New System.Drawing.Size(73, 13)
        Me.qlBatch_ODO.TabIndex = 4
        Me.qlBatch_ODO.Text = "qlBatch_ODO"
        Me.qlBatch_ODO.WillDrawBorder = True
        '
        'rbBatch_UseOdometer
        '
        Me.rbBatch_UseOdometer.AutoSize = True
        Me.rbBatch_UseOdometer.Location = New System.Drawing.Point(19, 34)
        Me.rbBatch_UseOdometer.Name = "rbBatch_UseOdometer"
        Me.rbBatch_UseOdometer.Size = New System.Drawing.Size(106, 17)
        Me.rbBatch_UseOdometer.TabIndex = 1
        Me.rbBatch_UseOdometer.TabStop = True
        Me.rbBatch_UseOdometer.Text = "&1 - Use odometer"
        Me.rbBatch_UseOdometer.UseVisualStyleBackColor = True
        '
        'qtbBatchCreate
        '
        Me.qtbBatchCreate.AllowNegativeNumbers = False
        Me.qtbBatchCreate.AssociateLabel = Nothing
        Me.qtbBatchCreate.AssociateLabelAutoSize = False
        Me.qtbBatchCreate.AssociateLabelHighlightOnFocus = False
        Me.qtbBatchCreate.AssociateLabelPadding = 0
        Me.qtbBatchCreate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbBatchCreate.AssociateLabelText = Nothing
        Me.qtbBatchCreate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBatchCreate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBatchCreate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBatchCreate.ChangeBackColorOnFocus = True
        Me.qtbBatchCreate.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbBatchCreate.Editable = True
        Me.qtbBatchCreate.EnforceLowerCase = False
        Me.qtbBatchCreate.EnforceNormalCase = False
        Me.qtbBatchCreate.EnforceUpperCase = False
        Me.qtbBatchCreate.HasAssociateLabel = False
        Me.qtbBatchCreate.Location = New System.Drawing.Point(149, 56)
        Me.qtbBatchCreate.MaxLength = 4
        Me.qtbBatchCreate.MoneyPrecision = 2
        Me.qtbBatchCreate.Name = "qtbBatchCreate"
        Me.qtbBatchCreate.Size = New System.Drawing.Size(42, 20)
        Me.qtbBatchCreate.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbBatchCreate.StripTabsFromClipboardText = True
        Me.qtbBatchCreate.TabIndex = 5
        '
        'rbBatch_Create
        '
        Me.rbBatch_Create.AutoSize = True
        Me.rbBatch_Create.Location = New System.Drawing.Point(19, 57)
        Me.rbBatch_Create.Name = "rbBatch_Create"
        Me.rbBatch_Create.Size = New System.Drawing.Size(101, 17)
        Me.rbBatch_Create.TabIndex = 2
        Me.rbBatch_Create.TabStop = True
        Me.rbBatch_Create.Text = "&2 - Create batch"
        Me.rbBatch_Create.UseVisualStyleBackColor = True
        '
        'rbBatch_Existing
        '
        Me.rbBatch_Existing.AutoSize = True
        Me.rbBatch_Existing.Location = New System.Drawing.Point(19, 80)
        Me.rbBatch_Existing.Name = "rbBatch_Existing"
        Me.rbBatch_Existing.Size = New System.Drawing.Size(76, 17)
        Me.rbBatch_Existing.TabIndex = 3
        Me.rbBatch_Existing.TabStop = True
        Me.rbBatch_Existing.Text = "&3 - Existing"
        Me.rbBatch_Existing.UseVisualStyleBackColor = True
        '
        'grpStartingPVNumber
        '
        Me.grpStartingPVNumber.BackColor = System.Drawing.SystemColors.Control
        Me.grpStartingPVNumber.Controls.Add(Me.qlPV_ODO_Off)
        Me.grpStartingPVNumber.Controls.Add(Me.qlPV_ODO)
        Me.grpStartingPVNumber.Controls.Add(Me.qtbPVNumber)
        Me.grpStartingPVNumber.Controls.Add(Me.rbPV_UseOdometer)
        Me.grpStartingPVNumber.Controls.Add(Me.rbPV_Create)
        Me.grpStartingPVNumber.Location = New System.Drawing.Point(178, 285)
        Me.grpStartingPVNumber.Name = "grpStartingPVNumber"
        Me.grpStartingPVNumber.Size = New System.Drawing.Size(282, 107)
        Me.grpStartingPVNumber.TabIndex = 12
        Me.grpStartingPVNumber.TabStop = False
        Me.grpStartingPVNumber.Text = "Starting PV #"
        '
        'qlPV_ODO_Off
        '
        Me.qlPV_ODO_Off.AutoSize = True
        Me.qlPV_ODO_Off.BorderColor = System.Drawing.Color.Blue
        Me.qlPV_ODO_Off.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlPV_ODO_Off.BorderWidth = 1.3!
        Me.qlPV_ODO_Off.Location = New System.Drawing.Point(35, 19)
        Me.qlPV_ODO_Off.Name = "qlPV_ODO_Off"
        Me.qlPV_ODO_Off.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlPV_ODO_Off.Size = New System.Drawing.Size(125, 13)
        Me.qlPV_ODO_Off.TabIndex = 0
        Me.qlPV_ODO_Off.Text = "PV Auto-numbering is Off"
        Me.qlPV_ODO_Off.Visible = False
        Me.qlPV_ODO_Off.WillDrawBorder = True
        '
        'qlPV_ODO
        '
        Me.qlPV_ODO.AutoSize = True
        Me.qlPV_ODO.BorderColor = System.Drawing.Color.Blue
        Me.qlPV_ODO.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlPV_ODO.BorderWidth = 1.3!
        Me.qlPV_ODO.Location = New System.Drawing.Point(132, 36)
        Me.qlPV_ODO.Name = "qlPV_ODO"
        Me.qlPV_ODO.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlPV_ODO.Size = New System.Drawing.Size(59, 13)
        Me.qlPV_ODO.TabIndex = 2
        Me.qlPV_ODO.Text = "qlPV_ODO"
        Me.qlPV_ODO.WillDrawBorder = True
        '
        'qtbPVNumber
        '
        Me.qtbPVNumber.AllowNegativeNumbers = False
        Me.qtbPVNumber.AssociateLabel = Nothing
        Me.qtbPVNumber.AssociateLabelAutoSize = False
        Me.qtbPVNumber.AssociateLabelHighlightOnFocus = False
        Me.qtbPVNumber.AssociateLabelPadding = 0
        Me.qtbPVNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbPVNumber.AssociateLabelText = Nothing
        Me.qtbPVNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPVNumber.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPVNumber.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPVNumber.ChangeBackColorOnFocus = True
        Me.qtbPVNumber.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbPVNumber.Editable = True
        Me.qtbPVNumber.EnforceLowerCase = False
        Me.qtbPVNumber.EnforceNormalCase = False
        Me.qtbPVNumber.EnforceUpperCase = False
        Me.qtbPVNumber.HasAssociateLabel = False
        Me.qtbPVNumber.Location = New System.Drawing.Point(135, 56)
        Me.qtbPVNumber.MaxLength = 6
        Me.qtbPVNumber.MoneyPrecision = 2
        Me.qtbPVNumber.Name = "qtbPVNumber"
        Me.qtbPVNumber.Size = New System.Drawing.Size(100, 20)
        Me.qtbPVNumber.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbPVNumber.StripTabsFromClipboardText = True
        Me.qtbPVNumber.TabIndex = 4
        '
        'rbPV_UseOdometer
        '
        Me.rbPV_UseOdometer.AutoSize = True
        Me.rbPV_UseOdometer.Location = New System.Drawing.Point(19, 34)
        Me.rbPV_UseOdometer.Name = "rbPV_UseOdometer"
        Me.rbPV_UseOdometer.Size = New System.Drawing.Size(106, 17)
        Me.rbPV_UseOdometer.TabIndex = 1
        Me.rbPV_UseOdometer.TabStop = True
        Me.rbPV_UseOdometer.Text = "&1 - Use odometer"
        Me.rbPV_UseOdometer.UseVisualStyleBackColor = True
        '
        'rbPV_Create
        '
        Me.rbPV_Create.AutoSize = True
        Me.rbPV_Create.Location = New System.Drawing.Point(19, 57)
        Me.rbPV_Create.Name = "rbPV_Create"
        Me.rbPV_Create.Size = New System.Drawing.Size(98, 17)
        Me.rbPV_Create.TabIndex = 3
        Me.rbPV_Create.TabStop = True
        Me.rbPV_Create.Text = "&2 - Create PV #"
        Me.rbPV_Create.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'qtbImportFile
        '
        Me.qtbImportFile.AllowNegativeNumbers = False
        Me.qtbImportFile.AssociateLabel = Nothing
        Me.qtbImportFile.AssociateLabelAutoSize = False
        Me.qtbImportFile.AssociateLabelHighlightOnFocus = False
        Me.qtbImportFile.AssociateLabelPadding = 0
        Me.qtbImportFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbImportFile.AssociateLabelText = Nothing
        Me.qtbImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbImportFile.ChangeBackColorOnFocus = True
        Me.qtbImportFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbImportFile.Editable = True
        Me.qtbImportFile.EnforceLowerCase = False
        Me.qtbImportFile.EnforceNormalCase = False
        Me.qtbImportFile.EnforceUpperCase = False
        Me.qtbImportFile.HasAssociateLabel = False
        Me.qtbImportFile.Location = New System.Drawing.Point(178, 40)
        Me.qtbImportFile.MaxLength = 30
        Me.qtbImportFile.MoneyPrecision = 2
        Me.qtbImportFile.Name = "qtbImportFile"
        Me.qtbImportFile.Size = New System.Drawing.Size(360, 20)
        Me.qtbImportFile.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbImportFile.StripTabsFromClipboardText = True
        Me.qtbImportFile.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.qtbImportFile, "For Version H, type up to 30 characters." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Version L, the system uses " & _
        "only the first 15 characters.")
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(0, 94)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(673, 2)
        Me.TeltanorLabel7.TabIndex = 13
        Me.TeltanorLabel7.Text = "TeltanorLabel7"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtbCreatedBy
        '
        Me.qtbCreatedBy.AllowNegativeNumbers = False
        Me.qtbCreatedBy.AssociateLabel = Nothing
        Me.qtbCreatedBy.AssociateLabelAutoSize = False
        Me.qtbCreatedBy.AssociateLabelHighlightOnFocus = False
        Me.qtbCreatedBy.AssociateLabelPadding = 0
        Me.qtbCreatedBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCreatedBy.AssociateLabelText = Nothing
        Me.qtbCreatedBy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.ChangeBackColorOnFocus = True
        Me.qtbCreatedBy.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbCreatedBy.Editable = False
        Me.qtbCreatedBy.EnforceLowerCase = False
        Me.qtbCreatedBy.EnforceNormalCase = False
        Me.qtbCreatedBy.EnforceUpperCase = False
        Me.qtbCreatedBy.HasAssociateLabel = False
        Me.qtbCreatedBy.Location = New System.Drawing.Point(541, 66)
        Me.qtbCreatedBy.MaxLength = 0
        Me.qtbCreatedBy.MoneyPrecision = 2
        Me.qtbCreatedBy.Name = "qtbCreatedBy"
        Me.qtbCreatedBy.ReadOnly = True
        Me.qtbCreatedBy.Size = New System.Drawing.Size(97, 20)
        Me.qtbCreatedBy.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbCreatedBy.StripTabsFromClipboardText = True
        Me.qtbCreatedBy.TabIndex = 8
        Me.qtbCreatedBy.TabStop = False
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(510, 69)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(29, 13)
        Me.TeltanorLabel5.TabIndex = 7
        Me.TeltanorLabel5.Text = "by"
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtbCreateDate
        '
        Me.qtbCreateDate.AllowNegativeNumbers = False
        Me.qtbCreateDate.AssociateLabel = Nothing
        Me.qtbCreateDate.AssociateLabelAutoSize = False
        Me.qtbCreateDate.AssociateLabelHighlightOnFocus = False
        Me.qtbCreateDate.AssociateLabelPadding = 0
        Me.qtbCreateDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCreateDate.AssociateLabelText = Nothing
        Me.qtbCreateDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreateDate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.ChangeBackColorOnFocus = True
        Me.qtbCreateDate.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbCreateDate.Editable = False
        Me.qtbCreateDate.EnforceLowerCase = False
        Me.qtbCreateDate.EnforceNormalCase = False
        Me.qtbCreateDate.EnforceUpperCase = False
        Me.qtbCreateDate.HasAssociateLabel = False
        Me.qtbCreateDate.Location = New System.Drawing.Point(339, 66)
        Me.qtbCreateDate.MaxLength = 0
        Me.qtbCreateDate.MoneyPrecision = 2
        Me.qtbCreateDate.Name = "qtbCreateDate"
        Me.qtbCreateDate.ReadOnly = True
        Me.qtbCreateDate.Size = New System.Drawing.Size(170, 20)
        Me.qtbCreateDate.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbCreateDate.StripTabsFromClipboardText = True
        Me.qtbCreateDate.TabIndex = 6
        Me.qtbCreateDate.TabStop = False
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(238, 69)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel3.TabIndex = 4
        Me.TeltanorLabel3.Text = "records"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(61, 69)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel2.TabIndex = 2
        Me.TeltanorLabel2.Text = "Contains:"
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtbRecordCount
        '
        Me.qtbRecordCount.AllowNegativeNumbers = False
        Me.qtbRecordCount.AssociateLabel = Nothing
        Me.qtbRecordCount.AssociateLabelAutoSize = False
        Me.qtbRecordCount.AssociateLabelHighlightOnFocus = False
        Me.qtbRecordCount.AssociateLabelPadding = 0
        Me.qtbRecordCount.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRecordCount.AssociateLabelText = Nothing
        Me.qtbRecordCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRecordCount.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.ChangeBackColorOnFocus = True
        Me.qtbRecordCount.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtbRecordCount.Editable = False
        Me.qtbRecordCount.EnforceLowerCase = False
        Me.qtbRecordCount.EnforceNormalCase = False
        Me.qtbRecordCount.EnforceUpperCase = False
        Me.qtbRecordCount.HasAssociateLabel = False
        Me.qtbRecordCount.Location = New System.Drawing.Point(178, 66)
        Me.qtbRecordCount.MaxLength = 0
        Me.qtbRecordCount.MoneyPrecision = 2
        Me.qtbRecordCount.Name = "qtbRecordCount"
        Me.qtbRecordCount.ReadOnly = True
        Me.qtbRecordCount.Size = New System.Drawing.Size(57, 20)
        Me.qtbRecordCount.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRecordCount.StripTabsFromClipboardText = True
        Me.qtbRecordCount.TabIndex = 3
        Me.qtbRecordCount.TabStop = False
        Me.qtbRecordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(61, 43)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel1.TabIndex = 0
        Me.TeltanorLabel1.Text = "&Import File:"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(272, 69)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel4.TabIndex = 5
        Me.TeltanorLabel4.Text = "Created:"
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'ucAPKE00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpStartingPVNumber)
        Me.Controls.Add(Me.grpSelectBatch)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.grpReportType)
        Me.Controls.Add(Me.grpUpdateMode)
        Me.Controls.Add(Me.qtbCreatedBy)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtbCreateDate)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtbRecordCount)
        Me.Controls.Add(Me.qtbImportFile)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Name = "ucAPKE00"
        Me.Size = New System.Drawing.Size(673, 404)
        Me.grpUpdateMode.ResumeLayout(False)
        Me.grpUpdateMode.PerformLayout()
        Me.grpReportType.ResumeLayout(False)
        Me.grpReportType.PerformLayout()
        Me.grpSelectBatch.ResumeLayout(False)
        Me.grpSelectBatch.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.grpStartingPVNumber.ResumeLayout(False)
        Me.grpStartingPVNumber.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtbImportFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbCreateDate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCreatedBy As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents rdoReportAndUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReportOnly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDetail As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSummary As System.Windows.Forms.RadioButton
    Friend WithEvents grpUpdateMode As System.Windows.Forms.GroupBox
    Friend WithEvents grpReportType As System.Windows.Forms.GroupBox
    Friend WithEvents qtbRecordCount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents grpSelectBatch As System.Windows.Forms.GroupBox
    Friend WithEvents qlBatch_ODO As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents rbBatch_UseOdometer As System.Windows.Forms.RadioButton
    Friend WithEvents qtbBatchCreate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents rbBatch_Create As System.Windows.Forms.RadioButton
    Friend WithEvents rbBatch_Existing As System.Windows.Forms.RadioButton
    Friend WithEvents grpStartingPVNumber As System.Windows.Forms.GroupBox
    Friend WithEvents qlPV_ODO As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbPVNumber As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents rbPV_UseOdometer As System.Windows.Forms.RadioButton
    Friend WithEvents rbPV_Create As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents qlBatch_ODO_Off As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlPV_ODO_Off As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcbBatches As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csmSortByBatchNumberAscending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csmSortByBatchNumberDescending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csmSortByDescriptionAscending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csmSortByDescriptionDescending As System.Windows.Forms.ToolStripMenuItem
End Class

Partial Class frmACN010
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmACN010))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGetRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteRow = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnGetRules = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbConversion = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.qtbACN010 = New System.Windows.Forms.TabControl()
        Me.tbHeaders = New System.Windows.Forms.TabPage()
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grdHeader = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tbDetails = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcmbRule = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcmbAction = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grdAccountTo = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grdAccountFrom = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcmbHeader = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qgrdID = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qtbTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        Me.tbHeaders.SuspendLayout()
        CType(Me.grdHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbDetails.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grdAccountTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdAccountFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qgrdID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qtbTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(572, 24)
        Me.MenuStrip1.TabIndex = CDetailPercent4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseF12ToolStripMenuItem, Me.mnuClearSettings})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CancelCloseF12ToolStripMenuItem
        '
        Me.CancelCloseF12ToolStripMenuItem.Name = "CancelCloseF12ToolStripMenuItem"
        Me.CancelCloseF12ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseF12ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CancelCloseF12ToolStripMenuItem.Text = "Cancel/Close"
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmAddRow, Me.tsmDeleteRow, Me.tsmGetRules, Me.tsmPrintScreen, Me.tsmPrintGrid})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(194, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.Size = New System.Drawing.Size(194, 22)
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDeleteRow
        '
        Me.tsmDeleteRow.Name = "tsmDeleteRow"
        Me.tsmDeleteRow.Size = New System.Drawing.Size(194, 22)
        Me.tsmDeleteRow.Text = "Delete Row"
        '
        'tsmGetRules
        '
        Me.tsmGetRules.Name = "tsmGetRules"
        Me.tsmGetRules.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.tsmGetRules.Size = New System.Drawing.Size(194, 22)
        Me.tsmGetRules.Text = "Retrieve Data"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrintScreen.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnAdd, Me.tsbDeleteRow, Me.tlStrpBttnGetRules, Me.tlsbReport, Me.tsbConversion, Me.tsbGridoutput, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(572, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = CDetailPercent5
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.AutoSize = False
        Me.tlStrpBttnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSave.Image = CType(resources.GetObject("tlStrpBttnSave.Image"), System.Drawing.Image)
        Me.tlStrpBttnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnSave.Text = "Save"
        '
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.AutoSize = False
        Me.tlStrpBttnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnAdd.Image = CType(resources.GetObject("tlStrpBttnAdd.Image"), System.Drawing.Image)
        Me.tlStrpBttnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnAdd.Text = "Save"
        '
        'tsbDeleteRow
        '
        Me.tsbDeleteRow.AutoSize = False
        Me.tsbDeleteRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDeleteRow.Image = CType(resources.GetObject("tsbDeleteRow.Image"), System.Drawing.Image)
        Me.tsbDeleteRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteRow.Name = "tsbDeleteRow"
        Me.tsbDeleteRow.Size = New System.Drawing.Size(31, 31)
        Me.tsbDeleteRow.Text = "Delete Row"
        '
        'tlStrpBttnGetRules
        '
        Me.tlStrpBttnGetRules.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnGetRules.Image = CType(resources.GetObject("tlStrpBttnGetRules.Image"), System.Drawing.Image)
        Me.tlStrpBttnGetRules.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnGetRules.Name = "tlStrpBttnGetRules"
        Me.tlStrpBttnGetRules.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnGetRules.Text = "Retrieve Copy From"
        '
        'tlsbReport
        '
        Me.tlsbReport.AutoSize = False
        Me.tlsbReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsbReport.Image = CType(resources.GetObject("tlsbReport.Image"), System.Drawing.Image)
        Me.tlsbReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbReport.Name = "tlsbReport"
        Me.tlsbReport.Size = New System.Drawing.Size(31, 31)
        Me.tlsbReport.ToolTipText = "Request Report"
        '
        'tsbConversion
        '
        Me.tsbConversion.AutoSize = False
        Me.tsbConversion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbConversion.Image = CType(resources.GetObject("tsbConversion.Image"), System.Drawing.Image)
        Me.tsbConversion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbConversion.Name = "tsbConversion"
        Me.tsbConversion.Size = New System.Drawing.Size(31, 31)
        Me.tsbConversion.ToolTipText = "Request Conversion"
        '
        'tsbGridoutput
        '
        Me.tsbGridoutput.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGridoutput.Image = CType(resources.GetObject("tsbGridoutput.Image"), System.Drawing.Image)
        Me.tsbGridoutput.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGridoutput.Name = "tsbGridoutput"
        Me.tsbGridoutput.Size = New System.Drawing.Size(28, 28)
        Me.tsbGridoutput.Text = "ToolStripButton1"
        '
        'tlStrpBttnPrtScreen
        '
        Me.tlStrpBttnPrtScreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrtScreen.Image = CType(resources.GetObject("tlStrpBttnPrtScreen.Image"), System.Drawing.Image)
        Me.tlStrpBttnPrtScreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnPrtScreen.Name = "tlStrpBttnPrtScreen"
        Me.tlStrpBttnPrtScreen.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnPrtScreen.Text = "ToolStripButton1"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClose.Image = CType(resources.GetObject("tlStrpBttnClose.Image"), System.Drawing.Image)
        Me.tlStrpBttnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClose.Text = "ToolStripButton1"
        '
        'qtbACN010
        '
        Me.qtbACN010.Location = New System.Drawing.Point(CDetailPercent3, 80)
        Me.qtbACN010.Name = "qtbACN010"
        Me.qtbACN010.SelectedIndex = 0
        Me.qtbACN010.Size = New System.Drawing.Size(546, 435)
        Me.qtbACN010.TabIndex = CDetailPercent6
        '
        'tbHeaders
        '
        Me.tbHeaders.Controls.Add(Me.qlblYr)
        Me.tbHeaders.Controls.Add(Me.qtxtBxYr)
        Me.tbHeaders.Controls.Add(Me.grdHeader)
        Me.tbHeaders.Location = New System.Drawing.Point(4, 22)
        Me.tbHeaders.Name = "tbHeaders"
        Me.tbHeaders.Padding = New System.Windows.Forms.Padding(3)
        Me.tbHeaders.Size = New System.Drawing.Size(538, 450)
        Me.tbHeaders.TabIndex = 0
        Me.tbHeaders.Text = "Conversion ID"
        Me.tbHeaders.UseVisualStyleBackColor = True
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(6, CDetailPercent3)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(29, CDetailPercent4)
        Me.qlblYr.TabIndex = 25
        Me.qlblYr.Text = "Year"
        Me.qlblYr.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.South
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(40, 9)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.TabIndex = 0
        '
        'grdHeader
        '
        Me.grdHeader.AllowAddNew = False
        Me.grdHeader.AllowUserToAddRows = False
        Me.grdHeader.AllowUserToOrderColumns = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdHeader.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grdHeader.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHeader.AutoTabInReadOnlyCell = False
        Me.grdHeader.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdHeader.ChangeCellOnRightClick = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHeader.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grdHeader.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHeader.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.textbox
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHeader.DefaultCellStyle = DataGridViewCellStyle11
        Me.grdHeader.Editable = True
        Me.grdHeader.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystrokeOrF2
        Me.grdHeader.FileSaveLocation = ""
        Me.grdHeader.GlobalGLDSYSDistrict = Nothing
        Me.grdHeader.GridBold = False
        Me.grdHeader.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdHeader.GrowingCombo = False
        Me.grdHeader.HeaderBold = False
        Me.grdHeader.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdHeader.ImportAllowFixedLengthFile = False
        Me.grdHeader.ImportAppendData = True
        Me.grdHeader.ImportBypassRowsWithDuplicateData = False
        Me.grdHeader.ImportColumns = 0
        Me.grdHeader.ImportFileLocation = Nothing
        Me.grdHeader.ImportFixedLengthFileFilter = ""
        Me.grdHeader.ImportFixedLengthFileFilterCol = -1
        Me.grdHeader.ImportMaximumRows = 10000
        Me.grdHeader.ImportProcessEveryAcctLine = False
        Me.grdHeader.ImportRemoveHeader = True
        Me.grdHeader.ImportReturnFixedLengthFileRow = False
        Me.grdHeader.InterceptTabs = True
        Me.grdHeader.JustCalculateNoOfPages = False
        Me.grdHeader.Location = New System.Drawing.Point(6, 45)
        Me.grdHeader.MultiSelect = False
        Me.grdHeader.Name = "grdHeader"
        Me.grdHeader.Persistence = False
        Me.grdHeader.PresetNewAccountClassColumnWithWildCards = False
        Me.grdHeader.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHeader.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.grdHeader.RowHeight = 22
        Me.grdHeader.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdHeader.Size = New System.Drawing.Size(526, 358)
        Me.grdHeader.SmartCombo = False
        Me.grdHeader.TabIndex = 1
        Me.grdHeader.WordWrap = True
        '
        'tbDetails
        '
        Me.tbDetails.Controls.Add(Me.Label2)
        Me.tbDetails.Controls.Add(Me.qcmbRule)
        Me.tbDetails.Controls.Add(Me.lblSortBy)
        Me.tbDetails.Controls.Add(Me.qcmbAction)
        Me.tbDetails.Controls.Add(Me.GroupBox2)
        Me.tbDetails.Controls.Add(Me.GroupBox1)
        Me.tbDetails.Controls.Add(Me.Label1)
        Me.tbDetails.Controls.Add(Me.qcmbHeader)
        Me.tbDetails.Location = New System.Drawing.Point(4, 22)
        Me.tbDetails.Name = "tbDetails"
        Me.tbDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tbDetails.Size = New System.Drawing.Size(538, 450)
        Me.tbDetails.TabIndex = 1
        Me.tbDetails.Text = "Conversion Details"
        Me.tbDetails.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, CDetailPercent4)
        Me.Label2.TabIndex = 455
        Me.Label2.Text = "Rule for dispersing amounts:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcmbRule
        '
        Me.qcmbRule.AssociateLabel = Nothing
        Me.qcmbRule.AssociateLabelAutoSize = False
        Me.qcmbRule.AssociateLabelHighlightOnFocus = False
        Me.qcmbRule.AssociateLabelPadding = 0
        Me.qcmbRule.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.South
        Me.qcmbRule.AssociateLabelText = Nothing
        Me.qcmbRule.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRule.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRule.BackColor = System.Drawing.Color.White
        Me.qcmbRule.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRule.Editable = True
        Me.qcmbRule.FormattingEnabled = True
        Me.qcmbRule.GrowOnGotFocus = False
        Me.qcmbRule.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRule.HasAssociateLabel = False
        Me.qcmbRule.IsMasterFile = False
        Me.qcmbRule.ItemHeight = CDetailPercent4
        Me.qcmbRule.Location = New System.Drawing.Point(187, 229)
        Me.qcmbRule.MaxLength = 2
        Me.qcmbRule.Name = "qcmbRule"
        Me.qcmbRule.Size = New System.Drawing.Size(86, 21)
        Me.qcmbRule.TabIndex = 2
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(CDetailPercent1, 210)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(170, CDetailPercent4)
        Me.lblSortBy.TabIndex = 454
        Me.lblSortBy.Text = "Action to perform on from account:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcmbAction
        '
        Me.qcmbAction.AssociateLabel = Nothing
        Me.qcmbAction.AssociateLabelAutoSize = False
        Me.qcmbAction.AssociateLabelHighlightOnFocus = False
        Me.qcmbAction.AssociateLabelPadding = 0
        Me.qcmbAction.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.South
        Me.qcmbAction.AssociateLabelText = Nothing
        Me.qcmbAction.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbAction.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbAction.BackColor = System.Drawing.Color.White
        Me.qcmbAction.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAction.Editable = True
        Me.qcmbAction.FormattingEnabled = True
        Me.qcmbAction.GrowOnGotFocus = False
        Me.qcmbAction.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbAction.HasAssociateLabel = False
        Me.qcmbAction.IsMasterFile = False
        Me.qcmbAction.ItemHeight = CDetailPercent4
        Me.qcmbAction.Location = New System.Drawing.Point(187, 207)
        Me.qcmbAction.MaxLength = 2
        Me.qcmbAction.Name = "qcmbAction"
        Me.qcmbAction.Size = New System.Drawing.Size(86, 21)
        Me.qcmbAction.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.grdAccountTo)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 257)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(529, 187)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "To Account"
        '
        'grdAccountTo
        '
        Me.grdAccountTo.AllowAddNew = False
        Me.grdAccountTo.AllowUserToAddRows = False
        Me.grdAccountTo.AllowUserToOrderColumns = True
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdAccountTo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.grdAccountTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountTo.AutoTabInReadOnlyCell = False
        Me.grdAccountTo.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdAccountTo.ChangeCellOnRightClick = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountTo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.grdAccountTo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAccountTo.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.textbox
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountTo.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdAccountTo.Editable = True
        Me.grdAccountTo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdAccountTo.FileSaveLocation = ""
        Me.grdAccountTo.GlobalGLDSYSDistrict = Nothing
        Me.grdAccountTo.GridBold = False
        Me.grdAccountTo.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAccountTo.GrowingCombo = False
        Me.grdAccountTo.HeaderBold = False
        Me.grdAccountTo.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAccountTo.ImportAllowFixedLengthFile = False
        Me.grdAccountTo.ImportAppendData = True
        Me.grdAccountTo.ImportBypassRowsWithDuplicateData = False
        Me.grdAccountTo.ImportColumns = 0
        Me.grdAccountTo.ImportFileLocation = Nothing
        Me.grdAccountTo.ImportFixedLengthFileFilter = ""
        Me.grdAccountTo.ImportFixedLengthFileFilterCol = -1
        Me.grdAccountTo.ImportMaximumRows = 10000
        Me.grdAccountTo.ImportProcessEveryAcctLine = False
        Me.grdAccountTo.ImportRemoveHeader = True
        Me.grdAccountTo.ImportReturnFixedLengthFileRow = False
        Me.grdAccountTo.InterceptTabs = True
        Me.grdAccountTo.JustCalculateNoOfPages = False
        Me.grdAccountTo.Location = New System.Drawing.Point(6, 19)
        Me.grdAccountTo.MultiSelect = False
        Me.grdAccountTo.Name = "grdAccountTo"
        Me.grdAccountTo.Persistence = False
        Me.grdAccountTo.PresetNewAccountClassColumnWithWildCards = False
        Me.grdAccountTo.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountTo.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdAccountTo.RowHeight = 22
        Me.grdAccountTo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdAccountTo.Size = New System.Drawing.Size(517, 158)
        Me.grdAccountTo.SmartCombo = False
        Me.grdAccountTo.TabIndex = 0
        Me.grdAccountTo.WordWrap = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.grdAccountFrom)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(526, 164)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "From Account"
        '
        'grdAccountFrom
        '
        Me.grdAccountFrom.AllowAddNew = False
        Me.grdAccountFrom.AllowUserToAddRows = False
        Me.grdAccountFrom.AllowUserToOrderColumns = True
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdAccountFrom.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.grdAccountFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountFrom.AutoTabInReadOnlyCell = False
        Me.grdAccountFrom.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdAccountFrom.ChangeCellOnRightClick = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountFrom.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdAccountFrom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAccountFrom.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.textbox
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountFrom.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdAccountFrom.Editable = True
        Me.grdAccountFrom.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdAccountFrom.FileSaveLocation = ""
        Me.grdAccountFrom.GlobalGLDSYSDistrict = Nothing
        Me.grdAccountFrom.GridBold = False
        Me.grdAccountFrom.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAccountFrom.GrowingCombo = False
        Me.grdAccountFrom.HeaderBold = False
        Me.grdAccountFrom.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAccountFrom.ImportAllowFixedLengthFile = False
        Me.grdAccountFrom.ImportAppendData = True
        Me.grdAccountFrom.ImportBypassRowsWithDuplicateData = False
        Me.grdAccountFrom.ImportColumns = 0
        Me.grdAccountFrom.ImportFileLocation = Nothing
        Me.grdAccountFrom.ImportFixedLengthFileFilter = ""
        Me.grdAccountFrom.ImportFixedLengthFileFilterCol = -1
        Me.grdAccountFrom.ImportMaximumRows = 10000
        Me.grdAccountFrom.ImportProcessEveryAcctLine = False
        Me.grdAccountFrom.ImportRemoveHeader = True
        Me.grdAccountFrom.ImportReturnFixedLengthFileRow = False
        Me.grdAccountFrom.InterceptTabs = True
        Me.grdAccountFrom.JustCalculateNoOfPages = False
        Me.grdAccountFrom.Location = New System.Drawing.Point(6, 19)
        Me.grdAccountFrom.MultiSelect = False
        Me.grdAccountFrom.Name = "grdAccountFrom"
        Me.grdAccountFrom.Persistence = False
        Me.grdAccountFrom.PresetNewAccountClassColumnWithWildCards = False
        Me.grdAccountFrom.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdAccountFrom.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdAccountFrom.RowHeight = 22
        Me.grdAccountFrom.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdAccountFrom.Size = New System.Drawing.Size(514, 139)
        Me.grdAccountFrom.SmartCombo = False
        Me.grdAccountFrom.TabIndex = 0
        Me.grdAccountFrom.WordWrap = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, CDetailPercent4)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "System ID:"
        '
        'qcmbHeader
        '
        Me.qcmbHeader.AssociateLabel = Nothing
        Me.qcmbHeader.AssociateLabelAutoSize = False
        Me.qcmbHeader.AssociateLabelHighlightOnFocus = False
        Me.qcmbHeader.AssociateLabelPadding = 0
        Me.qcmbHeader.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.South
        Me.qcmbHeader.AssociateLabelText = Nothing
        Me.qcmbHeader.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbHeader.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbHeader.BackColor = System.Drawing.Color.White
        Me.qcmbHeader.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbHeader.Editable = True
        Me.qcmbHeader.FormattingEnabled = True
        Me.qcmbHeader.GrowOnGotFocus = False
        Me.qcmbHeader.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbHeader.HasAssociateLabel = False
        Me.qcmbHeader.IsMasterFile = False
        Me.qcmbHeader.Location = New System.Drawing.Point(85, 6)
        Me.qcmbHeader.Name = "qcmbHeader"
        Me.qcmbHeader.Size = New System.Drawing.Size(380, 21)
        Me.qcmbHeader.TabIndex = 0
        '
        'qgrdID
        '
        Me.qgrdID.AllowAddNew = False
        Me.qgrdID.AllowUserToAddRows = False
        Me.qgrdID.AllowUserToDeleteRows = False
        Me.qgrdID.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdID.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.qgrdID.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdID.AutoTabInReadOnlyCell = False
        Me.qgrdID.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdID.ChangeCellOnRightClick = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.qgrdID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdID.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.combobox
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdID.DefaultCellStyle = DataGridViewCellStyle15
        Me.qgrdID.Editable = True
        Me.qgrdID.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdID.FileSaveLocation = ""
        Me.qgrdID.GlobalGLDSYSDistrict = Nothing
        Me.qgrdID.GridBold = False
        Me.qgrdID.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdID.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdID.GrowingCombo = False
        Me.qgrdID.HeaderBold = False
        Me.qgrdID.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdID.ImportAllowFixedLengthFile = False
        Me.qgrdID.ImportAppendData = True
        Me.qgrdID.ImportBypassRowsWithDuplicateData = False
        Me.qgrdID.ImportColumns = 0
        Me.qgrdID.ImportFileLocation = Nothing
        Me.qgrdID.ImportFixedLengthFileFilter = ""
        Me.qgrdID.ImportFixedLengthFileFilterCol = -1
        Me.qgrdID.ImportMaximumRows = 10000
        Me.qgrdID.ImportProcessEveryAcctLine = False
        Me.qgrdID.ImportRemoveHeader = True
        Me.qgrdID.ImportReturnFixedLengthFileRow = False
        Me.qgrdID.InterceptTabs = True
        Me.qgrdID.JustCalculateNoOfPages = False
        Me.qgrdID.Location = New System.Drawing.Point(3, 3)
        Me.qgrdID.Name = "qgrdID"
        Me.qgrdID.Persistence = False
        Me.qgrdID.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdID.ProcessBackTabKeyPressed = False
        Me.qgrdID.RowHeadersVisible = False
        Me.qgrdID.RowHeadersWidth = 25
        Me.qgrdID.RowHeight = 22
        Me.qgrdID.Size = New System.Drawing.Size(508, 396)
        Me.qgrdID.SmartCombo = False
        Me.qgrdID.TabIndex = CDetailPercent1
        Me.qgrdID.WordWrap = True
        '
        'qtbTabControl
        '
        Me.qtbTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qtbTabControl.Controls.Add(Me.tbHeaders)
        Me.qtbTabControl.Controls.Add(Me.tbDetails)
        Me.qtbTabControl.Location = New System.Drawing.Point(CDetailPercent3, 80)
        Me.qtbTabControl.Name = "qtbTabControl"
        Me.qtbTabControl.SelectedIndex = 0
        Me.qtbTabControl.Size = New System.Drawing.Size(546, 476)
        Me.qtbTabControl.TabIndex = CDetailPercent6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.qgrdID)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(538, 409)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frmACN010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 591)
        Me.Controls.Add(Me.qtbTabControl)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.Name = "frmACN010"
        Me.Text = "Account Code Conversion"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.tbHeaders.ResumeLayout(False)
        Me.tbHeaders.PerformLayout()
        CType(Me.grdHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDetails.ResumeLayout(False)
        Me.tbDetails.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grdAccountTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grdAccountFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qgrdID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qtbTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLD330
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpControlFile = New System.Windows.Forms.GroupBox()
        Me.qgrdControlFiles = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.Format = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Template = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Updated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.lblDist = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.qtxtColFields = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblInclTrans = New System.Windows.Forms.Label()
        Me.qtxtReptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblPrintCols = New System.Windows.Forms.Label()
        Me.lblShowPennies = New System.Windows.Forms.Label()
        Me.qcboPrintResCols = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblToDate = New System.Windows.Forms.Label()
        Me.qcboShowPennies = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblPrintDaily = New System.Windows.Forms.Label()
        Me.qcboPrintDailyBals = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboInclTrans = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtIntRate = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblCreateOutput = New System.Windows.Forms.Label()
        Me.lblApplyChart = New System.Windows.Forms.Label()
        Me.lblIntRate = New System.Windows.Forms.Label()
        Me.qcboCreateOutput = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblColFields = New System.Windows.Forms.Label()
        Me.qcboApplyRefVals = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.pageSorts = New System.Windows.Forms.TabPage()
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.pageDistricts = New System.Windows.Forms.TabPage()
        Me.UcDistricts1 = New TalnoLio.ucDistricts()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpControlFile.SuspendLayout()
        CType(Me.qgrdControlFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSelection.SuspendLayout()
        Me.pageSorts.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.pageDistricts.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSorts)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Controls.Add(Me.pageDistricts)
        Me.tabSelections.Location = New System.Drawing.Point(13, 35)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(759, 553)
        Me.tabSelections.TabIndex = 1
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpControlFile)
        Me.pageMain.Controls.Add(Me.grpSelection)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(751, 527)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpControlFile
        '
        Me.grpControlFile.Controls.Add(Me.qgrdControlFiles)
        Me.grpControlFile.Location = New System.Drawing.Point(15, 338)
        Me.grpControlFile.Name = "grpControlFile"
        Me.grpControlFile.Size = New System.Drawing.Size(707, 183)
        Me.grpControlFile.TabIndex = 4
        Me.grpControlFile.TabStop = False
        Me.grpControlFile.Text = "Control File Selection"
        '
        'qgrdControlFiles
        '
        Me.qgrdControlFiles.AllowAddNew = False
        Me.qgrdControlFiles.AllowUserToAddRows = False
        Me.qgrdControlFiles.AllowUserToDeleteRows = False
        Me.qgrdControlFiles.AllowUserToResizeColumns = False
        Me.qgrdControlFiles.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdControlFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdControlFiles.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdControlFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdControlFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdControlFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Format, Me.Template, Me.Updated})
        Me.qgrdControlFiles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Undefined
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdControlFiles.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdControlFiles.Editable = False
        Me.qgrdControlFiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdControlFiles.FileSaveLocation = ""
        Me.qgrdControlFiles.GlobalGLDSYSDistrict = Nothing
        Me.qgrdControlFiles.GridBold = False
        Me.qgrdControlFiles.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdControlFiles.GrowingCombo = False
        Me.qgrdControlFiles.HeaderBold = False
        Me.qgrdControlFiles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdControlFiles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdControlFiles.ImportColumns = 0
        Me.qgrdControlFiles.ImportMaximumRows = 10000
        Me.qgrdControlFiles.InterceptTabs = True
        Me.qgrdControlFiles.JustCalculateNoOfPages = False
        Me.qgrdControlFiles.Location = New System.Drawing.Point(22, 19)
        Me.qgrdControlFiles.Name = "qgrdControlFiles"
        Me.qgrdControlFiles.Persistence = False
        Me.qgrdControlFiles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdControlFiles.ReadOnly = True
        Me.qgrdControlFiles.RowHeight = 22
        Me.qgrdControlFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.qgrdControlFiles.Size = New System.Drawing.Size(662, 149)
        Me.qgrdControlFiles.SmartCombo = False
        Me.qgrdControlFiles.TabIndex = 13
        Me.qgrdControlFiles.WordWrap = True
        '
        'Format
        '
        Me.Format.HeaderText = "Report Format"
        Me.Format.MinimumWidth = 225
        Me.Format.Name = "Format"
        Me.Format.ReadOnly = True
        Me.Format.Width = 225
        '
        'Template
        '
        Me.Template.HeaderText = "Template"
        Me.Template.MinimumWidth = 150
        Me.Template.Name = "Template"
        Me.Template.ReadOnly = True
        Me.Template.Width = 150
        '
        'Updated
        '
        Me.Updated.HeaderText = "Last Update"
        Me.Updated.MinimumWidth = 200
        Me.Updated.Name = "Updated"
        Me.Updated.ReadOnly = True
        Me.Updated.Width = 200
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.lblDist)
        Me.grpSelection.Controls.Add(Me.lblReptName)
        Me.grpSelection.Controls.Add(Me.lblFromDate)
        Me.grpSelection.Controls.Add(Me.lblInclTrans)
        Me.grpSelection.Controls.Add(Me.lblPrintCols)
        Me.grpSelection.Controls.Add(Me.lblShowPennies)
        Me.grpSelection.Controls.Add(Me.lblToDate)
        Me.grpSelection.Controls.Add(Me.lblPrintDaily)
        Me.grpSelection.Controls.Add(Me.lblCreateOutput)
        Me.grpSelection.Controls.Add(Me.lblApplyChart)
        Me.grpSelection.Controls.Add(Me.lblIntRate)
        Me.grpSelection.Controls.Add(Me.lblColFields)
        Me.grpSelection.Controls.Add(Me.qtxtColFields)
        Me.grpSelection.Controls.Add(Me.qcboShowPennies)
        Me.grpSelection.Controls.Add(Me.qcboPrintResCols)
        Me.grpSelection.Controls.Add(Me.qcboPrintDailyBals)
        Me.grpSelection.Controls.Add(Me.qtxtIntRate)
        Me.grpSelection.Controls.Add(Me.qcboCreateOutput)
        Me.grpSelection.Controls.Add(Me.qcboApplyRefVals)
        Me.grpSelection.Controls.Add(Me.qcboInclTrans)
        Me.grpSelection.Controls.Add(Me.qdatToDate)
        Me.grpSelection.Controls.Add(Me.qdatFromDate)
        Me.grpSelection.Controls.Add(Me.qtxtReptTitle)
        Me.grpSelection.Controls.Add(Me.qcboDistrict)
        Me.grpSelection.Location = New System.Drawing.Point(15, 6)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(707, 326)
        Me.grpSelection.TabIndex = 2
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Selection Parameters"
        '
        'lblDist
        '
        Me.lblDist.BorderColor = System.Drawing.Color.Blue
        Me.lblDist.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblDist.BorderWidth = 1.3!
        Me.lblDist.Location = New System.Drawing.Point(150, 19)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblDist.Size = New System.Drawing.Size(80, 20)
        Me.lblDist.TabIndex = 97
        Me.lblDist.Text = "District :"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDist.WillDrawBorder = True
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(236, 19)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(298, 21)
        Me.qcboDistrict.TabIndex = 0
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(162, 50)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 89
        Me.lblReptName.Text = "Report Title :"
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LimitToMax
        Me.qdatFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(236, 72)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Calendar
        Me.qdatFromDate.TabIndex = 2
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(150, 72)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(80, 20)
        Me.lblFromDate.TabIndex = 63
        Me.lblFromDate.Text = "From Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtColFields
        '
        Me.qtxtColFields.AllowNegativeNumbers = False
        Me.qtxtColFields.AssociateLabel = Nothing
        Me.qtxtColFields.AssociateLabelAutoSize = False
        Me.qtxtColFields.AssociateLabelHighlightOnFocus = False
        Me.qtxtColFields.AssociateLabelPadding = 0
        Me.qtxtColFields.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtColFields.AssociateLabelText = Nothing
        Me.qtxtColFields.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtColFields.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtColFields.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtColFields.ChangeBackColorOnFocus = True
        Me.qtxtColFields.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtColFields.Editable = False
        Me.qtxtColFields.EnforceLowerCase = False
        Me.qtxtColFields.EnforceNormalCase = False
        Me.qtxtColFields.EnforceUpperCase = False
        Me.qtxtColFields.HasAssociateLabel = False
        Me.qtxtColFields.Location = New System.Drawing.Point(319, 288)
        Me.qtxtColFields.MaxLength = 14
        Me.qtxtColFields.MoneyPrecision = 2
        Me.qtxtColFields.Name = "qtxtColFields"
        Me.qtxtColFields.ReadOnly = True
        Me.qtxtColFields.Size = New System.Drawing.Size(71, 20)
        Me.qtxtColFields.TabIndex = 11
        Me.qtxtColFields.TabStop = False
        '
        'lblInclTrans
        '
        Me.lblInclTrans.Location = New System.Drawing.Point(64, 98)
        Me.lblInclTrans.Name = "lblInclTrans"
        Me.lblInclTrans.Size = New System.Drawing.Size(249, 20)
        Me.lblInclTrans.TabIndex = 68
        Me.lblInclTrans.Text = "Include Approved/Unapproved GL Trans :"
        Me.lblInclTrans.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReptTitle
        '
        Me.qtxtReptTitle.AllowNegativeNumbers = False
        Me.qtxtReptTitle.AssociateLabel = Nothing
        Me.qtxtReptTitle.AssociateLabelAutoSize = False
        Me.qtxtReptTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReptTitle.AssociateLabelPadding = 0
        Me.qtxtReptTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReptTitle.AssociateLabelText = Nothing
        Me.qtxtReptTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReptTitle.ChangeBackColorOnFocus = True
        Me.qtxtReptTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReptTitle.Editable = True
        Me.qtxtReptTitle.EnforceLowerCase = False
        Me.qtxtReptTitle.EnforceNormalCase = False
        Me.qtxtReptTitle.EnforceUpperCase = False
        Me.qtxtReptTitle.HasAssociateLabel = False
        Me.qtxtReptTitle.Location = New System.Drawing.Point(236, 46)
        Me.qtxtReptTitle.MaxLength = 30
        Me.qtxtReptTitle.MoneyPrecision = 2
        Me.qtxtReptTitle.Name = "qtxtReptTitle"
        Me.qtxtReptTitle.Size = New System.Drawing.Size(298, 20)
        Me.qtxtReptTitle.TabIndex = 1
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LimitToMax
        Me.qdatToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(427, 72)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Calendar
        Me.qdatToDate.TabIndex = 3
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblPrintCols
        '
        Me.lblPrintCols.Location = New System.Drawing.Point(64, 232)
        Me.lblPrintCols.Name = "lblPrintCols"
        Me.lblPrintCols.Size = New System.Drawing.Size(249, 20)
        Me.lblPrintCols.TabIndex = 93
        Me.lblPrintCols.Text = "Print Columns of Individual Resources :"
        Me.lblPrintCols.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShowPennies
        '
        Me.lblShowPennies.Location = New System.Drawing.Point(64, 261)
        Me.lblShowPennies.Name = "lblShowPennies"
        Me.lblShowPennies.Size = New System.Drawing.Size(249, 20)
        Me.lblShowPennies.TabIndex = 95
        Me.lblShowPennies.Text = "Show Pennies :"
        Me.lblShowPennies.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboPrintResCols
        '
        Me.qcboPrintResCols.AssociateLabel = Nothing
        Me.qcboPrintResCols.AssociateLabelAutoSize = False
        Me.qcboPrintResCols.AssociateLabelHighlightOnFocus = False
        Me.qcboPrintResCols.AssociateLabelPadding = 0
        Me.qcboPrintResCols.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboPrintResCols.AssociateLabelText = Nothing
        Me.qcboPrintResCols.BackColor = System.Drawing.Color.White
        Me.qcboPrintResCols.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboPrintResCols.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboPrintResCols.Editable = True
        Me.qcboPrintResCols.FormattingEnabled = True
        Me.qcboPrintResCols.GrowOnGotFocus = False
        Me.qcboPrintResCols.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboPrintResCols.HasAssociateLabel = False
        Me.qcboPrintResCols.IsMasterFile = False
        Me.qcboPrintResCols.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcboPrintResCols.Location = New System.Drawing.Point(319, 232)
        Me.qcboPrintResCols.MaxDropDownItems = 3
        Me.qcboPrintResCols.Name = "qcboPrintResCols"
        Me.qcboPrintResCols.Size = New System.Drawing.Size(54, 21)
        Me.qcboPrintResCols.TabIndex = 10
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(349, 72)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(72, 20)
        Me.lblToDate.TabIndex = 64
        Me.lblToDate.Text = "To Date :"
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboShowPennies
        '
        Me.qcboShowPennies.AssociateLabel = Nothing
        Me.qcboShowPennies.AssociateLabelAutoSize = False
        Me.qcboShowPennies.AssociateLabelHighlightOnFocus = False
        Me.qcboShowPennies.AssociateLabelPadding = 0
        Me.qcboShowPennies.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboShowPennies.AssociateLabelText = Nothing
        Me.qcboShowPennies.BackColor = System.Drawing.Color.White
        Me.qcboShowPennies.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboShowPennies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboShowPennies.Editable = True
        Me.qcboShowPennies.FormattingEnabled = True
        Me.qcboShowPennies.GrowOnGotFocus = False
        Me.qcboShowPennies.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboShowPennies.HasAssociateLabel = False
        Me.qcboShowPennies.IsMasterFile = False
        Me.qcboShowPennies.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcboShowPennies.Location = New System.Drawing.Point(319, 261)
        Me.qcboShowPennies.MaxDropDownItems = 3
        Me.qcboShowPennies.Name = "qcboShowPennies"
        Me.qcboShowPennies.Size = New System.Drawing.Size(54, 21)
        Me.qcboShowPennies.TabIndex = 12
        '
        'lblPrintDaily
        '
        Me.lblPrintDaily.Location = New System.Drawing.Point(64, 205)
        Me.lblPrintDaily.Name = "lblPrintDaily"
        Me.lblPrintDaily.Size = New System.Drawing.Size(249, 20)
        Me.lblPrintDaily.TabIndex = 91
        Me.lblPrintDaily.Text = "Print Daily Balances :"
        Me.lblPrintDaily.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboPrintDailyBals
        '
        Me.qcboPrintDailyBals.AssociateLabel = Nothing
        Me.qcboPrintDailyBals.AssociateLabelAutoSize = False
        Me.qcboPrintDailyBals.AssociateLabelHighlightOnFocus = False
        Me.qcboPrintDailyBals.AssociateLabelPadding = 0
        Me.qcboPrintDailyBals.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboPrintDailyBals.AssociateLabelText = Nothing
        Me.qcboPrintDailyBals.BackColor = System.Drawing.Color.White
        Me.qcboPrintDailyBals.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboPrintDailyBals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboPrintDailyBals.Editable = True
        Me.qcboPrintDailyBals.FormattingEnabled = True
        Me.qcboPrintDailyBals.GrowOnGotFocus = False
        Me.qcboPrintDailyBals.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboPrintDailyBals.HasAssociateLabel = False
        Me.qcboPrintDailyBals.IsMasterFile = False
        Me.qcboPrintDailyBals.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcboPrintDailyBals.Location = New System.Drawing.Point(319, 205)
        Me.qcboPrintDailyBals.MaxDropDownItems = 3
        Me.qcboPrintDailyBals.Name = "qcboPrintDailyBals"
        Me.qcboPrintDailyBals.Size = New System.Drawing.Size(54, 21)
        Me.qcboPrintDailyBals.TabIndex = 9
        '
        'qcboInclTrans
        '
        Me.qcboInclTrans.AssociateLabel = Nothing
        Me.qcboInclTrans.AssociateLabelAutoSize = False
        Me.qcboInclTrans.AssociateLabelHighlightOnFocus = False
        Me.qcboInclTrans.AssociateLabelPadding = 0
        Me.qcboInclTrans.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboInclTrans.AssociateLabelText = Nothing
        Me.qcboInclTrans.BackColor = System.Drawing.Color.White
        Me.qcboInclTrans.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboInclTrans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboInclTrans.Editable = True
        Me.qcboInclTrans.FormattingEnabled = True
        Me.qcboInclTrans.GrowOnGotFocus = False
        Me.qcboInclTrans.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboInclTrans.HasAssociateLabel = False
        Me.qcboInclTrans.IsMasterFile = False
        Me.qcboInclTrans.Items.AddRange(New Object() {"A - Approved Only", "B - Both Approved and Unapproved"})
        Me.qcboInclTrans.Location = New System.Drawing.Point(319, 98)
        Me.qcboInclTrans.MaxDropDownItems = 3
        Me.qcboInclTrans.Name = "qcboInclTrans"
        Me.qcboInclTrans.Size = New System.Drawing.Size(167, 21)
        Me.qcboInclTrans.TabIndex = 5
        '
        'qtxtIntRate
        '
        Me.qtxtIntRate.AllowNegativeNumbers = False
        Me.qtxtIntRate.AssociateLabel = Nothing
        Me.qtxtIntRate.AssociateLabelAutoSize = False
        Me.qtxtIntRate.AssociateLabelHighlightOnFocus = False
        Me.qtxtIntRate.AssociateLabelPadding = 0
        Me.qtxtIntRate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtIntRate.AssociateLabelText = Nothing
        Me.qtxtIntRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtIntRate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtIntRate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtIntRate.ChangeBackColorOnFocus = True
        Me.qtxtIntRate.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtIntRate.Editable = True
        Me.qtxtIntRate.EnforceLowerCase = False
        Me.qtxtIntRate.EnforceNormalCase = False
        Me.qtxtIntRate.EnforceUpperCase = False
        Me.qtxtIntRate.HasAssociateLabel = False
        Me.qtxtIntRate.Location = New System.Drawing.Point(319, 179)
        Me.qtxtIntRate.MaxLength = 14
        Me.qtxtIntRate.MoneyPrecision = 2
        Me.qtxtIntRate.Name = "qtxtIntRate"
        Me.qtxtIntRate.Size = New System.Drawing.Size(94, 20)
        Me.qtxtIntRate.TabIndex = 8
        Me.qtxtIntRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCreateOutput
        '
        Me.lblCreateOutput.Location = New System.Drawing.Point(64, 152)
        Me.lblCreateOutput.Name = "lblCreateOutput"
        Me.lblCreateOutput.Size = New System.Drawing.Size(249, 20)
        Me.lblCreateOutput.TabIndex = 86
        Me.lblCreateOutput.Text = "Create Output File (.DIF) :"
        Me.lblCreateOutput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblApplyChart
        '
        Me.lblApplyChart.Location = New System.Drawing.Point(64, 125)
        Me.lblApplyChart.Name = "lblApplyChart"
        Me.lblApplyChart.Size = New System.Drawing.Size(249, 20)
        Me.lblApplyChart.TabIndex = 84
        Me.lblApplyChart.Text = "Apply Chart of Accounts Reference Values :"
        Me.lblApplyChart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIntRate
        '
        Me.lblIntRate.Location = New System.Drawing.Point(226, 179)
        Me.lblIntRate.Name = "lblIntRate"
        Me.lblIntRate.Size = New System.Drawing.Size(87, 20)
        Me.lblIntRate.TabIndex = 82
        Me.lblIntRate.Text = "Interest Rate :"
        Me.lblIntRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboCreateOutput
        '
        Me.qcboCreateOutput.AssociateLabel = Nothing
        Me.qcboCreateOutput.AssociateLabelAutoSize = False
        Me.qcboCreateOutput.AssociateLabelHighlightOnFocus = False
        Me.qcboCreateOutput.AssociateLabelPadding = 0
        Me.qcboCreateOutput.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCreateOutput.AssociateLabelText = Nothing
        Me.qcboCreateOutput.BackColor = System.Drawing.Color.White
        Me.qcboCreateOutput.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCreateOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCreateOutput.Editable = True
        Me.qcboCreateOutput.FormattingEnabled = True
        Me.qcboCreateOutput.GrowOnGotFocus = False
        Me.qcboCreateOutput.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCreateOutput.HasAssociateLabel = False
        Me.qcboCreateOutput.IsMasterFile = False
        Me.qcboCreateOutput.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcboCreateOutput.Location = New System.Drawing.Point(319, 152)
        Me.qcboCreateOutput.MaxDropDownItems = 3
        Me.qcboCreateOutput.Name = "qcboCreateOutput"
        Me.qcboCreateOutput.Size = New System.Drawing.Size(54, 21)
        Me.qcboCreateOutput.TabIndex = 7
        '
        'lblColFields
        '
        Me.lblColFields.Location = New System.Drawing.Point(142, 288)
        Me.lblColFields.Name = "lblColFields"
        Me.lblColFields.Size = New System.Drawing.Size(171, 20)
        Me.lblColFields.TabIndex = 87
        Me.lblColFields.Text = "Column Groupings :"
        Me.lblColFields.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboApplyRefVals
        '
        Me.qcboApplyRefVals.AssociateLabel = Nothing
        Me.qcboApplyRefVals.AssociateLabelAutoSize = False
        Me.qcboApplyRefVals.AssociateLabelHighlightOnFocus = False
        Me.qcboApplyRefVals.AssociateLabelPadding = 0
        Me.qcboApplyRefVals.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboApplyRefVals.AssociateLabelText = Nothing
        Me.qcboApplyRefVals.BackColor = System.Drawing.Color.White
        Me.qcboApplyRefVals.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboApplyRefVals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboApplyRefVals.Editable = True
        Me.qcboApplyRefVals.FormattingEnabled = True
        Me.qcboApplyRefVals.GrowOnGotFocus = False
        Me.qcboApplyRefVals.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboApplyRefVals.HasAssociateLabel = False
        Me.qcboApplyRefVals.IsMasterFile = False
        Me.qcboApplyRefVals.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcboApplyRefVals.Location = New System.Drawing.Point(319, 125)
        Me.qcboApplyRefVals.MaxDropDownItems = 3
        Me.qcboApplyRefVals.Name = "qcboApplyRefVals"
        Me.qcboApplyRefVals.Size = New System.Drawing.Size(54, 21)
        Me.qcboApplyRefVals.TabIndex = 6
        '
        'pageSorts
        '
        Me.pageSorts.Controls.Add(Me.UcSorts1)
        Me.pageSorts.Location = New System.Drawing.Point(4, 22)
        Me.pageSorts.Name = "pageSorts"
        Me.pageSorts.Padding = New System.Windows.Forms.Padding(3)
        Me.pageSorts.Size = New System.Drawing.Size(751, 527)
        Me.pageSorts.TabIndex = 2
        Me.pageSorts.Text = "Sorts/Rollups"
        Me.pageSorts.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.HasFundAsDef = False
        Me.UcSorts1.Location = New System.Drawing.Point(17, 15)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(719, 365)
        Me.UcSorts1.TabIndex = 1
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(751, 527)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(745, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'pageDistricts
        '
        Me.pageDistricts.Controls.Add(Me.UcDistricts1)
        Me.pageDistricts.Location = New System.Drawing.Point(4, 22)
        Me.pageDistricts.Name = "pageDistricts"
        Me.pageDistricts.Size = New System.Drawing.Size(751, 527)
        Me.pageDistricts.TabIndex = 3
        Me.pageDistricts.Text = "Districts"
        Me.pageDistricts.UseVisualStyleBackColor = True
        '
        'UcDistricts1
        '
        Me.UcDistricts1.Location = New System.Drawing.Point(11, 10)
        Me.UcDistricts1.Name = "UcDistricts1"
        Me.UcDistricts1.Size = New System.Drawing.Size(728, 502)
        Me.UcDistricts1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(323, 17)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(138, 15)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Daily Cash Balances"
        '
        'ucGLD330
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucGLD330"
        Me.Size = New System.Drawing.Size(790, 601)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpControlFile.ResumeLayout(False)
        CType(Me.qgrdControlFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.pageSorts.ResumeLayout(False)
        Me.pageAccount.ResumeLayout(False)
        Me.pageDistricts.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcboInclTrans As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblInclTrans As System.Windows.Forms.Label
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpControlFile As System.Windows.Forms.GroupBox
    Friend WithEvents qgrdControlFiles As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Template As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Updated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pageSorts As System.Windows.Forms.TabPage
    Friend WithEvents UcSorts1 As TalnoLio.ucSorts
    Friend WithEvents lblCreateOutput As System.Windows.Forms.Label
    Friend WithEvents qcboCreateOutput As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblApplyChart As System.Windows.Forms.Label
    Friend WithEvents qcboApplyRefVals As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtColFields As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblColFields As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReptTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblPrintDaily As System.Windows.Forms.Label
    Friend WithEvents qcboPrintDailyBals As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblIntRate As System.Windows.Forms.Label
    Friend WithEvents qtxtIntRate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblPrintCols As System.Windows.Forms.Label
    Friend WithEvents qcboPrintResCols As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblShowPennies As System.Windows.Forms.Label
    Friend WithEvents qcboShowPennies As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents pageDistricts As System.Windows.Forms.TabPage
    Friend WithEvents UcDistricts1 As TalnoLio.ucDistricts
End Class

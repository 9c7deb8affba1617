<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFARSBL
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
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.pageSorts = New System.Windows.Forms.TabPage()
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.lblToDate = New System.Windows.Forms.Label()
        Me.qgrdControlFiles = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.Format = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Template = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Updated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qchkApplyChart = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblAppQueue = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qtxtReptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageAccount.SuspendLayout()
        Me.pageSorts.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        CType(Me.qgrdControlFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackgroundWorker1
        '
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(303, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(158, 15)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Budget Revision Report"
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(751, 391)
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
        'pageSorts
        '
        Me.pageSorts.Controls.Add(Me.UcSorts1)
        Me.pageSorts.Location = New System.Drawing.Point(4, 22)
        Me.pageSorts.Name = "pageSorts"
        Me.pageSorts.Size = New System.Drawing.Size(751, 391)
        Me.pageSorts.TabIndex = 3
        Me.pageSorts.Text = "Sorts/Rollups"
        Me.pageSorts.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.HasFundAsDef = False
        Me.UcSorts1.Location = New System.Drawing.Point(12, 11)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(719, 365)
        Me.UcSorts1.TabIndex = 0
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpSelection)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(751, 391)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpSelection
        '
        Me.grpSelection.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSelection.Controls.Add(Me.qdatFromDate)
        Me.grpSelection.Controls.Add(Me.qdatToDate)
        Me.grpSelection.Controls.Add(Me.lblFromDate)
        Me.grpSelection.Controls.Add(Me.lblToDate)
        Me.grpSelection.Controls.Add(Me.qgrdControlFiles)
        Me.grpSelection.Controls.Add(Me.Label1)
        Me.grpSelection.Controls.Add(Me.qchkApplyChart)
        Me.grpSelection.Controls.Add(Me.qcboDistrict)
        Me.grpSelection.Controls.Add(Me.lblAppQueue)
        Me.grpSelection.Controls.Add(Me.Label6)
        Me.grpSelection.Controls.Add(Me.qtxtReptTitle)
        Me.grpSelection.Location = New System.Drawing.Point(15, 17)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(714, 355)
        Me.grpSelection.TabIndex = 2
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Selection Parameters"
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFTCENTER
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.ChangeBackColorOnFocus = True
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TODAY
        Me.qdatFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CUSTOMFORMAT
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(238, 71)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NODEFAULTTODAY
        Me.qdatFromDate.TabIndex = 3
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFTCENTER
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.ChangeBackColorOnFocus = True
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TODAY
        Me.qdatToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CUSTOMFORMAT
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(431, 71)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NODEFAULTTODAY
        Me.qdatToDate.TabIndex = 4
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(141, 71)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 75
        Me.lblFromDate.Text = "From Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(351, 71)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(74, 20)
        Me.lblToDate.TabIndex = 76
        Me.lblToDate.Text = "To Date :"
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qgrdControlFiles
        '
        Me.qgrdControlFiles.AllowAddNew = False
        Me.qgrdControlFiles.AllowUserToAddRows = False
        Me.qgrdControlFiles.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdControlFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdControlFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdControlFiles.AutoTabInReadOnlyCell = False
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
        Me.qgrdControlFiles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Normal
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
        Me.qgrdControlFiles.ImportAppendData = True
        Me.qgrdControlFiles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdControlFiles.ImportColumns = 0
        Me.qgrdControlFiles.ImportFileLocation = Nothing
        Me.qgrdControlFiles.ImportMaximumRows = 10000
        Me.qgrdControlFiles.ImportProcessEveryAcctLine = False
        Me.qgrdControlFiles.ImportRemoveHeader = True
        Me.qgrdControlFiles.InterceptTabs = True
        Me.qgrdControlFiles.JustCalculateNoOfPages = False
        Me.qgrdControlFiles.Location = New System.Drawing.Point(29, 140)
        Me.qgrdControlFiles.Name = "qgrdControlFiles"
        Me.qgrdControlFiles.Persistence = False
        Me.qgrdControlFiles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdControlFiles.ProcessBackTabKeyPressed = False
        Me.qgrdControlFiles.ReadOnly = True
        Me.qgrdControlFiles.RowHeight = 22
        Me.qgrdControlFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.qgrdControlFiles.Size = New System.Drawing.Size(662, 197)
        Me.qgrdControlFiles.SmartCombo = False
        Me.qgrdControlFiles.TabIndex = 6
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
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 20)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Apply Chart of Acct Ref Values :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkApplyChart
        '
        Me.qchkApplyChart.AutoSize = True
        Me.qchkApplyChart.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkApplyChart.Editable = True
        Me.qchkApplyChart.Location = New System.Drawing.Point(238, 98)
        Me.qchkApplyChart.Name = "qchkApplyChart"
        Me.qchkApplyChart.Size = New System.Drawing.Size(15, 14)
        Me.qchkApplyChart.TabIndex = 5
        Me.qchkApplyChart.UseVisualStyleBackColor = True
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFTCENTER
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NONE
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(238, 16)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 1
        Me.qcboDistrict.TabStop = False
        '
        'lblAppQueue
        '
        Me.lblAppQueue.BorderColor = System.Drawing.Color.Blue
        Me.lblAppQueue.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblAppQueue.BorderWidth = 1.3!
        Me.lblAppQueue.Location = New System.Drawing.Point(150, 16)
        Me.lblAppQueue.Name = "lblAppQueue"
        Me.lblAppQueue.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblAppQueue.Size = New System.Drawing.Size(80, 20)
        Me.lblAppQueue.TabIndex = 70
        Me.lblAppQueue.Text = "District :"
        Me.lblAppQueue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAppQueue.WillDrawBorder = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(83, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 20)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Report Title :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReptTitle
        '
        Me.qtxtReptTitle.AllowNegativeNumbers = False
        Me.qtxtReptTitle.AssociateLabel = Nothing
        Me.qtxtReptTitle.AssociateLabelAutoSize = False
        Me.qtxtReptTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReptTitle.AssociateLabelPadding = 0
        Me.qtxtReptTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFTCENTER
        Me.qtxtReptTitle.AssociateLabelText = Nothing
        Me.qtxtReptTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReptTitle.ChangeBackColorOnFocus = True
        Me.qtxtReptTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NONE
        Me.qtxtReptTitle.Editable = True
        Me.qtxtReptTitle.EnforceLowerCase = False
        Me.qtxtReptTitle.EnforceNormalCase = False
        Me.qtxtReptTitle.EnforceUpperCase = False
        Me.qtxtReptTitle.HasAssociateLabel = False
        Me.qtxtReptTitle.Location = New System.Drawing.Point(238, 44)
        Me.qtxtReptTitle.MaxLength = 30
        Me.qtxtReptTitle.MoneyPrecision = 2
        Me.qtxtReptTitle.Name = "qtxtReptTitle"
        Me.qtxtReptTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReptTitle.TabIndex = 2
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSorts)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(13, 35)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(759, 417)
        Me.tabSelections.TabIndex = 1
        '
        'ucFARSBL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucFARSBL"
        Me.Size = New System.Drawing.Size(785, 488)
        Me.pageAccount.ResumeLayout(False)
        Me.pageSorts.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        CType(Me.qgrdControlFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents pageSorts As System.Windows.Forms.TabPage
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qchkApplyChart As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblAppQueue As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qtxtReptTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents qgrdControlFiles As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Template As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Updated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents UcSorts1 As TalnoLio.ucSorts

End Class

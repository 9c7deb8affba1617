Option Explicit On
Imports TELTANORSystem.GUI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS070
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
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qmtbAcq = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCategoryTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblReptType = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboCategoryFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboSiteTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboSiteFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcboDetailFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.pageSorts = New System.Windows.Forms.TabPage()
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.pageSorts.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSorts)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(15, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(794, 453)
        Me.tabSelections.TabIndex = 0
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(786, 427)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qmtbAcq)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryTo)
        Me.grpGroupBox.Controls.Add(Me.lblReptType)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryFrom)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.qdatFrom)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.cboSiteTo)
        Me.grpGroupBox.Controls.Add(Me.cboSiteFrom)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qcboDetailFormat)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.qdatTo)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Location = New System.Drawing.Point(18, 15)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(673, 340)
        Me.grpGroupBox.TabIndex = 4
        Me.grpGroupBox.TabStop = False
        '
        'qmtbAcq
        '
        Me.qmtbAcq.AutoCompleteCustomSource = False
        Me.qmtbAcq.AutoCompleteMode = False
        Me.qmtbAcq.AutoCompleteSource = False
        Me.qmtbAcq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmtbAcq.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmtbAcq.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmtbAcq.ChangeBackColorOnFocus = True
        Me.qmtbAcq.CharacterCasing = False
        Me.qmtbAcq.Editable = True
        Me.qmtbAcq.FormattedValue = "0"
        Me.qmtbAcq.GridReturnUnformatted = False
        Me.qmtbAcq.HideSelection = False
        Me.qmtbAcq.Lines = False
        Me.qmtbAcq.Location = New System.Drawing.Point(246, 127)
        Me.qmtbAcq.MaxAmount = 9999999.0R
        Me.qmtbAcq.MaxLength = 7
        Me.qmtbAcq.MinAmount = 0.0R
        Me.qmtbAcq.MoneyPrecision = 0
        Me.qmtbAcq.Name = "qmtbAcq"
        Me.qmtbAcq.ScrollBars = False
        Me.qmtbAcq.Size = New System.Drawing.Size(66, 20)
        Me.qmtbAcq.TabIndex = 7
        Me.qmtbAcq.Text = "0"
        Me.qmtbAcq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmtbAcq.UnformattedLength = 7
        Me.qmtbAcq.UnformattedValue = "0000000"
        Me.qmtbAcq.WordWrap = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(318, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "(Whole Dollars)"
        '
        'cboCategoryTo
        '
        Me.cboCategoryTo.AssociateLabel = Nothing
        Me.cboCategoryTo.AssociateLabelAutoSize = False
        Me.cboCategoryTo.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryTo.AssociateLabelPadding = 0
        Me.cboCategoryTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.cboCategoryTo.AssociateLabelText = Nothing
        Me.cboCategoryTo.BackColor = System.Drawing.Color.White
        Me.cboCategoryTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryTo.Editable = True
        Me.cboCategoryTo.FormattingEnabled = True
        Me.cboCategoryTo.GrowOnGotFocus = False
        Me.cboCategoryTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboCategoryTo.HasAssociateLabel = False
        Me.cboCategoryTo.IsMasterFile = False
        Me.cboCategoryTo.Location = New System.Drawing.Point(480, 74)
        Me.cboCategoryTo.Name = "cboCategoryTo"
        Me.cboCategoryTo.Size = New System.Drawing.Size(182, 21)
        Me.cboCategoryTo.TabIndex = 4
        '
        'lblReptType
        '
        Me.lblReptType.AutoSize = True
        Me.lblReptType.Location = New System.Drawing.Point(132, 156)
        Me.lblReptType.Name = "lblReptType"
        Me.lblReptType.Size = New System.Drawing.Size(98, 13)
        Me.lblReptType.TabIndex = 189
        Me.lblReptType.Text = "Detail Line Format :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(246, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(445, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 201
        Me.Label4.Text = "To :"
        '
        'cboCategoryFrom
        '
        Me.cboCategoryFrom.AssociateLabel = Nothing
        Me.cboCategoryFrom.AssociateLabelAutoSize = False
        Me.cboCategoryFrom.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryFrom.AssociateLabelPadding = 0
        Me.cboCategoryFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.cboCategoryFrom.AssociateLabelText = Nothing
        Me.cboCategoryFrom.BackColor = System.Drawing.Color.White
        Me.cboCategoryFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryFrom.Editable = True
        Me.cboCategoryFrom.FormattingEnabled = True
        Me.cboCategoryFrom.GrowOnGotFocus = False
        Me.cboCategoryFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboCategoryFrom.HasAssociateLabel = False
        Me.cboCategoryFrom.IsMasterFile = False
        Me.cboCategoryFrom.Location = New System.Drawing.Point(246, 74)
        Me.cboCategoryFrom.Name = "cboCategoryFrom"
        Me.cboCategoryFrom.Size = New System.Drawing.Size(182, 21)
        Me.cboCategoryFrom.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(149, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 198
        Me.Label5.Text = "Category From :"
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LeftBlank
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ddMMMyyyy
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(246, 101)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.ShowCheckBox = True
        Me.qdatFrom.Size = New System.Drawing.Size(104, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateOnly
        Me.qdatFrom.TabIndex = 5
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(445, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 197
        Me.Label3.Text = "To :"
        '
        'cboSiteTo
        '
        Me.cboSiteTo.AssociateLabel = Nothing
        Me.cboSiteTo.AssociateLabelAutoSize = False
        Me.cboSiteTo.AssociateLabelHighlightOnFocus = False
        Me.cboSiteTo.AssociateLabelPadding = 0
        Me.cboSiteTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.cboSiteTo.AssociateLabelText = Nothing
        Me.cboSiteTo.BackColor = System.Drawing.Color.White
        Me.cboSiteTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSiteTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSiteTo.Editable = True
        Me.cboSiteTo.FormattingEnabled = True
        Me.cboSiteTo.GrowOnGotFocus = False
        Me.cboSiteTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboSiteTo.HasAssociateLabel = False
        Me.cboSiteTo.IsMasterFile = False
        Me.cboSiteTo.Location = New System.Drawing.Point(480, 47)
        Me.cboSiteTo.Name = "cboSiteTo"
        Me.cboSiteTo.Size = New System.Drawing.Size(182, 21)
        Me.cboSiteTo.TabIndex = 2
        '
        'cboSiteFrom
        '
        Me.cboSiteFrom.AssociateLabel = Nothing
        Me.cboSiteFrom.AssociateLabelAutoSize = False
        Me.cboSiteFrom.AssociateLabelHighlightOnFocus = False
        Me.cboSiteFrom.AssociateLabelPadding = 0
        Me.cboSiteFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.cboSiteFrom.AssociateLabelText = Nothing
        Me.cboSiteFrom.BackColor = System.Drawing.Color.White
        Me.cboSiteFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSiteFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSiteFrom.Editable = True
        Me.cboSiteFrom.FormattingEnabled = True
        Me.cboSiteFrom.GrowOnGotFocus = False
        Me.cboSiteFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboSiteFrom.HasAssociateLabel = False
        Me.cboSiteFrom.IsMasterFile = False
        Me.cboSiteFrom.Location = New System.Drawing.Point(246, 47)
        Me.cboSiteFrom.Name = "cboSiteFrom"
        Me.cboSiteFrom.Size = New System.Drawing.Size(182, 21)
        Me.cboSiteFrom.TabIndex = 1
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(162, 25)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(150, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Location From :"
        '
        'qcboDetailFormat
        '
        Me.qcboDetailFormat.AssociateLabel = Nothing
        Me.qcboDetailFormat.AssociateLabelAutoSize = False
        Me.qcboDetailFormat.AssociateLabelHighlightOnFocus = False
        Me.qcboDetailFormat.AssociateLabelPadding = 0
        Me.qcboDetailFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.qcboDetailFormat.AssociateLabelText = Nothing
        Me.qcboDetailFormat.BackColor = System.Drawing.Color.White
        Me.qcboDetailFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDetailFormat.Editable = True
        Me.qcboDetailFormat.FormattingEnabled = True
        Me.qcboDetailFormat.GrowOnGotFocus = False
        Me.qcboDetailFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDetailFormat.HasAssociateLabel = False
        Me.qcboDetailFormat.IsMasterFile = False
        Me.qcboDetailFormat.Items.AddRange(New Object() {"1 - Single detail line per asset (no acct information)", "2 - Two or more detail lines per asset (includes acct split information)"})
        Me.qcboDetailFormat.Location = New System.Drawing.Point(246, 153)
        Me.qcboDetailFormat.Name = "qcboDetailFormat"
        Me.qcboDetailFormat.Size = New System.Drawing.Size(384, 21)
        Me.qcboDetailFormat.TabIndex = 8
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(123, 105)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(107, 13)
        Me.lblDateRange.TabIndex = 190
        Me.lblDateRange.Text = "Date Acquired From :"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(10, 130)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(220, 13)
        Me.lblEmployer.TabIndex = 182
        Me.lblEmployer.Text = "Limit report to assets with value greater than :"
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopJustified
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LeftBlank
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ddMMMyyyy
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(480, 101)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.ShowCheckBox = True
        Me.qdatTo.Size = New System.Drawing.Size(105, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateOnly
        Me.qdatTo.TabIndex = 6
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(445, 105)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(26, 13)
        Me.lblDash.TabIndex = 191
        Me.lblDash.Text = "To :"
        '
        'pageSorts
        '
        Me.pageSorts.Controls.Add(Me.UcSorts1)
        Me.pageSorts.Location = New System.Drawing.Point(4, 22)
        Me.pageSorts.Name = "pageSorts"
        Me.pageSorts.Size = New System.Drawing.Size(786, 427)
        Me.pageSorts.TabIndex = 2
        Me.pageSorts.Text = "Sorts/Break"
        Me.pageSorts.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.Location = New System.Drawing.Point(20, 15)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(749, 431)
        Me.UcSorts1.TabIndex = 0
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(786, 427)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(771, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'ucFAS070
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucFAS070"
        Me.Size = New System.Drawing.Size(823, 482)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.pageSorts.ResumeLayout(False)
        Me.pageAccount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents lblReptType As System.Windows.Forms.Label
    Friend WithEvents qcboDetailFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents pageSorts As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents cboSiteFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCategoryTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents cboCategoryFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboSiteTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qmtbAcq As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UcSorts1 As TalnoLio.ucSorts

End Class

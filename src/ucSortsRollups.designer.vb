<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSortsRollups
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblInclTrans = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grdSortsandRollups = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.colSort = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colRollup = New TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn()
        Me.colPage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIncome = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colRollup2 = New TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn()
        Me.colExpense = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colRollup3 = New TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn()
        Me.qtxtFund = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtExpenseObj = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtIncomeObj = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboRestrictedField = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRestrictUnrestrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qtxtFundFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qtxtFundTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTitle1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTitle2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qtxtFundFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTitle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.qtxtFundFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTitle4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFundTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.qtxtFundFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        CType(Me.grdSortsandRollups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInclTrans
        '
        Me.lblInclTrans.Location = New System.Drawing.Point(31, 17)
        Me.lblInclTrans.Name = "lblInclTrans"
        Me.lblInclTrans.Size = New System.Drawing.Size(142, 20)
        Me.lblInclTrans.TabIndex = 80
        Me.lblInclTrans.Text = "Restricted/Unrestricted:"
        Me.lblInclTrans.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(31, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 20)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Restricted Field:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(438, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(150, 13)
        Me.lblReptName.TabIndex = 84
        Me.lblReptName.Text = "Summarize income object to:"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(622, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "digits"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(622, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "digits"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(412, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 13)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Summarize expense object to:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(622, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "digits"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(438, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 13)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Summarize by Fund to:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdSortsandRollups
        '
        Me.grdSortsandRollups.AllowAddNew = False
        Me.grdSortsandRollups.AllowUserToAddRows = False
        Me.grdSortsandRollups.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdSortsandRollups.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdSortsandRollups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSortsandRollups.AutoTabInReadOnlyCell = False
        Me.grdSortsandRollups.ChangeCellOnRightClick = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSortsandRollups.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdSortsandRollups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSortsandRollups.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSort, Me.colRollup, Me.colPage, Me.colIncome, Me.colRollup2, Me.colExpense, Me.colRollup3})
        Me.grdSortsandRollups.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.StringColumn
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSortsandRollups.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdSortsandRollups.Editable = True
        Me.grdSortsandRollups.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdSortsandRollups.FileSaveLocation = ""
        Me.grdSortsandRollups.GlobalGLDSYSDistrict = Nothing
        Me.grdSortsandRollups.GridBold = False
        Me.grdSortsandRollups.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdSortsandRollups.GrowingCombo = False
        Me.grdSortsandRollups.HeaderBold = False
        Me.grdSortsandRollups.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdSortsandRollups.ImportAllowFixedLengthFile = False
        Me.grdSortsandRollups.ImportAppendData = True
        Me.grdSortsandRollups.ImportBypassRowsWithDuplicateData = False
        Me.grdSortsandRollups.ImportColumns = 0
        Me.grdSortsandRollups.ImportFileLocation = Nothing
        Me.grdSortsandRollups.ImportFixedLengthFileFilter = ""
        Me.grdSortsandRollups.ImportFixedLengthFileFilterCol = -1
        Me.grdSortsandRollups.ImportMaximumRows = 10000
        Me.grdSortsandRollups.ImportProcessEveryAcctLine = False
        Me.grdSortsandRollups.ImportRemoveHeader = True
        Me.grdSortsandRollups.ImportReturnFixedLengthFileRow = False
        Me.grdSortsandRollups.InterceptTabs = True
        Me.grdSortsandRollups.JustCalculateNoOfPages = False
        Me.grdSortsandRollups.Location = New System.Drawing.Point(12, 229)
        Me.grdSortsandRollups.Name = "grdSortsandRollups"
        Me.grdSortsandRollups.Persistence = False
        Me.grdSortsandRollups.PresetNewAccountClassColumnWithWildCards = False
        Me.grdSortsandRollups.ProcessBackTabKeyPressed = False
        Me.grdSortsandRollups.RowHeight = 22
        Me.grdSortsandRollups.Size = New System.Drawing.Size(670, 264)
        Me.grdSortsandRollups.SmartCombo = False
        Me.grdSortsandRollups.TabIndex = 17
        Me.grdSortsandRollups.WordWrap = True
        '
        'colSort
        '
        Me.colSort.HeaderText = "Sort"
        Me.colSort.Name = "colSort"
        Me.colSort.Width = 125
        '
        'colRollup
        '
        Me.colRollup.HeaderText = "Rollup"
        Me.colRollup.Name = "colRollup"
        Me.colRollup.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colRollup.StripTabsAndNewlinesFromClipboard = True
        Me.colRollup.Width = 50
        '
        'colPage
        '
        Me.colPage.HeaderText = "Page"
        Me.colPage.Name = "colPage"
        '
        'colIncome
        '
        Me.colIncome.HeaderText = "Income"
        Me.colIncome.Name = "colIncome"
        Me.colIncome.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colIncome.Width = 125
        '
        'colRollup2
        '
        Me.colRollup2.HeaderText = "Rollup"
        Me.colRollup2.Name = "colRollup2"
        Me.colRollup2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colRollup2.StripTabsAndNewlinesFromClipboard = True
        Me.colRollup2.Width = 50
        '
        'colExpense
        '
        Me.colExpense.HeaderText = "Expense"
        Me.colExpense.Name = "colExpense"
        Me.colExpense.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colExpense.Width = 125
        '
        'colRollup3
        '
        Me.colRollup3.HeaderText = "Rollup"
        Me.colRollup3.Name = "colRollup3"
        Me.colRollup3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colRollup3.StripTabsAndNewlinesFromClipboard = True
        Me.colRollup3.Width = 50
        '
        'qtxtFund
        '
        Me.qtxtFund.AllowNegativeNumbers = False
        Me.qtxtFund.AssociateLabel = Nothing
        Me.qtxtFund.AssociateLabelAutoSize = False
        Me.qtxtFund.AssociateLabelHighlightOnFocus = False
        Me.qtxtFund.AssociateLabelPadding = 0
        Me.qtxtFund.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFund.AssociateLabelText = Nothing
        Me.qtxtFund.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFund.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFund.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFund.ChangeBackColorOnFocus = True
        Me.qtxtFund.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFund.Editable = True
        Me.qtxtFund.EnforceLowerCase = False
        Me.qtxtFund.EnforceNormalCase = False
        Me.qtxtFund.EnforceUpperCase = False
        Me.qtxtFund.HasAssociateLabel = False
        Me.qtxtFund.Location = New System.Drawing.Point(591, 71)
        Me.qtxtFund.MaxLength = 1
        Me.qtxtFund.MoneyPrecision = 2
        Me.qtxtFund.Name = "qtxtFund"
        Me.qtxtFund.Size = New System.Drawing.Size(25, 20)
        Me.qtxtFund.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFund.StripTabsFromClipboardText = True
        Me.qtxtFund.TabIndex = 4
        '
        'qtxtExpenseObj
        '
        Me.qtxtExpenseObj.AllowNegativeNumbers = False
        Me.qtxtExpenseObj.AssociateLabel = Nothing
        Me.qtxtExpenseObj.AssociateLabelAutoSize = False
        Me.qtxtExpenseObj.AssociateLabelHighlightOnFocus = False
        Me.qtxtExpenseObj.AssociateLabelPadding = 0
        Me.qtxtExpenseObj.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtExpenseObj.AssociateLabelText = Nothing
        Me.qtxtExpenseObj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExpenseObj.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExpenseObj.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExpenseObj.ChangeBackColorOnFocus = True
        Me.qtxtExpenseObj.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtExpenseObj.Editable = True
        Me.qtxtExpenseObj.EnforceLowerCase = False
        Me.qtxtExpenseObj.EnforceNormalCase = False
        Me.qtxtExpenseObj.EnforceUpperCase = False
        Me.qtxtExpenseObj.HasAssociateLabel = False
        Me.qtxtExpenseObj.Location = New System.Drawing.Point(591, 45)
        Me.qtxtExpenseObj.MaxLength = 1
        Me.qtxtExpenseObj.MoneyPrecision = 2
        Me.qtxtExpenseObj.Name = "qtxtExpenseObj"
        Me.qtxtExpenseObj.Size = New System.Drawing.Size(25, 20)
        Me.qtxtExpenseObj.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtExpenseObj.StripTabsFromClipboardText = True
        Me.qtxtExpenseObj.TabIndex = 3
        '
        'qtxtIncomeObj
        '
        Me.qtxtIncomeObj.AllowNegativeNumbers = False
        Me.qtxtIncomeObj.AssociateLabel = Nothing
        Me.qtxtIncomeObj.AssociateLabelAutoSize = False
        Me.qtxtIncomeObj.AssociateLabelHighlightOnFocus = False
        Me.qtxtIncomeObj.AssociateLabelPadding = 0
        Me.qtxtIncomeObj.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtIncomeObj.AssociateLabelText = Nothing
        Me.qtxtIncomeObj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtIncomeObj.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtIncomeObj.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtIncomeObj.ChangeBackColorOnFocus = True
        Me.qtxtIncomeObj.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtIncomeObj.Editable = True
        Me.qtxtIncomeObj.EnforceLowerCase = False
        Me.qtxtIncomeObj.EnforceNormalCase = False
        Me.qtxtIncomeObj.EnforceUpperCase = False
        Me.qtxtIncomeObj.HasAssociateLabel = False
        Me.qtxtIncomeObj.Location = New System.Drawing.Point(591, 18)
        Me.qtxtIncomeObj.MaxLength = 1
        Me.qtxtIncomeObj.MoneyPrecision = 2
        Me.qtxtIncomeObj.Name = "qtxtIncomeObj"
        Me.qtxtIncomeObj.Size = New System.Drawing.Size(25, 20)
        Me.qtxtIncomeObj.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtIncomeObj.StripTabsFromClipboardText = True
        Me.qtxtIncomeObj.TabIndex = 2
        '
        'qcboRestrictedField
        '
        Me.qcboRestrictedField.AssociateLabel = Nothing
        Me.qcboRestrictedField.AssociateLabelAutoSize = False
        Me.qcboRestrictedField.AssociateLabelHighlightOnFocus = False
        Me.qcboRestrictedField.AssociateLabelPadding = 0
        Me.qcboRestrictedField.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qcboRestrictedField.AssociateLabelText = Nothing
        Me.qcboRestrictedField.BackColor = System.Drawing.Color.White
        Me.qcboRestrictedField.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRestrictedField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRestrictedField.Editable = True
        Me.qcboRestrictedField.FormattingEnabled = True
        Me.qcboRestrictedField.GrowOnGotFocus = False
        Me.qcboRestrictedField.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboRestrictedField.HasAssociateLabel = False
        Me.qcboRestrictedField.IsMasterFile = False
        Me.qcboRestrictedField.Items.AddRange(New Object() {"A - Approved Only", "B - Both Approved and Unapproved"})
        Me.qcboRestrictedField.Location = New System.Drawing.Point(179, 44)
        Me.qcboRestrictedField.MaxDropDownItems = 3
        Me.qcboRestrictedField.Name = "qcboRestrictedField"
        Me.qcboRestrictedField.Size = New System.Drawing.Size(227, 21)
        Me.qcboRestrictedField.TabIndex = 1
        '
        'qcboRestrictUnrestrict
        '
        Me.qcboRestrictUnrestrict.AssociateLabel = Nothing
        Me.qcboRestrictUnrestrict.AssociateLabelAutoSize = False
        Me.qcboRestrictUnrestrict.AssociateLabelHighlightOnFocus = False
        Me.qcboRestrictUnrestrict.AssociateLabelPadding = 0
        Me.qcboRestrictUnrestrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qcboRestrictUnrestrict.AssociateLabelText = Nothing
        Me.qcboRestrictUnrestrict.BackColor = System.Drawing.Color.White
        Me.qcboRestrictUnrestrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRestrictUnrestrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRestrictUnrestrict.Editable = True
        Me.qcboRestrictUnrestrict.FormattingEnabled = True
        Me.qcboRestrictUnrestrict.GrowOnGotFocus = False
        Me.qcboRestrictUnrestrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboRestrictUnrestrict.HasAssociateLabel = False
        Me.qcboRestrictUnrestrict.IsMasterFile = False
        Me.qcboRestrictUnrestrict.Items.AddRange(New Object() {"A - Approved Only", "B - Both Approved and Unapproved"})
        Me.qcboRestrictUnrestrict.Location = New System.Drawing.Point(179, 17)
        Me.qcboRestrictUnrestrict.MaxDropDownItems = 3
        Me.qcboRestrictUnrestrict.Name = "qcboRestrictUnrestrict"
        Me.qcboRestrictUnrestrict.Size = New System.Drawing.Size(227, 21)
        Me.qcboRestrictUnrestrict.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(190, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 13)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "Fund Ranges"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(411, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "Fund Description"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtFundFrom1
        '
        Me.qtxtFundFrom1.AllowNegativeNumbers = False
        Me.qtxtFundFrom1.AssociateLabel = Nothing
        Me.qtxtFundFrom1.AssociateLabelAutoSize = False
        Me.qtxtFundFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundFrom1.AssociateLabelPadding = 0
        Me.qtxtFundFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundFrom1.AssociateLabelText = Nothing
        Me.qtxtFundFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundFrom1.ChangeBackColorOnFocus = True
        Me.qtxtFundFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundFrom1.Editable = True
        Me.qtxtFundFrom1.EnforceLowerCase = False
        Me.qtxtFundFrom1.EnforceNormalCase = False
        Me.qtxtFundFrom1.EnforceUpperCase = False
        Me.qtxtFundFrom1.HasAssociateLabel = False
        Me.qtxtFundFrom1.Location = New System.Drawing.Point(179, 114)
        Me.qtxtFundFrom1.MaxLength = 8
        Me.qtxtFundFrom1.MoneyPrecision = 2
        Me.qtxtFundFrom1.Name = "qtxtFundFrom1"
        Me.qtxtFundFrom1.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundFrom1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundFrom1.StripTabsFromClipboardText = True
        Me.qtxtFundFrom1.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(244, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 13)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = "-"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtFundTo1
        '
        Me.qtxtFundTo1.AllowNegativeNumbers = False
        Me.qtxtFundTo1.AssociateLabel = Nothing
        Me.qtxtFundTo1.AssociateLabelAutoSize = False
        Me.qtxtFundTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTo1.AssociateLabelPadding = 0
        Me.qtxtFundTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTo1.AssociateLabelText = Nothing
        Me.qtxtFundTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTo1.ChangeBackColorOnFocus = True
        Me.qtxtFundTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTo1.Editable = True
        Me.qtxtFundTo1.EnforceLowerCase = False
        Me.qtxtFundTo1.EnforceNormalCase = False
        Me.qtxtFundTo1.EnforceUpperCase = False
        Me.qtxtFundTo1.HasAssociateLabel = False
        Me.qtxtFundTo1.Location = New System.Drawing.Point(259, 114)
        Me.qtxtFundTo1.MaxLength = 8
        Me.qtxtFundTo1.MoneyPrecision = 2
        Me.qtxtFundTo1.Name = "qtxtFundTo1"
        Me.qtxtFundTo1.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundTo1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTo1.StripTabsFromClipboardText = True
        Me.qtxtFundTo1.TabIndex = 6
        '
        'qtxtFundTitle1
        '
        Me.qtxtFundTitle1.AllowNegativeNumbers = False
        Me.qtxtFundTitle1.AssociateLabel = Nothing
        Me.qtxtFundTitle1.AssociateLabelAutoSize = False
        Me.qtxtFundTitle1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTitle1.AssociateLabelPadding = 0
        Me.qtxtFundTitle1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTitle1.AssociateLabelText = Nothing
        Me.qtxtFundTitle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTitle1.ChangeBackColorOnFocus = True
        Me.qtxtFundTitle1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTitle1.Editable = True
        Me.qtxtFundTitle1.EnforceLowerCase = False
        Me.qtxtFundTitle1.EnforceNormalCase = False
        Me.qtxtFundTitle1.EnforceUpperCase = False
        Me.qtxtFundTitle1.HasAssociateLabel = False
        Me.qtxtFundTitle1.Location = New System.Drawing.Point(345, 114)
        Me.qtxtFundTitle1.MaxLength = 30
        Me.qtxtFundTitle1.MoneyPrecision = 2
        Me.qtxtFundTitle1.Name = "qtxtFundTitle1"
        Me.qtxtFundTitle1.Size = New System.Drawing.Size(271, 20)
        Me.qtxtFundTitle1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTitle1.StripTabsFromClipboardText = True
        Me.qtxtFundTitle1.TabIndex = 7
        '
        'qtxtFundTitle2
        '
        Me.qtxtFundTitle2.AllowNegativeNumbers = False
        Me.qtxtFundTitle2.AssociateLabel = Nothing
        Me.qtxtFundTitle2.AssociateLabelAutoSize = False
        Me.qtxtFundTitle2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTitle2.AssociateLabelPadding = 0
        Me.qtxtFundTitle2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTitle2.AssociateLabelText = Nothing
        Me.qtxtFundTitle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTitle2.ChangeBackColorOnFocus = True
        Me.qtxtFundTitle2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTitle2.Editable = True
        Me.qtxtFundTitle2.EnforceLowerCase = False
        Me.qtxtFundTitle2.EnforceNormalCase = False
        Me.qtxtFundTitle2.EnforceUpperCase = False
        Me.qtxtFundTitle2.HasAssociateLabel = False
        Me.qtxtFundTitle2.Location = New System.Drawing.Point(345, 140)
        Me.qtxtFundTitle2.MaxLength = 30
        Me.qtxtFundTitle2.MoneyPrecision = 2
        Me.qtxtFundTitle2.Name = "qtxtFundTitle2"
        Me.qtxtFundTitle2.Size = New System.Drawing.Size(271, 20)
        Me.qtxtFundTitle2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTitle2.StripTabsFromClipboardText = True
        Me.qtxtFundTitle2.TabIndex = 10
        '
        'qtxtFundTo2
        '
        Me.qtxtFundTo2.AllowNegativeNumbers = False
        Me.qtxtFundTo2.AssociateLabel = Nothing
        Me.qtxtFundTo2.AssociateLabelAutoSize = False
        Me.qtxtFundTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTo2.AssociateLabelPadding = 0
        Me.qtxtFundTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTo2.AssociateLabelText = Nothing
        Me.qtxtFundTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTo2.ChangeBackColorOnFocus = True
        Me.qtxtFundTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTo2.Editable = True
        Me.qtxtFundTo2.EnforceLowerCase = False
        Me.qtxtFundTo2.EnforceNormalCase = False
        Me.qtxtFundTo2.EnforceUpperCase = False
        Me.qtxtFundTo2.HasAssociateLabel = False
        Me.qtxtFundTo2.Location = New System.Drawing.Point(259, 140)
        Me.qtxtFundTo2.MaxLength = 8
        Me.qtxtFundTo2.MoneyPrecision = 2
        Me.qtxtFundTo2.Name = "qtxtFundTo2"
        Me.qtxtFundTo2.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundTo2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTo2.StripTabsFromClipboardText = True
        Me.qtxtFundTo2.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(244, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtFundFrom2
        '
        Me.qtxtFundFrom2.AllowNegativeNumbers = False
        Me.qtxtFundFrom2.AssociateLabel = Nothing
        Me.qtxtFundFrom2.AssociateLabelAutoSize = False
        Me.qtxtFundFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundFrom2.AssociateLabelPadding = 0
        Me.qtxtFundFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundFrom2.AssociateLabelText = Nothing
        Me.qtxtFundFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundFrom2.ChangeBackColorOnFocus = True
        Me.qtxtFundFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundFrom2.Editable = True
        Me.qtxtFundFrom2.EnforceLowerCase = False
        Me.qtxtFundFrom2.EnforceNormalCase = False
        Me.qtxtFundFrom2.EnforceUpperCase = False
        Me.qtxtFundFrom2.HasAssociateLabel = False
        Me.qtxtFundFrom2.Location = New System.Drawing.Point(179, 140)
        Me.qtxtFundFrom2.MaxLength = 8
        Me.qtxtFundFrom2.MoneyPrecision = 2
        Me.qtxtFundFrom2.Name = "qtxtFundFrom2"
        Me.qtxtFundFrom2.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundFrom2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundFrom2.StripTabsFromClipboardText = True
        Me.qtxtFundFrom2.TabIndex = 8
        '
        'qtxtFundTitle3
        '
        Me.qtxtFundTitle3.AllowNegativeNumbers = False
        Me.qtxtFundTitle3.AssociateLabel = Nothing
        Me.qtxtFundTitle3.AssociateLabelAutoSize = False
        Me.qtxtFundTitle3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTitle3.AssociateLabelPadding = 0
        Me.qtxtFundTitle3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTitle3.AssociateLabelText = Nothing
        Me.qtxtFundTitle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTitle3.ChangeBackColorOnFocus = True
        Me.qtxtFundTitle3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTitle3.Editable = True
        Me.qtxtFundTitle3.EnforceLowerCase = False
        Me.qtxtFundTitle3.EnforceNormalCase = False
        Me.qtxtFundTitle3.EnforceUpperCase = False
        Me.qtxtFundTitle3.HasAssociateLabel = False
        Me.qtxtFundTitle3.Location = New System.Drawing.Point(345, 166)
        Me.qtxtFundTitle3.MaxLength = 30
        Me.qtxtFundTitle3.MoneyPrecision = 2
        Me.qtxtFundTitle3.Name = "qtxtFundTitle3"
        Me.qtxtFundTitle3.Size = New System.Drawing.Size(271, 20)
        Me.qtxtFundTitle3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTitle3.StripTabsFromClipboardText = True
        Me.qtxtFundTitle3.TabIndex = 13
        '
        'qtxtFundTo3
        '
        Me.qtxtFundTo3.AllowNegativeNumbers = False
        Me.qtxtFundTo3.AssociateLabel = Nothing
        Me.qtxtFundTo3.AssociateLabelAutoSize = False
        Me.qtxtFundTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTo3.AssociateLabelPadding = 0
        Me.qtxtFundTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTo3.AssociateLabelText = Nothing
        Me.qtxtFundTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTo3.ChangeBackColorOnFocus = True
        Me.qtxtFundTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTo3.Editable = True
        Me.qtxtFundTo3.EnforceLowerCase = False
        Me.qtxtFundTo3.EnforceNormalCase = False
        Me.qtxtFundTo3.EnforceUpperCase = False
        Me.qtxtFundTo3.HasAssociateLabel = False
        Me.qtxtFundTo3.Location = New System.Drawing.Point(259, 166)
        Me.qtxtFundTo3.MaxLength = 8
        Me.qtxtFundTo3.MoneyPrecision = 2
        Me.qtxtFundTo3.Name = "qtxtFundTo3"
        Me.qtxtFundTo3.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundTo3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTo3.StripTabsFromClipboardText = True
        Me.qtxtFundTo3.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(244, 169)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "-"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtFundFrom3
        '
        Me.qtxtFundFrom3.AllowNegativeNumbers = False
        Me.qtxtFundFrom3.AssociateLabel = Nothing
        Me.qtxtFundFrom3.AssociateLabelAutoSize = False
        Me.qtxtFundFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundFrom3.AssociateLabelPadding = 0
        Me.qtxtFundFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundFrom3.AssociateLabelText = Nothing
        Me.qtxtFundFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundFrom3.ChangeBackColorOnFocus = True
        Me.qtxtFundFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundFrom3.Editable = True
        Me.qtxtFundFrom3.EnforceLowerCase = False
        Me.qtxtFundFrom3.EnforceNormalCase = False
        Me.qtxtFundFrom3.EnforceUpperCase = False
        Me.qtxtFundFrom3.HasAssociateLabel = False
        Me.qtxtFundFrom3.Location = New System.Drawing.Point(179, 166)
        Me.qtxtFundFrom3.MaxLength = 8
        Me.qtxtFundFrom3.MoneyPrecision = 2
        Me.qtxtFundFrom3.Name = "qtxtFundFrom3"
        Me.qtxtFundFrom3.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundFrom3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundFrom3.StripTabsFromClipboardText = True
        Me.qtxtFundFrom3.TabIndex = 11
        '
        'qtxtFundTitle4
        '
        Me.qtxtFundTitle4.AllowNegativeNumbers = False
        Me.qtxtFundTitle4.AssociateLabel = Nothing
        Me.qtxtFundTitle4.AssociateLabelAutoSize = False
        Me.qtxtFundTitle4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTitle4.AssociateLabelPadding = 0
        Me.qtxtFundTitle4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTitle4.AssociateLabelText = Nothing
        Me.qtxtFundTitle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTitle4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTitle4.ChangeBackColorOnFocus = True
        Me.qtxtFundTitle4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTitle4.Editable = True
        Me.qtxtFundTitle4.EnforceLowerCase = False
        Me.qtxtFundTitle4.EnforceNormalCase = False
        Me.qtxtFundTitle4.EnforceUpperCase = False
        Me.qtxtFundTitle4.HasAssociateLabel = False
        Me.qtxtFundTitle4.Location = New System.Drawing.Point(345, 192)
        Me.qtxtFundTitle4.MaxLength = 30
        Me.qtxtFundTitle4.MoneyPrecision = 2
        Me.qtxtFundTitle4.Name = "qtxtFundTitle4"
        Me.qtxtFundTitle4.Size = New System.Drawing.Size(271, 20)
        Me.qtxtFundTitle4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTitle4.StripTabsFromClipboardText = True
        Me.qtxtFundTitle4.TabIndex = 16
        '
        'qtxtFundTo4
        '
        Me.qtxtFundTo4.AllowNegativeNumbers = False
        Me.qtxtFundTo4.AssociateLabel = Nothing
        Me.qtxtFundTo4.AssociateLabelAutoSize = False
        Me.qtxtFundTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundTo4.AssociateLabelPadding = 0
        Me.qtxtFundTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundTo4.AssociateLabelText = Nothing
        Me.qtxtFundTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundTo4.ChangeBackColorOnFocus = True
        Me.qtxtFundTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundTo4.Editable = True
        Me.qtxtFundTo4.EnforceLowerCase = False
        Me.qtxtFundTo4.EnforceNormalCase = False
        Me.qtxtFundTo4.EnforceUpperCase = False
        Me.qtxtFundTo4.HasAssociateLabel = False
        Me.qtxtFundTo4.Location = New System.Drawing.Point(259, 192)
        Me.qtxtFundTo4.MaxLength = 8
        Me.qtxtFundTo4.MoneyPrecision = 2
        Me.qtxtFundTo4.Name = "qtxtFundTo4"
        Me.qtxtFundTo4.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundTo4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundTo4.StripTabsFromClipboardText = True
        Me.qtxtFundTo4.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(244, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 108
        Me.Label12.Text = "-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtFundFrom4
        '
        Me.qtxtFundFrom4.AllowNegativeNumbers = False
        Me.qtxtFundFrom4.AssociateLabel = Nothing
        Me.qtxtFundFrom4.AssociateLabelAutoSize = False
        Me.qtxtFundFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFundFrom4.AssociateLabelPadding = 0
        Me.qtxtFundFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftJustify
        Me.qtxtFundFrom4.AssociateLabelText = Nothing
        Me.qtxtFundFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFundFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFundFrom4.ChangeBackColorOnFocus = True
        Me.qtxtFundFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFundFrom4.Editable = True
        Me.qtxtFundFrom4.EnforceLowerCase = False
        Me.qtxtFundFrom4.EnforceNormalCase = False
        Me.qtxtFundFrom4.EnforceUpperCase = False
        Me.qtxtFundFrom4.HasAssociateLabel = False
        Me.qtxtFundFrom4.Location = New System.Drawing.Point(179, 192)
        Me.qtxtFundFrom4.MaxLength = 8
        Me.qtxtFundFrom4.MoneyPrecision = 2
        Me.qtxtFundFrom4.Name = "qtxtFundFrom4"
        Me.qtxtFundFrom4.Size = New System.Drawing.Size(59, 20)
        Me.qtxtFundFrom4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFundFrom4.StripTabsFromClipboardText = True
        Me.qtxtFundFrom4.TabIndex = 14
        '
        'ucSortsRollups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtFundTitle4)
        Me.Controls.Add(Me.qtxtFundTo4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.qtxtFundFrom4)
        Me.Controls.Add(Me.qtxtFundTitle3)
        Me.Controls.Add(Me.qtxtFundTo3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.qtxtFundFrom3)
        Me.Controls.Add(Me.qtxtFundTitle2)
        Me.Controls.Add(Me.qtxtFundTo2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.qtxtFundFrom2)
        Me.Controls.Add(Me.qtxtFundTitle1)
        Me.Controls.Add(Me.qtxtFundTo1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.qtxtFundFrom1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.grdSortsandRollups)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.qtxtFund)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtxtExpenseObj)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblReptName)
        Me.Controls.Add(Me.qtxtIncomeObj)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qcboRestrictedField)
        Me.Controls.Add(Me.lblInclTrans)
        Me.Controls.Add(Me.qcboRestrictUnrestrict)
        Me.Name = "ucSortsRollups"
        Me.Size = New System.Drawing.Size(732, 512)
        CType(Me.grdSortsandRollups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInclTrans As System.Windows.Forms.Label
    Friend WithEvents qcboRestrictUnrestrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qcboRestrictedField As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtIncomeObj As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtExpenseObj As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qtxtFund As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grdSortsandRollups As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents colSort As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colRollup As TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn
    Friend WithEvents colPage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIncome As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colRollup2 As TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn
    Friend WithEvents colExpense As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colRollup3 As TELTANORSystem.GUI.Controls.TELTANORTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents qtxtFundFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents qtxtFundTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTitle1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTitle2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents qtxtFundFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTitle3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents qtxtFundFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTitle4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFundTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents qtxtFundFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVE0322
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
        Me.tabcontrol1 = New System.Windows.Forms.TabControl()
        Me.tabMainSelection = New System.Windows.Forms.TabPage()
        Me.qchkAllDistricts = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcboPayment1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcboVendor1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkTotalsOnly = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbMinimumDollarTotal = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdpActivityFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdpActivityTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblDist = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabAdditionalSelections = New System.Windows.Forms.TabPage()
        Me.qtbExcName5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcName4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcName3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcName2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbExcName1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncName5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncName4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncName3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncName2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbIncName1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcbSSNExistence = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdpLastUsedTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdpLastUsedFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbExcVendorType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcVendorType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcVendorType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcVendorType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbExcVendorType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtbIncVendorType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncVendorType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncVendorType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncVendorType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbIncVendorType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.qtbRatingTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRatingFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbRatingTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRatingFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbRatingTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRatingFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbRatingTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRatingFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbRatingTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRatingFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbAccountTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbAccountFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.UcMFBankCodes1 = New TalnoLio.ucMFBankCodes()
        Me.UcVendorCategory1 = New TalnoLio.ucVendorCategory()
        Me.tabSelectDistrict = New System.Windows.Forms.TabPage()
        Me.UcDistricts1 = New TalnoLio.ucDistricts()
        Me.tabcontrol1.SuspendLayout()
        Me.tabMainSelection.SuspendLayout()
        Me.tabAdditionalSelections.SuspendLayout()
        Me.tabSelectDistrict.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabcontrol1
        '
        Me.tabcontrol1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabcontrol1.Controls.Add(Me.tabMainSelection)
        Me.tabcontrol1.Controls.Add(Me.tabAdditionalSelections)
        Me.tabcontrol1.Controls.Add(Me.tabSelectDistrict)
        Me.tabcontrol1.Location = New System.Drawing.Point(18, 20)
        Me.tabcontrol1.Name = "tabcontrol1"
        Me.tabcontrol1.SelectedIndex = 0
        Me.tabcontrol1.Size = New System.Drawing.Size(810, 484)
        Me.tabcontrol1.TabIndex = 0
        '
        'tabMainSelection
        '
        Me.tabMainSelection.Controls.Add(Me.qchkAllDistricts)
        Me.tabMainSelection.Controls.Add(Me.qcboPayment1099Flag)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel5)
        Me.tabMainSelection.Controls.Add(Me.qcboVendor1099Flag)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel2)
        Me.tabMainSelection.Controls.Add(Me.qchkTotalsOnly)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel1)
        Me.tabMainSelection.Controls.Add(Me.qtbMinimumDollarTotal)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel3)
        Me.tabMainSelection.Controls.Add(Me.qdpActivityFrom)
        Me.tabMainSelection.Controls.Add(Me.qdpActivityTo)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel4)
        Me.tabMainSelection.Controls.Add(Me.TeltanorLabel8)
        Me.tabMainSelection.Controls.Add(Me.qlblTitle)
        Me.tabMainSelection.Controls.Add(Me.qtbReportTitle)
        Me.tabMainSelection.Controls.Add(Me.qcboDistrict)
        Me.tabMainSelection.Controls.Add(Me.lblDist)
        Me.tabMainSelection.Location = New System.Drawing.Point(4, 22)
        Me.tabMainSelection.Name = "tabMainSelection"
        Me.tabMainSelection.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMainSelection.Size = New System.Drawing.Size(802, 458)
        Me.tabMainSelection.TabIndex = 0
        Me.tabMainSelection.Text = "Main Selection"
        Me.tabMainSelection.UseVisualStyleBackColor = True
        '
        'qchkAllDistricts
        '
        Me.qchkAllDistricts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkAllDistricts.Editable = True
        Me.qchkAllDistricts.Location = New System.Drawing.Point(50, 235)
        Me.qchkAllDistricts.Name = "qchkAllDistricts"
        Me.qchkAllDistricts.Size = New System.Drawing.Size(132, 24)
        Me.qchkAllDistricts.TabIndex = 8
        Me.qchkAllDistricts.Text = "All Districts:"
        Me.qchkAllDistricts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkAllDistricts.UseVisualStyleBackColor = True
        '
        'qcboPayment1099Flag
        '
        Me.qcboPayment1099Flag.AssociateLabel = Nothing
        Me.qcboPayment1099Flag.AssociateLabelAutoSize = False
        Me.qcboPayment1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcboPayment1099Flag.AssociateLabelPadding = 0
        Me.qcboPayment1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboPayment1099Flag.AssociateLabelText = Nothing
        Me.qcboPayment1099Flag.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboPayment1099Flag.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboPayment1099Flag.BackColor = System.Drawing.Color.White
        Me.qcboPayment1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboPayment1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboPayment1099Flag.Editable = True
        Me.qcboPayment1099Flag.FormattingEnabled = True
        Me.qcboPayment1099Flag.GrowOnGotFocus = False
        Me.qcboPayment1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboPayment1099Flag.HasAssociateLabel = False
        Me.qcboPayment1099Flag.IsMasterFile = False
        Me.qcboPayment1099Flag.Location = New System.Drawing.Point(167, 208)
        Me.qcboPayment1099Flag.Name = "qcboPayment1099Flag"
        Me.qcboPayment1099Flag.Size = New System.Drawing.Size(167, 21)
        Me.qcboPayment1099Flag.TabIndex = 7
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(46, 211)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel5.TabIndex = 35
        Me.TeltanorLabel5.Text = "Payments 1099 Flag:"
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qcboVendor1099Flag
        '
        Me.qcboVendor1099Flag.AssociateLabel = Nothing
        Me.qcboVendor1099Flag.AssociateLabelAutoSize = False
        Me.qcboVendor1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcboVendor1099Flag.AssociateLabelPadding = 0
        Me.qcboVendor1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboVendor1099Flag.AssociateLabelText = Nothing
        Me.qcboVendor1099Flag.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboVendor1099Flag.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboVendor1099Flag.BackColor = System.Drawing.Color.White
        Me.qcboVendor1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboVendor1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboVendor1099Flag.Editable = True
        Me.qcboVendor1099Flag.FormattingEnabled = True
        Me.qcboVendor1099Flag.GrowOnGotFocus = False
        Me.qcboVendor1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboVendor1099Flag.HasAssociateLabel = False
        Me.qcboVendor1099Flag.IsMasterFile = False
        Me.qcboVendor1099Flag.Location = New System.Drawing.Point(167, 181)
        Me.qcboVendor1099Flag.Name = "qcboVendor1099Flag"
        Me.qcboVendor1099Flag.Size = New System.Drawing.Size(167, 21)
        Me.qcboVendor1099Flag.TabIndex = 6
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(46, 184)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel2.TabIndex = 33
        Me.TeltanorLabel2.Text = "Vendor 1099 Flag:"
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qchkTotalsOnly
        '
        Me.qchkTotalsOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkTotalsOnly.Editable = True
        Me.qchkTotalsOnly.Location = New System.Drawing.Point(50, 133)
        Me.qchkTotalsOnly.Name = "qchkTotalsOnly"
        Me.qchkTotalsOnly.Size = New System.Drawing.Size(132, 24)
        Me.qchkTotalsOnly.TabIndex = 5
        Me.qchkTotalsOnly.Text = "Totals Only:"
        Me.qchkTotalsOnly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkTotalsOnly.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(262, 110)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel1.TabIndex = 31
        Me.TeltanorLabel1.Text = "(in whole dollars)"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtbMinimumDollarTotal
        '
        Me.qtbMinimumDollarTotal.AllowNegativeNumbers = False
        Me.qtbMinimumDollarTotal.AssociateLabel = Nothing
        Me.qtbMinimumDollarTotal.AssociateLabelAutoSize = False
        Me.qtbMinimumDollarTotal.AssociateLabelHighlightOnFocus = False
        Me.qtbMinimumDollarTotal.AssociateLabelPadding = 0
        Me.qtbMinimumDollarTotal.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMinimumDollarTotal.AssociateLabelText = Nothing
        Me.qtbMinimumDollarTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMinimumDollarTotal.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMinimumDollarTotal.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMinimumDollarTotal.ChangeBackColorOnFocus = True
        Me.qtbMinimumDollarTotal.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtbMinimumDollarTotal.Editable = True
        Me.qtbMinimumDollarTotal.EnforceLowerCase = False
        Me.qtbMinimumDollarTotal.EnforceNormalCase = False
        Me.qtbMinimumDollarTotal.EnforceUpperCase = False
        Me.qtbMinimumDollarTotal.HasAssociateLabel = False
        Me.qtbMinimumDollarTotal.Location = New System.Drawing.Point(168, 107)
        Me.qtbMinimumDollarTotal.MaxLength = 8
        Me.qtbMinimumDollarTotal.MoneyPrecision = 2
        Me.qtbMinimumDollarTotal.Name = "qtbMinimumDollarTotal"
        Me.qtbMinimumDollarTotal.Size = New System.Drawing.Size(88, 20)
        Me.qtbMinimumDollarTotal.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMinimumDollarTotal.StripTabsFromClipboardText = True
        Me.qtbMinimumDollarTotal.TabIndex = 4
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(47, 110)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel3.TabIndex = 29
        Me.TeltanorLabel3.Text = "Minimum Dollar Total:"
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qdpActivityFrom
        '
        Me.qdpActivityFrom.AssociateLabel = Nothing
        Me.qdpActivityFrom.AssociateLabelAutoSize = False
        Me.qdpActivityFrom.AssociateLabelHighlightOnFocus = False
        Me.qdpActivityFrom.AssociateLabelPadding = 0
        Me.qdpActivityFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdpActivityFrom.AssociateLabelText = Nothing
        Me.qdpActivityFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpActivityFrom.ChangeBackColorOnFocus = True
        Me.qdpActivityFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpActivityFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ToBlank
        Me.qdpActivityFrom.DateOnScreen = New Date(2013, 7, 1, 0, 0, 0, 0)
        Me.qdpActivityFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdpActivityFrom.Editable = True
        Me.qdpActivityFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpActivityFrom.HasAssociateLabel = False
        Me.qdpActivityFrom.Location = New System.Drawing.Point(168, 81)
        Me.qdpActivityFrom.Name = "qdpActivityFrom"
        Me.qdpActivityFrom.Size = New System.Drawing.Size(88, 20)
        Me.qdpActivityFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateInput
        Me.qdpActivityFrom.TabIndex = 2
        Me.qdpActivityFrom.TabStop = False
        Me.qdpActivityFrom.Value = New Date(2013, 7, 1, 0, 0, 0, 0)
        '
        'qdpActivityTo
        '
        Me.qdpActivityTo.AssociateLabel = Nothing
        Me.qdpActivityTo.AssociateLabelAutoSize = False
        Me.qdpActivityTo.AssociateLabelHighlightOnFocus = False
        Me.qdpActivityTo.AssociateLabelPadding = 0
        Me.qdpActivityTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdpActivityTo.AssociateLabelText = Nothing
        Me.qdpActivityTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpActivityTo.ChangeBackColorOnFocus = True
        Me.qdpActivityTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpActivityTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ToBlank
        Me.qdpActivityTo.DateOnScreen = New Date(2013, 7, 1, 0, 0, 0, 0)
        Me.qdpActivityTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdpActivityTo.Editable = True
        Me.qdpActivityTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpActivityTo.HasAssociateLabel = False
        Me.qdpActivityTo.Location = New System.Drawing.Point(262, 81)
        Me.qdpActivityTo.Name = "qdpActivityTo"
        Me.qdpActivityTo.Size = New System.Drawing.Size(88, 20)
        Me.qdpActivityTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateInput
        Me.qdpActivityTo.TabIndex = 3
        Me.qdpActivityTo.TabStop = False
        Me.qdpActivityTo.Value = New Date(2013, 7, 1, 0, 0, 0, 0)
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(47, 85)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel4.TabIndex = 25
        Me.TeltanorLabel4.Text = "Date range of activity:"
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(255, 85)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel8.TabIndex = 28
        Me.TeltanorLabel8.Text = "-"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qlblTitle
        '
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(46, 58)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(115, 13)
        Me.qlblTitle.TabIndex = 5
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlblTitle.WillDrawBorder = True
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.AllowNegativeNumbers = False
        Me.qtbReportTitle.AssociateLabel = Nothing
        Me.qtbReportTitle.AssociateLabelAutoSize = False
        Me.qtbReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtbReportTitle.AssociateLabelPadding = 0
        Me.qtbReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbReportTitle.AssociateLabelText = Nothing
        Me.qtbReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportTitle.ChangeBackColorOnFocus = True
        Me.qtbReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbReportTitle.Editable = True
        Me.qtbReportTitle.EnforceLowerCase = False
        Me.qtbReportTitle.EnforceNormalCase = False
        Me.qtbReportTitle.EnforceUpperCase = False
        Me.qtbReportTitle.HasAssociateLabel = False
        Me.qtbReportTitle.Location = New System.Drawing.Point(167, 55)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.MoneyPrecision = 2
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtbReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbReportTitle.StripTabsFromClipboardText = True
        Me.qtbReportTitle.TabIndex = 1
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcboDistrict.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(167, 28)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(360, 21)
        Me.qcboDistrict.TabIndex = 0
        '
        'lblDist
        '
        Me.lblDist.BorderColor = System.Drawing.Color.Blue
        Me.lblDist.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblDist.BorderWidth = 1.3!
        Me.lblDist.Location = New System.Drawing.Point(46, 31)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblDist.Size = New System.Drawing.Size(115, 13)
        Me.lblDist.TabIndex = 2
        Me.lblDist.Text = "District:"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDist.WillDrawBorder = True
        '
        'tabAdditionalSelections
        '
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcName5)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcName4)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcName3)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcName2)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcName1)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncName5)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncName4)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncName3)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncName2)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncName1)
        Me.tabAdditionalSelections.Controls.Add(Me.qcbSSNExistence)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabAdditionalSelections.Controls.Add(Me.qdpLastUsedTo)
        Me.tabAdditionalSelections.Controls.Add(Me.qdpLastUsedFrom)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel15)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel16)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcVendorType5)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcVendorType4)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcVendorType3)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcVendorType2)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbExcVendorType1)
        Me.tabAdditionalSelections.Controls.Add(Me.Label1)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncVendorType5)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncVendorType4)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncVendorType3)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncVendorType2)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbIncVendorType1)
        Me.tabAdditionalSelections.Controls.Add(Me.lblEmployer)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingTo5)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel14)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingFrom5)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingTo4)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel13)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingFrom4)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingTo3)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel12)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingFrom3)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingTo2)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingFrom2)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingTo1)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbRatingFrom1)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbAccountTo)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabAdditionalSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabAdditionalSelections.Controls.Add(Me.qtbAccountFrom)
        Me.tabAdditionalSelections.Controls.Add(Me.UcMFBankCodes1)
        Me.tabAdditionalSelections.Controls.Add(Me.UcVendorCategory1)
        Me.tabAdditionalSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabAdditionalSelections.Name = "tabAdditionalSelections"
        Me.tabAdditionalSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAdditionalSelections.Size = New System.Drawing.Size(802, 458)
        Me.tabAdditionalSelections.TabIndex = 2
        Me.tabAdditionalSelections.Text = "Additional Selections"
        Me.tabAdditionalSelections.UseVisualStyleBackColor = True
        '
        'qtbExcName5
        '
        Me.qtbExcName5.AllowNegativeNumbers = False
        Me.qtbExcName5.AssociateLabel = Nothing
        Me.qtbExcName5.AssociateLabelAutoSize = False
        Me.qtbExcName5.AssociateLabelHighlightOnFocus = False
        Me.qtbExcName5.AssociateLabelPadding = 0
        Me.qtbExcName5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcName5.AssociateLabelText = Nothing
        Me.qtbExcName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcName5.ChangeBackColorOnFocus = True
        Me.qtbExcName5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcName5.Editable = True
        Me.qtbExcName5.EnforceLowerCase = False
        Me.qtbExcName5.EnforceNormalCase = False
        Me.qtbExcName5.EnforceUpperCase = False
        Me.qtbExcName5.HasAssociateLabel = False
        Me.qtbExcName5.Location = New System.Drawing.Point(331, 345)
        Me.qtbExcName5.MaxLength = 20
        Me.qtbExcName5.MoneyPrecision = 2
        Me.qtbExcName5.Name = "qtbExcName5"
        Me.qtbExcName5.Size = New System.Drawing.Size(140, 20)
        Me.qtbExcName5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcName5.StripTabsFromClipboardText = True
        Me.qtbExcName5.TabIndex = 36
        '
        'qtbExcName4
        '
        Me.qtbExcName4.AllowNegativeNumbers = False
        Me.qtbExcName4.AssociateLabel = Nothing
        Me.qtbExcName4.AssociateLabelAutoSize = False
        Me.qtbExcName4.AssociateLabelHighlightOnFocus = False
        Me.qtbExcName4.AssociateLabelPadding = 0
        Me.qtbExcName4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcName4.AssociateLabelText = Nothing
        Me.qtbExcName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcName4.ChangeBackColorOnFocus = True
        Me.qtbExcName4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcName4.Editable = True
        Me.qtbExcName4.EnforceLowerCase = False
        Me.qtbExcName4.EnforceNormalCase = False
        Me.qtbExcName4.EnforceUpperCase = False
        Me.qtbExcName4.HasAssociateLabel = False
        Me.qtbExcName4.Location = New System.Drawing.Point(180, 345)
        Me.qtbExcName4.MaxLength = 20
        Me.qtbExcName4.MoneyPrecision = 2
        Me.qtbExcName4.Name = "qtbExcName4"
        Me.qtbExcName4.Size = New System.Drawing.Size(140, 20)
        Me.qtbExcName4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcName4.StripTabsFromClipboardText = True
        Me.qtbExcName4.TabIndex = 35
        '
        'qtbExcName3
        '
        Me.qtbExcName3.AllowNegativeNumbers = False
        Me.qtbExcName3.AssociateLabel = Nothing
        Me.qtbExcName3.AssociateLabelAutoSize = False
        Me.qtbExcName3.AssociateLabelHighlightOnFocus = False
        Me.qtbExcName3.AssociateLabelPadding = 0
        Me.qtbExcName3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcName3.AssociateLabelText = Nothing
        Me.qtbExcName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcName3.ChangeBackColorOnFocus = True
        Me.qtbExcName3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcName3.Editable = True
        Me.qtbExcName3.EnforceLowerCase = False
        Me.qtbExcName3.EnforceNormalCase = False
        Me.qtbExcName3.EnforceUpperCase = False
        Me.qtbExcName3.HasAssociateLabel = False
        Me.qtbExcName3.Location = New System.Drawing.Point(481, 319)
        Me.qtbExcName3.MaxLength = 20
        Me.qtbExcName3.MoneyPrecision = 2
        Me.qtbExcName3.Name = "qtbExcName3"
        Me.qtbExcName3.Size = New System.Drawing.Size(140, 20)
        Me.qtbExcName3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcName3.StripTabsFromClipboardText = True
        Me.qtbExcName3.TabIndex = 34
        '
        'qtbExcName2
        '
        Me.qtbExcName2.AllowNegativeNumbers = False
        Me.qtbExcName2.AssociateLabel = Nothing
        Me.qtbExcName2.AssociateLabelAutoSize = False
        Me.qtbExcName2.AssociateLabelHighlightOnFocus = False
        Me.qtbExcName2.AssociateLabelPadding = 0
        Me.qtbExcName2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcName2.AssociateLabelText = Nothing
        Me.qtbExcName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcName2.ChangeBackColorOnFocus = True
        Me.qtbExcName2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcName2.Editable = True
        Me.qtbExcName2.EnforceLowerCase = False
        Me.qtbExcName2.EnforceNormalCase = False
        Me.qtbExcName2.EnforceUpperCase = False
        Me.qtbExcName2.HasAssociateLabel = False
        Me.qtbExcName2.Location = New System.Drawing.Point(330, 319)
        Me.qtbExcName2.MaxLength = 20
        Me.qtbExcName2.MoneyPrecision = 2
        Me.qtbExcName2.Name = "qtbExcName2"
        Me.qtbExcName2.Size = New System.Drawing.Size(140, 20)
        Me.qtbExcName2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcName2.StripTabsFromClipboardText = True
        Me.qtbExcName2.TabIndex = 33
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(59, 322)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel19.TabIndex = 199
        Me.TeltanorLabel19.Text = "Exclude Name Match:"
        Me.TeltanorLabel19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qtbExcName1
        '
        Me.qtbExcName1.AllowNegativeNumbers = False
        Me.qtbExcName1.AssociateLabel = Nothing
        Me.qtbExcName1.AssociateLabelAutoSize = False
        Me.qtbExcName1.AssociateLabelHighlightOnFocus = False
        Me.qtbExcName1.AssociateLabelPadding = 0
        Me.qtbExcName1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcName1.AssociateLabelText = Nothing
        Me.qtbExcName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcName1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcName1.ChangeBackColorOnFocus = True
        Me.qtbExcName1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcName1.Editable = True
        Me.qtbExcName1.EnforceLowerCase = False
        Me.qtbExcName1.EnforceNormalCase = False
        Me.qtbExcName1.EnforceUpperCase = False
        Me.qtbExcName1.HasAssociateLabel = False
        Me.qtbExcName1.Location = New System.Drawing.Point(180, 319)
        Me.qtbExcName1.MaxLength = 20
        Me.qtbExcName1.MoneyPrecision = 2
        Me.qtbExcName1.Name = "qtbExcName1"
        Me.qtbExcName1.Size = New System.Drawing.Size(140, 20)
        Me.qtbExcName1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcName1.StripTabsFromClipboardText = True
        Me.qtbExcName1.TabIndex = 32
        '
        'qtbIncName5
        '
        Me.qtbIncName5.AllowNegativeNumbers = False
        Me.qtbIncName5.AssociateLabel = Nothing
        Me.qtbIncName5.AssociateLabelAutoSize = False
        Me.qtbIncName5.AssociateLabelHighlightOnFocus = False
        Me.qtbIncName5.AssociateLabelPadding = 0
        Me.qtbIncName5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncName5.AssociateLabelText = Nothing
        Me.qtbIncName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncName5.ChangeBackColorOnFocus = True
        Me.qtbIncName5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncName5.Editable = True
        Me.qtbIncName5.EnforceLowerCase = False
        Me.qtbIncName5.EnforceNormalCase = False
        Me.qtbIncName5.EnforceUpperCase = False
        Me.qtbIncName5.HasAssociateLabel = False
        Me.qtbIncName5.Location = New System.Drawing.Point(331, 293)
        Me.qtbIncName5.MaxLength = 20
        Me.qtbIncName5.MoneyPrecision = 2
        Me.qtbIncName5.Name = "qtbIncName5"
        Me.qtbIncName5.Size = New System.Drawing.Size(140, 20)
        Me.qtbIncName5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncName5.StripTabsFromClipboardText = True
        Me.qtbIncName5.TabIndex = 31
        '
        'qtbIncName4
        '
        Me.qtbIncName4.AllowNegativeNumbers = False
        Me.qtbIncName4.AssociateLabel = Nothing
        Me.qtbIncName4.AssociateLabelAutoSize = False
        Me.qtbIncName4.AssociateLabelHighlightOnFocus = False
        Me.qtbIncName4.AssociateLabelPadding = 0
        Me.qtbIncName4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncName4.AssociateLabelText = Nothing
        Me.qtbIncName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncName4.ChangeBackColorOnFocus = True
        Me.qtbIncName4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncName4.Editable = True
        Me.qtbIncName4.EnforceLowerCase = False
        Me.qtbIncName4.EnforceNormalCase = False
        Me.qtbIncName4.EnforceUpperCase = False
        Me.qtbIncName4.HasAssociateLabel = False
        Me.qtbIncName4.Location = New System.Drawing.Point(180, 293)
        Me.qtbIncName4.MaxLength = 20
        Me.qtbIncName4.MoneyPrecision = 2
        Me.qtbIncName4.Name = "qtbIncName4"
        Me.qtbIncName4.Size = New System.Drawing.Size(140, 20)
        Me.qtbIncName4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncName4.StripTabsFromClipboardText = True
        Me.qtbIncName4.TabIndex = 30
        '
        'qtbIncName3
        '
        Me.qtbIncName3.AllowNegativeNumbers = False
        Me.qtbIncName3.AssociateLabel = Nothing
        Me.qtbIncName3.AssociateLabelAutoSize = False
        Me.qtbIncName3.AssociateLabelHighlightOnFocus = False
        Me.qtbIncName3.AssociateLabelPadding = 0
        Me.qtbIncName3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncName3.AssociateLabelText = Nothing
        Me.qtbIncName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncName3.ChangeBackColorOnFocus = True
        Me.qtbIncName3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncName3.Editable = True
        Me.qtbIncName3.EnforceLowerCase = False
        Me.qtbIncName3.EnforceNormalCase = False
        Me.qtbIncName3.EnforceUpperCase = False
        Me.qtbIncName3.HasAssociateLabel = False
        Me.qtbIncName3.Location = New System.Drawing.Point(481, 267)
        Me.qtbIncName3.MaxLength = 20
        Me.qtbIncName3.MoneyPrecision = 2
        Me.qtbIncName3.Name = "qtbIncName3"
        Me.qtbIncName3.Size = New System.Drawing.Size(140, 20)
        Me.qtbIncName3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncName3.StripTabsFromClipboardText = True
        Me.qtbIncName3.TabIndex = 29
        '
        'qtbIncName2
        '
        Me.qtbIncName2.AllowNegativeNumbers = False
        Me.qtbIncName2.AssociateLabel = Nothing
        Me.qtbIncName2.AssociateLabelAutoSize = False
        Me.qtbIncName2.AssociateLabelHighlightOnFocus = False
        Me.qtbIncName2.AssociateLabelPadding = 0
        Me.qtbIncName2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncName2.AssociateLabelText = Nothing
        Me.qtbIncName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncName2.ChangeBackColorOnFocus = True
        Me.qtbIncName2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncName2.Editable = True
        Me.qtbIncName2.EnforceLowerCase = False
        Me.qtbIncName2.EnforceNormalCase = False
        Me.qtbIncName2.EnforceUpperCase = False
        Me.qtbIncName2.HasAssociateLabel = False
        Me.qtbIncName2.Location = New System.Drawing.Point(330, 267)
        Me.qtbIncName2.MaxLength = 20
        Me.qtbIncName2.MoneyPrecision = 2
        Me.qtbIncName2.Name = "qtbIncName2"
        Me.qtbIncName2.Size = New System.Drawing.Size(140, 20)
        Me.qtbIncName2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncName2.StripTabsFromClipboardText = True
        Me.qtbIncName2.TabIndex = 28
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(59, 270)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel18.TabIndex = 193
        Me.TeltanorLabel18.Text = "Include Name Match:"
        Me.TeltanorLabel18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qtbIncName1
        '
        Me.qtbIncName1.AllowNegativeNumbers = False
        Me.qtbIncName1.AssociateLabel = Nothing
        Me.qtbIncName1.AssociateLabelAutoSize = False
        Me.qtbIncName1.AssociateLabelHighlightOnFocus = False
        Me.qtbIncName1.AssociateLabelPadding = 0
        Me.qtbIncName1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncName1.AssociateLabelText = Nothing
        Me.qtbIncName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncName1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncName1.ChangeBackColorOnFocus = True
        Me.qtbIncName1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncName1.Editable = True
        Me.qtbIncName1.EnforceLowerCase = False
        Me.qtbIncName1.EnforceNormalCase = False
        Me.qtbIncName1.EnforceUpperCase = False
        Me.qtbIncName1.HasAssociateLabel = False
        Me.qtbIncName1.Location = New System.Drawing.Point(180, 267)
        Me.qtbIncName1.MaxLength = 20
        Me.qtbIncName1.MoneyPrecision = 2
        Me.qtbIncName1.Name = "qtbIncName1"
        Me.qtbIncName1.Size = New System.Drawing.Size(140, 20)
        Me.qtbIncName1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncName1.StripTabsFromClipboardText = True
        Me.qtbIncName1.TabIndex = 27
        '
        'qcbSSNExistence
        '
        Me.qcbSSNExistence.AssociateLabel = Nothing
        Me.qcbSSNExistence.AssociateLabelAutoSize = False
        Me.qcbSSNExistence.AssociateLabelHighlightOnFocus = False
        Me.qcbSSNExistence.AssociateLabelPadding = 0
        Me.qcbSSNExistence.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcbSSNExistence.AssociateLabelText = Nothing
        Me.qcbSSNExistence.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcbSSNExistence.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcbSSNExistence.BackColor = System.Drawing.Color.White
        Me.qcbSSNExistence.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSSNExistence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSSNExistence.Editable = True
        Me.qcbSSNExistence.FormattingEnabled = True
        Me.qcbSSNExistence.GrowOnGotFocus = False
        Me.qcbSSNExistence.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbSSNExistence.HasAssociateLabel = False
        Me.qcbSSNExistence.IsMasterFile = False
        Me.qcbSSNExistence.Location = New System.Drawing.Point(181, 240)
        Me.qcbSSNExistence.Name = "qcbSSNExistence"
        Me.qcbSSNExistence.Size = New System.Drawing.Size(167, 21)
        Me.qcbSSNExistence.TabIndex = 26
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(60, 243)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel17.TabIndex = 191
        Me.TeltanorLabel17.Text = "SSN Existence:"
        Me.TeltanorLabel17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'qdpLastUsedTo
        '
        Me.qdpLastUsedTo.AssociateLabel = Nothing
        Me.qdpLastUsedTo.AssociateLabelAutoSize = False
        Me.qdpLastUsedTo.AssociateLabelHighlightOnFocus = False
        Me.qdpLastUsedTo.AssociateLabelPadding = 0
        Me.qdpLastUsedTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdpLastUsedTo.AssociateLabelText = Nothing
        Me.qdpLastUsedTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpLastUsedTo.ChangeBackColorOnFocus = True
        Me.qdpLastUsedTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpLastUsedTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ToBlank
        Me.qdpLastUsedTo.DateOnScreen = New Date(2013, 7, 1, 0, 0, 0, 0)
        Me.qdpLastUsedTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdpLastUsedTo.Editable = True
        Me.qdpLastUsedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpLastUsedTo.HasAssociateLabel = False
        Me.qdpLastUsedTo.Location = New System.Drawing.Point(275, 214)
        Me.qdpLastUsedTo.Name = "qdpLastUsedTo"
        Me.qdpLastUsedTo.Size = New System.Drawing.Size(88, 20)
        Me.qdpLastUsedTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateInput
        Me.qdpLastUsedTo.TabIndex = 25
        Me.qdpLastUsedTo.TabStop = False
        Me.qdpLastUsedTo.Value = New Date(2013, 7, 1, 0, 0, 0, 0)
        '
        'qdpLastUsedFrom
        '
        Me.qdpLastUsedFrom.AssociateLabel = Nothing
        Me.qdpLastUsedFrom.AssociateLabelAutoSize = False
        Me.qdpLastUsedFrom.AssociateLabelHighlightOnFocus = False
        Me.qdpLastUsedFrom.AssociateLabelPadding = 0
        Me.qdpLastUsedFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdpLastUsedFrom.AssociateLabelText = Nothing
        Me.qdpLastUsedFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpLastUsedFrom.ChangeBackColorOnFocus = True
        Me.qdpLastUsedFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpLastUsedFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ToBlank
        Me.qdpLastUsedFrom.DateOnScreen = New Date(2013, 7, 1, 0, 0, 0, 0)
        Me.qdpLastUsedFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdpLastUsedFrom.Editable = True
        Me.qdpLastUsedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpLastUsedFrom.HasAssociateLabel = False
        Me.qdpLastUsedFrom.Location = New System.Drawing.Point(181, 214)
        Me.qdpLastUsedFrom.Name = "qdpLastUsedFrom"
        Me.qdpLastUsedFrom.Size = New System.Drawing.Size(88, 20)
        Me.qdpLastUsedFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateInput
        Me.qdpLastUsedFrom.TabIndex = 24
        Me.qdpLastUsedFrom.TabStop = False
        Me.qdpLastUsedFrom.Value = New Date(2013, 7, 1, 0, 0, 0, 0)
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(60, 218)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel15.TabIndex = 187
        Me.TeltanorLabel15.Text = "Last Used Date:"
        Me.TeltanorLabel15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(268, 218)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel16.TabIndex = 190
        Me.TeltanorLabel16.Text = "-"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qtbExcVendorType5
        '
        Me.qtbExcVendorType5.AllowNegativeNumbers = False
        Me.qtbExcVendorType5.AssociateLabel = Nothing
        Me.qtbExcVendorType5.AssociateLabelAutoSize = False
        Me.qtbExcVendorType5.AssociateLabelHighlightOnFocus = False
        Me.qtbExcVendorType5.AssociateLabelPadding = 0
        Me.qtbExcVendorType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcVendorType5.AssociateLabelText = Nothing
        Me.qtbExcVendorType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcVendorType5.ChangeBackColorOnFocus = True
        Me.qtbExcVendorType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcVendorType5.Editable = True
        Me.qtbExcVendorType5.EnforceLowerCase = False
        Me.qtbExcVendorType5.EnforceNormalCase = False
        Me.qtbExcVendorType5.EnforceUpperCase = False
        Me.qtbExcVendorType5.HasAssociateLabel = False
        Me.qtbExcVendorType5.Location = New System.Drawing.Point(317, 188)
        Me.qtbExcVendorType5.MaxLength = 2
        Me.qtbExcVendorType5.MoneyPrecision = 2
        Me.qtbExcVendorType5.Name = "qtbExcVendorType5"
        Me.qtbExcVendorType5.Size = New System.Drawing.Size(27, 20)
        Me.qtbExcVendorType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcVendorType5.StripTabsFromClipboardText = True
        Me.qtbExcVendorType5.TabIndex = 23
        '
        'qtbExcVendorType4
        '
        Me.qtbExcVendorType4.AllowNegativeNumbers = False
        Me.qtbExcVendorType4.AssociateLabel = Nothing
        Me.qtbExcVendorType4.AssociateLabelAutoSize = False
        Me.qtbExcVendorType4.AssociateLabelHighlightOnFocus = False
        Me.qtbExcVendorType4.AssociateLabelPadding = 0
        Me.qtbExcVendorType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcVendorType4.AssociateLabelText = Nothing
        Me.qtbExcVendorType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcVendorType4.ChangeBackColorOnFocus = True
        Me.qtbExcVendorType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcVendorType4.Editable = True
        Me.qtbExcVendorType4.EnforceLowerCase = False
        Me.qtbExcVendorType4.EnforceNormalCase = False
        Me.qtbExcVendorType4.EnforceUpperCase = False
        Me.qtbExcVendorType4.HasAssociateLabel = False
        Me.qtbExcVendorType4.Location = New System.Drawing.Point(280, 188)
        Me.qtbExcVendorType4.MaxLength = 2
        Me.qtbExcVendorType4.MoneyPrecision = 2
        Me.qtbExcVendorType4.Name = "qtbExcVendorType4"
        Me.qtbExcVendorType4.Size = New System.Drawing.Size(27, 20)
        Me.qtbExcVendorType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcVendorType4.StripTabsFromClipboardText = True
        Me.qtbExcVendorType4.TabIndex = 22
        '
        'qtbExcVendorType3
        '
        Me.qtbExcVendorType3.AllowNegativeNumbers = False
        Me.qtbExcVendorType3.AssociateLabel = Nothing
        Me.qtbExcVendorType3.AssociateLabelAutoSize = False
        Me.qtbExcVendorType3.AssociateLabelHighlightOnFocus = False
        Me.qtbExcVendorType3.AssociateLabelPadding = 0
        Me.qtbExcVendorType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcVendorType3.AssociateLabelText = Nothing
        Me.qtbExcVendorType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcVendorType3.ChangeBackColorOnFocus = True
        Me.qtbExcVendorType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcVendorType3.Editable = True
        Me.qtbExcVendorType3.EnforceLowerCase = False
        Me.qtbExcVendorType3.EnforceNormalCase = False
        Me.qtbExcVendorType3.EnforceUpperCase = False
        Me.qtbExcVendorType3.HasAssociateLabel = False
        Me.qtbExcVendorType3.Location = New System.Drawing.Point(247, 188)
        Me.qtbExcVendorType3.MaxLength = 2
        Me.qtbExcVendorType3.MoneyPrecision = 2
        Me.qtbExcVendorType3.Name = "qtbExcVendorType3"
        Me.qtbExcVendorType3.Size = New System.Drawing.Size(27, 20)
        Me.qtbExcVendorType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcVendorType3.StripTabsFromClipboardText = True
        Me.qtbExcVendorType3.TabIndex = 21
        '
        'qtbExcVendorType2
        '
        Me.qtbExcVendorType2.AllowNegativeNumbers = False
        Me.qtbExcVendorType2.AssociateLabel = Nothing
        Me.qtbExcVendorType2.AssociateLabelAutoSize = False
        Me.qtbExcVendorType2.AssociateLabelHighlightOnFocus = False
        Me.qtbExcVendorType2.AssociateLabelPadding = 0
        Me.qtbExcVendorType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcVendorType2.AssociateLabelText = Nothing
        Me.qtbExcVendorType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcVendorType2.ChangeBackColorOnFocus = True
        Me.qtbExcVendorType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcVendorType2.Editable = True
        Me.qtbExcVendorType2.EnforceLowerCase = False
        Me.qtbExcVendorType2.EnforceNormalCase = False
        Me.qtbExcVendorType2.EnforceUpperCase = False
        Me.qtbExcVendorType2.HasAssociateLabel = False
        Me.qtbExcVendorType2.Location = New System.Drawing.Point(214, 188)
        Me.qtbExcVendorType2.MaxLength = 2
        Me.qtbExcVendorType2.MoneyPrecision = 2
        Me.qtbExcVendorType2.Name = "qtbExcVendorType2"
        Me.qtbExcVendorType2.Size = New System.Drawing.Size(27, 20)
        Me.qtbExcVendorType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcVendorType2.StripTabsFromClipboardText = True
        Me.qtbExcVendorType2.TabIndex = 20
        '
        'qtbExcVendorType1
        '
        Me.qtbExcVendorType1.AllowNegativeNumbers = False
        Me.qtbExcVendorType1.AssociateLabel = Nothing
        Me.qtbExcVendorType1.AssociateLabelAutoSize = False
        Me.qtbExcVendorType1.AssociateLabelHighlightOnFocus = False
        Me.qtbExcVendorType1.AssociateLabelPadding = 0
        Me.qtbExcVendorType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbExcVendorType1.AssociateLabelText = Nothing
        Me.qtbExcVendorType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbExcVendorType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbExcVendorType1.ChangeBackColorOnFocus = True
        Me.qtbExcVendorType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbExcVendorType1.Editable = True
        Me.qtbExcVendorType1.EnforceLowerCase = False
        Me.qtbExcVendorType1.EnforceNormalCase = False
        Me.qtbExcVendorType1.EnforceUpperCase = False
        Me.qtbExcVendorType1.HasAssociateLabel = False
        Me.qtbExcVendorType1.Location = New System.Drawing.Point(181, 188)
        Me.qtbExcVendorType1.MaxLength = 2
        Me.qtbExcVendorType1.MoneyPrecision = 2
        Me.qtbExcVendorType1.Name = "qtbExcVendorType1"
        Me.qtbExcVendorType1.Size = New System.Drawing.Size(27, 20)
        Me.qtbExcVendorType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbExcVendorType1.StripTabsFromClipboardText = True
        Me.qtbExcVendorType1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(44, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 181
        Me.Label1.Text = "Exclude Vendor Types:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbIncVendorType5
        '
        Me.qtbIncVendorType5.AllowNegativeNumbers = False
        Me.qtbIncVendorType5.AssociateLabel = Nothing
        Me.qtbIncVendorType5.AssociateLabelAutoSize = False
        Me.qtbIncVendorType5.AssociateLabelHighlightOnFocus = False
        Me.qtbIncVendorType5.AssociateLabelPadding = 0
        Me.qtbIncVendorType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncVendorType5.AssociateLabelText = Nothing
        Me.qtbIncVendorType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncVendorType5.ChangeBackColorOnFocus = True
        Me.qtbIncVendorType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncVendorType5.Editable = True
        Me.qtbIncVendorType5.EnforceLowerCase = False
        Me.qtbIncVendorType5.EnforceNormalCase = False
        Me.qtbIncVendorType5.EnforceUpperCase = False
        Me.qtbIncVendorType5.HasAssociateLabel = False
        Me.qtbIncVendorType5.Location = New System.Drawing.Point(316, 162)
        Me.qtbIncVendorType5.MaxLength = 2
        Me.qtbIncVendorType5.MoneyPrecision = 2
        Me.qtbIncVendorType5.Name = "qtbIncVendorType5"
        Me.qtbIncVendorType5.Size = New System.Drawing.Size(27, 20)
        Me.qtbIncVendorType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncVendorType5.StripTabsFromClipboardText = True
        Me.qtbIncVendorType5.TabIndex = 18
        '
        'qtbIncVendorType4
        '
        Me.qtbIncVendorType4.AllowNegativeNumbers = False
        Me.qtbIncVendorType4.AssociateLabel = Nothing
        Me.qtbIncVendorType4.AssociateLabelAutoSize = False
        Me.qtbIncVendorType4.AssociateLabelHighlightOnFocus = False
        Me.qtbIncVendorType4.AssociateLabelPadding = 0
        Me.qtbIncVendorType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncVendorType4.AssociateLabelText = Nothing
        Me.qtbIncVendorType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncVendorType4.ChangeBackColorOnFocus = True
        Me.qtbIncVendorType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncVendorType4.Editable = True
        Me.qtbIncVendorType4.EnforceLowerCase = False
        Me.qtbIncVendorType4.EnforceNormalCase = False
        Me.qtbIncVendorType4.EnforceUpperCase = False
        Me.qtbIncVendorType4.HasAssociateLabel = False
        Me.qtbIncVendorType4.Location = New System.Drawing.Point(279, 162)
        Me.qtbIncVendorType4.MaxLength = 2
        Me.qtbIncVendorType4.MoneyPrecision = 2
        Me.qtbIncVendorType4.Name = "qtbIncVendorType4"
        Me.qtbIncVendorType4.Size = New System.Drawing.Size(27, 20)
        Me.qtbIncVendorType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncVendorType4.StripTabsFromClipboardText = True
        Me.qtbIncVendorType4.TabIndex = 17
        '
        'qtbIncVendorType3
        '
        Me.qtbIncVendorType3.AllowNegativeNumbers = False
        Me.qtbIncVendorType3.AssociateLabel = Nothing
        Me.qtbIncVendorType3.AssociateLabelAutoSize = False
        Me.qtbIncVendorType3.AssociateLabelHighlightOnFocus = False
        Me.qtbIncVendorType3.AssociateLabelPadding = 0
        Me.qtbIncVendorType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncVendorType3.AssociateLabelText = Nothing
        Me.qtbIncVendorType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncVendorType3.ChangeBackColorOnFocus = True
        Me.qtbIncVendorType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncVendorType3.Editable = True
        Me.qtbIncVendorType3.EnforceLowerCase = False
        Me.qtbIncVendorType3.EnforceNormalCase = False
        Me.qtbIncVendorType3.EnforceUpperCase = False
        Me.qtbIncVendorType3.HasAssociateLabel = False
        Me.qtbIncVendorType3.Location = New System.Drawing.Point(246, 162)
        Me.qtbIncVendorType3.MaxLength = 2
        Me.qtbIncVendorType3.MoneyPrecision = 2
        Me.qtbIncVendorType3.Name = "qtbIncVendorType3"
        Me.qtbIncVendorType3.Size = New System.Drawing.Size(27, 20)
        Me.qtbIncVendorType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncVendorType3.StripTabsFromClipboardText = True
        Me.qtbIncVendorType3.TabIndex = 16
        '
        'qtbIncVendorType2
        '
        Me.qtbIncVendorType2.AllowNegativeNumbers = False
        Me.qtbIncVendorType2.AssociateLabel = Nothing
        Me.qtbIncVendorType2.AssociateLabelAutoSize = False
        Me.qtbIncVendorType2.AssociateLabelHighlightOnFocus = False
        Me.qtbIncVendorType2.AssociateLabelPadding = 0
        Me.qtbIncVendorType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncVendorType2.AssociateLabelText = Nothing
        Me.qtbIncVendorType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncVendorType2.ChangeBackColorOnFocus = True
        Me.qtbIncVendorType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncVendorType2.Editable = True
        Me.qtbIncVendorType2.EnforceLowerCase = False
        Me.qtbIncVendorType2.EnforceNormalCase = False
        Me.qtbIncVendorType2.EnforceUpperCase = False
        Me.qtbIncVendorType2.HasAssociateLabel = False
        Me.qtbIncVendorType2.Location = New System.Drawing.Point(213, 162)
        Me.qtbIncVendorType2.MaxLength = 2
        Me.qtbIncVendorType2.MoneyPrecision = 2
        Me.qtbIncVendorType2.Name = "qtbIncVendorType2"
        Me.qtbIncVendorType2.Size = New System.Drawing.Size(27, 20)
        Me.qtbIncVendorType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncVendorType2.StripTabsFromClipboardText = True
        Me.qtbIncVendorType2.TabIndex = 15
        '
        'qtbIncVendorType1
        '
        Me.qtbIncVendorType1.AllowNegativeNumbers = False
        Me.qtbIncVendorType1.AssociateLabel = Nothing
        Me.qtbIncVendorType1.AssociateLabelAutoSize = False
        Me.qtbIncVendorType1.AssociateLabelHighlightOnFocus = False
        Me.qtbIncVendorType1.AssociateLabelPadding = 0
        Me.qtbIncVendorType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbIncVendorType1.AssociateLabelText = Nothing
        Me.qtbIncVendorType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbIncVendorType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbIncVendorType1.ChangeBackColorOnFocus = True
        Me.qtbIncVendorType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbIncVendorType1.Editable = True
        Me.qtbIncVendorType1.EnforceLowerCase = False
        Me.qtbIncVendorType1.EnforceNormalCase = False
        Me.qtbIncVendorType1.EnforceUpperCase = False
        Me.qtbIncVendorType1.HasAssociateLabel = False
        Me.qtbIncVendorType1.Location = New System.Drawing.Point(180, 162)
        Me.qtbIncVendorType1.MaxLength = 2
        Me.qtbIncVendorType1.MoneyPrecision = 2
        Me.qtbIncVendorType1.Name = "qtbIncVendorType1"
        Me.qtbIncVendorType1.Size = New System.Drawing.Size(27, 20)
        Me.qtbIncVendorType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbIncVendorType1.StripTabsFromClipboardText = True
        Me.qtbIncVendorType1.TabIndex = 14
        '
        'lblEmployer
        '
        Me.lblEmployer.Location = New System.Drawing.Point(43, 165)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(131, 13)
        Me.lblEmployer.TabIndex = 175
        Me.lblEmployer.Text = "Include Vendor Types:"
        Me.lblEmployer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbRatingTo5
        '
        Me.qtbRatingTo5.AllowNegativeNumbers = False
        Me.qtbRatingTo5.AssociateLabel = Nothing
        Me.qtbRatingTo5.AssociateLabelAutoSize = False
        Me.qtbRatingTo5.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingTo5.AssociateLabelPadding = 0
        Me.qtbRatingTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingTo5.AssociateLabelText = Nothing
        Me.qtbRatingTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingTo5.ChangeBackColorOnFocus = True
        Me.qtbRatingTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingTo5.Editable = True
        Me.qtbRatingTo5.EnforceLowerCase = False
        Me.qtbRatingTo5.EnforceNormalCase = False
        Me.qtbRatingTo5.EnforceUpperCase = False
        Me.qtbRatingTo5.HasAssociateLabel = False
        Me.qtbRatingTo5.Location = New System.Drawing.Point(432, 136)
        Me.qtbRatingTo5.MaxLength = 8
        Me.qtbRatingTo5.MoneyPrecision = 2
        Me.qtbRatingTo5.Name = "qtbRatingTo5"
        Me.qtbRatingTo5.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingTo5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingTo5.StripTabsFromClipboardText = True
        Me.qtbRatingTo5.TabIndex = 13
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(423, 139)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel14.TabIndex = 173
        Me.TeltanorLabel14.Text = "-"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qtbRatingFrom5
        '
        Me.qtbRatingFrom5.AllowNegativeNumbers = False
        Me.qtbRatingFrom5.AssociateLabel = Nothing
        Me.qtbRatingFrom5.AssociateLabelAutoSize = False
        Me.qtbRatingFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingFrom5.AssociateLabelPadding = 0
        Me.qtbRatingFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingFrom5.AssociateLabelText = Nothing
        Me.qtbRatingFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingFrom5.ChangeBackColorOnFocus = True
        Me.qtbRatingFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingFrom5.Editable = True
        Me.qtbRatingFrom5.EnforceLowerCase = False
        Me.qtbRatingFrom5.EnforceNormalCase = False
        Me.qtbRatingFrom5.EnforceUpperCase = False
        Me.qtbRatingFrom5.HasAssociateLabel = False
        Me.qtbRatingFrom5.Location = New System.Drawing.Point(350, 136)
        Me.qtbRatingFrom5.MaxLength = 8
        Me.qtbRatingFrom5.MoneyPrecision = 2
        Me.qtbRatingFrom5.Name = "qtbRatingFrom5"
        Me.qtbRatingFrom5.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingFrom5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingFrom5.StripTabsFromClipboardText = True
        Me.qtbRatingFrom5.TabIndex = 12
        '
        'qtbRatingTo4
        '
        Me.qtbRatingTo4.AllowNegativeNumbers = False
        Me.qtbRatingTo4.AssociateLabel = Nothing
        Me.qtbRatingTo4.AssociateLabelAutoSize = False
        Me.qtbRatingTo4.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingTo4.AssociateLabelPadding = 0
        Me.qtbRatingTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingTo4.AssociateLabelText = Nothing
        Me.qtbRatingTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingTo4.ChangeBackColorOnFocus = True
        Me.qtbRatingTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingTo4.Editable = True
        Me.qtbRatingTo4.EnforceLowerCase = False
        Me.qtbRatingTo4.EnforceNormalCase = False
        Me.qtbRatingTo4.EnforceUpperCase = False
        Me.qtbRatingTo4.HasAssociateLabel = False
        Me.qtbRatingTo4.Location = New System.Drawing.Point(262, 136)
        Me.qtbRatingTo4.MaxLength = 8
        Me.qtbRatingTo4.MoneyPrecision = 2
        Me.qtbRatingTo4.Name = "qtbRatingTo4"
        Me.qtbRatingTo4.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingTo4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingTo4.StripTabsFromClipboardText = True
        Me.qtbRatingTo4.TabIndex = 11
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(253, 139)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel13.TabIndex = 170
        Me.TeltanorLabel13.Text = "-"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtbRatingFrom4
        '
        Me.qtbRatingFrom4.AllowNegativeNumbers = False
        Me.qtbRatingFrom4.AssociateLabel = Nothing
        Me.qtbRatingFrom4.AssociateLabelAutoSize = False
        Me.qtbRatingFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingFrom4.AssociateLabelPadding = 0
        Me.qtbRatingFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingFrom4.AssociateLabelText = Nothing
        Me.qtbRatingFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingFrom4.ChangeBackColorOnFocus = True
        Me.qtbRatingFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingFrom4.Editable = True
        Me.qtbRatingFrom4.EnforceLowerCase = False
        Me.qtbRatingFrom4.EnforceNormalCase = False
        Me.qtbRatingFrom4.EnforceUpperCase = False
        Me.qtbRatingFrom4.HasAssociateLabel = False
        Me.qtbRatingFrom4.Location = New System.Drawing.Point(180, 136)
        Me.qtbRatingFrom4.MaxLength = 8
        Me.qtbRatingFrom4.MoneyPrecision = 2
        Me.qtbRatingFrom4.Name = "qtbRatingFrom4"
        Me.qtbRatingFrom4.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingFrom4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingFrom4.StripTabsFromClipboardText = True
        Me.qtbRatingFrom4.TabIndex = 10
        '
        'qtbRatingTo3
        '
        Me.qtbRatingTo3.AllowNegativeNumbers = False
        Me.qtbRatingTo3.AssociateLabel = Nothing
        Me.qtbRatingTo3.AssociateLabelAutoSize = False
        Me.qtbRatingTo3.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingTo3.AssociateLabelPadding = 0
        Me.qtbRatingTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingTo3.AssociateLabelText = Nothing
        Me.qtbRatingTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingTo3.ChangeBackColorOnFocus = True
        Me.qtbRatingTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingTo3.Editable = True
        Me.qtbRatingTo3.EnforceLowerCase = False
        Me.qtbRatingTo3.EnforceNormalCase = False
        Me.qtbRatingTo3.EnforceUpperCase = False
        Me.qtbRatingTo3.HasAssociateLabel = False
        Me.qtbRatingTo3.Location = New System.Drawing.Point(601, 110)
        Me.qtbRatingTo3.MaxLength = 8
        Me.qtbRatingTo3.MoneyPrecision = 2
        Me.qtbRatingTo3.Name = "qtbRatingTo3"
        Me.qtbRatingTo3.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingTo3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingTo3.StripTabsFromClipboardText = True
        Me.qtbRatingTo3.TabIndex = 9
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(592, 113)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel12.TabIndex = 167
        Me.TeltanorLabel12.Text = "-"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qtbRatingFrom3
        '
        Me.qtbRatingFrom3.AllowNegativeNumbers = False
        Me.qtbRatingFrom3.AssociateLabel = Nothing
        Me.qtbRatingFrom3.AssociateLabelAutoSize = False
        Me.qtbRatingFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingFrom3.AssociateLabelPadding = 0
        Me.qtbRatingFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingFrom3.AssociateLabelText = Nothing
        Me.qtbRatingFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingFrom3.ChangeBackColorOnFocus = True
        Me.qtbRatingFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingFrom3.Editable = True
        Me.qtbRatingFrom3.EnforceLowerCase = False
        Me.qtbRatingFrom3.EnforceNormalCase = False
        Me.qtbRatingFrom3.EnforceUpperCase = False
        Me.qtbRatingFrom3.HasAssociateLabel = False
        Me.qtbRatingFrom3.Location = New System.Drawing.Point(519, 110)
        Me.qtbRatingFrom3.MaxLength = 8
        Me.qtbRatingFrom3.MoneyPrecision = 2
        Me.qtbRatingFrom3.Name = "qtbRatingFrom3"
        Me.qtbRatingFrom3.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingFrom3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingFrom3.StripTabsFromClipboardText = True
        Me.qtbRatingFrom3.TabIndex = 8
        '
        'qtbRatingTo2
        '
        Me.qtbRatingTo2.AllowNegativeNumbers = False
        Me.qtbRatingTo2.AssociateLabel = Nothing
        Me.qtbRatingTo2.AssociateLabelAutoSize = False
        Me.qtbRatingTo2.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingTo2.AssociateLabelPadding = 0
        Me.qtbRatingTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingTo2.AssociateLabelText = Nothing
        Me.qtbRatingTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingTo2.ChangeBackColorOnFocus = True
        Me.qtbRatingTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingTo2.Editable = True
        Me.qtbRatingTo2.EnforceLowerCase = False
        Me.qtbRatingTo2.EnforceNormalCase = False
        Me.qtbRatingTo2.EnforceUpperCase = False
        Me.qtbRatingTo2.HasAssociateLabel = False
        Me.qtbRatingTo2.Location = New System.Drawing.Point(432, 110)
        Me.qtbRatingTo2.MaxLength = 8
        Me.qtbRatingTo2.MoneyPrecision = 2
        Me.qtbRatingTo2.Name = "qtbRatingTo2"
        Me.qtbRatingTo2.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingTo2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingTo2.StripTabsFromClipboardText = True
        Me.qtbRatingTo2.TabIndex = 7
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(423, 113)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel11.TabIndex = 164
        Me.TeltanorLabel11.Text = "-"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtbRatingFrom2
        '
        Me.qtbRatingFrom2.AllowNegativeNumbers = False
        Me.qtbRatingFrom2.AssociateLabel = Nothing
        Me.qtbRatingFrom2.AssociateLabelAutoSize = False
        Me.qtbRatingFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingFrom2.AssociateLabelPadding = 0
        Me.qtbRatingFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingFrom2.AssociateLabelText = Nothing
        Me.qtbRatingFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingFrom2.ChangeBackColorOnFocus = True
        Me.qtbRatingFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingFrom2.Editable = True
        Me.qtbRatingFrom2.EnforceLowerCase = False
        Me.qtbRatingFrom2.EnforceNormalCase = False
        Me.qtbRatingFrom2.EnforceUpperCase = False
        Me.qtbRatingFrom2.HasAssociateLabel = False
        Me.qtbRatingFrom2.Location = New System.Drawing.Point(350, 110)
        Me.qtbRatingFrom2.MaxLength = 8
        Me.qtbRatingFrom2.MoneyPrecision = 2
        Me.qtbRatingFrom2.Name = "qtbRatingFrom2"
        Me.qtbRatingFrom2.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingFrom2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingFrom2.StripTabsFromClipboardText = True
        Me.qtbRatingFrom2.TabIndex = 6
        '
        'qtbRatingTo1
        '
        Me.qtbRatingTo1.AllowNegativeNumbers = False
        Me.qtbRatingTo1.AssociateLabel = Nothing
        Me.qtbRatingTo1.AssociateLabelAutoSize = False
        Me.qtbRatingTo1.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingTo1.AssociateLabelPadding = 0
        Me.qtbRatingTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingTo1.AssociateLabelText = Nothing
        Me.qtbRatingTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingTo1.ChangeBackColorOnFocus = True
        Me.qtbRatingTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingTo1.Editable = True
        Me.qtbRatingTo1.EnforceLowerCase = False
        Me.qtbRatingTo1.EnforceNormalCase = False
        Me.qtbRatingTo1.EnforceUpperCase = False
        Me.qtbRatingTo1.HasAssociateLabel = False
        Me.qtbRatingTo1.Location = New System.Drawing.Point(263, 110)
        Me.qtbRatingTo1.MaxLength = 8
        Me.qtbRatingTo1.MoneyPrecision = 2
        Me.qtbRatingTo1.Name = "qtbRatingTo1"
        Me.qtbRatingTo1.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingTo1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingTo1.StripTabsFromClipboardText = True
        Me.qtbRatingTo1.TabIndex = 5
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(254, 113)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel10.TabIndex = 161
        Me.TeltanorLabel10.Text = "-"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtbRatingFrom1
        '
        Me.qtbRatingFrom1.AllowNegativeNumbers = False
        Me.qtbRatingFrom1.AssociateLabel = Nothing
        Me.qtbRatingFrom1.AssociateLabelAutoSize = False
        Me.qtbRatingFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtbRatingFrom1.AssociateLabelPadding = 0
        Me.qtbRatingFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRatingFrom1.AssociateLabelText = Nothing
        Me.qtbRatingFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRatingFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRatingFrom1.ChangeBackColorOnFocus = True
        Me.qtbRatingFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbRatingFrom1.Editable = True
        Me.qtbRatingFrom1.EnforceLowerCase = False
        Me.qtbRatingFrom1.EnforceNormalCase = False
        Me.qtbRatingFrom1.EnforceUpperCase = False
        Me.qtbRatingFrom1.HasAssociateLabel = False
        Me.qtbRatingFrom1.Location = New System.Drawing.Point(181, 110)
        Me.qtbRatingFrom1.MaxLength = 8
        Me.qtbRatingFrom1.MoneyPrecision = 2
        Me.qtbRatingFrom1.Name = "qtbRatingFrom1"
        Me.qtbRatingFrom1.Size = New System.Drawing.Size(72, 20)
        Me.qtbRatingFrom1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRatingFrom1.StripTabsFromClipboardText = True
        Me.qtbRatingFrom1.TabIndex = 4
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(35, 113)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel9.TabIndex = 159
        Me.TeltanorLabel9.Text = "Vendor Rating Ranges:"
        Me.TeltanorLabel9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qtbAccountTo
        '
        Me.qtbAccountTo.AllowNegativeNumbers = False
        Me.qtbAccountTo.AssociateLabel = Nothing
        Me.qtbAccountTo.AssociateLabelAutoSize = False
        Me.qtbAccountTo.AssociateLabelHighlightOnFocus = False
        Me.qtbAccountTo.AssociateLabelPadding = 0
        Me.qtbAccountTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbAccountTo.AssociateLabelText = Nothing
        Me.qtbAccountTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAccountTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAccountTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbAccountTo.ChangeBackColorOnFocus = True
        Me.qtbAccountTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbAccountTo.Editable = True
        Me.qtbAccountTo.EnforceLowerCase = False
        Me.qtbAccountTo.EnforceNormalCase = False
        Me.qtbAccountTo.EnforceUpperCase = False
        Me.qtbAccountTo.HasAssociateLabel = False
        Me.qtbAccountTo.Location = New System.Drawing.Point(331, 84)
        Me.qtbAccountTo.MaxLength = 20
        Me.qtbAccountTo.MoneyPrecision = 2
        Me.qtbAccountTo.Name = "qtbAccountTo"
        Me.qtbAccountTo.Size = New System.Drawing.Size(140, 20)
        Me.qtbAccountTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbAccountTo.StripTabsFromClipboardText = True
        Me.qtbAccountTo.TabIndex = 3
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(322, 87)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel7.TabIndex = 157
        Me.TeltanorLabel7.Text = "-"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(60, 87)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel6.TabIndex = 155
        Me.TeltanorLabel6.Text = "Account Number:"
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qtbAccountFrom
        '
        Me.qtbAccountFrom.AllowNegativeNumbers = False
        Me.qtbAccountFrom.AssociateLabel = Nothing
        Me.qtbAccountFrom.AssociateLabelAutoSize = False
        Me.qtbAccountFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbAccountFrom.AssociateLabelPadding = 0
        Me.qtbAccountFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbAccountFrom.AssociateLabelText = Nothing
        Me.qtbAccountFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAccountFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAccountFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbAccountFrom.ChangeBackColorOnFocus = True
        Me.qtbAccountFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Allow_All
        Me.qtbAccountFrom.Editable = True
        Me.qtbAccountFrom.EnforceLowerCase = False
        Me.qtbAccountFrom.EnforceNormalCase = False
        Me.qtbAccountFrom.EnforceUpperCase = False
        Me.qtbAccountFrom.HasAssociateLabel = False
        Me.qtbAccountFrom.Location = New System.Drawing.Point(181, 84)
        Me.qtbAccountFrom.MaxLength = 20
        Me.qtbAccountFrom.MoneyPrecision = 2
        Me.qtbAccountFrom.Name = "qtbAccountFrom"
        Me.qtbAccountFrom.Size = New System.Drawing.Size(140, 20)
        Me.qtbAccountFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbAccountFrom.StripTabsFromClipboardText = True
        Me.qtbAccountFrom.TabIndex = 2
        '
        'UcMFBankCodes1
        '
        Me.UcMFBankCodes1.Location = New System.Drawing.Point(63, 20)
        Me.UcMFBankCodes1.Name = "UcMFBankCodes1"
        Me.UcMFBankCodes1.Size = New System.Drawing.Size(408, 26)
        Me.UcMFBankCodes1.TabIndex = 0
        '
        'UcVendorCategory1
        '
        Me.UcVendorCategory1.Count = 5
        Me.UcVendorCategory1.Location = New System.Drawing.Point(43, 52)
        Me.UcVendorCategory1.Name = "UcVendorCategory1"
        Me.UcVendorCategory1.Size = New System.Drawing.Size(702, 26)
        Me.UcVendorCategory1.TabIndex = 1
        '
        'tabSelectDistrict
        '
        Me.tabSelectDistrict.Controls.Add(Me.UcDistricts1)
        Me.tabSelectDistrict.Location = New System.Drawing.Point(4, 22)
        Me.tabSelectDistrict.Name = "tabSelectDistrict"
        Me.tabSelectDistrict.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSelectDistrict.Size = New System.Drawing.Size(802, 458)
        Me.tabSelectDistrict.TabIndex = 1
        Me.tabSelectDistrict.Text = "District Selection"
        Me.tabSelectDistrict.UseVisualStyleBackColor = True
        '
        'UcDistricts1
        '
        Me.UcDistricts1.Location = New System.Drawing.Point(6, 6)
        Me.UcDistricts1.Name = "UcDistricts1"
        Me.UcDistricts1.Size = New System.Drawing.Size(606, 440)
        Me.UcDistricts1.TabIndex = 1
        '
        'ucVE0322
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabcontrol1)
        Me.Name = "ucVE0322"
        Me.Size = New System.Drawing.Size(858, 558)
        Me.tabcontrol1.ResumeLayout(False)
        Me.tabMainSelection.ResumeLayout(False)
        Me.tabMainSelection.PerformLayout()
        Me.tabAdditionalSelections.ResumeLayout(False)
        Me.tabAdditionalSelections.PerformLayout()
        Me.tabSelectDistrict.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabcontrol1 As System.Windows.Forms.TabControl
    Friend WithEvents tabMainSelection As System.Windows.Forms.TabPage
    Friend WithEvents tabSelectDistrict As System.Windows.Forms.TabPage
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents UcDistricts1 As ucDistricts
    Friend WithEvents qdpActivityFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdpActivityTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbMinimumDollarTotal As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkTotalsOnly As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcboVendor1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcboPayment1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkAllDistricts As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents tabAdditionalSelections As System.Windows.Forms.TabPage
    Friend WithEvents qtbRatingTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbRatingFrom5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRatingTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbRatingFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRatingTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbRatingFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRatingTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbRatingFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRatingTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbRatingFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbAccountTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbAccountFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents UcMFBankCodes1 As ucMFBankCodes
    Friend WithEvents UcVendorCategory1 As ucVendorCategory
    Friend WithEvents qtbIncVendorType5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncVendorType4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncVendorType3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncVendorType2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncVendorType1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents qtbExcVendorType5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcVendorType4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcVendorType3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcVendorType2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcVendorType1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qdpLastUsedTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdpLastUsedFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbExcName5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcName4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcName3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbExcName2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbExcName1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncName5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncName4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncName3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbIncName2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbIncName1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcbSSNExistence As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDCRMT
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbSelections = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radDE = New System.Windows.Forms.RadioButton
        Me.radCR = New System.Windows.Forms.RadioButton
        Me.radDate = New System.Windows.Forms.RadioButton
        Me.grpAffect = New System.Windows.Forms.GroupBox
        Me.radBoth = New System.Windows.Forms.RadioButton
        Me.radUnApproved = New System.Windows.Forms.RadioButton
        Me.radApproved = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.qdatDateEnteredTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdatDateEnteredFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.Label4 = New System.Windows.Forms.Label
        Me.qtxtRefTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.qtxtRefFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblFromDate = New System.Windows.Forms.Label
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.lblToDate = New System.Windows.Forms.Label
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblDist = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.lblReptName = New System.Windows.Forms.Label
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.pageDistricts = New System.Windows.Forms.TabPage
        Me.UcDistricts1 = New TalnoLio.ucDistricts
        Me.TabControl1.SuspendLayout()
        Me.tbSelections.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpAffect.SuspendLayout()
        Me.pageDistricts.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbSelections)
        Me.TabControl1.Controls.Add(Me.pageDistricts)
        Me.TabControl1.Location = New System.Drawing.Point(31, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(718, 476)
        Me.TabControl1.TabIndex = 0
        '
        'tbSelections
        '
        Me.tbSelections.Controls.Add(Me.GroupBox1)
        Me.tbSelections.Controls.Add(Me.grpAffect)
        Me.tbSelections.Controls.Add(Me.Label3)
        Me.tbSelections.Controls.Add(Me.qdatDateEnteredTo)
        Me.tbSelections.Controls.Add(Me.qdatDateEnteredFrom)
        Me.tbSelections.Controls.Add(Me.Label4)
        Me.tbSelections.Controls.Add(Me.qtxtRefTo)
        Me.tbSelections.Controls.Add(Me.Label2)
        Me.tbSelections.Controls.Add(Me.qtxtRefFrom)
        Me.tbSelections.Controls.Add(Me.Label1)
        Me.tbSelections.Controls.Add(Me.lblFromDate)
        Me.tbSelections.Controls.Add(Me.qdatToDate)
        Me.tbSelections.Controls.Add(Me.qdatFromDate)
        Me.tbSelections.Controls.Add(Me.lblToDate)
        Me.tbSelections.Controls.Add(Me.qcboDistrict)
        Me.tbSelections.Controls.Add(Me.lblDist)
        Me.tbSelections.Controls.Add(Me.lblReptName)
        Me.tbSelections.Controls.Add(Me.qtxtReportName)
        Me.tbSelections.Location = New System.Drawing.Point(4, 22)
        Me.tbSelections.Name = "tbSelections"
        Me.tbSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tbSelections.Size = New System.Drawing.Size(710, 450)
        Me.tbSelections.TabIndex = 0
        Me.tbSelections.Text = "Selections"
        Me.tbSelections.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radDE)
        Me.GroupBox1.Controls.Add(Me.radCR)
        Me.GroupBox1.Controls.Add(Me.radDate)
        Me.GroupBox1.Location = New System.Drawing.Point(195, 223)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(301, 50)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sort By"
        '
        'radDE
        '
        Me.radDE.AutoSize = True
        Me.radDE.Location = New System.Drawing.Point(206, 19)
        Me.radDE.Name = "radDE"
        Me.radDE.Size = New System.Drawing.Size(88, 17)
        Me.radDE.TabIndex = 2
        Me.radDE.Text = "Date Entered"
        Me.radDE.UseVisualStyleBackColor = True
        '
        'radCR
        '
        Me.radCR.AutoSize = True
        Me.radCR.Location = New System.Drawing.Point(102, 19)
        Me.radCR.Name = "radCR"
        Me.radCR.Size = New System.Drawing.Size(89, 17)
        Me.radCR.TabIndex = 1
        Me.radCR.Text = "Cash Receipt"
        Me.radCR.UseVisualStyleBackColor = True
        '
        'radDate
        '
        Me.radDate.AutoSize = True
        Me.radDate.Checked = True
        Me.radDate.Location = New System.Drawing.Point(14, 19)
        Me.radDate.Name = "radDate"
        Me.radDate.Size = New System.Drawing.Size(48, 17)
        Me.radDate.TabIndex = 0
        Me.radDate.TabStop = True
        Me.radDate.Text = "Date"
        Me.radDate.UseVisualStyleBackColor = True
        '
        'grpAffect
        '
        Me.grpAffect.Controls.Add(Me.radBoth)
        Me.grpAffect.Controls.Add(Me.radUnApproved)
        Me.grpAffect.Controls.Add(Me.radApproved)
        Me.grpAffect.Location = New System.Drawing.Point(195, 167)
        Me.grpAffect.Name = "grpAffect"
        Me.grpAffect.Size = New System.Drawing.Size(294, 50)
        Me.grpAffect.TabIndex = 89
        Me.grpAffect.TabStop = False
        Me.grpAffect.Text = "Report Type"
        '
        'radBoth
        '
        Me.radBoth.AutoSize = True
        Me.radBoth.Location = New System.Drawing.Point(206, 19)
        Me.radBoth.Name = "radBoth"
        Me.radBoth.Size = New System.Drawing.Size(47, 17)
        Me.radBoth.TabIndex = 2
        Me.radBoth.Text = "Both"
        Me.radBoth.UseVisualStyleBackColor = True
        '
        'radUnApproved
        '
        Me.radUnApproved.AutoSize = True
        Me.radUnApproved.Location = New System.Drawing.Point(102, 19)
        Me.radUnApproved.Name = "radUnApproved"
        Me.radUnApproved.Size = New System.Drawing.Size(84, 17)
        Me.radUnApproved.TabIndex = 1
        Me.radUnApproved.Text = "Unapproved"
        Me.radUnApproved.UseVisualStyleBackColor = True
        '
        'radApproved
        '
        Me.radApproved.AutoSize = True
        Me.radApproved.Checked = True
        Me.radApproved.Location = New System.Drawing.Point(14, 19)
        Me.radApproved.Name = "radApproved"
        Me.radApproved.Size = New System.Drawing.Size(71, 17)
        Me.radApproved.TabIndex = 0
        Me.radApproved.TabStop = True
        Me.radApproved.Text = "Approved"
        Me.radApproved.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(77, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Date Entered Range:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatDateEnteredTo
        '
        Me.qdatDateEnteredTo.AssociateLabel = Nothing
        Me.qdatDateEnteredTo.AssociateLabelAutoSize = False
        Me.qdatDateEnteredTo.AssociateLabelHighlightOnFocus = False
        Me.qdatDateEnteredTo.AssociateLabelPadding = 0
        Me.qdatDateEnteredTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qdatDateEnteredTo.AssociateLabelText = Nothing
        Me.qdatDateEnteredTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatDateEnteredTo.ChangeBackColorOnFocus = True
        Me.qdatDateEnteredTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatDateEnteredTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.teltanorErr31Dec1899
        Me.qdatDateEnteredTo.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatDateEnteredTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.teltanorShortDateFormat
        Me.qdatDateEnteredTo.Editable = True
        Me.qdatDateEnteredTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatDateEnteredTo.HasAssociateLabel = False
        Me.qdatDateEnteredTo.Location = New System.Drawing.Point(344, 141)
        Me.qdatDateEnteredTo.Name = "qdatDateEnteredTo"
        Me.qdatDateEnteredTo.ShowCheckBox = True
        Me.qdatDateEnteredTo.Size = New System.Drawing.Size(107, 20)
        Me.qdatDateEnteredTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateandUpDown
        Me.qdatDateEnteredTo.TabIndex = 86
        Me.qdatDateEnteredTo.TabStop = False
        Me.qdatDateEnteredTo.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatDateEnteredFrom
        '
        Me.qdatDateEnteredFrom.AssociateLabel = Nothing
        Me.qdatDateEnteredFrom.AssociateLabelAutoSize = False
        Me.qdatDateEnteredFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatDateEnteredFrom.AssociateLabelPadding = 0
        Me.qdatDateEnteredFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qdatDateEnteredFrom.AssociateLabelText = Nothing
        Me.qdatDateEnteredFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatDateEnteredFrom.ChangeBackColorOnFocus = True
        Me.qdatDateEnteredFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatDateEnteredFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.teltanorErr31Dec1899
        Me.qdatDateEnteredFrom.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatDateEnteredFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.teltanorShortDateFormat
        Me.qdatDateEnteredFrom.Editable = True
        Me.qdatDateEnteredFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatDateEnteredFrom.HasAssociateLabel = False
        Me.qdatDateEnteredFrom.Location = New System.Drawing.Point(208, 141)
        Me.qdatDateEnteredFrom.Name = "qdatDateEnteredFrom"
        Me.qdatDateEnteredFrom.ShowCheckBox = True
        Me.qdatDateEnteredFrom.Size = New System.Drawing.Size(107, 20)
        Me.qdatDateEnteredFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateandUpDown
        Me.qdatDateEnteredFrom.TabIndex = 85
        Me.qdatDateEnteredFrom.TabStop = False
        Me.qdatDateEnteredFrom.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(321, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 20)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = " - "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtRefTo
        '
        Me.qtxtRefTo.AllowNegativeNumbers = False
        Me.qtxtRefTo.AssociateLabel = Nothing
        Me.qtxtRefTo.AssociateLabelAutoSize = False
        Me.qtxtRefTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtRefTo.AssociateLabelPadding = 0
        Me.qtxtRefTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qtxtRefTo.AssociateLabelText = Nothing
        Me.qtxtRefTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRefTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRefTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRefTo.ChangeBackColorOnFocus = True
        Me.qtxtRefTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.teltanorNumeric
        Me.qtxtRefTo.Editable = True
        Me.qtxtRefTo.EnforceLowerCase = False
        Me.qtxtRefTo.EnforceNormalCase = False
        Me.qtxtRefTo.EnforceUpperCase = False
        Me.qtxtRefTo.HasAssociateLabel = False
        Me.qtxtRefTo.Location = New System.Drawing.Point(306, 115)
        Me.qtxtRefTo.MaxLength = 6
        Me.qtxtRefTo.MoneyPrecision = 2
        Me.qtxtRefTo.Name = "qtxtRefTo"
        Me.qtxtRefTo.Size = New System.Drawing.Size(70, 20)
        Me.qtxtRefTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRefTo.StripTabsFromClipboardText = True
        Me.qtxtRefTo.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(283, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 20)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = " - "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtRefFrom
        '
        Me.qtxtRefFrom.AllowNegativeNumbers = False
        Me.qtxtRefFrom.AssociateLabel = Nothing
        Me.qtxtRefFrom.AssociateLabelAutoSize = False
        Me.qtxtRefFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtRefFrom.AssociateLabelPadding = 0
        Me.qtxtRefFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qtxtRefFrom.AssociateLabelText = Nothing
        Me.qtxtRefFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRefFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRefFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRefFrom.ChangeBackColorOnFocus = True
        Me.qtxtRefFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.teltanorNumeric
        Me.qtxtRefFrom.Editable = True
        Me.qtxtRefFrom.EnforceLowerCase = False
        Me.qtxtRefFrom.EnforceNormalCase = False
        Me.qtxtRefFrom.EnforceUpperCase = False
        Me.qtxtRefFrom.HasAssociateLabel = False
        Me.qtxtRefFrom.Location = New System.Drawing.Point(207, 115)
        Me.qtxtRefFrom.MaxLength = 6
        Me.qtxtRefFrom.MoneyPrecision = 2
        Me.qtxtRefFrom.Name = "qtxtRefFrom"
        Me.qtxtRefFrom.Size = New System.Drawing.Size(70, 20)
        Me.qtxtRefFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRefFrom.StripTabsFromClipboardText = True
        Me.qtxtRefFrom.TabIndex = 82
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(74, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 20)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Reference # Range:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(113, 89)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 79
        Me.lblFromDate.Text = "Date Range:"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.ChangeBackColorOnFocus = True
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.teltanorErr31Dec1899
        Me.qdatToDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.teltanorShortDateFormat
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(344, 89)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateandUpDown
        Me.qdatToDate.TabIndex = 78
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.ChangeBackColorOnFocus = True
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.teltanorErr31Dec1899
        Me.qdatFromDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.teltanorShortDateFormat
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(208, 89)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateandUpDown
        Me.qdatFromDate.TabIndex = 77
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(321, 89)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(17, 20)
        Me.lblToDate.TabIndex = 80
        Me.lblToDate.Text = " - "
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNoGrow
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(208, 36)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 73
        '
        'lblDist
        '
        Me.lblDist.BorderColor = System.Drawing.Color.Blue
        Me.lblDist.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblDist.BorderWidth = 1.3!
        Me.lblDist.Location = New System.Drawing.Point(121, 36)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblDist.Size = New System.Drawing.Size(80, 20)
        Me.lblDist.TabIndex = 76
        Me.lblDist.Text = "District :"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDist.WillDrawBorder = True
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(14, 67)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(191, 13)
        Me.lblReptName.TabIndex = 75
        Me.lblReptName.Text = "Report Title :"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorLabelLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.teltanorNone
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(208, 63)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 74
        '
        'pageDistricts
        '
        Me.pageDistricts.Controls.Add(Me.UcDistricts1)
        Me.pageDistricts.Location = New System.Drawing.Point(4, 22)
        Me.pageDistricts.Name = "pageDistricts"
        Me.pageDistricts.Padding = New System.Windows.Forms.Padding(3)
        Me.pageDistricts.Size = New System.Drawing.Size(710, 450)
        Me.pageDistricts.TabIndex = 1
        Me.pageDistricts.Text = "Districts"
        Me.pageDistricts.UseVisualStyleBackColor = True
        '
        'UcDistricts1
        '
        Me.UcDistricts1.Location = New System.Drawing.Point(6, 6)
        Me.UcDistricts1.Name = "UcDistricts1"
        Me.UcDistricts1.Size = New System.Drawing.Size(689, 438)
        Me.UcDistricts1.TabIndex = 1
        '
        'ucDCRMT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucDCRMT"
        Me.Size = New System.Drawing.Size(896, 542)
        Me.TabControl1.ResumeLayout(False)
        Me.tbSelections.ResumeLayout(False)
        Me.tbSelections.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAffect.ResumeLayout(False)
        Me.grpAffect.PerformLayout()
        Me.pageDistricts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbSelections As System.Windows.Forms.TabPage
    Friend WithEvents pageDistricts As System.Windows.Forms.TabPage
    Friend WithEvents UcDistricts1 As TalnoLio.ucDistricts
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qdatDateEnteredTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatDateEnteredFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtRefTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtRefFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents grpAffect As System.Windows.Forms.GroupBox
    Friend WithEvents radBoth As System.Windows.Forms.RadioButton
    Friend WithEvents radUnApproved As System.Windows.Forms.RadioButton
    Friend WithEvents radApproved As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radDE As System.Windows.Forms.RadioButton
    Friend WithEvents radCR As System.Windows.Forms.RadioButton
    Friend WithEvents radDate As System.Windows.Forms.RadioButton

End Class

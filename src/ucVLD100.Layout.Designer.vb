Partial Class ucVLD100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qdatPayDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtbMonth1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qtbEnd2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.qtbEnd6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.qtbEnd11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbEnd17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.qtbEnd16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbStart16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbYr16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonth16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(76, 126)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(64, 20)
        Me.lblFromDate.TabIndex = 66
        Me.lblFromDate.Text = "-- Cycle --"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(241, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "-- Cycle --"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(405, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "-- Cycle --"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(566, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "-- Cycle --"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatPayDate
        '
        Me.qdatPayDate.AssociateLabel = Nothing
        Me.qdatPayDate.AssociateLabelAutoSize = False
        Me.qdatPayDate.AssociateLabelHighlightOnFocus = False
        Me.qdatPayDate.AssociateLabelPadding = 0
        Me.qdatPayDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatPayDate.AssociateLabelText = Nothing
        Me.qdatPayDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatPayDate.ChangeBackColorOnFocus = True
        Me.qdatPayDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatPayDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdatPayDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatPayDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Custom
        Me.qdatPayDate.Editable = True
        Me.qdatPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPayDate.HasAssociateLabel = False
        Me.qdatPayDate.Location = New System.Drawing.Point(331, 53)
        Me.qdatPayDate.Name = "qdatPayDate"
        Me.qdatPayDate.ShowCheckBox = True
        Me.qdatPayDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatPayDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.datPlain
        Me.qdatPayDate.TabIndex = 0
        Me.qdatPayDate.TabStop = False
        Me.qdatPayDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(236, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 20)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Pay Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(305, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 20)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Extract for :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbMonth1
        '
        Me.qtbMonth1.AllowNegativeNumbers = False
        Me.qtbMonth1.AssociateLabel = Nothing
        Me.qtbMonth1.AssociateLabelAutoSize = False
        Me.qtbMonth1.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth1.AssociateLabelPadding = 0
        Me.qtbMonth1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth1.AssociateLabelText = Nothing
        Me.qtbMonth1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth1.ChangeBackColorOnFocus = True
        Me.qtbMonth1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth1.Editable = True
        Me.qtbMonth1.EnforceLowerCase = False
        Me.qtbMonth1.EnforceNormalCase = False
        Me.qtbMonth1.EnforceUpperCase = False
        Me.qtbMonth1.HasAssociateLabel = False
        Me.qtbMonth1.Location = New System.Drawing.Point(55, 166)
        Me.qtbMonth1.MaxLength = 2
        Me.qtbMonth1.MoneyPrecision = 2
        Me.qtbMonth1.Name = "qtbMonth1"
        Me.qtbMonth1.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth1.StripTabsFromClipboardText = True
        Me.qtbMonth1.TabIndex = 5
        '
        'qtbYr1
        '
        Me.qtbYr1.AllowNegativeNumbers = False
        Me.qtbYr1.AssociateLabel = Nothing
        Me.qtbYr1.AssociateLabelAutoSize = False
        Me.qtbYr1.AssociateLabelHighlightOnFocus = False
        Me.qtbYr1.AssociateLabelPadding = 0
        Me.qtbYr1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr1.AssociateLabelText = Nothing
        Me.qtbYr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr1.ChangeBackColorOnFocus = True
        Me.qtbYr1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr1.Editable = True
        Me.qtbYr1.EnforceLowerCase = False
        Me.qtbYr1.EnforceNormalCase = False
        Me.qtbYr1.EnforceUpperCase = False
        Me.qtbYr1.HasAssociateLabel = False
        Me.qtbYr1.Location = New System.Drawing.Point(87, 166)
        Me.qtbYr1.MaxLength = 2
        Me.qtbYr1.MoneyPrecision = 2
        Me.qtbYr1.Name = "qtbYr1"
        Me.qtbYr1.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr1.StripTabsFromClipboardText = True
        Me.qtbYr1.TabIndex = 6
        '
        'qtbStart1
        '
        Me.qtbStart1.AllowNegativeNumbers = False
        Me.qtbStart1.AssociateLabel = Nothing
        Me.qtbStart1.AssociateLabelAutoSize = False
        Me.qtbStart1.AssociateLabelHighlightOnFocus = False
        Me.qtbStart1.AssociateLabelPadding = 0
        Me.qtbStart1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart1.AssociateLabelText = Nothing
        Me.qtbStart1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart1.ChangeBackColorOnFocus = True
        Me.qtbStart1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart1.Editable = True
        Me.qtbStart1.EnforceLowerCase = False
        Me.qtbStart1.EnforceNormalCase = False
        Me.qtbStart1.EnforceUpperCase = False
        Me.qtbStart1.HasAssociateLabel = False
        Me.qtbStart1.Location = New System.Drawing.Point(119, 166)
        Me.qtbStart1.MaxLength = 2
        Me.qtbStart1.MoneyPrecision = 2
        Me.qtbStart1.Name = "qtbStart1"
        Me.qtbStart1.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart1.StripTabsFromClipboardText = True
        Me.qtbStart1.TabIndex = 7
        '
        'qtbEnd1
        '
        Me.qtbEnd1.AllowNegativeNumbers = False
        Me.qtbEnd1.AssociateLabel = Nothing
        Me.qtbEnd1.AssociateLabelAutoSize = False
        Me.qtbEnd1.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd1.AssociateLabelPadding = 0
        Me.qtbEnd1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd1.AssociateLabelText = Nothing
        Me.qtbEnd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd1.ChangeBackColorOnFocus = True
        Me.qtbEnd1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd1.Editable = True
        Me.qtbEnd1.EnforceLowerCase = False
        Me.qtbEnd1.EnforceNormalCase = False
        Me.qtbEnd1.EnforceUpperCase = False
        Me.qtbEnd1.HasAssociateLabel = False
        Me.qtbEnd1.Location = New System.Drawing.Point(151, 166)
        Me.qtbEnd1.MaxLength = 2
        Me.qtbEnd1.MoneyPrecision = 2
        Me.qtbEnd1.Name = "qtbEnd1"
        Me.qtbEnd1.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd1.StripTabsFromClipboardText = True
        Me.qtbEnd1.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(55, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "MO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(84, 143)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 20)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "YR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(113, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Start"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(145, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "End"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtbEnd2
        '
        Me.qtbEnd2.AllowNegativeNumbers = False
        Me.qtbEnd2.AssociateLabel = Nothing
        Me.qtbEnd2.AssociateLabelAutoSize = False
        Me.qtbEnd2.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd2.AssociateLabelPadding = 0
        Me.qtbEnd2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd2.AssociateLabelText = Nothing
        Me.qtbEnd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd2.ChangeBackColorOnFocus = True
        Me.qtbEnd2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd2.Editable = True
        Me.qtbEnd2.EnforceLowerCase = False
        Me.qtbEnd2.EnforceNormalCase = False
        Me.qtbEnd2.EnforceUpperCase = False
        Me.qtbEnd2.HasAssociateLabel = False
        Me.qtbEnd2.Location = New System.Drawing.Point(151, 192)
        Me.qtbEnd2.MaxLength = 2
        Me.qtbEnd2.MoneyPrecision = 2
        Me.qtbEnd2.Name = "qtbEnd2"
        Me.qtbEnd2.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd2.StripTabsFromClipboardText = True
        Me.qtbEnd2.TabIndex = 12
        '
        'qtbStart2
        '
        Me.qtbStart2.AllowNegativeNumbers = False
        Me.qtbStart2.AssociateLabel = Nothing
        Me.qtbStart2.AssociateLabelAutoSize = False
        Me.qtbStart2.AssociateLabelHighlightOnFocus = False
        Me.qtbStart2.AssociateLabelPadding = 0
        Me.qtbStart2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart2.AssociateLabelText = Nothing
        Me.qtbStart2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart2.ChangeBackColorOnFocus = True
        Me.qtbStart2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart2.Editable = True
        Me.qtbStart2.EnforceLowerCase = False
        Me.qtbStart2.EnforceNormalCase = False
        Me.qtbStart2.EnforceUpperCase = False
        Me.qtbStart2.HasAssociateLabel = False
        Me.qtbStart2.Location = New System.Drawing.Point(119, 192)
        Me.qtbStart2.MaxLength = 2
        Me.qtbStart2.MoneyPrecision = 2
        Me.qtbStart2.Name = "qtbStart2"
        Me.qtbStart2.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart2.StripTabsFromClipboardText = True
        Me.qtbStart2.TabIndex = 11
        '
        'qtbYr2
        '
        Me.qtbYr2.AllowNegativeNumbers = False
        Me.qtbYr2.AssociateLabel = Nothing
        Me.qtbYr2.AssociateLabelAutoSize = False
        Me.qtbYr2.AssociateLabelHighlightOnFocus = False
        Me.qtbYr2.AssociateLabelPadding = 0
        Me.qtbYr2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr2.AssociateLabelText = Nothing
        Me.qtbYr2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr2.ChangeBackColorOnFocus = True
        Me.qtbYr2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr2.Editable = True
        Me.qtbYr2.EnforceLowerCase = False
        Me.qtbYr2.EnforceNormalCase = False
        Me.qtbYr2.EnforceUpperCase = False
        Me.qtbYr2.HasAssociateLabel = False
        Me.qtbYr2.Location = New System.Drawing.Point(87, 192)
        Me.qtbYr2.MaxLength = 2
        Me.qtbYr2.MoneyPrecision = 2
        Me.qtbYr2.Name = "qtbYr2"
        Me.qtbYr2.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr2.StripTabsFromClipboardText = True
        Me.qtbYr2.TabIndex = 10
        '
        'qtbMonth2
        '
        Me.qtbMonth2.AllowNegativeNumbers = False
        Me.qtbMonth2.AssociateLabel = Nothing
        Me.qtbMonth2.AssociateLabelAutoSize = False
        Me.qtbMonth2.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth2.AssociateLabelPadding = 0
        Me.qtbMonth2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth2.AssociateLabelText = Nothing
        Me.qtbMonth2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth2.ChangeBackColorOnFocus = True
        Me.qtbMonth2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth2.Editable = True
        Me.qtbMonth2.EnforceLowerCase = False
        Me.qtbMonth2.EnforceNormalCase = False
        Me.qtbMonth2.EnforceUpperCase = False
        Me.qtbMonth2.HasAssociateLabel = False
        Me.qtbMonth2.Location = New System.Drawing.Point(55, 192)
        Me.qtbMonth2.MaxLength = 2
        Me.qtbMonth2.MoneyPrecision = 2
        Me.qtbMonth2.Name = "qtbMonth2"
        Me.qtbMonth2.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth2.StripTabsFromClipboardText = True
        Me.qtbMonth2.TabIndex = 9
        '
        'qtbEnd3
        '
        Me.qtbEnd3.AllowNegativeNumbers = False
        Me.qtbEnd3.AssociateLabel = Nothing
        Me.qtbEnd3.AssociateLabelAutoSize = False
        Me.qtbEnd3.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd3.AssociateLabelPadding = 0
        Me.qtbEnd3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd3.AssociateLabelText = Nothing
        Me.qtbEnd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd3.ChangeBackColorOnFocus = True
        Me.qtbEnd3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd3.Editable = True
        Me.qtbEnd3.EnforceLowerCase = False
        Me.qtbEnd3.EnforceNormalCase = False
        Me.qtbEnd3.EnforceUpperCase = False
        Me.qtbEnd3.HasAssociateLabel = False
        Me.qtbEnd3.Location = New System.Drawing.Point(151, 218)
        Me.qtbEnd3.MaxLength = 2
        Me.qtbEnd3.MoneyPrecision = 2
        Me.qtbEnd3.Name = "qtbEnd3"
        Me.qtbEnd3.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd3.StripTabsFromClipboardText = True
        Me.qtbEnd3.TabIndex = 16
        '
        'qtbStart3
        '
        Me.qtbStart3.AllowNegativeNumbers = False
        Me.qtbStart3.AssociateLabel = Nothing
        Me.qtbStart3.AssociateLabelAutoSize = False
        Me.qtbStart3.AssociateLabelHighlightOnFocus = False
        Me.qtbStart3.AssociateLabelPadding = 0
        Me.qtbStart3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart3.AssociateLabelText = Nothing
        Me.qtbStart3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart3.ChangeBackColorOnFocus = True
        Me.qtbStart3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart3.Editable = True
        Me.qtbStart3.EnforceLowerCase = False
        Me.qtbStart3.EnforceNormalCase = False
        Me.qtbStart3.EnforceUpperCase = False
        Me.qtbStart3.HasAssociateLabel = False
        Me.qtbStart3.Location = New System.Drawing.Point(119, 218)
        Me.qtbStart3.MaxLength = 2
        Me.qtbStart3.MoneyPrecision = 2
        Me.qtbStart3.Name = "qtbStart3"
        Me.qtbStart3.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart3.StripTabsFromClipboardText = True
        Me.qtbStart3.TabIndex = 15
        '
        'qtbYr3
        '
        Me.qtbYr3.AllowNegativeNumbers = False
        Me.qtbYr3.AssociateLabel = Nothing
        Me.qtbYr3.AssociateLabelAutoSize = False
        Me.qtbYr3.AssociateLabelHighlightOnFocus = False
        Me.qtbYr3.AssociateLabelPadding = 0
        Me.qtbYr3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr3.AssociateLabelText = Nothing
        Me.qtbYr3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr3.ChangeBackColorOnFocus = True
        Me.qtbYr3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr3.Editable = True
        Me.qtbYr3.EnforceLowerCase = False
        Me.qtbYr3.EnforceNormalCase = False
        Me.qtbYr3.EnforceUpperCase = False
        Me.qtbYr3.HasAssociateLabel = False
        Me.qtbYr3.Location = New System.Drawing.Point(87, 218)
        Me.qtbYr3.MaxLength = 2
        Me.qtbYr3.MoneyPrecision = 2
        Me.qtbYr3.Name = "qtbYr3"
        Me.qtbYr3.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr3.StripTabsFromClipboardText = True
        Me.qtbYr3.TabIndex = 14
        '
        'qtbMonth3
        '
        Me.qtbMonth3.AllowNegativeNumbers = False
        Me.qtbMonth3.AssociateLabel = Nothing
        Me.qtbMonth3.AssociateLabelAutoSize = False
        Me.qtbMonth3.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth3.AssociateLabelPadding = 0
        Me.qtbMonth3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth3.AssociateLabelText = Nothing
        Me.qtbMonth3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth3.ChangeBackColorOnFocus = True
        Me.qtbMonth3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth3.Editable = True
        Me.qtbMonth3.EnforceLowerCase = False
        Me.qtbMonth3.EnforceNormalCase = False
        Me.qtbMonth3.EnforceUpperCase = False
        Me.qtbMonth3.HasAssociateLabel = False
        Me.qtbMonth3.Location = New System.Drawing.Point(55, 218)
        Me.qtbMonth3.MaxLength = 2
        Me.qtbMonth3.MoneyPrecision = 2
        Me.qtbMonth3.Name = "qtbMonth3"
        Me.qtbMonth3.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth3.StripTabsFromClipboardText = True
        Me.qtbMonth3.TabIndex = 13
        '
        'qtbEnd4
        '
        Me.qtbEnd4.AllowNegativeNumbers = False
        Me.qtbEnd4.AssociateLabel = Nothing
        Me.qtbEnd4.AssociateLabelAutoSize = False
        Me.qtbEnd4.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd4.AssociateLabelPadding = 0
        Me.qtbEnd4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd4.AssociateLabelText = Nothing
        Me.qtbEnd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd4.ChangeBackColorOnFocus = True
        Me.qtbEnd4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd4.Editable = True
        Me.qtbEnd4.EnforceLowerCase = False
        Me.qtbEnd4.EnforceNormalCase = False
        Me.qtbEnd4.EnforceUpperCase = False
        Me.qtbEnd4.HasAssociateLabel = False
        Me.qtbEnd4.Location = New System.Drawing.Point(151, 244)
        Me.qtbEnd4.MaxLength = 2
        Me.qtbEnd4.MoneyPrecision = 2
        Me.qtbEnd4.Name = "qtbEnd4"
        Me.qtbEnd4.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd4.StripTabsFromClipboardText = True
        Me.qtbEnd4.TabIndex = 20
        '
        'qtbStart4
        '
        Me.qtbStart4.AllowNegativeNumbers = False
        Me.qtbStart4.AssociateLabel = Nothing
        Me.qtbStart4.AssociateLabelAutoSize = False
        Me.qtbStart4.AssociateLabelHighlightOnFocus = False
        Me.qtbStart4.AssociateLabelPadding = 0
        Me.qtbStart4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart4.AssociateLabelText = Nothing
        Me.qtbStart4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart4.ChangeBackColorOnFocus = True
        Me.qtbStart4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart4.Editable = True
        Me.qtbStart4.EnforceLowerCase = False
        Me.qtbStart4.EnforceNormalCase = False
        Me.qtbStart4.EnforceUpperCase = False
        Me.qtbStart4.HasAssociateLabel = False
        Me.qtbStart4.Location = New System.Drawing.Point(119, 244)
        Me.qtbStart4.MaxLength = 2
        Me.qtbStart4.MoneyPrecision = 2
        Me.qtbStart4.Name = "qtbStart4"
        Me.qtbStart4.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart4.StripTabsFromClipboardText = True
        Me.qtbStart4.TabIndex = 19
        '
        'qtbYr4
        '
        Me.qtbYr4.AllowNegativeNumbers = False
        Me.qtbYr4.AssociateLabel = Nothing
        Me.qtbYr4.AssociateLabelAutoSize = False
        Me.qtbYr4.AssociateLabelHighlightOnFocus = False
        Me.qtbYr4.AssociateLabelPadding = 0
        Me.qtbYr4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr4.AssociateLabelText = Nothing
        Me.qtbYr4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr4.ChangeBackColorOnFocus = True
        Me.qtbYr4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr4.Editable = True
        Me.qtbYr4.EnforceLowerCase = False
        Me.qtbYr4.EnforceNormalCase = False
        Me.qtbYr4.EnforceUpperCase = False
        Me.qtbYr4.HasAssociateLabel = False
        Me.qtbYr4.Location = New System.Drawing.Point(87, 244)
        Me.qtbYr4.MaxLength = 2
        Me.qtbYr4.MoneyPrecision = 2
        Me.qtbYr4.Name = "qtbYr4"
        Me.qtbYr4.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr4.StripTabsFromClipboardText = True
        Me.qtbYr4.TabIndex = 18
        '
        'qtbMonth4
        '
        Me.qtbMonth4.AllowNegativeNumbers = False
        Me.qtbMonth4.AssociateLabel = Nothing
        Me.qtbMonth4.AssociateLabelAutoSize = False
        Me.qtbMonth4.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth4.AssociateLabelPadding = 0
        Me.qtbMonth4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth4.AssociateLabelText = Nothing
        Me.qtbMonth4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth4.ChangeBackColorOnFocus = True
        Me.qtbMonth4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth4.Editable = True
        Me.qtbMonth4.EnforceLowerCase = False
        Me.qtbMonth4.EnforceNormalCase = False
        Me.qtbMonth4.EnforceUpperCase = False
        Me.qtbMonth4.HasAssociateLabel = False
        Me.qtbMonth4.Location = New System.Drawing.Point(55, 244)
        Me.qtbMonth4.MaxLength = 2
        Me.qtbMonth4.MoneyPrecision = 2
        Me.qtbMonth4.Name = "qtbMonth4"
        Me.qtbMonth4.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth4.StripTabsFromClipboardText = True
        Me.qtbMonth4.TabIndex = 17
        '
        'qtbEnd5
        '
        Me.qtbEnd5.AllowNegativeNumbers = False
        Me.qtbEnd5.AssociateLabel = Nothing
        Me.qtbEnd5.AssociateLabelAutoSize = False
        Me.qtbEnd5.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd5.AssociateLabelPadding = 0
        Me.qtbEnd5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd5.AssociateLabelText = Nothing
        Me.qtbEnd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd5.ChangeBackColorOnFocus = True
        Me.qtbEnd5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd5.Editable = True
        Me.qtbEnd5.EnforceLowerCase = False
        Me.qtbEnd5.EnforceNormalCase = False
        Me.qtbEnd5.EnforceUpperCase = False
        Me.qtbEnd5.HasAssociateLabel = False
        Me.qtbEnd5.Location = New System.Drawing.Point(151, 270)
        Me.qtbEnd5.MaxLength = 2
        Me.qtbEnd5.MoneyPrecision = 2
        Me.qtbEnd5.Name = "qtbEnd5"
        Me.qtbEnd5.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd5.StripTabsFromClipboardText = True
        Me.qtbEnd5.TabIndex = 24
        '
        'qtbStart5
        '
        Me.qtbStart5.AllowNegativeNumbers = False
        Me.qtbStart5.AssociateLabel = Nothing
        Me.qtbStart5.AssociateLabelAutoSize = False
        Me.qtbStart5.AssociateLabelHighlightOnFocus = False
        Me.qtbStart5.AssociateLabelPadding = 0
        Me.qtbStart5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart5.AssociateLabelText = Nothing
        Me.qtbStart5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart5.ChangeBackColorOnFocus = True
        Me.qtbStart5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart5.Editable = True
        Me.qtbStart5.EnforceLowerCase = False
        Me.qtbStart5.EnforceNormalCase = False
        Me.qtbStart5.EnforceUpperCase = False
        Me.qtbStart5.HasAssociateLabel = False
        Me.qtbStart5.Location = New System.Drawing.Point(119, 270)
        Me.qtbStart5.MaxLength = 2
        Me.qtbStart5.MoneyPrecision = 2
        Me.qtbStart5.Name = "qtbStart5"
        Me.qtbStart5.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart5.StripTabsFromClipboardText = True
        Me.qtbStart5.TabIndex = 23
        '
        'qtbYr5
        '
        Me.qtbYr5.AllowNegativeNumbers = False
        Me.qtbYr5.AssociateLabel = Nothing
        Me.qtbYr5.AssociateLabelAutoSize = False
        Me.qtbYr5.AssociateLabelHighlightOnFocus = False
        Me.qtbYr5.AssociateLabelPadding = 0
        Me.qtbYr5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr5.AssociateLabelText = Nothing
        Me.qtbYr5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr5.ChangeBackColorOnFocus = True
        Me.qtbYr5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr5.Editable = True
        Me.qtbYr5.EnforceLowerCase = False
        Me.qtbYr5.EnforceNormalCase = False
        Me.qtbYr5.EnforceUpperCase = False
        Me.qtbYr5.HasAssociateLabel = False
        Me.qtbYr5.Location = New System.Drawing.Point(87, 270)
        Me.qtbYr5.MaxLength = 2
        Me.qtbYr5.MoneyPrecision = 2
        Me.qtbYr5.Name = "qtbYr5"
        Me.qtbYr5.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr5.StripTabsFromClipboardText = True
        Me.qtbYr5.TabIndex = 22
        '
        'qtbMonth5
        '
        Me.qtbMonth5.AllowNegativeNumbers = False
        Me.qtbMonth5.AssociateLabel = Nothing
        Me.qtbMonth5.AssociateLabelAutoSize = False
        Me.qtbMonth5.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth5.AssociateLabelPadding = 0
        Me.qtbMonth5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth5.AssociateLabelText = Nothing
        Me.qtbMonth5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth5.ChangeBackColorOnFocus = True
        Me.qtbMonth5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth5.Editable = True
        Me.qtbMonth5.EnforceLowerCase = False
        Me.qtbMonth5.EnforceNormalCase = False
        Me.qtbMonth5.EnforceUpperCase = False
        Me.qtbMonth5.HasAssociateLabel = False
        Me.qtbMonth5.Location = New System.Drawing.Point(55, 270)
        Me.qtbMonth5.MaxLength = 2
        Me.qtbMonth5.MoneyPrecision = 2
        Me.qtbMonth5.Name = "qtbMonth5"
        Me.qtbMonth5.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth5.StripTabsFromClipboardText = True
        Me.qtbMonth5.TabIndex = 21
        '
        'qtbEnd10
        '
        Me.qtbEnd10.AllowNegativeNumbers = False
        Me.qtbEnd10.AssociateLabel = Nothing
        Me.qtbEnd10.AssociateLabelAutoSize = False
        Me.qtbEnd10.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd10.AssociateLabelPadding = 0
        Me.qtbEnd10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd10.AssociateLabelText = Nothing
        Me.qtbEnd10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd10.ChangeBackColorOnFocus = True
        Me.qtbEnd10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd10.Editable = True
        Me.qtbEnd10.EnforceLowerCase = False
        Me.qtbEnd10.EnforceNormalCase = False
        Me.qtbEnd10.EnforceUpperCase = False
        Me.qtbEnd10.HasAssociateLabel = False
        Me.qtbEnd10.Location = New System.Drawing.Point(315, 270)
        Me.qtbEnd10.MaxLength = 2
        Me.qtbEnd10.MoneyPrecision = 2
        Me.qtbEnd10.Name = "qtbEnd10"
        Me.qtbEnd10.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd10.StripTabsFromClipboardText = True
        Me.qtbEnd10.TabIndex = 48
        '
        'qtbStart10
        '
        Me.qtbStart10.AllowNegativeNumbers = False
        Me.qtbStart10.AssociateLabel = Nothing
        Me.qtbStart10.AssociateLabelAutoSize = False
        Me.qtbStart10.AssociateLabelHighlightOnFocus = False
        Me.qtbStart10.AssociateLabelPadding = 0
        Me.qtbStart10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart10.AssociateLabelText = Nothing
        Me.qtbStart10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart10.ChangeBackColorOnFocus = True
        Me.qtbStart10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart10.Editable = True
        Me.qtbStart10.EnforceLowerCase = False
        Me.qtbStart10.EnforceNormalCase = False
        Me.qtbStart10.EnforceUpperCase = False
        Me.qtbStart10.HasAssociateLabel = False
        Me.qtbStart10.Location = New System.Drawing.Point(283, 270)
        Me.qtbStart10.MaxLength = 2
        Me.qtbStart10.MoneyPrecision = 2
        Me.qtbStart10.Name = "qtbStart10"
        Me.qtbStart10.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart10.StripTabsFromClipboardText = True
        Me.qtbStart10.TabIndex = 47
        '
        'qtbYr10
        '
        Me.qtbYr10.AllowNegativeNumbers = False
        Me.qtbYr10.AssociateLabel = Nothing
        Me.qtbYr10.AssociateLabelAutoSize = False
        Me.qtbYr10.AssociateLabelHighlightOnFocus = False
        Me.qtbYr10.AssociateLabelPadding = 0
        Me.qtbYr10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr10.AssociateLabelText = Nothing
        Me.qtbYr10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr10.ChangeBackColorOnFocus = True
        Me.qtbYr10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr10.Editable = True
        Me.qtbYr10.EnforceLowerCase = False
        Me.qtbYr10.EnforceNormalCase = False
        Me.qtbYr10.EnforceUpperCase = False
        Me.qtbYr10.HasAssociateLabel = False
        Me.qtbYr10.Location = New System.Drawing.Point(251, 270)
        Me.qtbYr10.MaxLength = 2
        Me.qtbYr10.MoneyPrecision = 2
        Me.qtbYr10.Name = "qtbYr10"
        Me.qtbYr10.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr10.StripTabsFromClipboardText = True
        Me.qtbYr10.TabIndex = 46
        '
        'qtbMonth10
        '
        Me.qtbMonth10.AllowNegativeNumbers = False
        Me.qtbMonth10.AssociateLabel = Nothing
        Me.qtbMonth10.AssociateLabelAutoSize = False
        Me.qtbMonth10.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth10.AssociateLabelPadding = 0
        Me.qtbMonth10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth10.AssociateLabelText = Nothing
        Me.qtbMonth10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth10.ChangeBackColorOnFocus = True
        Me.qtbMonth10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth10.Editable = True
        Me.qtbMonth10.EnforceLowerCase = False
        Me.qtbMonth10.EnforceNormalCase = False
        Me.qtbMonth10.EnforceUpperCase = False
        Me.qtbMonth10.HasAssociateLabel = False
        Me.qtbMonth10.Location = New System.Drawing.Point(219, 270)
        Me.qtbMonth10.MaxLength = 2
        Me.qtbMonth10.MoneyPrecision = 2
        Me.qtbMonth10.Name = "qtbMonth10"
        Me.qtbMonth10.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth10.StripTabsFromClipboardText = True
        Me.qtbMonth10.TabIndex = 45
        '
        'qtbEnd9
        '
        Me.qtbEnd9.AllowNegativeNumbers = False
        Me.qtbEnd9.AssociateLabel = Nothing
        Me.qtbEnd9.AssociateLabelAutoSize = False
        Me.qtbEnd9.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd9.AssociateLabelPadding = 0
        Me.qtbEnd9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd9.AssociateLabelText = Nothing
        Me.qtbEnd9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd9.ChangeBackColorOnFocus = True
        Me.qtbEnd9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd9.Editable = True
        Me.qtbEnd9.EnforceLowerCase = False
        Me.qtbEnd9.EnforceNormalCase = False
        Me.qtbEnd9.EnforceUpperCase = False
        Me.qtbEnd9.HasAssociateLabel = False
        Me.qtbEnd9.Location = New System.Drawing.Point(315, 244)
        Me.qtbEnd9.MaxLength = 2
        Me.qtbEnd9.MoneyPrecision = 2
        Me.qtbEnd9.Name = "qtbEnd9"
        Me.qtbEnd9.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd9.StripTabsFromClipboardText = True
        Me.qtbEnd9.TabIndex = 44
        '
        'qtbStart9
        '
        Me.qtbStart9.AllowNegativeNumbers = False
        Me.qtbStart9.AssociateLabel = Nothing
        Me.qtbStart9.AssociateLabelAutoSize = False
        Me.qtbStart9.AssociateLabelHighlightOnFocus = False
        Me.qtbStart9.AssociateLabelPadding = 0
        Me.qtbStart9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart9.AssociateLabelText = Nothing
        Me.qtbStart9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart9.ChangeBackColorOnFocus = True
        Me.qtbStart9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart9.Editable = True
        Me.qtbStart9.EnforceLowerCase = False
        Me.qtbStart9.EnforceNormalCase = False
        Me.qtbStart9.EnforceUpperCase = False
        Me.qtbStart9.HasAssociateLabel = False
        Me.qtbStart9.Location = New System.Drawing.Point(283, 244)
        Me.qtbStart9.MaxLength = 2
        Me.qtbStart9.MoneyPrecision = 2
        Me.qtbStart9.Name = "qtbStart9"
        Me.qtbStart9.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart9.StripTabsFromClipboardText = True
        Me.qtbStart9.TabIndex = 43
        '
        'qtbYr9
        '
        Me.qtbYr9.AllowNegativeNumbers = False
        Me.qtbYr9.AssociateLabel = Nothing
        Me.qtbYr9.AssociateLabelAutoSize = False
        Me.qtbYr9.AssociateLabelHighlightOnFocus = False
        Me.qtbYr9.AssociateLabelPadding = 0
        Me.qtbYr9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr9.AssociateLabelText = Nothing
        Me.qtbYr9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr9.ChangeBackColorOnFocus = True
        Me.qtbYr9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr9.Editable = True
        Me.qtbYr9.EnforceLowerCase = False
        Me.qtbYr9.EnforceNormalCase = False
        Me.qtbYr9.EnforceUpperCase = False
        Me.qtbYr9.HasAssociateLabel = False
        Me.qtbYr9.Location = New System.Drawing.Point(251, 244)
        Me.qtbYr9.MaxLength = 2
        Me.qtbYr9.MoneyPrecision = 2
        Me.qtbYr9.Name = "qtbYr9"
        Me.qtbYr9.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr9.StripTabsFromClipboardText = True
        Me.qtbYr9.TabIndex = 42
        '
        'qtbMonth9
        '
        Me.qtbMonth9.AllowNegativeNumbers = False
        Me.qtbMonth9.AssociateLabel = Nothing
        Me.qtbMonth9.AssociateLabelAutoSize = False
        Me.qtbMonth9.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth9.AssociateLabelPadding = 0
        Me.qtbMonth9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth9.AssociateLabelText = Nothing
        Me.qtbMonth9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth9.ChangeBackColorOnFocus = True
        Me.qtbMonth9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth9.Editable = True
        Me.qtbMonth9.EnforceLowerCase = False
        Me.qtbMonth9.EnforceNormalCase = False
        Me.qtbMonth9.EnforceUpperCase = False
        Me.qtbMonth9.HasAssociateLabel = False
        Me.qtbMonth9.Location = New System.Drawing.Point(219, 244)
        Me.qtbMonth9.MaxLength = 2
        Me.qtbMonth9.MoneyPrecision = 2
        Me.qtbMonth9.Name = "qtbMonth9"
        Me.qtbMonth9.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth9.StripTabsFromClipboardText = True
        Me.qtbMonth9.TabIndex = 41
        '
        'qtbEnd8
        '
        Me.qtbEnd8.AllowNegativeNumbers = False
        Me.qtbEnd8.AssociateLabel = Nothing
        Me.qtbEnd8.AssociateLabelAutoSize = False
        Me.qtbEnd8.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd8.AssociateLabelPadding = 0
        Me.qtbEnd8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd8.AssociateLabelText = Nothing
        Me.qtbEnd8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd8.ChangeBackColorOnFocus = True
        Me.qtbEnd8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd8.Editable = True
        Me.qtbEnd8.EnforceLowerCase = False
        Me.qtbEnd8.EnforceNormalCase = False
        Me.qtbEnd8.EnforceUpperCase = False
        Me.qtbEnd8.HasAssociateLabel = False
        Me.qtbEnd8.Location = New System.Drawing.Point(315, 218)
        Me.qtbEnd8.MaxLength = 2
        Me.qtbEnd8.MoneyPrecision = 2
        Me.qtbEnd8.Name = "qtbEnd8"
        Me.qtbEnd8.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd8.StripTabsFromClipboardText = True
        Me.qtbEnd8.TabIndex = 40
        '
        'qtbStart8
        '
        Me.qtbStart8.AllowNegativeNumbers = False
        Me.qtbStart8.AssociateLabel = Nothing
        Me.qtbStart8.AssociateLabelAutoSize = False
        Me.qtbStart8.AssociateLabelHighlightOnFocus = False
        Me.qtbStart8.AssociateLabelPadding = 0
        Me.qtbStart8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart8.AssociateLabelText = Nothing
        Me.qtbStart8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart8.ChangeBackColorOnFocus = True
        Me.qtbStart8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart8.Editable = True
        Me.qtbStart8.EnforceLowerCase = False
        Me.qtbStart8.EnforceNormalCase = False
        Me.qtbStart8.EnforceUpperCase = False
        Me.qtbStart8.HasAssociateLabel = False
        Me.qtbStart8.Location = New System.Drawing.Point(283, 218)
        Me.qtbStart8.MaxLength = 2
        Me.qtbStart8.MoneyPrecision = 2
        Me.qtbStart8.Name = "qtbStart8"
        Me.qtbStart8.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart8.StripTabsFromClipboardText = True
        Me.qtbStart8.TabIndex = 39
        '
        'qtbYr8
        '
        Me.qtbYr8.AllowNegativeNumbers = False
        Me.qtbYr8.AssociateLabel = Nothing
        Me.qtbYr8.AssociateLabelAutoSize = False
        Me.qtbYr8.AssociateLabelHighlightOnFocus = False
        Me.qtbYr8.AssociateLabelPadding = 0
        Me.qtbYr8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr8.AssociateLabelText = Nothing
        Me.qtbYr8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr8.ChangeBackColorOnFocus = True
        Me.qtbYr8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr8.Editable = True
        Me.qtbYr8.EnforceLowerCase = False
        Me.qtbYr8.EnforceNormalCase = False
        Me.qtbYr8.EnforceUpperCase = False
        Me.qtbYr8.HasAssociateLabel = False
        Me.qtbYr8.Location = New System.Drawing.Point(251, 218)
        Me.qtbYr8.MaxLength = 2
        Me.qtbYr8.MoneyPrecision = 2
        Me.qtbYr8.Name = "qtbYr8"
        Me.qtbYr8.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr8.StripTabsFromClipboardText = True
        Me.qtbYr8.TabIndex = 38
        '
        'qtbMonth8
        '
        Me.qtbMonth8.AllowNegativeNumbers = False
        Me.qtbMonth8.AssociateLabel = Nothing
        Me.qtbMonth8.AssociateLabelAutoSize = False
        Me.qtbMonth8.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth8.AssociateLabelPadding = 0
        Me.qtbMonth8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth8.AssociateLabelText = Nothing
        Me.qtbMonth8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth8.ChangeBackColorOnFocus = True
        Me.qtbMonth8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth8.Editable = True
        Me.qtbMonth8.EnforceLowerCase = False
        Me.qtbMonth8.EnforceNormalCase = False
        Me.qtbMonth8.EnforceUpperCase = False
        Me.qtbMonth8.HasAssociateLabel = False
        Me.qtbMonth8.Location = New System.Drawing.Point(219, 218)
        Me.qtbMonth8.MaxLength = 2
        Me.qtbMonth8.MoneyPrecision = 2
        Me.qtbMonth8.Name = "qtbMonth8"
        Me.qtbMonth8.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth8.StripTabsFromClipboardText = True
        Me.qtbMonth8.TabIndex = 37
        '
        'qtbEnd7
        '
        Me.qtbEnd7.AllowNegativeNumbers = False
        Me.qtbEnd7.AssociateLabel = Nothing
        Me.qtbEnd7.AssociateLabelAutoSize = False
        Me.qtbEnd7.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd7.AssociateLabelPadding = 0
        Me.qtbEnd7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd7.AssociateLabelText = Nothing
        Me.qtbEnd7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd7.ChangeBackColorOnFocus = True
        Me.qtbEnd7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd7.Editable = True
        Me.qtbEnd7.EnforceLowerCase = False
        Me.qtbEnd7.EnforceNormalCase = False
        Me.qtbEnd7.EnforceUpperCase = False
        Me.qtbEnd7.HasAssociateLabel = False
        Me.qtbEnd7.Location = New System.Drawing.Point(315, 192)
        Me.qtbEnd7.MaxLength = 2
        Me.qtbEnd7.MoneyPrecision = 2
        Me.qtbEnd7.Name = "qtbEnd7"
        Me.qtbEnd7.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd7.StripTabsFromClipboardText = True
        Me.qtbEnd7.TabIndex = 36
        '
        'qtbStart7
        '
        Me.qtbStart7.AllowNegativeNumbers = False
        Me.qtbStart7.AssociateLabel = Nothing
        Me.qtbStart7.AssociateLabelAutoSize = False
        Me.qtbStart7.AssociateLabelHighlightOnFocus = False
        Me.qtbStart7.AssociateLabelPadding = 0
        Me.qtbStart7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart7.AssociateLabelText = Nothing
        Me.qtbStart7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart7.ChangeBackColorOnFocus = True
        Me.qtbStart7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart7.Editable = True
        Me.qtbStart7.EnforceLowerCase = False
        Me.qtbStart7.EnforceNormalCase = False
        Me.qtbStart7.EnforceUpperCase = False
        Me.qtbStart7.HasAssociateLabel = False
        Me.qtbStart7.Location = New System.Drawing.Point(283, 192)
        Me.qtbStart7.MaxLength = 2
        Me.qtbStart7.MoneyPrecision = 2
        Me.qtbStart7.Name = "qtbStart7"
        Me.qtbStart7.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart7.StripTabsFromClipboardText = True
        Me.qtbStart7.TabIndex = 35
        '
        'qtbYr7
        '
        Me.qtbYr7.AllowNegativeNumbers = False
        Me.qtbYr7.AssociateLabel = Nothing
        Me.qtbYr7.AssociateLabelAutoSize = False
        Me.qtbYr7.AssociateLabelHighlightOnFocus = False
        Me.qtbYr7.AssociateLabelPadding = 0
        Me.qtbYr7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr7.AssociateLabelText = Nothing
        Me.qtbYr7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr7.ChangeBackColorOnFocus = True
        Me.qtbYr7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr7.Editable = True
        Me.qtbYr7.EnforceLowerCase = False
        Me.qtbYr7.EnforceNormalCase = False
        Me.qtbYr7.EnforceUpperCase = False
        Me.qtbYr7.HasAssociateLabel = False
        Me.qtbYr7.Location = New System.Drawing.Point(251, 192)
        Me.qtbYr7.MaxLength = 2
        Me.qtbYr7.MoneyPrecision = 2
        Me.qtbYr7.Name = "qtbYr7"
        Me.qtbYr7.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr7.StripTabsFromClipboardText = True
        Me.qtbYr7.TabIndex = 34
        '
        'qtbMonth7
        '
        Me.qtbMonth7.AllowNegativeNumbers = False
        Me.qtbMonth7.AssociateLabel = Nothing
        Me.qtbMonth7.AssociateLabelAutoSize = False
        Me.qtbMonth7.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth7.AssociateLabelPadding = 0
        Me.qtbMonth7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth7.AssociateLabelText = Nothing
        Me.qtbMonth7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth7.ChangeBackColorOnFocus = True
        Me.qtbMonth7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth7.Editable = True
        Me.qtbMonth7.EnforceLowerCase = False
        Me.qtbMonth7.EnforceNormalCase = False
        Me.qtbMonth7.EnforceUpperCase = False
        Me.qtbMonth7.HasAssociateLabel = False
        Me.qtbMonth7.Location = New System.Drawing.Point(219, 192)
        Me.qtbMonth7.MaxLength = 2
        Me.qtbMonth7.MoneyPrecision = 2
        Me.qtbMonth7.Name = "qtbMonth7"
        Me.qtbMonth7.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth7.StripTabsFromClipboardText = True
        Me.qtbMonth7.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(309, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 20)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "End"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(277, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 20)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Start"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(248, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 20)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "YR"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(219, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 20)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "MO"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtbEnd6
        '
        Me.qtbEnd6.AllowNegativeNumbers = False
        Me.qtbEnd6.AssociateLabel = Nothing
        Me.qtbEnd6.AssociateLabelAutoSize = False
        Me.qtbEnd6.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd6.AssociateLabelPadding = 0
        Me.qtbEnd6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd6.AssociateLabelText = Nothing
        Me.qtbEnd6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd6.ChangeBackColorOnFocus = True
        Me.qtbEnd6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd6.Editable = True
        Me.qtbEnd6.EnforceLowerCase = False
        Me.qtbEnd6.EnforceNormalCase = False
        Me.qtbEnd6.EnforceUpperCase = False
        Me.qtbEnd6.HasAssociateLabel = False
        Me.qtbEnd6.Location = New System.Drawing.Point(315, 166)
        Me.qtbEnd6.MaxLength = 2
        Me.qtbEnd6.MoneyPrecision = 2
        Me.qtbEnd6.Name = "qtbEnd6"
        Me.qtbEnd6.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd6.StripTabsFromClipboardText = True
        Me.qtbEnd6.TabIndex = 32
        '
        'qtbStart6
        '
        Me.qtbStart6.AllowNegativeNumbers = False
        Me.qtbStart6.AssociateLabel = Nothing
        Me.qtbStart6.AssociateLabelAutoSize = False
        Me.qtbStart6.AssociateLabelHighlightOnFocus = False
        Me.qtbStart6.AssociateLabelPadding = 0
        Me.qtbStart6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart6.AssociateLabelText = Nothing
        Me.qtbStart6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart6.ChangeBackColorOnFocus = True
        Me.qtbStart6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart6.Editable = True
        Me.qtbStart6.EnforceLowerCase = False
        Me.qtbStart6.EnforceNormalCase = False
        Me.qtbStart6.EnforceUpperCase = False
        Me.qtbStart6.HasAssociateLabel = False
        Me.qtbStart6.Location = New System.Drawing.Point(283, 166)
        Me.qtbStart6.MaxLength = 2
        Me.qtbStart6.MoneyPrecision = 2
        Me.qtbStart6.Name = "qtbStart6"
        Me.qtbStart6.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart6.StripTabsFromClipboardText = True
        Me.qtbStart6.TabIndex = 31
        '
        'qtbYr6
        '
        Me.qtbYr6.AllowNegativeNumbers = False
        Me.qtbYr6.AssociateLabel = Nothing
        Me.qtbYr6.AssociateLabelAutoSize = False
        Me.qtbYr6.AssociateLabelHighlightOnFocus = False
        Me.qtbYr6.AssociateLabelPadding = 0
        Me.qtbYr6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr6.AssociateLabelText = Nothing
        Me.qtbYr6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr6.ChangeBackColorOnFocus = True
        Me.qtbYr6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr6.Editable = True
        Me.qtbYr6.EnforceLowerCase = False
        Me.qtbYr6.EnforceNormalCase = False
        Me.qtbYr6.EnforceUpperCase = False
        Me.qtbYr6.HasAssociateLabel = False
        Me.qtbYr6.Location = New System.Drawing.Point(251, 166)
        Me.qtbYr6.MaxLength = 2
        Me.qtbYr6.MoneyPrecision = 2
        Me.qtbYr6.Name = "qtbYr6"
        Me.qtbYr6.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr6.StripTabsFromClipboardText = True
        Me.qtbYr6.TabIndex = 30
        '
        'qtbMonth6
        '
        Me.qtbMonth6.AllowNegativeNumbers = False
        Me.qtbMonth6.AssociateLabel = Nothing
        Me.qtbMonth6.AssociateLabelAutoSize = False
        Me.qtbMonth6.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth6.AssociateLabelPadding = 0
        Me.qtbMonth6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth6.AssociateLabelText = Nothing
        Me.qtbMonth6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth6.ChangeBackColorOnFocus = True
        Me.qtbMonth6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth6.Editable = True
        Me.qtbMonth6.EnforceLowerCase = False
        Me.qtbMonth6.EnforceNormalCase = False
        Me.qtbMonth6.EnforceUpperCase = False
        Me.qtbMonth6.HasAssociateLabel = False
        Me.qtbMonth6.Location = New System.Drawing.Point(219, 166)
        Me.qtbMonth6.MaxLength = 2
        Me.qtbMonth6.MoneyPrecision = 2
        Me.qtbMonth6.Name = "qtbMonth6"
        Me.qtbMonth6.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth6.StripTabsFromClipboardText = True
        Me.qtbMonth6.TabIndex = 29
        '
        'qtbEnd15
        '
        Me.qtbEnd15.AllowNegativeNumbers = False
        Me.qtbEnd15.AssociateLabel = Nothing
        Me.qtbEnd15.AssociateLabelAutoSize = False
        Me.qtbEnd15.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd15.AssociateLabelPadding = 0
        Me.qtbEnd15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd15.AssociateLabelText = Nothing
        Me.qtbEnd15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd15.ChangeBackColorOnFocus = True
        Me.qtbEnd15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd15.Editable = True
        Me.qtbEnd15.EnforceLowerCase = False
        Me.qtbEnd15.EnforceNormalCase = False
        Me.qtbEnd15.EnforceUpperCase = False
        Me.qtbEnd15.HasAssociateLabel = False
        Me.qtbEnd15.Location = New System.Drawing.Point(479, 270)
        Me.qtbEnd15.MaxLength = 2
        Me.qtbEnd15.MoneyPrecision = 2
        Me.qtbEnd15.Name = "qtbEnd15"
        Me.qtbEnd15.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd15.StripTabsFromClipboardText = True
        Me.qtbEnd15.TabIndex = 74
        '
        'qtbStart15
        '
        Me.qtbStart15.AllowNegativeNumbers = False
        Me.qtbStart15.AssociateLabel = Nothing
        Me.qtbStart15.AssociateLabelAutoSize = False
        Me.qtbStart15.AssociateLabelHighlightOnFocus = False
        Me.qtbStart15.AssociateLabelPadding = 0
        Me.qtbStart15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart15.AssociateLabelText = Nothing
        Me.qtbStart15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart15.ChangeBackColorOnFocus = True
        Me.qtbStart15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart15.Editable = True
        Me.qtbStart15.EnforceLowerCase = False
        Me.qtbStart15.EnforceNormalCase = False
        Me.qtbStart15.EnforceUpperCase = False
        Me.qtbStart15.HasAssociateLabel = False
        Me.qtbStart15.Location = New System.Drawing.Point(447, 270)
        Me.qtbStart15.MaxLength = 2
        Me.qtbStart15.MoneyPrecision = 2
        Me.qtbStart15.Name = "qtbStart15"
        Me.qtbStart15.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart15.StripTabsFromClipboardText = True
        Me.qtbStart15.TabIndex = 73
        '
        'qtbYr15
        '
        Me.qtbYr15.AllowNegativeNumbers = False
        Me.qtbYr15.AssociateLabel = Nothing
        Me.qtbYr15.AssociateLabelAutoSize = False
        Me.qtbYr15.AssociateLabelHighlightOnFocus = False
        Me.qtbYr15.AssociateLabelPadding = 0
        Me.qtbYr15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr15.AssociateLabelText = Nothing
        Me.qtbYr15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr15.ChangeBackColorOnFocus = True
        Me.qtbYr15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr15.Editable = True
        Me.qtbYr15.EnforceLowerCase = False
        Me.qtbYr15.EnforceNormalCase = False
        Me.qtbYr15.EnforceUpperCase = False
        Me.qtbYr15.HasAssociateLabel = False
        Me.qtbYr15.Location = New System.Drawing.Point(415, 270)
        Me.qtbYr15.MaxLength = 2
        Me.qtbYr15.MoneyPrecision = 2
        Me.qtbYr15.Name = "qtbYr15"
        Me.qtbYr15.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr15.StripTabsFromClipboardText = True
        Me.qtbYr15.TabIndex = 72
        '
        'qtbMonth15
        '
        Me.qtbMonth15.AllowNegativeNumbers = False
        Me.qtbMonth15.AssociateLabel = Nothing
        Me.qtbMonth15.AssociateLabelAutoSize = False
        Me.qtbMonth15.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth15.AssociateLabelPadding = 0
        Me.qtbMonth15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth15.AssociateLabelText = Nothing
        Me.qtbMonth15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth15.ChangeBackColorOnFocus = True
        Me.qtbMonth15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth15.Editable = True
        Me.qtbMonth15.EnforceLowerCase = False
        Me.qtbMonth15.EnforceNormalCase = False
        Me.qtbMonth15.EnforceUpperCase = False
        Me.qtbMonth15.HasAssociateLabel = False
        Me.qtbMonth15.Location = New System.Drawing.Point(383, 270)
        Me.qtbMonth15.MaxLength = 2
        Me.qtbMonth15.MoneyPrecision = 2
        Me.qtbMonth15.Name = "qtbMonth15"
        Me.qtbMonth15.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth15.StripTabsFromClipboardText = True
        Me.qtbMonth15.TabIndex = 71
        '
        'qtbEnd14
        '
        Me.qtbEnd14.AllowNegativeNumbers = False
        Me.qtbEnd14.AssociateLabel = Nothing
        Me.qtbEnd14.AssociateLabelAutoSize = False
        Me.qtbEnd14.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd14.AssociateLabelPadding = 0
        Me.qtbEnd14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd14.AssociateLabelText = Nothing
        Me.qtbEnd14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd14.ChangeBackColorOnFocus = True
        Me.qtbEnd14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd14.Editable = True
        Me.qtbEnd14.EnforceLowerCase = False
        Me.qtbEnd14.EnforceNormalCase = False
        Me.qtbEnd14.EnforceUpperCase = False
        Me.qtbEnd14.HasAssociateLabel = False
        Me.qtbEnd14.Location = New System.Drawing.Point(479, 244)
        Me.qtbEnd14.MaxLength = 2
        Me.qtbEnd14.MoneyPrecision = 2
        Me.qtbEnd14.Name = "qtbEnd14"
        Me.qtbEnd14.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd14.StripTabsFromClipboardText = True
        Me.qtbEnd14.TabIndex = 69
        '
        'qtbStart14
        '
        Me.qtbStart14.AllowNegativeNumbers = False
        Me.qtbStart14.AssociateLabel = Nothing
        Me.qtbStart14.AssociateLabelAutoSize = False
        Me.qtbStart14.AssociateLabelHighlightOnFocus = False
        Me.qtbStart14.AssociateLabelPadding = 0
        Me.qtbStart14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart14.AssociateLabelText = Nothing
        Me.qtbStart14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart14.ChangeBackColorOnFocus = True
        Me.qtbStart14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart14.Editable = True
        Me.qtbStart14.EnforceLowerCase = False
        Me.qtbStart14.EnforceNormalCase = False
        Me.qtbStart14.EnforceUpperCase = False
        Me.qtbStart14.HasAssociateLabel = False
        Me.qtbStart14.Location = New System.Drawing.Point(447, 244)
        Me.qtbStart14.MaxLength = 2
        Me.qtbStart14.MoneyPrecision = 2
        Me.qtbStart14.Name = "qtbStart14"
        Me.qtbStart14.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart14.StripTabsFromClipboardText = True
        Me.qtbStart14.TabIndex = 68
        '
        'qtbYr14
        '
        Me.qtbYr14.AllowNegativeNumbers = False
        Me.qtbYr14.AssociateLabel = Nothing
        Me.qtbYr14.AssociateLabelAutoSize = False
        Me.qtbYr14.AssociateLabelHighlightOnFocus = False
        Me.qtbYr14.AssociateLabelPadding = 0
        Me.qtbYr14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr14.AssociateLabelText = Nothing
        Me.qtbYr14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr14.ChangeBackColorOnFocus = True
        Me.qtbYr14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr14.Editable = True
        Me.qtbYr14.EnforceLowerCase = False
        Me.qtbYr14.EnforceNormalCase = False
        Me.qtbYr14.EnforceUpperCase = False
        Me.qtbYr14.HasAssociateLabel = False
        Me.qtbYr14.Location = New System.Drawing.Point(415, 244)
        Me.qtbYr14.MaxLength = 2
        Me.qtbYr14.MoneyPrecision = 2
        Me.qtbYr14.Name = "qtbYr14"
        Me.qtbYr14.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr14.StripTabsFromClipboardText = True
        Me.qtbYr14.TabIndex = 67
        '
        'qtbMonth14
        '
        Me.qtbMonth14.AllowNegativeNumbers = False
        Me.qtbMonth14.AssociateLabel = Nothing
        Me.qtbMonth14.AssociateLabelAutoSize = False
        Me.qtbMonth14.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth14.AssociateLabelPadding = 0
        Me.qtbMonth14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth14.AssociateLabelText = Nothing
        Me.qtbMonth14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth14.ChangeBackColorOnFocus = True
        Me.qtbMonth14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth14.Editable = True
        Me.qtbMonth14.EnforceLowerCase = False
        Me.qtbMonth14.EnforceNormalCase = False
        Me.qtbMonth14.EnforceUpperCase = False
        Me.qtbMonth14.HasAssociateLabel = False
        Me.qtbMonth14.Location = New System.Drawing.Point(383, 244)
        Me.qtbMonth14.MaxLength = 2
        Me.qtbMonth14.MoneyPrecision = 2
        Me.qtbMonth14.Name = "qtbMonth14"
        Me.qtbMonth14.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth14.StripTabsFromClipboardText = True
        Me.qtbMonth14.TabIndex = 66
        '
        'qtbEnd13
        '
        Me.qtbEnd13.AllowNegativeNumbers = False
        Me.qtbEnd13.AssociateLabel = Nothing
        Me.qtbEnd13.AssociateLabelAutoSize = False
        Me.qtbEnd13.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd13.AssociateLabelPadding = 0
        Me.qtbEnd13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd13.AssociateLabelText = Nothing
        Me.qtbEnd13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd13.ChangeBackColorOnFocus = True
        Me.qtbEnd13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd13.Editable = True
        Me.qtbEnd13.EnforceLowerCase = False
        Me.qtbEnd13.EnforceNormalCase = False
        Me.qtbEnd13.EnforceUpperCase = False
        Me.qtbEnd13.HasAssociateLabel = False
        Me.qtbEnd13.Location = New System.Drawing.Point(479, 218)
        Me.qtbEnd13.MaxLength = 2
        Me.qtbEnd13.MoneyPrecision = 2
        Me.qtbEnd13.Name = "qtbEnd13"
        Me.qtbEnd13.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd13.StripTabsFromClipboardText = True
        Me.qtbEnd13.TabIndex = 65
        '
        'qtbStart13
        '
        Me.qtbStart13.AllowNegativeNumbers = False
        Me.qtbStart13.AssociateLabel = Nothing
        Me.qtbStart13.AssociateLabelAutoSize = False
        Me.qtbStart13.AssociateLabelHighlightOnFocus = False
        Me.qtbStart13.AssociateLabelPadding = 0
        Me.qtbStart13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart13.AssociateLabelText = Nothing
        Me.qtbStart13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart13.ChangeBackColorOnFocus = True
        Me.qtbStart13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart13.Editable = True
        Me.qtbStart13.EnforceLowerCase = False
        Me.qtbStart13.EnforceNormalCase = False
        Me.qtbStart13.EnforceUpperCase = False
        Me.qtbStart13.HasAssociateLabel = False
        Me.qtbStart13.Location = New System.Drawing.Point(447, 218)
        Me.qtbStart13.MaxLength = 2
        Me.qtbStart13.MoneyPrecision = 2
        Me.qtbStart13.Name = "qtbStart13"
        Me.qtbStart13.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart13.StripTabsFromClipboardText = True
        Me.qtbStart13.TabIndex = 64
        '
        'qtbYr13
        '
        Me.qtbYr13.AllowNegativeNumbers = False
        Me.qtbYr13.AssociateLabel = Nothing
        Me.qtbYr13.AssociateLabelAutoSize = False
        Me.qtbYr13.AssociateLabelHighlightOnFocus = False
        Me.qtbYr13.AssociateLabelPadding = 0
        Me.qtbYr13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr13.AssociateLabelText = Nothing
        Me.qtbYr13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr13.ChangeBackColorOnFocus = True
        Me.qtbYr13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr13.Editable = True
        Me.qtbYr13.EnforceLowerCase = False
        Me.qtbYr13.EnforceNormalCase = False
        Me.qtbYr13.EnforceUpperCase = False
        Me.qtbYr13.HasAssociateLabel = False
        Me.qtbYr13.Location = New System.Drawing.Point(415, 218)
        Me.qtbYr13.MaxLength = 2
        Me.qtbYr13.MoneyPrecision = 2
        Me.qtbYr13.Name = "qtbYr13"
        Me.qtbYr13.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr13.StripTabsFromClipboardText = True
        Me.qtbYr13.TabIndex = 63
        '
        'qtbMonth13
        '
        Me.qtbMonth13.AllowNegativeNumbers = False
        Me.qtbMonth13.AssociateLabel = Nothing
        Me.qtbMonth13.AssociateLabelAutoSize = False
        Me.qtbMonth13.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth13.AssociateLabelPadding = 0
        Me.qtbMonth13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth13.AssociateLabelText = Nothing
        Me.qtbMonth13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth13.ChangeBackColorOnFocus = True
        Me.qtbMonth13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth13.Editable = True
        Me.qtbMonth13.EnforceLowerCase = False
        Me.qtbMonth13.EnforceNormalCase = False
        Me.qtbMonth13.EnforceUpperCase = False
        Me.qtbMonth13.HasAssociateLabel = False
        Me.qtbMonth13.Location = New System.Drawing.Point(383, 218)
        Me.qtbMonth13.MaxLength = 2
        Me.qtbMonth13.MoneyPrecision = 2
        Me.qtbMonth13.Name = "qtbMonth13"
        Me.qtbMonth13.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth13.StripTabsFromClipboardText = True
        Me.qtbMonth13.TabIndex = 62
        '
        'qtbEnd12
        '
        Me.qtbEnd12.AllowNegativeNumbers = False
        Me.qtbEnd12.AssociateLabel = Nothing
        Me.qtbEnd12.AssociateLabelAutoSize = False
        Me.qtbEnd12.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd12.AssociateLabelPadding = 0
        Me.qtbEnd12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd12.AssociateLabelText = Nothing
        Me.qtbEnd12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd12.ChangeBackColorOnFocus = True
        Me.qtbEnd12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd12.Editable = True
        Me.qtbEnd12.EnforceLowerCase = False
        Me.qtbEnd12.EnforceNormalCase = False
        Me.qtbEnd12.EnforceUpperCase = False
        Me.qtbEnd12.HasAssociateLabel = False
        Me.qtbEnd12.Location = New System.Drawing.Point(479, 192)
        Me.qtbEnd12.MaxLength = 2
        Me.qtbEnd12.MoneyPrecision = 2
        Me.qtbEnd12.Name = "qtbEnd12"
        Me.qtbEnd12.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd12.StripTabsFromClipboardText = True
        Me.qtbEnd12.TabIndex = 61
        '
        'qtbStart12
        '
        Me.qtbStart12.AllowNegativeNumbers = False
        Me.qtbStart12.AssociateLabel = Nothing
        Me.qtbStart12.AssociateLabelAutoSize = False
        Me.qtbStart12.AssociateLabelHighlightOnFocus = False
        Me.qtbStart12.AssociateLabelPadding = 0
        Me.qtbStart12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart12.AssociateLabelText = Nothing
        Me.qtbStart12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart12.ChangeBackColorOnFocus = True
        Me.qtbStart12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart12.Editable = True
        Me.qtbStart12.EnforceLowerCase = False
        Me.qtbStart12.EnforceNormalCase = False
        Me.qtbStart12.EnforceUpperCase = False
        Me.qtbStart12.HasAssociateLabel = False
        Me.qtbStart12.Location = New System.Drawing.Point(447, 192)
        Me.qtbStart12.MaxLength = 2
        Me.qtbStart12.MoneyPrecision = 2
        Me.qtbStart12.Name = "qtbStart12"
        Me.qtbStart12.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart12.StripTabsFromClipboardText = True
        Me.qtbStart12.TabIndex = 60
        '
        'qtbYr12
        '
        Me.qtbYr12.AllowNegativeNumbers = False
        Me.qtbYr12.AssociateLabel = Nothing
        Me.qtbYr12.AssociateLabelAutoSize = False
        Me.qtbYr12.AssociateLabelHighlightOnFocus = False
        Me.qtbYr12.AssociateLabelPadding = 0
        Me.qtbYr12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr12.AssociateLabelText = Nothing
        Me.qtbYr12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr12.ChangeBackColorOnFocus = True
        Me.qtbYr12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr12.Editable = True
        Me.qtbYr12.EnforceLowerCase = False
        Me.qtbYr12.EnforceNormalCase = False
        Me.qtbYr12.EnforceUpperCase = False
        Me.qtbYr12.HasAssociateLabel = False
        Me.qtbYr12.Location = New System.Drawing.Point(415, 192)
        Me.qtbYr12.MaxLength = 2
        Me.qtbYr12.MoneyPrecision = 2
        Me.qtbYr12.Name = "qtbYr12"
        Me.qtbYr12.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr12.StripTabsFromClipboardText = True
        Me.qtbYr12.TabIndex = 59
        '
        'qtbMonth12
        '
        Me.qtbMonth12.AllowNegativeNumbers = False
        Me.qtbMonth12.AssociateLabel = Nothing
        Me.qtbMonth12.AssociateLabelAutoSize = False
        Me.qtbMonth12.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth12.AssociateLabelPadding = 0
        Me.qtbMonth12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth12.AssociateLabelText = Nothing
        Me.qtbMonth12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth12.ChangeBackColorOnFocus = True
        Me.qtbMonth12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth12.Editable = True
        Me.qtbMonth12.EnforceLowerCase = False
        Me.qtbMonth12.EnforceNormalCase = False
        Me.qtbMonth12.EnforceUpperCase = False
        Me.qtbMonth12.HasAssociateLabel = False
        Me.qtbMonth12.Location = New System.Drawing.Point(383, 192)
        Me.qtbMonth12.MaxLength = 2
        Me.qtbMonth12.MoneyPrecision = 2
        Me.qtbMonth12.Name = "qtbMonth12"
        Me.qtbMonth12.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth12.StripTabsFromClipboardText = True
        Me.qtbMonth12.TabIndex = 58
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(473, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 20)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "End"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(441, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 20)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Start"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(412, 143)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 20)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "YR"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(383, 143)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 20)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "MO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtbEnd11
        '
        Me.qtbEnd11.AllowNegativeNumbers = False
        Me.qtbEnd11.AssociateLabel = Nothing
        Me.qtbEnd11.AssociateLabelAutoSize = False
        Me.qtbEnd11.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd11.AssociateLabelPadding = 0
        Me.qtbEnd11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd11.AssociateLabelText = Nothing
        Me.qtbEnd11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd11.ChangeBackColorOnFocus = True
        Me.qtbEnd11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd11.Editable = True
        Me.qtbEnd11.EnforceLowerCase = False
        Me.qtbEnd11.EnforceNormalCase = False
        Me.qtbEnd11.EnforceUpperCase = False
        Me.qtbEnd11.HasAssociateLabel = False
        Me.qtbEnd11.Location = New System.Drawing.Point(479, 166)
        Me.qtbEnd11.MaxLength = 2
        Me.qtbEnd11.MoneyPrecision = 2
        Me.qtbEnd11.Name = "qtbEnd11"
        Me.qtbEnd11.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd11.StripTabsFromClipboardText = True
        Me.qtbEnd11.TabIndex = 57
        '
        'qtbStart11
        '
        Me.qtbStart11.AllowNegativeNumbers = False
        Me.qtbStart11.AssociateLabel = Nothing
        Me.qtbStart11.AssociateLabelAutoSize = False
        Me.qtbStart11.AssociateLabelHighlightOnFocus = False
        Me.qtbStart11.AssociateLabelPadding = 0
        Me.qtbStart11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart11.AssociateLabelText = Nothing
        Me.qtbStart11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart11.ChangeBackColorOnFocus = True
        Me.qtbStart11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart11.Editable = True
        Me.qtbStart11.EnforceLowerCase = False
        Me.qtbStart11.EnforceNormalCase = False
        Me.qtbStart11.EnforceUpperCase = False
        Me.qtbStart11.HasAssociateLabel = False
        Me.qtbStart11.Location = New System.Drawing.Point(447, 166)
        Me.qtbStart11.MaxLength = 2
        Me.qtbStart11.MoneyPrecision = 2
        Me.qtbStart11.Name = "qtbStart11"
        Me.qtbStart11.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart11.StripTabsFromClipboardText = True
        Me.qtbStart11.TabIndex = 56
        '
        'qtbYr11
        '
        Me.qtbYr11.AllowNegativeNumbers = False
        Me.qtbYr11.AssociateLabel = Nothing
        Me.qtbYr11.AssociateLabelAutoSize = False
        Me.qtbYr11.AssociateLabelHighlightOnFocus = False
        Me.qtbYr11.AssociateLabelPadding = 0
        Me.qtbYr11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr11.AssociateLabelText = Nothing
        Me.qtbYr11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr11.ChangeBackColorOnFocus = True
        Me.qtbYr11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr11.Editable = True
        Me.qtbYr11.EnforceLowerCase = False
        Me.qtbYr11.EnforceNormalCase = False
        Me.qtbYr11.EnforceUpperCase = False
        Me.qtbYr11.HasAssociateLabel = False
        Me.qtbYr11.Location = New System.Drawing.Point(415, 166)
        Me.qtbYr11.MaxLength = 2
        Me.qtbYr11.MoneyPrecision = 2
        Me.qtbYr11.Name = "qtbYr11"
        Me.qtbYr11.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr11.StripTabsFromClipboardText = True
        Me.qtbYr11.TabIndex = 55
        '
        'qtbMonth11
        '
        Me.qtbMonth11.AllowNegativeNumbers = False
        Me.qtbMonth11.AssociateLabel = Nothing
        Me.qtbMonth11.AssociateLabelAutoSize = False
        Me.qtbMonth11.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth11.AssociateLabelPadding = 0
        Me.qtbMonth11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth11.AssociateLabelText = Nothing
        Me.qtbMonth11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth11.ChangeBackColorOnFocus = True
        Me.qtbMonth11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth11.Editable = True
        Me.qtbMonth11.EnforceLowerCase = False
        Me.qtbMonth11.EnforceNormalCase = False
        Me.qtbMonth11.EnforceUpperCase = False
        Me.qtbMonth11.HasAssociateLabel = False
        Me.qtbMonth11.Location = New System.Drawing.Point(383, 166)
        Me.qtbMonth11.MaxLength = 2
        Me.qtbMonth11.MoneyPrecision = 2
        Me.qtbMonth11.Name = "qtbMonth11"
        Me.qtbMonth11.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth11.StripTabsFromClipboardText = True
        Me.qtbMonth11.TabIndex = 53
        '
        'qtbEnd20
        '
        Me.qtbEnd20.AllowNegativeNumbers = False
        Me.qtbEnd20.AssociateLabel = Nothing
        Me.qtbEnd20.AssociateLabelAutoSize = False
        Me.qtbEnd20.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd20.AssociateLabelPadding = 0
        Me.qtbEnd20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd20.AssociateLabelText = Nothing
        Me.qtbEnd20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd20.ChangeBackColorOnFocus = True
        Me.qtbEnd20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd20.Editable = True
        Me.qtbEnd20.EnforceLowerCase = False
        Me.qtbEnd20.EnforceNormalCase = False
        Me.qtbEnd20.EnforceUpperCase = False
        Me.qtbEnd20.HasAssociateLabel = False
        Me.qtbEnd20.Location = New System.Drawing.Point(643, 270)
        Me.qtbEnd20.MaxLength = 2
        Me.qtbEnd20.MoneyPrecision = 2
        Me.qtbEnd20.Name = "qtbEnd20"
        Me.qtbEnd20.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd20.StripTabsFromClipboardText = True
        Me.qtbEnd20.TabIndex = 99
        '
        'qtbStart20
        '
        Me.qtbStart20.AllowNegativeNumbers = False
        Me.qtbStart20.AssociateLabel = Nothing
        Me.qtbStart20.AssociateLabelAutoSize = False
        Me.qtbStart20.AssociateLabelHighlightOnFocus = False
        Me.qtbStart20.AssociateLabelPadding = 0
        Me.qtbStart20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart20.AssociateLabelText = Nothing
        Me.qtbStart20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart20.ChangeBackColorOnFocus = True
        Me.qtbStart20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart20.Editable = True
        Me.qtbStart20.EnforceLowerCase = False
        Me.qtbStart20.EnforceNormalCase = False
        Me.qtbStart20.EnforceUpperCase = False
        Me.qtbStart20.HasAssociateLabel = False
        Me.qtbStart20.Location = New System.Drawing.Point(611, 270)
        Me.qtbStart20.MaxLength = 2
        Me.qtbStart20.MoneyPrecision = 2
        Me.qtbStart20.Name = "qtbStart20"
        Me.qtbStart20.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart20.StripTabsFromClipboardText = True
        Me.qtbStart20.TabIndex = 98
        '
        'qtbYr20
        '
        Me.qtbYr20.AllowNegativeNumbers = False
        Me.qtbYr20.AssociateLabel = Nothing
        Me.qtbYr20.AssociateLabelAutoSize = False
        Me.qtbYr20.AssociateLabelHighlightOnFocus = False
        Me.qtbYr20.AssociateLabelPadding = 0
        Me.qtbYr20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr20.AssociateLabelText = Nothing
        Me.qtbYr20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr20.ChangeBackColorOnFocus = True
        Me.qtbYr20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr20.Editable = True
        Me.qtbYr20.EnforceLowerCase = False
        Me.qtbYr20.EnforceNormalCase = False
        Me.qtbYr20.EnforceUpperCase = False
        Me.qtbYr20.HasAssociateLabel = False
        Me.qtbYr20.Location = New System.Drawing.Point(579, 270)
        Me.qtbYr20.MaxLength = 2
        Me.qtbYr20.MoneyPrecision = 2
        Me.qtbYr20.Name = "qtbYr20"
        Me.qtbYr20.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr20.StripTabsFromClipboardText = True
        Me.qtbYr20.TabIndex = 97
        '
        'qtbMonth20
        '
        Me.qtbMonth20.AllowNegativeNumbers = False
        Me.qtbMonth20.AssociateLabel = Nothing
        Me.qtbMonth20.AssociateLabelAutoSize = False
        Me.qtbMonth20.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth20.AssociateLabelPadding = 0
        Me.qtbMonth20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth20.AssociateLabelText = Nothing
        Me.qtbMonth20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth20.ChangeBackColorOnFocus = True
        Me.qtbMonth20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth20.Editable = True
        Me.qtbMonth20.EnforceLowerCase = False
        Me.qtbMonth20.EnforceNormalCase = False
        Me.qtbMonth20.EnforceUpperCase = False
        Me.qtbMonth20.HasAssociateLabel = False
        Me.qtbMonth20.Location = New System.Drawing.Point(547, 270)
        Me.qtbMonth20.MaxLength = 2
        Me.qtbMonth20.MoneyPrecision = 2
        Me.qtbMonth20.Name = "qtbMonth20"
        Me.qtbMonth20.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth20.StripTabsFromClipboardText = True
        Me.qtbMonth20.TabIndex = 96
        '
        'qtbEnd19
        '
        Me.qtbEnd19.AllowNegativeNumbers = False
        Me.qtbEnd19.AssociateLabel = Nothing
        Me.qtbEnd19.AssociateLabelAutoSize = False
        Me.qtbEnd19.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd19.AssociateLabelPadding = 0
        Me.qtbEnd19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd19.AssociateLabelText = Nothing
        Me.qtbEnd19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd19.ChangeBackColorOnFocus = True
        Me.qtbEnd19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd19.Editable = True
        Me.qtbEnd19.EnforceLowerCase = False
        Me.qtbEnd19.EnforceNormalCase = False
        Me.qtbEnd19.EnforceUpperCase = False
        Me.qtbEnd19.HasAssociateLabel = False
        Me.qtbEnd19.Location = New System.Drawing.Point(643, 244)
        Me.qtbEnd19.MaxLength = 2
        Me.qtbEnd19.MoneyPrecision = 2
        Me.qtbEnd19.Name = "qtbEnd19"
        Me.qtbEnd19.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd19.StripTabsFromClipboardText = True
        Me.qtbEnd19.TabIndex = 95
        '
        'qtbStart19
        '
        Me.qtbStart19.AllowNegativeNumbers = False
        Me.qtbStart19.AssociateLabel = Nothing
        Me.qtbStart19.AssociateLabelAutoSize = False
        Me.qtbStart19.AssociateLabelHighlightOnFocus = False
        Me.qtbStart19.AssociateLabelPadding = 0
        Me.qtbStart19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart19.AssociateLabelText = Nothing
        Me.qtbStart19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart19.ChangeBackColorOnFocus = True
        Me.qtbStart19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart19.Editable = True
        Me.qtbStart19.EnforceLowerCase = False
        Me.qtbStart19.EnforceNormalCase = False
        Me.qtbStart19.EnforceUpperCase = False
        Me.qtbStart19.HasAssociateLabel = False
        Me.qtbStart19.Location = New System.Drawing.Point(611, 244)
        Me.qtbStart19.MaxLength = 2
        Me.qtbStart19.MoneyPrecision = 2
        Me.qtbStart19.Name = "qtbStart19"
        Me.qtbStart19.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart19.StripTabsFromClipboardText = True
        Me.qtbStart19.TabIndex = 94
        '
        'qtbYr19
        '
        Me.qtbYr19.AllowNegativeNumbers = False
        Me.qtbYr19.AssociateLabel = Nothing
        Me.qtbYr19.AssociateLabelAutoSize = False
        Me.qtbYr19.AssociateLabelHighlightOnFocus = False
        Me.qtbYr19.AssociateLabelPadding = 0
        Me.qtbYr19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr19.AssociateLabelText = Nothing
        Me.qtbYr19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr19.ChangeBackColorOnFocus = True
        Me.qtbYr19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr19.Editable = True
        Me.qtbYr19.EnforceLowerCase = False
        Me.qtbYr19.EnforceNormalCase = False
        Me.qtbYr19.EnforceUpperCase = False
        Me.qtbYr19.HasAssociateLabel = False
        Me.qtbYr19.Location = New System.Drawing.Point(579, 244)
        Me.qtbYr19.MaxLength = 2
        Me.qtbYr19.MoneyPrecision = 2
        Me.qtbYr19.Name = "qtbYr19"
        Me.qtbYr19.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr19.StripTabsFromClipboardText = True
        Me.qtbYr19.TabIndex = 93
        '
        'qtbMonth19
        '
        Me.qtbMonth19.AllowNegativeNumbers = False
        Me.qtbMonth19.AssociateLabel = Nothing
        Me.qtbMonth19.AssociateLabelAutoSize = False
        Me.qtbMonth19.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth19.AssociateLabelPadding = 0
        Me.qtbMonth19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth19.AssociateLabelText = Nothing
        Me.qtbMonth19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth19.ChangeBackColorOnFocus = True
        Me.qtbMonth19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth19.Editable = True
        Me.qtbMonth19.EnforceLowerCase = False
        Me.qtbMonth19.EnforceNormalCase = False
        Me.qtbMonth19.EnforceUpperCase = False
        Me.qtbMonth19.HasAssociateLabel = False
        Me.qtbMonth19.Location = New System.Drawing.Point(547, 244)
        Me.qtbMonth19.MaxLength = 2
        Me.qtbMonth19.MoneyPrecision = 2
        Me.qtbMonth19.Name = "qtbMonth19"
        Me.qtbMonth19.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth19.StripTabsFromClipboardText = True
        Me.qtbMonth19.TabIndex = 92
        '
        'qtbEnd18
        '
        Me.qtbEnd18.AllowNegativeNumbers = False
        Me.qtbEnd18.AssociateLabel = Nothing
        Me.qtbEnd18.AssociateLabelAutoSize = False
        Me.qtbEnd18.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd18.AssociateLabelPadding = 0
        Me.qtbEnd18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd18.AssociateLabelText = Nothing
        Me.qtbEnd18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd18.ChangeBackColorOnFocus = True
        Me.qtbEnd18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd18.Editable = True
        Me.qtbEnd18.EnforceLowerCase = False
        Me.qtbEnd18.EnforceNormalCase = False
        Me.qtbEnd18.EnforceUpperCase = False
        Me.qtbEnd18.HasAssociateLabel = False
        Me.qtbEnd18.Location = New System.Drawing.Point(643, 218)
        Me.qtbEnd18.MaxLength = 2
        Me.qtbEnd18.MoneyPrecision = 2
        Me.qtbEnd18.Name = "qtbEnd18"
        Me.qtbEnd18.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd18.StripTabsFromClipboardText = True
        Me.qtbEnd18.TabIndex = 91
        '
        'qtbStart18
        '
        Me.qtbStart18.AllowNegativeNumbers = False
        Me.qtbStart18.AssociateLabel = Nothing
        Me.qtbStart18.AssociateLabelAutoSize = False
        Me.qtbStart18.AssociateLabelHighlightOnFocus = False
        Me.qtbStart18.AssociateLabelPadding = 0
        Me.qtbStart18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart18.AssociateLabelText = Nothing
        Me.qtbStart18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart18.ChangeBackColorOnFocus = True
        Me.qtbStart18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart18.Editable = True
        Me.qtbStart18.EnforceLowerCase = False
        Me.qtbStart18.EnforceNormalCase = False
        Me.qtbStart18.EnforceUpperCase = False
        Me.qtbStart18.HasAssociateLabel = False
        Me.qtbStart18.Location = New System.Drawing.Point(611, 218)
        Me.qtbStart18.MaxLength = 2
        Me.qtbStart18.MoneyPrecision = 2
        Me.qtbStart18.Name = "qtbStart18"
        Me.qtbStart18.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart18.StripTabsFromClipboardText = True
        Me.qtbStart18.TabIndex = 90
        '
        'qtbYr18
        '
        Me.qtbYr18.AllowNegativeNumbers = False
        Me.qtbYr18.AssociateLabel = Nothing
        Me.qtbYr18.AssociateLabelAutoSize = False
        Me.qtbYr18.AssociateLabelHighlightOnFocus = False
        Me.qtbYr18.AssociateLabelPadding = 0
        Me.qtbYr18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr18.AssociateLabelText = Nothing
        Me.qtbYr18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr18.ChangeBackColorOnFocus = True
        Me.qtbYr18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr18.Editable = True
        Me.qtbYr18.EnforceLowerCase = False
        Me.qtbYr18.EnforceNormalCase = False
        Me.qtbYr18.EnforceUpperCase = False
        Me.qtbYr18.HasAssociateLabel = False
        Me.qtbYr18.Location = New System.Drawing.Point(579, 218)
        Me.qtbYr18.MaxLength = 2
        Me.qtbYr18.MoneyPrecision = 2
        Me.qtbYr18.Name = "qtbYr18"
        Me.qtbYr18.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr18.StripTabsFromClipboardText = True
        Me.qtbYr18.TabIndex = 89
        '
        'qtbMonth18
        '
        Me.qtbMonth18.AllowNegativeNumbers = False
        Me.qtbMonth18.AssociateLabel = Nothing
        Me.qtbMonth18.AssociateLabelAutoSize = False
        Me.qtbMonth18.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth18.AssociateLabelPadding = 0
        Me.qtbMonth18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth18.AssociateLabelText = Nothing
        Me.qtbMonth18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth18.ChangeBackColorOnFocus = True
        Me.qtbMonth18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth18.Editable = True
        Me.qtbMonth18.EnforceLowerCase = False
        Me.qtbMonth18.EnforceNormalCase = False
        Me.qtbMonth18.EnforceUpperCase = False
        Me.qtbMonth18.HasAssociateLabel = False
        Me.qtbMonth18.Location = New System.Drawing.Point(547, 218)
        Me.qtbMonth18.MaxLength = 2
        Me.qtbMonth18.MoneyPrecision = 2
        Me.qtbMonth18.Name = "qtbMonth18"
        Me.qtbMonth18.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth18.StripTabsFromClipboardText = True
        Me.qtbMonth18.TabIndex = 88
        '
        'qtbEnd17
        '
        Me.qtbEnd17.AllowNegativeNumbers = False
        Me.qtbEnd17.AssociateLabel = Nothing
        Me.qtbEnd17.AssociateLabelAutoSize = False
        Me.qtbEnd17.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd17.AssociateLabelPadding = 0
        Me.qtbEnd17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd17.AssociateLabelText = Nothing
        Me.qtbEnd17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd17.ChangeBackColorOnFocus = True
        Me.qtbEnd17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd17.Editable = True
        Me.qtbEnd17.EnforceLowerCase = False
        Me.qtbEnd17.EnforceNormalCase = False
        Me.qtbEnd17.EnforceUpperCase = False
        Me.qtbEnd17.HasAssociateLabel = False
        Me.qtbEnd17.Location = New System.Drawing.Point(643, 192)
        Me.qtbEnd17.MaxLength = 2
        Me.qtbEnd17.MoneyPrecision = 2
        Me.qtbEnd17.Name = "qtbEnd17"
        Me.qtbEnd17.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd17.StripTabsFromClipboardText = True
        Me.qtbEnd17.TabIndex = 87
        '
        'qtbStart17
        '
        Me.qtbStart17.AllowNegativeNumbers = False
        Me.qtbStart17.AssociateLabel = Nothing
        Me.qtbStart17.AssociateLabelAutoSize = False
        Me.qtbStart17.AssociateLabelHighlightOnFocus = False
        Me.qtbStart17.AssociateLabelPadding = 0
        Me.qtbStart17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart17.AssociateLabelText = Nothing
        Me.qtbStart17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart17.ChangeBackColorOnFocus = True
        Me.qtbStart17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart17.Editable = True
        Me.qtbStart17.EnforceLowerCase = False
        Me.qtbStart17.EnforceNormalCase = False
        Me.qtbStart17.EnforceUpperCase = False
        Me.qtbStart17.HasAssociateLabel = False
        Me.qtbStart17.Location = New System.Drawing.Point(611, 192)
        Me.qtbStart17.MaxLength = 2
        Me.qtbStart17.MoneyPrecision = 2
        Me.qtbStart17.Name = "qtbStart17"
        Me.qtbStart17.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart17.StripTabsFromClipboardText = True
        Me.qtbStart17.TabIndex = 86
        '
        'qtbYr17
        '
        Me.qtbYr17.AllowNegativeNumbers = False
        Me.qtbYr17.AssociateLabel = Nothing
        Me.qtbYr17.AssociateLabelAutoSize = False
        Me.qtbYr17.AssociateLabelHighlightOnFocus = False
        Me.qtbYr17.AssociateLabelPadding = 0
        Me.qtbYr17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr17.AssociateLabelText = Nothing
        Me.qtbYr17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr17.ChangeBackColorOnFocus = True
        Me.qtbYr17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr17.Editable = True
        Me.qtbYr17.EnforceLowerCase = False
        Me.qtbYr17.EnforceNormalCase = False
        Me.qtbYr17.EnforceUpperCase = False
        Me.qtbYr17.HasAssociateLabel = False
        Me.qtbYr17.Location = New System.Drawing.Point(579, 192)
        Me.qtbYr17.MaxLength = 2
        Me.qtbYr17.MoneyPrecision = 2
        Me.qtbYr17.Name = "qtbYr17"
        Me.qtbYr17.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr17.StripTabsFromClipboardText = True
        Me.qtbYr17.TabIndex = 85
        '
        'qtbMonth17
        '
        Me.qtbMonth17.AllowNegativeNumbers = False
        Me.qtbMonth17.AssociateLabel = Nothing
        Me.qtbMonth17.AssociateLabelAutoSize = False
        Me.qtbMonth17.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth17.AssociateLabelPadding = 0
        Me.qtbMonth17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth17.AssociateLabelText = Nothing
        Me.qtbMonth17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth17.ChangeBackColorOnFocus = True
        Me.qtbMonth17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth17.Editable = True
        Me.qtbMonth17.EnforceLowerCase = False
        Me.qtbMonth17.EnforceNormalCase = False
        Me.qtbMonth17.EnforceUpperCase = False
        Me.qtbMonth17.HasAssociateLabel = False
        Me.qtbMonth17.Location = New System.Drawing.Point(547, 192)
        Me.qtbMonth17.MaxLength = 2
        Me.qtbMonth17.MoneyPrecision = 2
        Me.qtbMonth17.Name = "qtbMonth17"
        Me.qtbMonth17.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth17.StripTabsFromClipboardText = True
        Me.qtbMonth17.TabIndex = 84
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(637, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 20)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "End"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(605, 143)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 20)
        Me.Label19.TabIndex = 77
        Me.Label19.Text = "Start"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(576, 143)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 20)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "YR"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(547, 143)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 20)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "MO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtbEnd16
        '
        Me.qtbEnd16.AllowNegativeNumbers = False
        Me.qtbEnd16.AssociateLabel = Nothing
        Me.qtbEnd16.AssociateLabelAutoSize = False
        Me.qtbEnd16.AssociateLabelHighlightOnFocus = False
        Me.qtbEnd16.AssociateLabelPadding = 0
        Me.qtbEnd16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbEnd16.AssociateLabelText = Nothing
        Me.qtbEnd16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbEnd16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbEnd16.ChangeBackColorOnFocus = True
        Me.qtbEnd16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbEnd16.Editable = True
        Me.qtbEnd16.EnforceLowerCase = False
        Me.qtbEnd16.EnforceNormalCase = False
        Me.qtbEnd16.EnforceUpperCase = False
        Me.qtbEnd16.HasAssociateLabel = False
        Me.qtbEnd16.Location = New System.Drawing.Point(643, 166)
        Me.qtbEnd16.MaxLength = 2
        Me.qtbEnd16.MoneyPrecision = 2
        Me.qtbEnd16.Name = "qtbEnd16"
        Me.qtbEnd16.Size = New System.Drawing.Size(21, 20)
        Me.qtbEnd16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbEnd16.StripTabsFromClipboardText = True
        Me.qtbEnd16.TabIndex = 83
        '
        'qtbStart16
        '
        Me.qtbStart16.AllowNegativeNumbers = False
        Me.qtbStart16.AssociateLabel = Nothing
        Me.qtbStart16.AssociateLabelAutoSize = False
        Me.qtbStart16.AssociateLabelHighlightOnFocus = False
        Me.qtbStart16.AssociateLabelPadding = 0
        Me.qtbStart16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbStart16.AssociateLabelText = Nothing
        Me.qtbStart16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbStart16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbStart16.ChangeBackColorOnFocus = True
        Me.qtbStart16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbStart16.Editable = True
        Me.qtbStart16.EnforceLowerCase = False
        Me.qtbStart16.EnforceNormalCase = False
        Me.qtbStart16.EnforceUpperCase = False
        Me.qtbStart16.HasAssociateLabel = False
        Me.qtbStart16.Location = New System.Drawing.Point(611, 166)
        Me.qtbStart16.MaxLength = 2
        Me.qtbStart16.MoneyPrecision = 2
        Me.qtbStart16.Name = "qtbStart16"
        Me.qtbStart16.Size = New System.Drawing.Size(21, 20)
        Me.qtbStart16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbStart16.StripTabsFromClipboardText = True
        Me.qtbStart16.TabIndex = 82
        '
        'qtbYr16
        '
        Me.qtbYr16.AllowNegativeNumbers = False
        Me.qtbYr16.AssociateLabel = Nothing
        Me.qtbYr16.AssociateLabelAutoSize = False
        Me.qtbYr16.AssociateLabelHighlightOnFocus = False
        Me.qtbYr16.AssociateLabelPadding = 0
        Me.qtbYr16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbYr16.AssociateLabelText = Nothing
        Me.qtbYr16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbYr16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbYr16.ChangeBackColorOnFocus = True
        Me.qtbYr16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbYr16.Editable = True
        Me.qtbYr16.EnforceLowerCase = False
        Me.qtbYr16.EnforceNormalCase = False
        Me.qtbYr16.EnforceUpperCase = False
        Me.qtbYr16.HasAssociateLabel = False
        Me.qtbYr16.Location = New System.Drawing.Point(579, 166)
        Me.qtbYr16.MaxLength = 2
        Me.qtbYr16.MoneyPrecision = 2
        Me.qtbYr16.Name = "qtbYr16"
        Me.qtbYr16.Size = New System.Drawing.Size(21, 20)
        Me.qtbYr16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbYr16.StripTabsFromClipboardText = True
        Me.qtbYr16.TabIndex = 81
        '
        'qtbMonth16
        '
        Me.qtbMonth16.AllowNegativeNumbers = False
        Me.qtbMonth16.AssociateLabel = Nothing
        Me.qtbMonth16.AssociateLabelAutoSize = False
        Me.qtbMonth16.AssociateLabelHighlightOnFocus = False
        Me.qtbMonth16.AssociateLabelPadding = 0
        Me.qtbMonth16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbMonth16.AssociateLabelText = Nothing
        Me.qtbMonth16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonth16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonth16.ChangeBackColorOnFocus = True
        Me.qtbMonth16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericSpec
        Me.qtbMonth16.Editable = True
        Me.qtbMonth16.EnforceLowerCase = False
        Me.qtbMonth16.EnforceNormalCase = False
        Me.qtbMonth16.EnforceUpperCase = False
        Me.qtbMonth16.HasAssociateLabel = False
        Me.qtbMonth16.Location = New System.Drawing.Point(547, 166)
        Me.qtbMonth16.MaxLength = 2
        Me.qtbMonth16.MoneyPrecision = 2
        Me.qtbMonth16.Name = "qtbMonth16"
        Me.qtbMonth16.Size = New System.Drawing.Size(21, 20)
        Me.qtbMonth16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbMonth16.StripTabsFromClipboardText = True
        Me.qtbMonth16.TabIndex = 80
        '
        'ucVLD100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbEnd20)
        Me.Controls.Add(Me.qtbStart20)
        Me.Controls.Add(Me.qtbYr20)
        Me.Controls.Add(Me.qtbMonth20)
        Me.Controls.Add(Me.qtbEnd19)
        Me.Controls.Add(Me.qtbStart19)
        Me.Controls.Add(Me.qtbYr19)
        Me.Controls.Add(Me.qtbMonth19)
        Me.Controls.Add(Me.qtbEnd18)
        Me.Controls.Add(Me.qtbStart18)
        Me.Controls.Add(Me.qtbYr18)
        Me.Controls.Add(Me.qtbMonth18)
        Me.Controls.Add(Me.qtbEnd17)
        Me.Controls.Add(Me.qtbStart17)
        Me.Controls.Add(Me.qtbYr17)
        Me.Controls.Add(Me.qtbMonth17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.qtbEnd16)
        Me.Controls.Add(Me.qtbStart16)
        Me.Controls.Add(Me.qtbYr16)
        Me.Controls.Add(Me.qtbMonth16)
        Me.Controls.Add(Me.qtbEnd15)
        Me.Controls.Add(Me.qtbStart15)
        Me.Controls.Add(Me.qtbYr15)
        Me.Controls.Add(Me.qtbMonth15)
        Me.Controls.Add(Me.qtbEnd14)
        Me.Controls.Add(Me.qtbStart14)
        Me.Controls.Add(Me.qtbYr14)
        Me.Controls.Add(Me.qtbMonth14)
        Me.Controls.Add(Me.qtbEnd13)
        Me.Controls.Add(Me.qtbStart13)
        Me.Controls.Add(Me.qtbYr13)
        Me.Controls.Add(Me.qtbMonth13)
        Me.Controls.Add(Me.qtbEnd12)
        Me.Controls.Add(Me.qtbStart12)
        Me.Controls.Add(Me.qtbYr12)
        Me.Controls.Add(Me.qtbMonth12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.qtbEnd11)
        Me.Controls.Add(Me.qtbStart11)
        Me.Controls.Add(Me.qtbYr11)
        Me.Controls.Add(Me.qtbMonth11)
        Me.Controls.Add(Me.qtbEnd10)
        Me.Controls.Add(Me.qtbStart10)
        Me.Controls.Add(Me.qtbYr10)
        Me.Controls.Add(Me.qtbMonth10)
        Me.Controls.Add(Me.qtbEnd9)
        Me.Controls.Add(Me.qtbStart9)
        Me.Controls.Add(Me.qtbYr9)
        Me.Controls.Add(Me.qtbMonth9)
        Me.Controls.Add(Me.qtbEnd8)
        Me.Controls.Add(Me.qtbStart8)
        Me.Controls.Add(Me.qtbYr8)
        Me.Controls.Add(Me.qtbMonth8)
        Me.Controls.Add(Me.qtbEnd7)
        Me.Controls.Add(Me.qtbStart7)
        Me.Controls.Add(Me.qtbYr7)
        Me.Controls.Add(Me.qtbMonth7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.qtbEnd6)
        Me.Controls.Add(Me.qtbStart6)
        Me.Controls.Add(Me.qtbYr6)
        Me.Controls.Add(Me.qtbMonth6)
        Me.Controls.Add(Me.qtbEnd5)
        Me.Controls.Add(Me.qtbStart5)
        Me.Controls.Add(Me.qtbYr5)
        Me.Controls.Add(Me.qtbMonth5)
        Me.Controls.Add(Me.qtbEnd4)
        Me.Controls.Add(Me.qtbStart4)
        Me.Controls.Add(Me.qtbYr4)
        Me.Controls.Add(Me.qtbMonth4)
        Me.Controls.Add(Me.qtbEnd3)
        Me.Controls.Add(Me.qtbStart3)
        Me.Controls.Add(Me.qtbYr3)
        Me.Controls.Add(Me.qtbMonth3)
        Me.Controls.Add(Me.qtbEnd2)
        Me.Controls.Add(Me.qtbStart2)
        Me.Controls.Add(Me.qtbYr2)
        Me.Controls.Add(Me.qtbMonth2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.qtbEnd1)
        Me.Controls.Add(Me.qtbStart1)
        Me.Controls.Add(Me.qtbYr1)
        Me.Controls.Add(Me.qtbMonth1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.qdatPayDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFromDate)
        Me.Name = "ucVLD100"
        Me.Size = New System.Drawing.Size(744, 342)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

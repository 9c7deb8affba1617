Partial Class ucRFQ300
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.qbtnFindReq = New QSSSystem.GUI.Controls.QSSCommandButton()
        Me.qtxtYrMain = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtRFQFmtMain = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.lblIntRate = New System.Windows.Forms.Label()
        Me.lblColFields = New System.Windows.Forms.Label()
        Me.qtxtPOMain = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtReqMain = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.pageRequisition = New System.Windows.Forms.TabPage()
        Me.grpRequisition = New System.Windows.Forms.GroupBox()
        Me.qcboVendorList = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.btnVLRetrieve = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.qtxtEndMsgID5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBegMsgID5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEndMsgID4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBegMsgID4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEndMsgID3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBegMsgID3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEndMsgID2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBegMsgID2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEndMsgID1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBegMsgID1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.qtxtTEXT4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.qtxtTEXT3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.qtxtTEXT2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qtxtTEXT1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.grpVendors = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd19 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor19 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd14 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor14 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd18 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor18 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd17 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor17 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd16 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor16 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qtxtVendAdd0 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtVendor0 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtRFQID = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtYear = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtRFQFormat = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtxtRequisition = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnReqLookup = New QSSSystem.GUI.Controls.QSSCommandButton()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.pageRequisition.SuspendLayout()
        Me.grpRequisition.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpVendors.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageRequisition)
        Me.tabSelections.Location = New System.Drawing.Point(13, 35)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(801, 553)
        Me.tabSelections.TabIndex = 1
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpSelection)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(793, 527)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.btnReqLookup)
        Me.grpSelection.Controls.Add(Me.qbtnFindReq)
        Me.grpSelection.Controls.Add(Me.qtxtYrMain)
        Me.grpSelection.Controls.Add(Me.Label1)
        Me.grpSelection.Controls.Add(Me.qtxtRFQFmtMain)
        Me.grpSelection.Controls.Add(Me.lblReptName)
        Me.grpSelection.Controls.Add(Me.lblIntRate)
        Me.grpSelection.Controls.Add(Me.lblColFields)
        Me.grpSelection.Controls.Add(Me.qtxtPOMain)
        Me.grpSelection.Controls.Add(Me.qtxtReqMain)
        Me.grpSelection.Location = New System.Drawing.Point(15, 6)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(763, 227)
        Me.grpSelection.TabIndex = 2
        Me.grpSelection.TabStop = False
        '
        'qbtnFindReq
        '
        Me.qbtnFindReq.DisabledImage = Nothing
        Me.qbtnFindReq.DisabledImageFileName = Nothing
        Me.qbtnFindReq.Enabled = False
        Me.qbtnFindReq.EnabledImage = Nothing
        Me.qbtnFindReq.EnabledImageFileName = Nothing
        Me.qbtnFindReq.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnFindReq.HighlightOnMouseHover = True
        Me.qbtnFindReq.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnFindReq.HighlightRectOffset = 5
        Me.qbtnFindReq.HighlightWidth = 1!
        Me.qbtnFindReq.Location = New System.Drawing.Point(440, 85)
        Me.qbtnFindReq.Name = "qbtnFindReq"
        Me.qbtnFindReq.Size = New System.Drawing.Size(88, 21)
        Me.qbtnFindReq.TabIndex = 2
        Me.qbtnFindReq.Text = "Resolve Req."
        Me.qbtnFindReq.UseVisualStyleBackColor = True
        '
        'qtxtYrMain
        '
        Me.qtxtYrMain.AllowNegativeNumbers = False
        Me.qtxtYrMain.AssociateLabel = Nothing
        Me.qtxtYrMain.AssociateLabelAutoSize = False
        Me.qtxtYrMain.AssociateLabelHighlightOnFocus = False
        Me.qtxtYrMain.AssociateLabelPadding = 0
        Me.qtxtYrMain.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtYrMain.AssociateLabelText = Nothing
        Me.qtxtYrMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYrMain.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYrMain.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYrMain.ChangeBackColorOnFocus = True
        Me.qtxtYrMain.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtYrMain.Editable = True
        Me.qtxtYrMain.EnforceLowerCase = False
        Me.qtxtYrMain.EnforceNormalCase = False
        Me.qtxtYrMain.EnforceUpperCase = False
        Me.qtxtYrMain.HasAssociateLabel = False
        Me.qtxtYrMain.Location = New System.Drawing.Point(348, 132)
        Me.qtxtYrMain.MaxLength = 2
        Me.qtxtYrMain.MoneyPrecision = 2
        Me.qtxtYrMain.Name = "qtxtYrMain"
        Me.qtxtYrMain.Size = New System.Drawing.Size(36, 20)
        Me.qtxtYrMain.TabIndex = 5
        Me.qtxtYrMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "RFQ Format :"
        '
        'qtxtRFQFmtMain
        '
        Me.qtxtRFQFmtMain.AllowNegativeNumbers = False
        Me.qtxtRFQFmtMain.AssociateLabel = Nothing
        Me.qtxtRFQFmtMain.AssociateLabelAutoSize = False
        Me.qtxtRFQFmtMain.AssociateLabelHighlightOnFocus = False
        Me.qtxtRFQFmtMain.AssociateLabelPadding = 0
        Me.qtxtRFQFmtMain.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtRFQFmtMain.AssociateLabelText = Nothing
        Me.qtxtRFQFmtMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQFmtMain.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQFmtMain.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRFQFmtMain.ChangeBackColorOnFocus = True
        Me.qtxtRFQFmtMain.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtRFQFmtMain.Editable = True
        Me.qtxtRFQFmtMain.EnforceLowerCase = False
        Me.qtxtRFQFmtMain.EnforceNormalCase = False
        Me.qtxtRFQFmtMain.EnforceUpperCase = False
        Me.qtxtRFQFmtMain.HasAssociateLabel = False
        Me.qtxtRFQFmtMain.Location = New System.Drawing.Point(348, 178)
        Me.qtxtRFQFmtMain.MaxLength = 2
        Me.qtxtRFQFmtMain.MoneyPrecision = 2
        Me.qtxtRFQFmtMain.Name = "qtxtRFQFmtMain"
        Me.qtxtRFQFmtMain.Size = New System.Drawing.Size(52, 20)
        Me.qtxtRFQFmtMain.TabIndex = 6
        Me.qtxtRFQFmtMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(277, 43)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(65, 13)
        Me.lblReptName.TabIndex = 89
        Me.lblReptName.Text = "Requisition :"
        '
        'lblIntRate
        '
        Me.lblIntRate.Location = New System.Drawing.Point(255, 89)
        Me.lblIntRate.Name = "lblIntRate"
        Me.lblIntRate.Size = New System.Drawing.Size(87, 13)
        Me.lblIntRate.TabIndex = 82
        Me.lblIntRate.Text = "Purchase Order :"
        Me.lblIntRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColFields
        '
        Me.lblColFields.Location = New System.Drawing.Point(304, 135)
        Me.lblColFields.Name = "lblColFields"
        Me.lblColFields.Size = New System.Drawing.Size(38, 13)
        Me.lblColFields.TabIndex = 87
        Me.lblColFields.Text = "Year :"
        Me.lblColFields.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtPOMain
        '
        Me.qtxtPOMain.AllowNegativeNumbers = False
        Me.qtxtPOMain.AssociateLabel = Nothing
        Me.qtxtPOMain.AssociateLabelAutoSize = False
        Me.qtxtPOMain.AssociateLabelHighlightOnFocus = False
        Me.qtxtPOMain.AssociateLabelPadding = 0
        Me.qtxtPOMain.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtPOMain.AssociateLabelText = Nothing
        Me.qtxtPOMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPOMain.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPOMain.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPOMain.ChangeBackColorOnFocus = True
        Me.qtxtPOMain.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPOMain.Editable = True
        Me.qtxtPOMain.EnforceLowerCase = False
        Me.qtxtPOMain.EnforceNormalCase = False
        Me.qtxtPOMain.EnforceUpperCase = False
        Me.qtxtPOMain.HasAssociateLabel = False
        Me.qtxtPOMain.Location = New System.Drawing.Point(348, 86)
        Me.qtxtPOMain.MaxLength = 6
        Me.qtxtPOMain.MoneyPrecision = 2
        Me.qtxtPOMain.Name = "qtxtPOMain"
        Me.qtxtPOMain.Size = New System.Drawing.Size(77, 20)
        Me.qtxtPOMain.TabIndex = 3
        Me.qtxtPOMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtReqMain
        '
        Me.qtxtReqMain.AllowNegativeNumbers = False
        Me.qtxtReqMain.AssociateLabel = Nothing
        Me.qtxtReqMain.AssociateLabelAutoSize = False
        Me.qtxtReqMain.AssociateLabelHighlightOnFocus = False
        Me.qtxtReqMain.AssociateLabelPadding = 0
        Me.qtxtReqMain.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtReqMain.AssociateLabelText = Nothing
        Me.qtxtReqMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReqMain.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReqMain.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReqMain.ChangeBackColorOnFocus = True
        Me.qtxtReqMain.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtReqMain.Editable = True
        Me.qtxtReqMain.EnforceLowerCase = False
        Me.qtxtReqMain.EnforceNormalCase = False
        Me.qtxtReqMain.EnforceUpperCase = False
        Me.qtxtReqMain.HasAssociateLabel = False
        Me.qtxtReqMain.Location = New System.Drawing.Point(348, 40)
        Me.qtxtReqMain.MaxLength = 6
        Me.qtxtReqMain.MoneyPrecision = 0
        Me.qtxtReqMain.Name = "qtxtReqMain"
        Me.qtxtReqMain.Size = New System.Drawing.Size(77, 20)
        Me.qtxtReqMain.TabIndex = 1
        Me.qtxtReqMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pageRequisition
        '
        Me.pageRequisition.Controls.Add(Me.grpRequisition)
        Me.pageRequisition.Location = New System.Drawing.Point(4, 22)
        Me.pageRequisition.Name = "pageRequisition"
        Me.pageRequisition.Size = New System.Drawing.Size(793, 527)
        Me.pageRequisition.TabIndex = 1
        Me.pageRequisition.Text = "Requisition"
        Me.pageRequisition.UseVisualStyleBackColor = True
        '
        'grpRequisition
        '
        Me.grpRequisition.Controls.Add(Me.qcboVendorList)
        Me.grpRequisition.Controls.Add(Me.btnVLRetrieve)
        Me.grpRequisition.Controls.Add(Me.Label32)
        Me.grpRequisition.Controls.Add(Me.Label33)
        Me.grpRequisition.Controls.Add(Me.qtxtEndMsgID5)
        Me.grpRequisition.Controls.Add(Me.qtxtBegMsgID5)
        Me.grpRequisition.Controls.Add(Me.qtxtEndMsgID4)
        Me.grpRequisition.Controls.Add(Me.qtxtBegMsgID4)
        Me.grpRequisition.Controls.Add(Me.qtxtEndMsgID3)
        Me.grpRequisition.Controls.Add(Me.qtxtBegMsgID3)
        Me.grpRequisition.Controls.Add(Me.qtxtEndMsgID2)
        Me.grpRequisition.Controls.Add(Me.qtxtBegMsgID2)
        Me.grpRequisition.Controls.Add(Me.qtxtEndMsgID1)
        Me.grpRequisition.Controls.Add(Me.qtxtBegMsgID1)
        Me.grpRequisition.Controls.Add(Me.GroupBox3)
        Me.grpRequisition.Controls.Add(Me.grpVendors)
        Me.grpRequisition.Controls.Add(Me.Label6)
        Me.grpRequisition.Controls.Add(Me.Label4)
        Me.grpRequisition.Controls.Add(Me.qtxtRFQID)
        Me.grpRequisition.Controls.Add(Me.qtxtYear)
        Me.grpRequisition.Controls.Add(Me.Label2)
        Me.grpRequisition.Controls.Add(Me.qtxtRFQFormat)
        Me.grpRequisition.Controls.Add(Me.Label3)
        Me.grpRequisition.Controls.Add(Me.Label5)
        Me.grpRequisition.Controls.Add(Me.qtxtRequisition)
        Me.grpRequisition.Enabled = False
        Me.grpRequisition.Location = New System.Drawing.Point(15, 14)
        Me.grpRequisition.Name = "grpRequisition"
        Me.grpRequisition.Size = New System.Drawing.Size(765, 492)
        Me.grpRequisition.TabIndex = 3
        Me.grpRequisition.TabStop = False
        '
        'qcboVendorList
        '
        Me.qcboVendorList.AssociateLabel = Nothing
        Me.qcboVendorList.AssociateLabelAutoSize = False
        Me.qcboVendorList.AssociateLabelHighlightOnFocus = False
        Me.qcboVendorList.AssociateLabelPadding = 0
        Me.qcboVendorList.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qcboVendorList.AssociateLabelText = Nothing
        Me.qcboVendorList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboVendorList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboVendorList.BackColor = System.Drawing.Color.White
        Me.qcboVendorList.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboVendorList.Editable = True
        Me.qcboVendorList.FormattingEnabled = True
        Me.qcboVendorList.GrowOnGotFocus = False
        Me.qcboVendorList.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcboVendorList.HasAssociateLabel = False
        Me.qcboVendorList.IsMasterFile = False
        Me.qcboVendorList.ItemHeight = 13
        Me.qcboVendorList.Location = New System.Drawing.Point(344, 98)
        Me.qcboVendorList.MaxLength = 2
        Me.qcboVendorList.Name = "qcboVendorList"
        Me.qcboVendorList.Size = New System.Drawing.Size(89, 21)
        Me.qcboVendorList.TabIndex = 224
        '
        'btnVLRetrieve
        '
        Me.btnVLRetrieve.Enabled = False
        Me.btnVLRetrieve.Location = New System.Drawing.Point(439, 96)
        Me.btnVLRetrieve.Name = "btnVLRetrieve"
        Me.btnVLRetrieve.Size = New System.Drawing.Size(69, 23)
        Me.btnVLRetrieve.TabIndex = 222
        Me.btnVLRetrieve.Text = "Retrieve"
        Me.btnVLRetrieve.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(123, 458)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(111, 13)
        Me.Label32.TabIndex = 221
        Me.Label32.Text = "Ending Message IDs :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(109, 432)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(125, 13)
        Me.Label33.TabIndex = 220
        Me.Label33.Text = "Beginning Message IDs :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtEndMsgID5
        '
        Me.qtxtEndMsgID5.AllowNegativeNumbers = False
        Me.qtxtEndMsgID5.AssociateLabel = Nothing
        Me.qtxtEndMsgID5.AssociateLabelAutoSize = False
        Me.qtxtEndMsgID5.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndMsgID5.AssociateLabelPadding = 0
        Me.qtxtEndMsgID5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtEndMsgID5.AssociateLabelText = Nothing
        Me.qtxtEndMsgID5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndMsgID5.ChangeBackColorOnFocus = True
        Me.qtxtEndMsgID5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtEndMsgID5.Editable = True
        Me.qtxtEndMsgID5.EnforceLowerCase = False
        Me.qtxtEndMsgID5.EnforceNormalCase = False
        Me.qtxtEndMsgID5.EnforceUpperCase = False
        Me.qtxtEndMsgID5.HasAssociateLabel = False
        Me.qtxtEndMsgID5.Location = New System.Drawing.Point(578, 455)
        Me.qtxtEndMsgID5.MaxLength = 8
        Me.qtxtEndMsgID5.MoneyPrecision = 0
        Me.qtxtEndMsgID5.Name = "qtxtEndMsgID5"
        Me.qtxtEndMsgID5.Size = New System.Drawing.Size(77, 20)
        Me.qtxtEndMsgID5.TabIndex = 60
        '
        'qtxtBegMsgID5
        '
        Me.qtxtBegMsgID5.AllowNegativeNumbers = False
        Me.qtxtBegMsgID5.AssociateLabel = Nothing
        Me.qtxtBegMsgID5.AssociateLabelAutoSize = False
        Me.qtxtBegMsgID5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegMsgID5.AssociateLabelPadding = 0
        Me.qtxtBegMsgID5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtBegMsgID5.AssociateLabelText = Nothing
        Me.qtxtBegMsgID5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegMsgID5.ChangeBackColorOnFocus = True
        Me.qtxtBegMsgID5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBegMsgID5.Editable = True
        Me.qtxtBegMsgID5.EnforceLowerCase = False
        Me.qtxtBegMsgID5.EnforceNormalCase = False
        Me.qtxtBegMsgID5.EnforceUpperCase = False
        Me.qtxtBegMsgID5.HasAssociateLabel = False
        Me.qtxtBegMsgID5.Location = New System.Drawing.Point(578, 429)
        Me.qtxtBegMsgID5.MaxLength = 8
        Me.qtxtBegMsgID5.MoneyPrecision = 0
        Me.qtxtBegMsgID5.Name = "qtxtBegMsgID5"
        Me.qtxtBegMsgID5.Size = New System.Drawing.Size(77, 20)
        Me.qtxtBegMsgID5.TabIndex = 55
        '
        'qtxtEndMsgID4
        '
        Me.qtxtEndMsgID4.AllowNegativeNumbers = False
        Me.qtxtEndMsgID4.AssociateLabel = Nothing
        Me.qtxtEndMsgID4.AssociateLabelAutoSize = False
        Me.qtxtEndMsgID4.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndMsgID4.AssociateLabelPadding = 0
        Me.qtxtEndMsgID4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtEndMsgID4.AssociateLabelText = Nothing
        Me.qtxtEndMsgID4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndMsgID4.ChangeBackColorOnFocus = True
        Me.qtxtEndMsgID4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtEndMsgID4.Editable = True
        Me.qtxtEndMsgID4.EnforceLowerCase = False
        Me.qtxtEndMsgID4.EnforceNormalCase = False
        Me.qtxtEndMsgID4.EnforceUpperCase = False
        Me.qtxtEndMsgID4.HasAssociateLabel = False
        Me.qtxtEndMsgID4.Location = New System.Drawing.Point(495, 455)
        Me.qtxtEndMsgID4.MaxLength = 8
        Me.qtxtEndMsgID4.MoneyPrecision = 0
        Me.qtxtEndMsgID4.Name = "qtxtEndMsgID4"
        Me.qtxtEndMsgID4.Size = New System.Drawing.Size(77, 20)
        Me.qtxtEndMsgID4.TabIndex = 59
        '
        'qtxtBegMsgID4
        '
        Me.qtxtBegMsgID4.AllowNegativeNumbers = False
        Me.qtxtBegMsgID4.AssociateLabel = Nothing
        Me.qtxtBegMsgID4.AssociateLabelAutoSize = False
        Me.qtxtBegMsgID4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegMsgID4.AssociateLabelPadding = 0
        Me.qtxtBegMsgID4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtBegMsgID4.AssociateLabelText = Nothing
        Me.qtxtBegMsgID4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegMsgID4.ChangeBackColorOnFocus = True
        Me.qtxtBegMsgID4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBegMsgID4.Editable = True
        Me.qtxtBegMsgID4.EnforceLowerCase = False
        Me.qtxtBegMsgID4.EnforceNormalCase = False
        Me.qtxtBegMsgID4.EnforceUpperCase = False
        Me.qtxtBegMsgID4.HasAssociateLabel = False
        Me.qtxtBegMsgID4.Location = New System.Drawing.Point(495, 429)
        Me.qtxtBegMsgID4.MaxLength = 8
        Me.qtxtBegMsgID4.MoneyPrecision = 0
        Me.qtxtBegMsgID4.Name = "qtxtBegMsgID4"
        Me.qtxtBegMsgID4.Size = New System.Drawing.Size(77, 20)
        Me.qtxtBegMsgID4.TabIndex = 54
        '
        'qtxtEndMsgID3
        '
        Me.qtxtEndMsgID3.AllowNegativeNumbers = False
        Me.qtxtEndMsgID3.AssociateLabel = Nothing
        Me.qtxtEndMsgID3.AssociateLabelAutoSize = False
        Me.qtxtEndMsgID3.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndMsgID3.AssociateLabelPadding = 0
        Me.qtxtEndMsgID3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtEndMsgID3.AssociateLabelText = Nothing
        Me.qtxtEndMsgID3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndMsgID3.ChangeBackColorOnFocus = True
        Me.qtxtEndMsgID3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtEndMsgID3.Editable = True
        Me.qtxtEndMsgID3.EnforceLowerCase = False
        Me.qtxtEndMsgID3.EnforceNormalCase = False
        Me.qtxtEndMsgID3.EnforceUpperCase = False
        Me.qtxtEndMsgID3.HasAssociateLabel = False
        Me.qtxtEndMsgID3.Location = New System.Drawing.Point(412, 455)
        Me.qtxtEndMsgID3.MaxLength = 8
        Me.qtxtEndMsgID3.MoneyPrecision = 0
        Me.qtxtEndMsgID3.Name = "qtxtEndMsgID3"
        Me.qtxtEndMsgID3.Size = New System.Drawing.Size(77, 20)
        Me.qtxtEndMsgID3.TabIndex = 58
        '
        'qtxtBegMsgID3
        '
        Me.qtxtBegMsgID3.AllowNegativeNumbers = False
        Me.qtxtBegMsgID3.AssociateLabel = Nothing
        Me.qtxtBegMsgID3.AssociateLabelAutoSize = False
        Me.qtxtBegMsgID3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegMsgID3.AssociateLabelPadding = 0
        Me.qtxtBegMsgID3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtBegMsgID3.AssociateLabelText = Nothing
        Me.qtxtBegMsgID3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegMsgID3.ChangeBackColorOnFocus = True
        Me.qtxtBegMsgID3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBegMsgID3.Editable = True
        Me.qtxtBegMsgID3.EnforceLowerCase = False
        Me.qtxtBegMsgID3.EnforceNormalCase = False
        Me.qtxtBegMsgID3.EnforceUpperCase = False
        Me.qtxtBegMsgID3.HasAssociateLabel = False
        Me.qtxtBegMsgID3.Location = New System.Drawing.Point(412, 429)
        Me.qtxtBegMsgID3.MaxLength = 8
        Me.qtxtBegMsgID3.MoneyPrecision = 0
        Me.qtxtBegMsgID3.Name = "qtxtBegMsgID3"
        Me.qtxtBegMsgID3.Size = New System.Drawing.Size(77, 20)
        Me.qtxtBegMsgID3.TabIndex = 53
        '
        'qtxtEndMsgID2
        '
        Me.qtxtEndMsgID2.AllowNegativeNumbers = False
        Me.qtxtEndMsgID2.AssociateLabel = Nothing
        Me.qtxtEndMsgID2.AssociateLabelAutoSize = False
        Me.qtxtEndMsgID2.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndMsgID2.AssociateLabelPadding = 0
        Me.qtxtEndMsgID2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtEndMsgID2.AssociateLabelText = Nothing
        Me.qtxtEndMsgID2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndMsgID2.ChangeBackColorOnFocus = True
        Me.qtxtEndMsgID2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtEndMsgID2.Editable = True
        Me.qtxtEndMsgID2.EnforceLowerCase = False
        Me.qtxtEndMsgID2.EnforceNormalCase = False
        Me.qtxtEndMsgID2.EnforceUpperCase = False
        Me.qtxtEndMsgID2.HasAssociateLabel = False
        Me.qtxtEndMsgID2.Location = New System.Drawing.Point(329, 455)
        Me.qtxtEndMsgID2.MaxLength = 8
        Me.qtxtEndMsgID2.MoneyPrecision = 0
        Me.qtxtEndMsgID2.Name = "qtxtEndMsgID2"
        Me.qtxtEndMsgID2.Size = New System.Drawing.Size(77, 20)
        Me.qtxtEndMsgID2.TabIndex = 57
        '
        'qtxtBegMsgID2
        '
        Me.qtxtBegMsgID2.AllowNegativeNumbers = False
        Me.qtxtBegMsgID2.AssociateLabel = Nothing
        Me.qtxtBegMsgID2.AssociateLabelAutoSize = False
        Me.qtxtBegMsgID2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegMsgID2.AssociateLabelPadding = 0
        Me.qtxtBegMsgID2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtBegMsgID2.AssociateLabelText = Nothing
        Me.qtxtBegMsgID2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegMsgID2.ChangeBackColorOnFocus = True
        Me.qtxtBegMsgID2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBegMsgID2.Editable = True
        Me.qtxtBegMsgID2.EnforceLowerCase = False
        Me.qtxtBegMsgID2.EnforceNormalCase = False
        Me.qtxtBegMsgID2.EnforceUpperCase = False
        Me.qtxtBegMsgID2.HasAssociateLabel = False
        Me.qtxtBegMsgID2.Location = New System.Drawing.Point(329, 429)
        Me.qtxtBegMsgID2.MaxLength = 8
        Me.qtxtBegMsgID2.MoneyPrecision = 0
        Me.qtxtBegMsgID2.Name = "qtxtBegMsgID2"
        Me.qtxtBegMsgID2.Size = New System.Drawing.Size(77, 20)
        Me.qtxtBegMsgID2.TabIndex = 52
        '
        'qtxtEndMsgID1
        '
        Me.qtxtEndMsgID1.AllowNegativeNumbers = False
        Me.qtxtEndMsgID1.AssociateLabel = Nothing
        Me.qtxtEndMsgID1.AssociateLabelAutoSize = False
        Me.qtxtEndMsgID1.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndMsgID1.AssociateLabelPadding = 0
        Me.qtxtEndMsgID1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtEndMsgID1.AssociateLabelText = Nothing
        Me.qtxtEndMsgID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndMsgID1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndMsgID1.ChangeBackColorOnFocus = True
        Me.qtxtEndMsgID1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtEndMsgID1.Editable = True
        Me.qtxtEndMsgID1.EnforceLowerCase = False
        Me.qtxtEndMsgID1.EnforceNormalCase = False
        Me.qtxtEndMsgID1.EnforceUpperCase = False
        Me.qtxtEndMsgID1.HasAssociateLabel = False
        Me.qtxtEndMsgID1.Location = New System.Drawing.Point(246, 455)
        Me.qtxtEndMsgID1.MaxLength = 8
        Me.qtxtEndMsgID1.MoneyPrecision = 0
        Me.qtxtEndMsgID1.Name = "qtxtEndMsgID1"
        Me.qtxtEndMsgID1.Size = New System.Drawing.Size(77, 20)
        Me.qtxtEndMsgID1.TabIndex = 56
        '
        'qtxtBegMsgID1
        '
        Me.qtxtBegMsgID1.AllowNegativeNumbers = False
        Me.qtxtBegMsgID1.AssociateLabel = Nothing
        Me.qtxtBegMsgID1.AssociateLabelAutoSize = False
        Me.qtxtBegMsgID1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegMsgID1.AssociateLabelPadding = 0
        Me.qtxtBegMsgID1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtBegMsgID1.AssociateLabelText = Nothing
        Me.qtxtBegMsgID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegMsgID1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegMsgID1.ChangeBackColorOnFocus = True
        Me.qtxtBegMsgID1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBegMsgID1.Editable = True
        Me.qtxtBegMsgID1.EnforceLowerCase = False
        Me.qtxtBegMsgID1.EnforceNormalCase = False
        Me.qtxtBegMsgID1.EnforceUpperCase = False
        Me.qtxtBegMsgID1.HasAssociateLabel = False
        Me.qtxtBegMsgID1.Location = New System.Drawing.Point(246, 429)
        Me.qtxtBegMsgID1.MaxLength = 8
        Me.qtxtBegMsgID1.MoneyPrecision = 0
        Me.qtxtBegMsgID1.Name = "qtxtBegMsgID1"
        Me.qtxtBegMsgID1.Size = New System.Drawing.Size(77, 20)
        Me.qtxtBegMsgID1.TabIndex = 51
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.qtxtTEXT4)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.qtxtTEXT3)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.qtxtTEXT2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.qtxtTEXT1)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Location = New System.Drawing.Point(104, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(556, 127)
        Me.GroupBox3.TabIndex = 161
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Text to be Printed on RFQ's"
        '
        'qtxtTEXT4
        '
        Me.qtxtTEXT4.AllowNegativeNumbers = False
        Me.qtxtTEXT4.AssociateLabel = Nothing
        Me.qtxtTEXT4.AssociateLabelAutoSize = False
        Me.qtxtTEXT4.AssociateLabelHighlightOnFocus = False
        Me.qtxtTEXT4.AssociateLabelPadding = 0
        Me.qtxtTEXT4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtTEXT4.AssociateLabelText = Nothing
        Me.qtxtTEXT4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTEXT4.ChangeBackColorOnFocus = True
        Me.qtxtTEXT4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtTEXT4.Editable = True
        Me.qtxtTEXT4.EnforceLowerCase = False
        Me.qtxtTEXT4.EnforceNormalCase = False
        Me.qtxtTEXT4.EnforceUpperCase = False
        Me.qtxtTEXT4.HasAssociateLabel = False
        Me.qtxtTEXT4.Location = New System.Drawing.Point(67, 94)
        Me.qtxtTEXT4.MaxLength = 50
        Me.qtxtTEXT4.MoneyPrecision = 2
        Me.qtxtTEXT4.Name = "qtxtTEXT4"
        Me.qtxtTEXT4.Size = New System.Drawing.Size(473, 20)
        Me.qtxtTEXT4.TabIndex = 49
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 97)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 166
        Me.Label30.Text = "TEXT4 :"
        '
        'qtxtTEXT3
        '
        Me.qtxtTEXT3.AllowNegativeNumbers = False
        Me.qtxtTEXT3.AssociateLabel = Nothing
        Me.qtxtTEXT3.AssociateLabelAutoSize = False
        Me.qtxtTEXT3.AssociateLabelHighlightOnFocus = False
        Me.qtxtTEXT3.AssociateLabelPadding = 0
        Me.qtxtTEXT3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtTEXT3.AssociateLabelText = Nothing
        Me.qtxtTEXT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTEXT3.ChangeBackColorOnFocus = True
        Me.qtxtTEXT3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtTEXT3.Editable = True
        Me.qtxtTEXT3.EnforceLowerCase = False
        Me.qtxtTEXT3.EnforceNormalCase = False
        Me.qtxtTEXT3.EnforceUpperCase = False
        Me.qtxtTEXT3.HasAssociateLabel = False
        Me.qtxtTEXT3.Location = New System.Drawing.Point(67, 69)
        Me.qtxtTEXT3.MaxLength = 50
        Me.qtxtTEXT3.MoneyPrecision = 2
        Me.qtxtTEXT3.Name = "qtxtTEXT3"
        Me.qtxtTEXT3.Size = New System.Drawing.Size(473, 20)
        Me.qtxtTEXT3.TabIndex = 48
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 164
        Me.Label28.Text = "TEXT3 :"
        '
        'qtxtTEXT2
        '
        Me.qtxtTEXT2.AllowNegativeNumbers = False
        Me.qtxtTEXT2.AssociateLabel = Nothing
        Me.qtxtTEXT2.AssociateLabelAutoSize = False
        Me.qtxtTEXT2.AssociateLabelHighlightOnFocus = False
        Me.qtxtTEXT2.AssociateLabelPadding = 0
        Me.qtxtTEXT2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtTEXT2.AssociateLabelText = Nothing
        Me.qtxtTEXT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTEXT2.ChangeBackColorOnFocus = True
        Me.qtxtTEXT2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtTEXT2.Editable = True
        Me.qtxtTEXT2.EnforceLowerCase = False
        Me.qtxtTEXT2.EnforceNormalCase = False
        Me.qtxtTEXT2.EnforceUpperCase = False
        Me.qtxtTEXT2.HasAssociateLabel = False
        Me.qtxtTEXT2.Location = New System.Drawing.Point(67, 45)
        Me.qtxtTEXT2.MaxLength = 50
        Me.qtxtTEXT2.MoneyPrecision = 2
        Me.qtxtTEXT2.Name = "qtxtTEXT2"
        Me.qtxtTEXT2.Size = New System.Drawing.Size(473, 20)
        Me.qtxtTEXT2.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 162
        Me.Label7.Text = "TEXT2 :"
        '
        'qtxtTEXT1
        '
        Me.qtxtTEXT1.AllowNegativeNumbers = False
        Me.qtxtTEXT1.AssociateLabel = Nothing
        Me.qtxtTEXT1.AssociateLabelAutoSize = False
        Me.qtxtTEXT1.AssociateLabelHighlightOnFocus = False
        Me.qtxtTEXT1.AssociateLabelPadding = 0
        Me.qtxtTEXT1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtTEXT1.AssociateLabelText = Nothing
        Me.qtxtTEXT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTEXT1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTEXT1.ChangeBackColorOnFocus = True
        Me.qtxtTEXT1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtTEXT1.Editable = True
        Me.qtxtTEXT1.EnforceLowerCase = False
        Me.qtxtTEXT1.EnforceNormalCase = False
        Me.qtxtTEXT1.EnforceUpperCase = False
        Me.qtxtTEXT1.HasAssociateLabel = False
        Me.qtxtTEXT1.Location = New System.Drawing.Point(67, 22)
        Me.qtxtTEXT1.MaxLength = 50
        Me.qtxtTEXT1.MoneyPrecision = 2
        Me.qtxtTEXT1.Name = "qtxtTEXT1"
        Me.qtxtTEXT1.Size = New System.Drawing.Size(473, 20)
        Me.qtxtTEXT1.TabIndex = 46
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 160
        Me.Label29.Text = "TEXT1 :"
        '
        'grpVendors
        '
        Me.grpVendors.Controls.Add(Me.Label24)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd19)
        Me.grpVendors.Controls.Add(Me.qtxtVendor19)
        Me.grpVendors.Controls.Add(Me.Label25)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd14)
        Me.grpVendors.Controls.Add(Me.qtxtVendor14)
        Me.grpVendors.Controls.Add(Me.Label26)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd9)
        Me.grpVendors.Controls.Add(Me.qtxtVendor9)
        Me.grpVendors.Controls.Add(Me.Label27)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd4)
        Me.grpVendors.Controls.Add(Me.qtxtVendor4)
        Me.grpVendors.Controls.Add(Me.Label20)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd18)
        Me.grpVendors.Controls.Add(Me.qtxtVendor18)
        Me.grpVendors.Controls.Add(Me.Label21)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd13)
        Me.grpVendors.Controls.Add(Me.qtxtVendor13)
        Me.grpVendors.Controls.Add(Me.Label22)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd8)
        Me.grpVendors.Controls.Add(Me.qtxtVendor8)
        Me.grpVendors.Controls.Add(Me.Label23)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd3)
        Me.grpVendors.Controls.Add(Me.qtxtVendor3)
        Me.grpVendors.Controls.Add(Me.Label16)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd17)
        Me.grpVendors.Controls.Add(Me.qtxtVendor17)
        Me.grpVendors.Controls.Add(Me.Label17)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd12)
        Me.grpVendors.Controls.Add(Me.qtxtVendor12)
        Me.grpVendors.Controls.Add(Me.Label18)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd7)
        Me.grpVendors.Controls.Add(Me.qtxtVendor7)
        Me.grpVendors.Controls.Add(Me.Label19)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd2)
        Me.grpVendors.Controls.Add(Me.qtxtVendor2)
        Me.grpVendors.Controls.Add(Me.Label12)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd16)
        Me.grpVendors.Controls.Add(Me.qtxtVendor16)
        Me.grpVendors.Controls.Add(Me.Label13)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd11)
        Me.grpVendors.Controls.Add(Me.qtxtVendor11)
        Me.grpVendors.Controls.Add(Me.Label14)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd6)
        Me.grpVendors.Controls.Add(Me.qtxtVendor6)
        Me.grpVendors.Controls.Add(Me.Label15)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd1)
        Me.grpVendors.Controls.Add(Me.qtxtVendor1)
        Me.grpVendors.Controls.Add(Me.Label11)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd15)
        Me.grpVendors.Controls.Add(Me.qtxtVendor15)
        Me.grpVendors.Controls.Add(Me.Label10)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd10)
        Me.grpVendors.Controls.Add(Me.qtxtVendor10)
        Me.grpVendors.Controls.Add(Me.Label9)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd5)
        Me.grpVendors.Controls.Add(Me.qtxtVendor5)
        Me.grpVendors.Controls.Add(Me.Label8)
        Me.grpVendors.Controls.Add(Me.qtxtVendAdd0)
        Me.grpVendors.Controls.Add(Me.qtxtVendor0)
        Me.grpVendors.Location = New System.Drawing.Point(19, 133)
        Me.grpVendors.Name = "grpVendors"
        Me.grpVendors.Size = New System.Drawing.Size(727, 129)
        Me.grpVendors.TabIndex = 160
        Me.grpVendors.TabStop = False
        Me.grpVendors.Text = "Vendors"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(672, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 13)
        Me.Label24.TabIndex = 217
        Me.Label24.Text = "/"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd19
        '
        Me.qtxtVendAdd19.AllowNegativeNumbers = False
        Me.qtxtVendAdd19.AssociateLabel = Nothing
        Me.qtxtVendAdd19.AssociateLabelAutoSize = False
        Me.qtxtVendAdd19.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd19.AssociateLabelPadding = 0
        Me.qtxtVendAdd19.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd19.AssociateLabelText = Nothing
        Me.qtxtVendAdd19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd19.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd19.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd19.Editable = True
        Me.qtxtVendAdd19.EnforceLowerCase = False
        Me.qtxtVendAdd19.EnforceNormalCase = False
        Me.qtxtVendAdd19.EnforceUpperCase = False
        Me.qtxtVendAdd19.HasAssociateLabel = False
        Me.qtxtVendAdd19.Location = New System.Drawing.Point(685, 93)
        Me.qtxtVendAdd19.MaxLength = 2
        Me.qtxtVendAdd19.MoneyPrecision = 2
        Me.qtxtVendAdd19.Name = "qtxtVendAdd19"
        Me.qtxtVendAdd19.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd19.TabIndex = 45
        '
        'qtxtVendor19
        '
        Me.qtxtVendor19.AllowNegativeNumbers = False
        Me.qtxtVendor19.AssociateLabel = Nothing
        Me.qtxtVendor19.AssociateLabelAutoSize = False
        Me.qtxtVendor19.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor19.AssociateLabelPadding = 0
        Me.qtxtVendor19.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor19.AssociateLabelText = Nothing
        Me.qtxtVendor19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor19.ChangeBackColorOnFocus = True
        Me.qtxtVendor19.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor19.Editable = True
        Me.qtxtVendor19.EnforceLowerCase = False
        Me.qtxtVendor19.EnforceNormalCase = False
        Me.qtxtVendor19.EnforceUpperCase = False
        Me.qtxtVendor19.HasAssociateLabel = False
        Me.qtxtVendor19.Location = New System.Drawing.Point(590, 93)
        Me.qtxtVendor19.MaxLength = 6
        Me.qtxtVendor19.MoneyPrecision = 0
        Me.qtxtVendor19.Name = "qtxtVendor19"
        Me.qtxtVendor19.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor19.TabIndex = 44
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(672, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 13)
        Me.Label25.TabIndex = 214
        Me.Label25.Text = "/"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd14
        '
        Me.qtxtVendAdd14.AllowNegativeNumbers = False
        Me.qtxtVendAdd14.AssociateLabel = Nothing
        Me.qtxtVendAdd14.AssociateLabelAutoSize = False
        Me.qtxtVendAdd14.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd14.AssociateLabelPadding = 0
        Me.qtxtVendAdd14.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd14.AssociateLabelText = Nothing
        Me.qtxtVendAdd14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd14.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd14.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd14.Editable = True
        Me.qtxtVendAdd14.EnforceLowerCase = False
        Me.qtxtVendAdd14.EnforceNormalCase = False
        Me.qtxtVendAdd14.EnforceUpperCase = False
        Me.qtxtVendAdd14.HasAssociateLabel = False
        Me.qtxtVendAdd14.Location = New System.Drawing.Point(685, 67)
        Me.qtxtVendAdd14.MaxLength = 2
        Me.qtxtVendAdd14.MoneyPrecision = 2
        Me.qtxtVendAdd14.Name = "qtxtVendAdd14"
        Me.qtxtVendAdd14.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd14.TabIndex = 35
        '
        'qtxtVendor14
        '
        Me.qtxtVendor14.AllowNegativeNumbers = False
        Me.qtxtVendor14.AssociateLabel = Nothing
        Me.qtxtVendor14.AssociateLabelAutoSize = False
        Me.qtxtVendor14.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor14.AssociateLabelPadding = 0
        Me.qtxtVendor14.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor14.AssociateLabelText = Nothing
        Me.qtxtVendor14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor14.ChangeBackColorOnFocus = True
        Me.qtxtVendor14.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor14.Editable = True
        Me.qtxtVendor14.EnforceLowerCase = False
        Me.qtxtVendor14.EnforceNormalCase = False
        Me.qtxtVendor14.EnforceUpperCase = False
        Me.qtxtVendor14.HasAssociateLabel = False
        Me.qtxtVendor14.Location = New System.Drawing.Point(590, 67)
        Me.qtxtVendor14.MaxLength = 6
        Me.qtxtVendor14.MoneyPrecision = 0
        Me.qtxtVendor14.Name = "qtxtVendor14"
        Me.qtxtVendor14.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor14.TabIndex = 34
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(672, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(12, 13)
        Me.Label26.TabIndex = 211
        Me.Label26.Text = "/"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd9
        '
        Me.qtxtVendAdd9.AllowNegativeNumbers = False
        Me.qtxtVendAdd9.AssociateLabel = Nothing
        Me.qtxtVendAdd9.AssociateLabelAutoSize = False
        Me.qtxtVendAdd9.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd9.AssociateLabelPadding = 0
        Me.qtxtVendAdd9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd9.AssociateLabelText = Nothing
        Me.qtxtVendAdd9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd9.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd9.Editable = True
        Me.qtxtVendAdd9.EnforceLowerCase = False
        Me.qtxtVendAdd9.EnforceNormalCase = False
        Me.qtxtVendAdd9.EnforceUpperCase = False
        Me.qtxtVendAdd9.HasAssociateLabel = False
        Me.qtxtVendAdd9.Location = New System.Drawing.Point(685, 41)
        Me.qtxtVendAdd9.MaxLength = 2
        Me.qtxtVendAdd9.MoneyPrecision = 2
        Me.qtxtVendAdd9.Name = "qtxtVendAdd9"
        Me.qtxtVendAdd9.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd9.TabIndex = 25
        '
        'qtxtVendor9
        '
        Me.qtxtVendor9.AllowNegativeNumbers = False
        Me.qtxtVendor9.AssociateLabel = Nothing
        Me.qtxtVendor9.AssociateLabelAutoSize = False
        Me.qtxtVendor9.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor9.AssociateLabelPadding = 0
        Me.qtxtVendor9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor9.AssociateLabelText = Nothing
        Me.qtxtVendor9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor9.ChangeBackColorOnFocus = True
        Me.qtxtVendor9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor9.Editable = True
        Me.qtxtVendor9.EnforceLowerCase = False
        Me.qtxtVendor9.EnforceNormalCase = False
        Me.qtxtVendor9.EnforceUpperCase = False
        Me.qtxtVendor9.HasAssociateLabel = False
        Me.qtxtVendor9.Location = New System.Drawing.Point(590, 41)
        Me.qtxtVendor9.MaxLength = 6
        Me.qtxtVendor9.MoneyPrecision = 0
        Me.qtxtVendor9.Name = "qtxtVendor9"
        Me.qtxtVendor9.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor9.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(672, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(12, 13)
        Me.Label27.TabIndex = 208
        Me.Label27.Text = "/"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd4
        '
        Me.qtxtVendAdd4.AllowNegativeNumbers = False
        Me.qtxtVendAdd4.AssociateLabel = Nothing
        Me.qtxtVendAdd4.AssociateLabelAutoSize = False
        Me.qtxtVendAdd4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd4.AssociateLabelPadding = 0
        Me.qtxtVendAdd4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd4.AssociateLabelText = Nothing
        Me.qtxtVendAdd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd4.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd4.Editable = True
        Me.qtxtVendAdd4.EnforceLowerCase = False
        Me.qtxtVendAdd4.EnforceNormalCase = False
        Me.qtxtVendAdd4.EnforceUpperCase = False
        Me.qtxtVendAdd4.HasAssociateLabel = False
        Me.qtxtVendAdd4.Location = New System.Drawing.Point(685, 15)
        Me.qtxtVendAdd4.MaxLength = 2
        Me.qtxtVendAdd4.MoneyPrecision = 2
        Me.qtxtVendAdd4.Name = "qtxtVendAdd4"
        Me.qtxtVendAdd4.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd4.TabIndex = 15
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor4.AssociateLabelText = Nothing
        Me.qtxtVendor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor4.ChangeBackColorOnFocus = True
        Me.qtxtVendor4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor4.Editable = True
        Me.qtxtVendor4.EnforceLowerCase = False
        Me.qtxtVendor4.EnforceNormalCase = False
        Me.qtxtVendor4.EnforceUpperCase = False
        Me.qtxtVendor4.HasAssociateLabel = False
        Me.qtxtVendor4.Location = New System.Drawing.Point(590, 15)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 0
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor4.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(526, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 13)
        Me.Label20.TabIndex = 205
        Me.Label20.Text = "/"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd18
        '
        Me.qtxtVendAdd18.AllowNegativeNumbers = False
        Me.qtxtVendAdd18.AssociateLabel = Nothing
        Me.qtxtVendAdd18.AssociateLabelAutoSize = False
        Me.qtxtVendAdd18.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd18.AssociateLabelPadding = 0
        Me.qtxtVendAdd18.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd18.AssociateLabelText = Nothing
        Me.qtxtVendAdd18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd18.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd18.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd18.Editable = True
        Me.qtxtVendAdd18.EnforceLowerCase = False
        Me.qtxtVendAdd18.EnforceNormalCase = False
        Me.qtxtVendAdd18.EnforceUpperCase = False
        Me.qtxtVendAdd18.HasAssociateLabel = False
        Me.qtxtVendAdd18.Location = New System.Drawing.Point(539, 93)
        Me.qtxtVendAdd18.MaxLength = 2
        Me.qtxtVendAdd18.MoneyPrecision = 2
        Me.qtxtVendAdd18.Name = "qtxtVendAdd18"
        Me.qtxtVendAdd18.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd18.TabIndex = 43
        '
        'qtxtVendor18
        '
        Me.qtxtVendor18.AllowNegativeNumbers = False
        Me.qtxtVendor18.AssociateLabel = Nothing
        Me.qtxtVendor18.AssociateLabelAutoSize = False
        Me.qtxtVendor18.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor18.AssociateLabelPadding = 0
        Me.qtxtVendor18.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor18.AssociateLabelText = Nothing
        Me.qtxtVendor18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor18.ChangeBackColorOnFocus = True
        Me.qtxtVendor18.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor18.Editable = True
        Me.qtxtVendor18.EnforceLowerCase = False
        Me.qtxtVendor18.EnforceNormalCase = False
        Me.qtxtVendor18.EnforceUpperCase = False
        Me.qtxtVendor18.HasAssociateLabel = False
        Me.qtxtVendor18.Location = New System.Drawing.Point(444, 93)
        Me.qtxtVendor18.MaxLength = 6
        Me.qtxtVendor18.MoneyPrecision = 0
        Me.qtxtVendor18.Name = "qtxtVendor18"
        Me.qtxtVendor18.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor18.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(526, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 13)
        Me.Label21.TabIndex = 202
        Me.Label21.Text = "/"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd13
        '
        Me.qtxtVendAdd13.AllowNegativeNumbers = False
        Me.qtxtVendAdd13.AssociateLabel = Nothing
        Me.qtxtVendAdd13.AssociateLabelAutoSize = False
        Me.qtxtVendAdd13.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd13.AssociateLabelPadding = 0
        Me.qtxtVendAdd13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd13.AssociateLabelText = Nothing
        Me.qtxtVendAdd13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd13.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd13.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd13.Editable = True
        Me.qtxtVendAdd13.EnforceLowerCase = False
        Me.qtxtVendAdd13.EnforceNormalCase = False
        Me.qtxtVendAdd13.EnforceUpperCase = False
        Me.qtxtVendAdd13.HasAssociateLabel = False
        Me.qtxtVendAdd13.Location = New System.Drawing.Point(539, 67)
        Me.qtxtVendAdd13.MaxLength = 2
        Me.qtxtVendAdd13.MoneyPrecision = 2
        Me.qtxtVendAdd13.Name = "qtxtVendAdd13"
        Me.qtxtVendAdd13.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd13.TabIndex = 33
        '
        'qtxtVendor13
        '
        Me.qtxtVendor13.AllowNegativeNumbers = False
        Me.qtxtVendor13.AssociateLabel = Nothing
        Me.qtxtVendor13.AssociateLabelAutoSize = False
        Me.qtxtVendor13.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor13.AssociateLabelPadding = 0
        Me.qtxtVendor13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor13.AssociateLabelText = Nothing
        Me.qtxtVendor13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor13.ChangeBackColorOnFocus = True
        Me.qtxtVendor13.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor13.Editable = True
        Me.qtxtVendor13.EnforceLowerCase = False
        Me.qtxtVendor13.EnforceNormalCase = False
        Me.qtxtVendor13.EnforceUpperCase = False
        Me.qtxtVendor13.HasAssociateLabel = False
        Me.qtxtVendor13.Location = New System.Drawing.Point(444, 67)
        Me.qtxtVendor13.MaxLength = 6
        Me.qtxtVendor13.MoneyPrecision = 0
        Me.qtxtVendor13.Name = "qtxtVendor13"
        Me.qtxtVendor13.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor13.TabIndex = 32
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(526, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 13)
        Me.Label22.TabIndex = 199
        Me.Label22.Text = "/"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd8
        '
        Me.qtxtVendAdd8.AllowNegativeNumbers = False
        Me.qtxtVendAdd8.AssociateLabel = Nothing
        Me.qtxtVendAdd8.AssociateLabelAutoSize = False
        Me.qtxtVendAdd8.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd8.AssociateLabelPadding = 0
        Me.qtxtVendAdd8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd8.AssociateLabelText = Nothing
        Me.qtxtVendAdd8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd8.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd8.Editable = True
        Me.qtxtVendAdd8.EnforceLowerCase = False
        Me.qtxtVendAdd8.EnforceNormalCase = False
        Me.qtxtVendAdd8.EnforceUpperCase = False
        Me.qtxtVendAdd8.HasAssociateLabel = False
        Me.qtxtVendAdd8.Location = New System.Drawing.Point(539, 41)
        Me.qtxtVendAdd8.MaxLength = 2
        Me.qtxtVendAdd8.MoneyPrecision = 2
        Me.qtxtVendAdd8.Name = "qtxtVendAdd8"
        Me.qtxtVendAdd8.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd8.TabIndex = 23
        '
        'qtxtVendor8
        '
        Me.qtxtVendor8.AllowNegativeNumbers = False
        Me.qtxtVendor8.AssociateLabel = Nothing
        Me.qtxtVendor8.AssociateLabelAutoSize = False
        Me.qtxtVendor8.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor8.AssociateLabelPadding = 0
        Me.qtxtVendor8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor8.AssociateLabelText = Nothing
        Me.qtxtVendor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor8.ChangeBackColorOnFocus = True
        Me.qtxtVendor8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor8.Editable = True
        Me.qtxtVendor8.EnforceLowerCase = False
        Me.qtxtVendor8.EnforceNormalCase = False
        Me.qtxtVendor8.EnforceUpperCase = False
        Me.qtxtVendor8.HasAssociateLabel = False
        Me.qtxtVendor8.Location = New System.Drawing.Point(444, 41)
        Me.qtxtVendor8.MaxLength = 6
        Me.qtxtVendor8.MoneyPrecision = 0
        Me.qtxtVendor8.Name = "qtxtVendor8"
        Me.qtxtVendor8.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor8.TabIndex = 22
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(526, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(12, 13)
        Me.Label23.TabIndex = 196
        Me.Label23.Text = "/"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd3
        '
        Me.qtxtVendAdd3.AllowNegativeNumbers = False
        Me.qtxtVendAdd3.AssociateLabel = Nothing
        Me.qtxtVendAdd3.AssociateLabelAutoSize = False
        Me.qtxtVendAdd3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd3.AssociateLabelPadding = 0
        Me.qtxtVendAdd3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd3.AssociateLabelText = Nothing
        Me.qtxtVendAdd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd3.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd3.Editable = True
        Me.qtxtVendAdd3.EnforceLowerCase = False
        Me.qtxtVendAdd3.EnforceNormalCase = False
        Me.qtxtVendAdd3.EnforceUpperCase = False
        Me.qtxtVendAdd3.HasAssociateLabel = False
        Me.qtxtVendAdd3.Location = New System.Drawing.Point(539, 15)
        Me.qtxtVendAdd3.MaxLength = 2
        Me.qtxtVendAdd3.MoneyPrecision = 2
        Me.qtxtVendAdd3.Name = "qtxtVendAdd3"
        Me.qtxtVendAdd3.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd3.TabIndex = 13
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor3.AssociateLabelText = Nothing
        Me.qtxtVendor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor3.ChangeBackColorOnFocus = True
        Me.qtxtVendor3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor3.Editable = True
        Me.qtxtVendor3.EnforceLowerCase = False
        Me.qtxtVendor3.EnforceNormalCase = False
        Me.qtxtVendor3.EnforceUpperCase = False
        Me.qtxtVendor3.HasAssociateLabel = False
        Me.qtxtVendor3.Location = New System.Drawing.Point(444, 15)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 0
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor3.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(380, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 13)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "/"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd17
        '
        Me.qtxtVendAdd17.AllowNegativeNumbers = False
        Me.qtxtVendAdd17.AssociateLabel = Nothing
        Me.qtxtVendAdd17.AssociateLabelAutoSize = False
        Me.qtxtVendAdd17.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd17.AssociateLabelPadding = 0
        Me.qtxtVendAdd17.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd17.AssociateLabelText = Nothing
        Me.qtxtVendAdd17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd17.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd17.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd17.Editable = True
        Me.qtxtVendAdd17.EnforceLowerCase = False
        Me.qtxtVendAdd17.EnforceNormalCase = False
        Me.qtxtVendAdd17.EnforceUpperCase = False
        Me.qtxtVendAdd17.HasAssociateLabel = False
        Me.qtxtVendAdd17.Location = New System.Drawing.Point(393, 93)
        Me.qtxtVendAdd17.MaxLength = 2
        Me.qtxtVendAdd17.MoneyPrecision = 2
        Me.qtxtVendAdd17.Name = "qtxtVendAdd17"
        Me.qtxtVendAdd17.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd17.TabIndex = 41
        '
        'qtxtVendor17
        '
        Me.qtxtVendor17.AllowNegativeNumbers = False
        Me.qtxtVendor17.AssociateLabel = Nothing
        Me.qtxtVendor17.AssociateLabelAutoSize = False
        Me.qtxtVendor17.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor17.AssociateLabelPadding = 0
        Me.qtxtVendor17.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor17.AssociateLabelText = Nothing
        Me.qtxtVendor17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor17.ChangeBackColorOnFocus = True
        Me.qtxtVendor17.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor17.Editable = True
        Me.qtxtVendor17.EnforceLowerCase = False
        Me.qtxtVendor17.EnforceNormalCase = False
        Me.qtxtVendor17.EnforceUpperCase = False
        Me.qtxtVendor17.HasAssociateLabel = False
        Me.qtxtVendor17.Location = New System.Drawing.Point(298, 93)
        Me.qtxtVendor17.MaxLength = 6
        Me.qtxtVendor17.MoneyPrecision = 0
        Me.qtxtVendor17.Name = "qtxtVendor17"
        Me.qtxtVendor17.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor17.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(380, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 13)
        Me.Label17.TabIndex = 190
        Me.Label17.Text = "/"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd12
        '
        Me.qtxtVendAdd12.AllowNegativeNumbers = False
        Me.qtxtVendAdd12.AssociateLabel = Nothing
        Me.qtxtVendAdd12.AssociateLabelAutoSize = False
        Me.qtxtVendAdd12.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd12.AssociateLabelPadding = 0
        Me.qtxtVendAdd12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd12.AssociateLabelText = Nothing
        Me.qtxtVendAdd12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd12.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd12.Editable = True
        Me.qtxtVendAdd12.EnforceLowerCase = False
        Me.qtxtVendAdd12.EnforceNormalCase = False
        Me.qtxtVendAdd12.EnforceUpperCase = False
        Me.qtxtVendAdd12.HasAssociateLabel = False
        Me.qtxtVendAdd12.Location = New System.Drawing.Point(393, 67)
        Me.qtxtVendAdd12.MaxLength = 2
        Me.qtxtVendAdd12.MoneyPrecision = 2
        Me.qtxtVendAdd12.Name = "qtxtVendAdd12"
        Me.qtxtVendAdd12.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd12.TabIndex = 31
        '
        'qtxtVendor12
        '
        Me.qtxtVendor12.AllowNegativeNumbers = False
        Me.qtxtVendor12.AssociateLabel = Nothing
        Me.qtxtVendor12.AssociateLabelAutoSize = False
        Me.qtxtVendor12.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor12.AssociateLabelPadding = 0
        Me.qtxtVendor12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor12.AssociateLabelText = Nothing
        Me.qtxtVendor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor12.ChangeBackColorOnFocus = True
        Me.qtxtVendor12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor12.Editable = True
        Me.qtxtVendor12.EnforceLowerCase = False
        Me.qtxtVendor12.EnforceNormalCase = False
        Me.qtxtVendor12.EnforceUpperCase = False
        Me.qtxtVendor12.HasAssociateLabel = False
        Me.qtxtVendor12.Location = New System.Drawing.Point(298, 67)
        Me.qtxtVendor12.MaxLength = 6
        Me.qtxtVendor12.MoneyPrecision = 0
        Me.qtxtVendor12.Name = "qtxtVendor12"
        Me.qtxtVendor12.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor12.TabIndex = 30
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(380, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 13)
        Me.Label18.TabIndex = 187
        Me.Label18.Text = "/"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd7
        '
        Me.qtxtVendAdd7.AllowNegativeNumbers = False
        Me.qtxtVendAdd7.AssociateLabel = Nothing
        Me.qtxtVendAdd7.AssociateLabelAutoSize = False
        Me.qtxtVendAdd7.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd7.AssociateLabelPadding = 0
        Me.qtxtVendAdd7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd7.AssociateLabelText = Nothing
        Me.qtxtVendAdd7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd7.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd7.Editable = True
        Me.qtxtVendAdd7.EnforceLowerCase = False
        Me.qtxtVendAdd7.EnforceNormalCase = False
        Me.qtxtVendAdd7.EnforceUpperCase = False
        Me.qtxtVendAdd7.HasAssociateLabel = False
        Me.qtxtVendAdd7.Location = New System.Drawing.Point(393, 41)
        Me.qtxtVendAdd7.MaxLength = 2
        Me.qtxtVendAdd7.MoneyPrecision = 2
        Me.qtxtVendAdd7.Name = "qtxtVendAdd7"
        Me.qtxtVendAdd7.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd7.TabIndex = 21
        '
        'qtxtVendor7
        '
        Me.qtxtVendor7.AllowNegativeNumbers = False
        Me.qtxtVendor7.AssociateLabel = Nothing
        Me.qtxtVendor7.AssociateLabelAutoSize = False
        Me.qtxtVendor7.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor7.AssociateLabelPadding = 0
        Me.qtxtVendor7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor7.AssociateLabelText = Nothing
        Me.qtxtVendor7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor7.ChangeBackColorOnFocus = True
        Me.qtxtVendor7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor7.Editable = True
        Me.qtxtVendor7.EnforceLowerCase = False
        Me.qtxtVendor7.EnforceNormalCase = False
        Me.qtxtVendor7.EnforceUpperCase = False
        Me.qtxtVendor7.HasAssociateLabel = False
        Me.qtxtVendor7.Location = New System.Drawing.Point(298, 41)
        Me.qtxtVendor7.MaxLength = 6
        Me.qtxtVendor7.MoneyPrecision = 0
        Me.qtxtVendor7.Name = "qtxtVendor7"
        Me.qtxtVendor7.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor7.TabIndex = 20
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(380, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 13)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "/"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd2
        '
        Me.qtxtVendAdd2.AllowNegativeNumbers = False
        Me.qtxtVendAdd2.AssociateLabel = Nothing
        Me.qtxtVendAdd2.AssociateLabelAutoSize = False
        Me.qtxtVendAdd2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd2.AssociateLabelPadding = 0
        Me.qtxtVendAdd2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd2.AssociateLabelText = Nothing
        Me.qtxtVendAdd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd2.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd2.Editable = True
        Me.qtxtVendAdd2.EnforceLowerCase = False
        Me.qtxtVendAdd2.EnforceNormalCase = False
        Me.qtxtVendAdd2.EnforceUpperCase = False
        Me.qtxtVendAdd2.HasAssociateLabel = False
        Me.qtxtVendAdd2.Location = New System.Drawing.Point(393, 15)
        Me.qtxtVendAdd2.MaxLength = 2
        Me.qtxtVendAdd2.MoneyPrecision = 2
        Me.qtxtVendAdd2.Name = "qtxtVendAdd2"
        Me.qtxtVendAdd2.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd2.TabIndex = 11
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor2.AssociateLabelText = Nothing
        Me.qtxtVendor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor2.ChangeBackColorOnFocus = True
        Me.qtxtVendor2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor2.Editable = True
        Me.qtxtVendor2.EnforceLowerCase = False
        Me.qtxtVendor2.EnforceNormalCase = False
        Me.qtxtVendor2.EnforceUpperCase = False
        Me.qtxtVendor2.HasAssociateLabel = False
        Me.qtxtVendor2.Location = New System.Drawing.Point(298, 15)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 0
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor2.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(234, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 181
        Me.Label12.Text = "/"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd16
        '
        Me.qtxtVendAdd16.AllowNegativeNumbers = False
        Me.qtxtVendAdd16.AssociateLabel = Nothing
        Me.qtxtVendAdd16.AssociateLabelAutoSize = False
        Me.qtxtVendAdd16.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd16.AssociateLabelPadding = 0
        Me.qtxtVendAdd16.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd16.AssociateLabelText = Nothing
        Me.qtxtVendAdd16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd16.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd16.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd16.Editable = True
        Me.qtxtVendAdd16.EnforceLowerCase = False
        Me.qtxtVendAdd16.EnforceNormalCase = False
        Me.qtxtVendAdd16.EnforceUpperCase = False
        Me.qtxtVendAdd16.HasAssociateLabel = False
        Me.qtxtVendAdd16.Location = New System.Drawing.Point(247, 93)
        Me.qtxtVendAdd16.MaxLength = 2
        Me.qtxtVendAdd16.MoneyPrecision = 2
        Me.qtxtVendAdd16.Name = "qtxtVendAdd16"
        Me.qtxtVendAdd16.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd16.TabIndex = 39
        '
        'qtxtVendor16
        '
        Me.qtxtVendor16.AllowNegativeNumbers = False
        Me.qtxtVendor16.AssociateLabel = Nothing
        Me.qtxtVendor16.AssociateLabelAutoSize = False
        Me.qtxtVendor16.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor16.AssociateLabelPadding = 0
        Me.qtxtVendor16.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor16.AssociateLabelText = Nothing
        Me.qtxtVendor16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor16.ChangeBackColorOnFocus = True
        Me.qtxtVendor16.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor16.Editable = True
        Me.qtxtVendor16.EnforceLowerCase = False
        Me.qtxtVendor16.EnforceNormalCase = False
        Me.qtxtVendor16.EnforceUpperCase = False
        Me.qtxtVendor16.HasAssociateLabel = False
        Me.qtxtVendor16.Location = New System.Drawing.Point(152, 93)
        Me.qtxtVendor16.MaxLength = 6
        Me.qtxtVendor16.MoneyPrecision = 0
        Me.qtxtVendor16.Name = "qtxtVendor16"
        Me.qtxtVendor16.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor16.TabIndex = 38
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(234, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 13)
        Me.Label13.TabIndex = 178
        Me.Label13.Text = "/"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd11
        '
        Me.qtxtVendAdd11.AllowNegativeNumbers = False
        Me.qtxtVendAdd11.AssociateLabel = Nothing
        Me.qtxtVendAdd11.AssociateLabelAutoSize = False
        Me.qtxtVendAdd11.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd11.AssociateLabelPadding = 0
        Me.qtxtVendAdd11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd11.AssociateLabelText = Nothing
        Me.qtxtVendAdd11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd11.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd11.Editable = True
        Me.qtxtVendAdd11.EnforceLowerCase = False
        Me.qtxtVendAdd11.EnforceNormalCase = False
        Me.qtxtVendAdd11.EnforceUpperCase = False
        Me.qtxtVendAdd11.HasAssociateLabel = False
        Me.qtxtVendAdd11.Location = New System.Drawing.Point(247, 67)
        Me.qtxtVendAdd11.MaxLength = 2
        Me.qtxtVendAdd11.MoneyPrecision = 2
        Me.qtxtVendAdd11.Name = "qtxtVendAdd11"
        Me.qtxtVendAdd11.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd11.TabIndex = 29
        '
        'qtxtVendor11
        '
        Me.qtxtVendor11.AllowNegativeNumbers = False
        Me.qtxtVendor11.AssociateLabel = Nothing
        Me.qtxtVendor11.AssociateLabelAutoSize = False
        Me.qtxtVendor11.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor11.AssociateLabelPadding = 0
        Me.qtxtVendor11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor11.AssociateLabelText = Nothing
        Me.qtxtVendor11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor11.ChangeBackColorOnFocus = True
        Me.qtxtVendor11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor11.Editable = True
        Me.qtxtVendor11.EnforceLowerCase = False
        Me.qtxtVendor11.EnforceNormalCase = False
        Me.qtxtVendor11.EnforceUpperCase = False
        Me.qtxtVendor11.HasAssociateLabel = False
        Me.qtxtVendor11.Location = New System.Drawing.Point(152, 67)
        Me.qtxtVendor11.MaxLength = 6
        Me.qtxtVendor11.MoneyPrecision = 0
        Me.qtxtVendor11.Name = "qtxtVendor11"
        Me.qtxtVendor11.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor11.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(234, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 13)
        Me.Label14.TabIndex = 175
        Me.Label14.Text = "/"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd6
        '
        Me.qtxtVendAdd6.AllowNegativeNumbers = False
        Me.qtxtVendAdd6.AssociateLabel = Nothing
        Me.qtxtVendAdd6.AssociateLabelAutoSize = False
        Me.qtxtVendAdd6.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd6.AssociateLabelPadding = 0
        Me.qtxtVendAdd6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd6.AssociateLabelText = Nothing
        Me.qtxtVendAdd6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd6.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd6.Editable = True
        Me.qtxtVendAdd6.EnforceLowerCase = False
        Me.qtxtVendAdd6.EnforceNormalCase = False
        Me.qtxtVendAdd6.EnforceUpperCase = False
        Me.qtxtVendAdd6.HasAssociateLabel = False
        Me.qtxtVendAdd6.Location = New System.Drawing.Point(247, 41)
        Me.qtxtVendAdd6.MaxLength = 2
        Me.qtxtVendAdd6.MoneyPrecision = 2
        Me.qtxtVendAdd6.Name = "qtxtVendAdd6"
        Me.qtxtVendAdd6.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd6.TabIndex = 19
        '
        'qtxtVendor6
        '
        Me.qtxtVendor6.AllowNegativeNumbers = False
        Me.qtxtVendor6.AssociateLabel = Nothing
        Me.qtxtVendor6.AssociateLabelAutoSize = False
        Me.qtxtVendor6.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor6.AssociateLabelPadding = 0
        Me.qtxtVendor6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor6.AssociateLabelText = Nothing
        Me.qtxtVendor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor6.ChangeBackColorOnFocus = True
        Me.qtxtVendor6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor6.Editable = True
        Me.qtxtVendor6.EnforceLowerCase = False
        Me.qtxtVendor6.EnforceNormalCase = False
        Me.qtxtVendor6.EnforceUpperCase = False
        Me.qtxtVendor6.HasAssociateLabel = False
        Me.qtxtVendor6.Location = New System.Drawing.Point(152, 41)
        Me.qtxtVendor6.MaxLength = 6
        Me.qtxtVendor6.MoneyPrecision = 0
        Me.qtxtVendor6.Name = "qtxtVendor6"
        Me.qtxtVendor6.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor6.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(234, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 13)
        Me.Label15.TabIndex = 172
        Me.Label15.Text = "/"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd1
        '
        Me.qtxtVendAdd1.AllowNegativeNumbers = False
        Me.qtxtVendAdd1.AssociateLabel = Nothing
        Me.qtxtVendAdd1.AssociateLabelAutoSize = False
        Me.qtxtVendAdd1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd1.AssociateLabelPadding = 0
        Me.qtxtVendAdd1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd1.AssociateLabelText = Nothing
        Me.qtxtVendAdd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd1.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd1.Editable = True
        Me.qtxtVendAdd1.EnforceLowerCase = False
        Me.qtxtVendAdd1.EnforceNormalCase = False
        Me.qtxtVendAdd1.EnforceUpperCase = False
        Me.qtxtVendAdd1.HasAssociateLabel = False
        Me.qtxtVendAdd1.Location = New System.Drawing.Point(247, 15)
        Me.qtxtVendAdd1.MaxLength = 2
        Me.qtxtVendAdd1.MoneyPrecision = 2
        Me.qtxtVendAdd1.Name = "qtxtVendAdd1"
        Me.qtxtVendAdd1.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd1.TabIndex = 9
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor1.AssociateLabelText = Nothing
        Me.qtxtVendor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor1.ChangeBackColorOnFocus = True
        Me.qtxtVendor1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor1.Editable = True
        Me.qtxtVendor1.EnforceLowerCase = False
        Me.qtxtVendor1.EnforceNormalCase = False
        Me.qtxtVendor1.EnforceUpperCase = False
        Me.qtxtVendor1.HasAssociateLabel = False
        Me.qtxtVendor1.Location = New System.Drawing.Point(152, 15)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 0
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor1.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(88, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 13)
        Me.Label11.TabIndex = 169
        Me.Label11.Text = "/"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd15
        '
        Me.qtxtVendAdd15.AllowNegativeNumbers = False
        Me.qtxtVendAdd15.AssociateLabel = Nothing
        Me.qtxtVendAdd15.AssociateLabelAutoSize = False
        Me.qtxtVendAdd15.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd15.AssociateLabelPadding = 0
        Me.qtxtVendAdd15.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd15.AssociateLabelText = Nothing
        Me.qtxtVendAdd15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd15.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd15.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd15.Editable = True
        Me.qtxtVendAdd15.EnforceLowerCase = False
        Me.qtxtVendAdd15.EnforceNormalCase = False
        Me.qtxtVendAdd15.EnforceUpperCase = False
        Me.qtxtVendAdd15.HasAssociateLabel = False
        Me.qtxtVendAdd15.Location = New System.Drawing.Point(101, 93)
        Me.qtxtVendAdd15.MaxLength = 2
        Me.qtxtVendAdd15.MoneyPrecision = 2
        Me.qtxtVendAdd15.Name = "qtxtVendAdd15"
        Me.qtxtVendAdd15.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd15.TabIndex = 37
        '
        'qtxtVendor15
        '
        Me.qtxtVendor15.AllowNegativeNumbers = False
        Me.qtxtVendor15.AssociateLabel = Nothing
        Me.qtxtVendor15.AssociateLabelAutoSize = False
        Me.qtxtVendor15.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor15.AssociateLabelPadding = 0
        Me.qtxtVendor15.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor15.AssociateLabelText = Nothing
        Me.qtxtVendor15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor15.ChangeBackColorOnFocus = True
        Me.qtxtVendor15.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor15.Editable = True
        Me.qtxtVendor15.EnforceLowerCase = False
        Me.qtxtVendor15.EnforceNormalCase = False
        Me.qtxtVendor15.EnforceUpperCase = False
        Me.qtxtVendor15.HasAssociateLabel = False
        Me.qtxtVendor15.Location = New System.Drawing.Point(6, 93)
        Me.qtxtVendor15.MaxLength = 6
        Me.qtxtVendor15.MoneyPrecision = 0
        Me.qtxtVendor15.Name = "qtxtVendor15"
        Me.qtxtVendor15.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor15.TabIndex = 36
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(88, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "/"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd10
        '
        Me.qtxtVendAdd10.AllowNegativeNumbers = False
        Me.qtxtVendAdd10.AssociateLabel = Nothing
        Me.qtxtVendAdd10.AssociateLabelAutoSize = False
        Me.qtxtVendAdd10.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd10.AssociateLabelPadding = 0
        Me.qtxtVendAdd10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd10.AssociateLabelText = Nothing
        Me.qtxtVendAdd10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd10.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd10.Editable = True
        Me.qtxtVendAdd10.EnforceLowerCase = False
        Me.qtxtVendAdd10.EnforceNormalCase = False
        Me.qtxtVendAdd10.EnforceUpperCase = False
        Me.qtxtVendAdd10.HasAssociateLabel = False
        Me.qtxtVendAdd10.Location = New System.Drawing.Point(101, 67)
        Me.qtxtVendAdd10.MaxLength = 2
        Me.qtxtVendAdd10.MoneyPrecision = 2
        Me.qtxtVendAdd10.Name = "qtxtVendAdd10"
        Me.qtxtVendAdd10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd10.TabIndex = 27
        '
        'qtxtVendor10
        '
        Me.qtxtVendor10.AllowNegativeNumbers = False
        Me.qtxtVendor10.AssociateLabel = Nothing
        Me.qtxtVendor10.AssociateLabelAutoSize = False
        Me.qtxtVendor10.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor10.AssociateLabelPadding = 0
        Me.qtxtVendor10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor10.AssociateLabelText = Nothing
        Me.qtxtVendor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor10.ChangeBackColorOnFocus = True
        Me.qtxtVendor10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor10.Editable = True
        Me.qtxtVendor10.EnforceLowerCase = False
        Me.qtxtVendor10.EnforceNormalCase = False
        Me.qtxtVendor10.EnforceUpperCase = False
        Me.qtxtVendor10.HasAssociateLabel = False
        Me.qtxtVendor10.Location = New System.Drawing.Point(6, 67)
        Me.qtxtVendor10.MaxLength = 6
        Me.qtxtVendor10.MoneyPrecision = 0
        Me.qtxtVendor10.Name = "qtxtVendor10"
        Me.qtxtVendor10.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor10.TabIndex = 26
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(88, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 13)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "/"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd5
        '
        Me.qtxtVendAdd5.AllowNegativeNumbers = False
        Me.qtxtVendAdd5.AssociateLabel = Nothing
        Me.qtxtVendAdd5.AssociateLabelAutoSize = False
        Me.qtxtVendAdd5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd5.AssociateLabelPadding = 0
        Me.qtxtVendAdd5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd5.AssociateLabelText = Nothing
        Me.qtxtVendAdd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd5.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd5.Editable = True
        Me.qtxtVendAdd5.EnforceLowerCase = False
        Me.qtxtVendAdd5.EnforceNormalCase = False
        Me.qtxtVendAdd5.EnforceUpperCase = False
        Me.qtxtVendAdd5.HasAssociateLabel = False
        Me.qtxtVendAdd5.Location = New System.Drawing.Point(101, 41)
        Me.qtxtVendAdd5.MaxLength = 2
        Me.qtxtVendAdd5.MoneyPrecision = 2
        Me.qtxtVendAdd5.Name = "qtxtVendAdd5"
        Me.qtxtVendAdd5.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd5.TabIndex = 17
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor5.AssociateLabelText = Nothing
        Me.qtxtVendor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor5.ChangeBackColorOnFocus = True
        Me.qtxtVendor5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor5.Editable = True
        Me.qtxtVendor5.EnforceLowerCase = False
        Me.qtxtVendor5.EnforceNormalCase = False
        Me.qtxtVendor5.EnforceUpperCase = False
        Me.qtxtVendor5.HasAssociateLabel = False
        Me.qtxtVendor5.Location = New System.Drawing.Point(6, 41)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 0
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor5.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(88, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 13)
        Me.Label8.TabIndex = 160
        Me.Label8.Text = "/"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtxtVendAdd0
        '
        Me.qtxtVendAdd0.AllowNegativeNumbers = False
        Me.qtxtVendAdd0.AssociateLabel = Nothing
        Me.qtxtVendAdd0.AssociateLabelAutoSize = False
        Me.qtxtVendAdd0.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendAdd0.AssociateLabelPadding = 0
        Me.qtxtVendAdd0.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendAdd0.AssociateLabelText = Nothing
        Me.qtxtVendAdd0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendAdd0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendAdd0.ChangeBackColorOnFocus = True
        Me.qtxtVendAdd0.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendAdd0.Editable = True
        Me.qtxtVendAdd0.EnforceLowerCase = False
        Me.qtxtVendAdd0.EnforceNormalCase = False
        Me.qtxtVendAdd0.EnforceUpperCase = False
        Me.qtxtVendAdd0.HasAssociateLabel = False
        Me.qtxtVendAdd0.Location = New System.Drawing.Point(101, 15)
        Me.qtxtVendAdd0.MaxLength = 2
        Me.qtxtVendAdd0.MoneyPrecision = 2
        Me.qtxtVendAdd0.Name = "qtxtVendAdd0"
        Me.qtxtVendAdd0.Size = New System.Drawing.Size(36, 20)
        Me.qtxtVendAdd0.TabIndex = 7
        '
        'qtxtVendor0
        '
        Me.qtxtVendor0.AllowNegativeNumbers = False
        Me.qtxtVendor0.AssociateLabel = Nothing
        Me.qtxtVendor0.AssociateLabelAutoSize = False
        Me.qtxtVendor0.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor0.AssociateLabelPadding = 0
        Me.qtxtVendor0.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtVendor0.AssociateLabelText = Nothing
        Me.qtxtVendor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor0.ChangeBackColorOnFocus = True
        Me.qtxtVendor0.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtVendor0.Editable = True
        Me.qtxtVendor0.EnforceLowerCase = False
        Me.qtxtVendor0.EnforceNormalCase = False
        Me.qtxtVendor0.EnforceUpperCase = False
        Me.qtxtVendor0.HasAssociateLabel = False
        Me.qtxtVendor0.Location = New System.Drawing.Point(6, 15)
        Me.qtxtVendor0.MaxLength = 6
        Me.qtxtVendor0.MoneyPrecision = 0
        Me.qtxtVendor0.Name = "qtxtVendor0"
        Me.qtxtVendor0.Size = New System.Drawing.Size(77, 20)
        Me.qtxtVendor0.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(270, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Vendor List :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(270, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "RFQ ID :"
        '
        'qtxtRFQID
        '
        Me.qtxtRFQID.AllowNegativeNumbers = False
        Me.qtxtRFQID.AssociateLabel = Nothing
        Me.qtxtRFQID.AssociateLabelAutoSize = False
        Me.qtxtRFQID.AssociateLabelHighlightOnFocus = False
        Me.qtxtRFQID.AssociateLabelPadding = 0
        Me.qtxtRFQID.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtRFQID.AssociateLabelText = Nothing
        Me.qtxtRFQID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQID.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQID.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRFQID.ChangeBackColorOnFocus = True
        Me.qtxtRFQID.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtRFQID.Editable = True
        Me.qtxtRFQID.EnforceLowerCase = False
        Me.qtxtRFQID.EnforceNormalCase = False
        Me.qtxtRFQID.EnforceUpperCase = False
        Me.qtxtRFQID.HasAssociateLabel = False
        Me.qtxtRFQID.Location = New System.Drawing.Point(344, 71)
        Me.qtxtRFQID.MaxLength = 20
        Me.qtxtRFQID.MoneyPrecision = 0
        Me.qtxtRFQID.Name = "qtxtRFQID"
        Me.qtxtRFQID.Size = New System.Drawing.Size(151, 20)
        Me.qtxtRFQID.TabIndex = 4
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtYear.Editable = True
        Me.qtxtYear.Enabled = False
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(385, 35)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(36, 20)
        Me.qtxtYear.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(467, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "RFQ Format :"
        '
        'qtxtRFQFormat
        '
        Me.qtxtRFQFormat.AllowNegativeNumbers = False
        Me.qtxtRFQFormat.AssociateLabel = Nothing
        Me.qtxtRFQFormat.AssociateLabelAutoSize = False
        Me.qtxtRFQFormat.AssociateLabelHighlightOnFocus = False
        Me.qtxtRFQFormat.AssociateLabelPadding = 0
        Me.qtxtRFQFormat.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtRFQFormat.AssociateLabelText = Nothing
        Me.qtxtRFQFormat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQFormat.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRFQFormat.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRFQFormat.ChangeBackColorOnFocus = True
        Me.qtxtRFQFormat.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtRFQFormat.Editable = True
        Me.qtxtRFQFormat.Enabled = False
        Me.qtxtRFQFormat.EnforceLowerCase = False
        Me.qtxtRFQFormat.EnforceNormalCase = False
        Me.qtxtRFQFormat.EnforceUpperCase = False
        Me.qtxtRFQFormat.HasAssociateLabel = False
        Me.qtxtRFQFormat.Location = New System.Drawing.Point(546, 35)
        Me.qtxtRFQFormat.MaxLength = 2
        Me.qtxtRFQFormat.MoneyPrecision = 2
        Me.qtxtRFQFormat.Name = "qtxtRFQFormat"
        Me.qtxtRFQFormat.Size = New System.Drawing.Size(77, 20)
        Me.qtxtRFQFormat.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(142, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Requisition :"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(309, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 16)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Year :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtRequisition
        '
        Me.qtxtRequisition.AllowNegativeNumbers = False
        Me.qtxtRequisition.AssociateLabel = Nothing
        Me.qtxtRequisition.AssociateLabelAutoSize = False
        Me.qtxtRequisition.AssociateLabelHighlightOnFocus = False
        Me.qtxtRequisition.AssociateLabelPadding = 0
        Me.qtxtRequisition.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Right
        Me.qtxtRequisition.AssociateLabelText = Nothing
        Me.qtxtRequisition.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRequisition.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRequisition.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRequisition.ChangeBackColorOnFocus = True
        Me.qtxtRequisition.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtRequisition.Editable = True
        Me.qtxtRequisition.Enabled = False
        Me.qtxtRequisition.EnforceLowerCase = False
        Me.qtxtRequisition.EnforceNormalCase = False
        Me.qtxtRequisition.EnforceUpperCase = False
        Me.qtxtRequisition.HasAssociateLabel = False
        Me.qtxtRequisition.Location = New System.Drawing.Point(216, 35)
        Me.qtxtRequisition.MaxLength = 6
        Me.qtxtRequisition.MoneyPrecision = 0
        Me.qtxtRequisition.Name = "qtxtRequisition"
        Me.qtxtRequisition.Size = New System.Drawing.Size(77, 20)
        Me.qtxtRequisition.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(315, 17)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(201, 15)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Print Request for Quote Forms"
        '
        'btnReqLookup
        '
        Me.btnReqLookup.DisabledImage = Nothing
        Me.btnReqLookup.DisabledImageFileName = Nothing
        Me.btnReqLookup.EnabledImage = Nothing
        Me.btnReqLookup.EnabledImageFileName = Nothing
        Me.btnReqLookup.HighlightColor = System.Drawing.Color.Blue
        Me.btnReqLookup.HighlightOnMouseHover = True
        Me.btnReqLookup.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnReqLookup.HighlightRectOffset = 5
        Me.btnReqLookup.HighlightWidth = 1!
        Me.btnReqLookup.Location = New System.Drawing.Point(440, 39)
        Me.btnReqLookup.Name = "btnReqLookup"
        Me.btnReqLookup.Size = New System.Drawing.Size(88, 21)
        Me.btnReqLookup.TabIndex = 92
        Me.btnReqLookup.Text = "Lookup Req."
        Me.btnReqLookup.UseVisualStyleBackColor = True
        '
        'ucRFQ300
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucRFQ300"
        Me.Size = New System.Drawing.Size(830, 601)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.pageRequisition.ResumeLayout(False)
        Me.grpRequisition.ResumeLayout(False)
        Me.grpRequisition.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpVendors.ResumeLayout(False)
        Me.grpVendors.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOBORDOU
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
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qtbBoardMeetingDateText = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtbHeaderTextFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtbPORangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPORangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qdpPODateEnteredRangeTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdpPODateEnteredRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.qtbVendorRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbVendorRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.qtbVendorNameRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbVendorNameRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UcVendorType1 = New TalnoLio.ucVendorType()
        Me.UcVendorCategory1 = New TalnoLio.ucVendorCategory()
        Me.UcPOFund1 = New TalnoLio.ucPOFund()
        Me.SuspendLayout()
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(176, 137)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(46, 13)
        Me.lblSortBy.TabIndex = 88
        Me.lblSortBy.Text = "Sort by :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Items.AddRange(New Object() {"1 - Fund/PO Number", "2 - PO Number", "3 - Fund/Vendor Name", "4 - Vendor Name"})
        Me.qcboSort.Location = New System.Drawing.Point(225, 134)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(140, 21)
        Me.qcboSort.TabIndex = 3
        Me.qcboSort.Text = "1 - PO Number"
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(225, 36)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(132, 40)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 85
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbBoardMeetingDateText
        '
        Me.qtbBoardMeetingDateText.AllowNegativeNumbers = False
        Me.qtbBoardMeetingDateText.AssociateLabel = Nothing
        Me.qtbBoardMeetingDateText.AssociateLabelAutoSize = False
        Me.qtbBoardMeetingDateText.AssociateLabelHighlightOnFocus = False
        Me.qtbBoardMeetingDateText.AssociateLabelPadding = 0
        Me.qtbBoardMeetingDateText.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbBoardMeetingDateText.AssociateLabelText = Nothing
        Me.qtbBoardMeetingDateText.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBoardMeetingDateText.ChangeBackColorOnFocus = True
        Me.qtbBoardMeetingDateText.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbBoardMeetingDateText.Editable = True
        Me.qtbBoardMeetingDateText.EnforceLowerCase = False
        Me.qtbBoardMeetingDateText.EnforceNormalCase = False
        Me.qtbBoardMeetingDateText.EnforceUpperCase = False
        Me.qtbBoardMeetingDateText.HasAssociateLabel = False
        Me.qtbBoardMeetingDateText.Location = New System.Drawing.Point(225, 73)
        Me.qtbBoardMeetingDateText.MaxLength = 20
        Me.qtbBoardMeetingDateText.MoneyPrecision = 2
        Me.qtbBoardMeetingDateText.Name = "qtbBoardMeetingDateText"
        Me.qtbBoardMeetingDateText.Size = New System.Drawing.Size(271, 20)
        Me.qtbBoardMeetingDateText.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbBoardMeetingDateText.StripTabsFromClipboardText = True
        Me.qtbBoardMeetingDateText.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(82, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Board meeting date text:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbHeaderTextFileName
        '
        Me.qtbHeaderTextFileName.AllowNegativeNumbers = False
        Me.qtbHeaderTextFileName.AssociateLabel = Nothing
        Me.qtbHeaderTextFileName.AssociateLabelAutoSize = False
        Me.qtbHeaderTextFileName.AssociateLabelHighlightOnFocus = False
        Me.qtbHeaderTextFileName.AssociateLabelPadding = 0
        Me.qtbHeaderTextFileName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbHeaderTextFileName.AssociateLabelText = Nothing
        Me.qtbHeaderTextFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbHeaderTextFileName.ChangeBackColorOnFocus = True
        Me.qtbHeaderTextFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbHeaderTextFileName.Editable = True
        Me.qtbHeaderTextFileName.EnforceLowerCase = False
        Me.qtbHeaderTextFileName.EnforceNormalCase = False
        Me.qtbHeaderTextFileName.EnforceUpperCase = False
        Me.qtbHeaderTextFileName.HasAssociateLabel = False
        Me.qtbHeaderTextFileName.Location = New System.Drawing.Point(225, 99)
        Me.qtbHeaderTextFileName.MaxLength = 20
        Me.qtbHeaderTextFileName.MoneyPrecision = 2
        Me.qtbHeaderTextFileName.Name = "qtbHeaderTextFileName"
        Me.qtbHeaderTextFileName.Size = New System.Drawing.Size(271, 20)
        Me.qtbHeaderTextFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbHeaderTextFileName.StripTabsFromClipboardText = True
        Me.qtbHeaderTextFileName.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(82, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Header text file name:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbPORangeTo
        '
        Me.qtbPORangeTo.AllowNegativeNumbers = False
        Me.qtbPORangeTo.AssociateLabel = Nothing
        Me.qtbPORangeTo.AssociateLabelAutoSize = False
        Me.qtbPORangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbPORangeTo.AssociateLabelPadding = 0
        Me.qtbPORangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbPORangeTo.AssociateLabelText = Nothing
        Me.qtbPORangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPORangeTo.ChangeBackColorOnFocus = True
        Me.qtbPORangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbPORangeTo.Editable = True
        Me.qtbPORangeTo.EnforceLowerCase = False
        Me.qtbPORangeTo.EnforceNormalCase = False
        Me.qtbPORangeTo.EnforceUpperCase = False
        Me.qtbPORangeTo.HasAssociateLabel = False
        Me.qtbPORangeTo.Location = New System.Drawing.Point(292, 170)
        Me.qtbPORangeTo.MaxLength = 6
        Me.qtbPORangeTo.MoneyPrecision = 2
        Me.qtbPORangeTo.Name = "qtbPORangeTo"
        Me.qtbPORangeTo.Size = New System.Drawing.Size(54, 20)
        Me.qtbPORangeTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbPORangeTo.StripTabsFromClipboardText = True
        Me.qtbPORangeTo.TabIndex = 5
        '
        'qtbPORangeFrom
        '
        Me.qtbPORangeFrom.AllowNegativeNumbers = False
        Me.qtbPORangeFrom.AssociateLabel = Nothing
        Me.qtbPORangeFrom.AssociateLabelAutoSize = False
        Me.qtbPORangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbPORangeFrom.AssociateLabelPadding = 0
        Me.qtbPORangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbPORangeFrom.AssociateLabelText = Nothing
        Me.qtbPORangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPORangeFrom.ChangeBackColorOnFocus = True
        Me.qtbPORangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbPORangeFrom.Editable = True
        Me.qtbPORangeFrom.EnforceLowerCase = False
        Me.qtbPORangeFrom.EnforceNormalCase = False
        Me.qtbPORangeFrom.EnforceUpperCase = False
        Me.qtbPORangeFrom.HasAssociateLabel = False
        Me.qtbPORangeFrom.Location = New System.Drawing.Point(225, 170)
        Me.qtbPORangeFrom.MaxLength = 6
        Me.qtbPORangeFrom.MoneyPrecision = 2
        Me.qtbPORangeFrom.Name = "qtbPORangeFrom"
        Me.qtbPORangeFrom.Size = New System.Drawing.Size(54, 20)
        Me.qtbPORangeFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbPORangeFrom.StripTabsFromClipboardText = True
        Me.qtbPORangeFrom.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(30, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 18)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Purchase Order number range:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(281, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "-"
        '
        'qdpPODateEnteredRangeTo
        '
        Me.qdpPODateEnteredRangeTo.AssociateLabel = Nothing
        Me.qdpPODateEnteredRangeTo.AssociateLabelAutoSize = False
        Me.qdpPODateEnteredRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qdpPODateEnteredRangeTo.AssociateLabelPadding = 0
        Me.qdpPODateEnteredRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qdpPODateEnteredRangeTo.AssociateLabelText = Nothing
        Me.qdpPODateEnteredRangeTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpPODateEnteredRangeTo.ChangeBackColorOnFocus = True
        Me.qdpPODateEnteredRangeTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpPODateEnteredRangeTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdpPODateEnteredRangeTo.DateOnScreen = New Date(2014, 8, 14, 0, 0, 0, 0)
        Me.qdpPODateEnteredRangeTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYYSlashes
        Me.qdpPODateEnteredRangeTo.Editable = True
        Me.qdpPODateEnteredRangeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPODateEnteredRangeTo.HasAssociateLabel = False
        Me.qdpPODateEnteredRangeTo.Location = New System.Drawing.Point(341, 196)
        Me.qdpPODateEnteredRangeTo.Name = "qdpPODateEnteredRangeTo"
        Me.qdpPODateEnteredRangeTo.Size = New System.Drawing.Size(100, 20)
        Me.qdpPODateEnteredRangeTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ContextMenu
        Me.qdpPODateEnteredRangeTo.TabIndex = 7
        Me.qdpPODateEnteredRangeTo.TabStop = False
        Me.qdpPODateEnteredRangeTo.Value = New Date(2014, 8, 14, 0, 0, 0, 0)
        '
        'qdpPODateEnteredRangeFrom
        '
        Me.qdpPODateEnteredRangeFrom.AssociateLabel = Nothing
        Me.qdpPODateEnteredRangeFrom.AssociateLabelAutoSize = False
        Me.qdpPODateEnteredRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qdpPODateEnteredRangeFrom.AssociateLabelPadding = 0
        Me.qdpPODateEnteredRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qdpPODateEnteredRangeFrom.AssociateLabelText = Nothing
        Me.qdpPODateEnteredRangeFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpPODateEnteredRangeFrom.ChangeBackColorOnFocus = True
        Me.qdpPODateEnteredRangeFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpPODateEnteredRangeFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdpPODateEnteredRangeFrom.DateOnScreen = New Date(2014, 8, 14, 0, 0, 0, 0)
        Me.qdpPODateEnteredRangeFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYYSlashes
        Me.qdpPODateEnteredRangeFrom.Editable = True
        Me.qdpPODateEnteredRangeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPODateEnteredRangeFrom.HasAssociateLabel = False
        Me.qdpPODateEnteredRangeFrom.Location = New System.Drawing.Point(225, 196)
        Me.qdpPODateEnteredRangeFrom.Name = "qdpPODateEnteredRangeFrom"
        Me.qdpPODateEnteredRangeFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdpPODateEnteredRangeFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ContextMenu
        Me.qdpPODateEnteredRangeFrom.TabIndex = 6
        Me.qdpPODateEnteredRangeFrom.TabStop = False
        Me.qdpPODateEnteredRangeFrom.Value = New Date(2014, 8, 14, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(30, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 18)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Purchase Order date printed range:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(327, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 99
        Me.Label13.Text = "-"
        '
        'qtbVendorRangeTo
        '
        Me.qtbVendorRangeTo.AllowNegativeNumbers = False
        Me.qtbVendorRangeTo.AssociateLabel = Nothing
        Me.qtbVendorRangeTo.AssociateLabelAutoSize = False
        Me.qtbVendorRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorRangeTo.AssociateLabelPadding = 0
        Me.qtbVendorRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbVendorRangeTo.AssociateLabelText = Nothing
        Me.qtbVendorRangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorRangeTo.ChangeBackColorOnFocus = True
        Me.qtbVendorRangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbVendorRangeTo.Editable = True
        Me.qtbVendorRangeTo.EnforceLowerCase = False
        Me.qtbVendorRangeTo.EnforceNormalCase = False
        Me.qtbVendorRangeTo.EnforceUpperCase = False
        Me.qtbVendorRangeTo.HasAssociateLabel = False
        Me.qtbVendorRangeTo.Location = New System.Drawing.Point(292, 222)
        Me.qtbVendorRangeTo.MaxLength = 6
        Me.qtbVendorRangeTo.MoneyPrecision = 2
        Me.qtbVendorRangeTo.Name = "qtbVendorRangeTo"
        Me.qtbVendorRangeTo.Size = New System.Drawing.Size(54, 20)
        Me.qtbVendorRangeTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbVendorRangeTo.StripTabsFromClipboardText = True
        Me.qtbVendorRangeTo.TabIndex = 9
        '
        'qtbVendorRangeFrom
        '
        Me.qtbVendorRangeFrom.AllowNegativeNumbers = False
        Me.qtbVendorRangeFrom.AssociateLabel = Nothing
        Me.qtbVendorRangeFrom.AssociateLabelAutoSize = False
        Me.qtbVendorRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorRangeFrom.AssociateLabelPadding = 0
        Me.qtbVendorRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbVendorRangeFrom.AssociateLabelText = Nothing
        Me.qtbVendorRangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorRangeFrom.ChangeBackColorOnFocus = True
        Me.qtbVendorRangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbVendorRangeFrom.Editable = True
        Me.qtbVendorRangeFrom.EnforceLowerCase = False
        Me.qtbVendorRangeFrom.EnforceNormalCase = False
        Me.qtbVendorRangeFrom.EnforceUpperCase = False
        Me.qtbVendorRangeFrom.HasAssociateLabel = False
        Me.qtbVendorRangeFrom.Location = New System.Drawing.Point(225, 222)
        Me.qtbVendorRangeFrom.MaxLength = 6
        Me.qtbVendorRangeFrom.MoneyPrecision = 2
        Me.qtbVendorRangeFrom.Name = "qtbVendorRangeFrom"
        Me.qtbVendorRangeFrom.Size = New System.Drawing.Size(54, 20)
        Me.qtbVendorRangeFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbVendorRangeFrom.StripTabsFromClipboardText = True
        Me.qtbVendorRangeFrom.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(30, 225)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Vendor number range:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(280, 225)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "-"
        '
        'qtbVendorNameRangeTo
        '
        Me.qtbVendorNameRangeTo.AllowNegativeNumbers = False
        Me.qtbVendorNameRangeTo.AssociateLabel = Nothing
        Me.qtbVendorNameRangeTo.AssociateLabelAutoSize = False
        Me.qtbVendorNameRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorNameRangeTo.AssociateLabelPadding = 0
        Me.qtbVendorNameRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbVendorNameRangeTo.AssociateLabelText = Nothing
        Me.qtbVendorNameRangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorNameRangeTo.ChangeBackColorOnFocus = True
        Me.qtbVendorNameRangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbVendorNameRangeTo.Editable = True
        Me.qtbVendorNameRangeTo.EnforceLowerCase = False
        Me.qtbVendorNameRangeTo.EnforceNormalCase = False
        Me.qtbVendorNameRangeTo.EnforceUpperCase = False
        Me.qtbVendorNameRangeTo.HasAssociateLabel = False
        Me.qtbVendorNameRangeTo.Location = New System.Drawing.Point(416, 246)
        Me.qtbVendorNameRangeTo.MaxLength = 15
        Me.qtbVendorNameRangeTo.MoneyPrecision = 2
        Me.qtbVendorNameRangeTo.Name = "qtbVendorNameRangeTo"
        Me.qtbVendorNameRangeTo.Size = New System.Drawing.Size(176, 20)
        Me.qtbVendorNameRangeTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbVendorNameRangeTo.StripTabsFromClipboardText = True
        Me.qtbVendorNameRangeTo.TabIndex = 11
        '
        'qtbVendorNameRangeFrom
        '
        Me.qtbVendorNameRangeFrom.AllowNegativeNumbers = False
        Me.qtbVendorNameRangeFrom.AssociateLabel = Nothing
        Me.qtbVendorNameRangeFrom.AssociateLabelAutoSize = False
        Me.qtbVendorNameRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorNameRangeFrom.AssociateLabelPadding = 0
        Me.qtbVendorNameRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtbVendorNameRangeFrom.AssociateLabelText = Nothing
        Me.qtbVendorNameRangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorNameRangeFrom.ChangeBackColorOnFocus = True
        Me.qtbVendorNameRangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbVendorNameRangeFrom.Editable = True
        Me.qtbVendorNameRangeFrom.EnforceLowerCase = False
        Me.qtbVendorNameRangeFrom.EnforceNormalCase = False
        Me.qtbVendorNameRangeFrom.EnforceUpperCase = False
        Me.qtbVendorNameRangeFrom.HasAssociateLabel = False
        Me.qtbVendorNameRangeFrom.Location = New System.Drawing.Point(225, 246)
        Me.qtbVendorNameRangeFrom.MaxLength = 15
        Me.qtbVendorNameRangeFrom.MoneyPrecision = 2
        Me.qtbVendorNameRangeFrom.Name = "qtbVendorNameRangeFrom"
        Me.qtbVendorNameRangeFrom.Size = New System.Drawing.Size(176, 20)
        Me.qtbVendorNameRangeFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbVendorNameRangeFrom.StripTabsFromClipboardText = True
        Me.qtbVendorNameRangeFrom.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(30, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 18)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "Vendor name range:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(403, 249)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "-"
        '
        'UcVendorType1
        '
        Me.UcVendorType1.Location = New System.Drawing.Point(85, 339)
        Me.UcVendorType1.Name = "UcVendorType1"
        Me.UcVendorType1.Size = New System.Drawing.Size(312, 23)
        Me.UcVendorType1.TabIndex = 14
        '
        'UcVendorCategory1
        '
        Me.UcVendorCategory1.Location = New System.Drawing.Point(85, 310)
        Me.UcVendorCategory1.Name = "UcVendorCategory1"
        Me.UcVendorCategory1.Size = New System.Drawing.Size(417, 23)
        Me.UcVendorCategory1.TabIndex = 13
        '
        'UcPOFund1
        '
        Me.UcPOFund1.Location = New System.Drawing.Point(85, 281)
        Me.UcPOFund1.Name = "UcPOFund1"
        Me.UcPOFund1.Size = New System.Drawing.Size(513, 23)
        Me.UcPOFund1.TabIndex = 12
        '
        'ucPOBORDOU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcVendorType1)
        Me.Controls.Add(Me.UcVendorCategory1)
        Me.Controls.Add(Me.UcPOFund1)
        Me.Controls.Add(Me.qtbVendorNameRangeTo)
        Me.Controls.Add(Me.qtbVendorNameRangeFrom)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.qtbVendorRangeTo)
        Me.Controls.Add(Me.qtbVendorRangeFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.qdpPODateEnteredRangeTo)
        Me.Controls.Add(Me.qdpPODateEnteredRangeFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.qtbPORangeTo)
        Me.Controls.Add(Me.qtbPORangeFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.qtbHeaderTextFileName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtbBoardMeetingDateText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucPOBORDOU"
        Me.Size = New System.Drawing.Size(696, 438)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qtbBoardMeetingDateText As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtbHeaderTextFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtbPORangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPORangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qdpPODateEnteredRangeTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdpPODateEnteredRangeFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents qtbVendorRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents qtbVendorNameRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorNameRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UcVendorType1 As TalnoLio.ucVendorType
    Friend WithEvents UcVendorCategory1 As TalnoLio.ucVendorCategory
    Friend WithEvents UcPOFund1 As TalnoLio.ucPOFund

End Class

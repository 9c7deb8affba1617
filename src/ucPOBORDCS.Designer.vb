<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOBORDCS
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
        Me.qdatCancelPost = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSortBy = New System.Windows.Forms.Label
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.lblReportTitle = New System.Windows.Forms.Label
        Me.qtbBoardMeetingDateText = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbHeaderTextFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbPORangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbPORangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbVendorRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbVendorRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbVendorNameRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbVendorNameRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.qdpPODateEnteredRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdpPODateEnteredRangeTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.Label13 = New System.Windows.Forms.Label
        Me.UcVendorType1 = New TalnoLio.ucVendorType
        Me.UcVendorCategory1 = New TalnoLio.ucVendorCategory
        Me.UcPOFund1 = New TalnoLio.ucPOFund
        Me.SuspendLayout()
        '
        'qdatCancelPost
        '
        Me.qdatCancelPost.AssociateLabel = Nothing
        Me.qdatCancelPost.AssociateLabelAutoSize = False
        Me.qdatCancelPost.AssociateLabelHighlightOnFocus = False
        Me.qdatCancelPost.AssociateLabelPadding = 0
        Me.qdatCancelPost.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qdatCancelPost.AssociateLabelText = Nothing
        Me.qdatCancelPost.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatCancelPost.ChangeBackColorOnFocus = True
        Me.qdatCancelPost.CustomFormat = "MM/dd/yyyy"
        Me.qdatCancelPost.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.notvalidated
        Me.qdatCancelPost.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
        Me.qdatCancelPost.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mdy_c
        Me.qdatCancelPost.Editable = True
        Me.qdatCancelPost.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatCancelPost.HasAssociateLabel = False
        Me.qdatCancelPost.Location = New System.Drawing.Point(212, 71)
        Me.qdatCancelPost.Name = "qdatCancelPost"
        Me.qdatCancelPost.Size = New System.Drawing.Size(89, 20)
        Me.qdatCancelPost.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Dark
        Me.qdatCancelPost.TabIndex = 1
        Me.qdatCancelPost.TabStop = False
        Me.qdatCancelPost.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(26, 278)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Vendor name range:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 18)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Vendor number range:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(26, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 18)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Purchase Order date entered range:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(26, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Purchase Order number range:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(26, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Header text file name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSortBy
        '
        Me.lblSortBy.Location = New System.Drawing.Point(26, 138)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(192, 13)
        Me.lblSortBy.TabIndex = 6
        Me.lblSortBy.Text = "Sort by :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.no_grow
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Items.AddRange(New Object() {"1 - PO Number", "2 - Vendor Name"})
        Me.qcboSort.Location = New System.Drawing.Point(221, 135)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(130, 21)
        Me.qcboSort.TabIndex = 7
        Me.qcboSort.Text = "1 - PO Number"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(26, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Board meeting date text:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.DefaultInputAllowed
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(221, 30)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(341, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(26, 33)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(192, 13)
        Me.lblReportTitle.TabIndex = 0
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtbBoardMeetingDateText
        '
        Me.qtbBoardMeetingDateText.AllowNegativeNumbers = False
        Me.qtbBoardMeetingDateText.AssociateLabel = Nothing
        Me.qtbBoardMeetingDateText.AssociateLabelAutoSize = False
        Me.qtbBoardMeetingDateText.AssociateLabelHighlightOnFocus = False
        Me.qtbBoardMeetingDateText.AssociateLabelPadding = 0
        Me.qtbBoardMeetingDateText.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbBoardMeetingDateText.AssociateLabelText = Nothing
        Me.qtbBoardMeetingDateText.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBoardMeetingDateText.ChangeBackColorOnFocus = True
        Me.qtbBoardMeetingDateText.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.DefaultInputAllowed
        Me.qtbBoardMeetingDateText.Editable = True
        Me.qtbBoardMeetingDateText.EnforceLowerCase = False
        Me.qtbBoardMeetingDateText.EnforceNormalCase = False
        Me.qtbBoardMeetingDateText.EnforceUpperCase = False
        Me.qtbBoardMeetingDateText.HasAssociateLabel = False
        Me.qtbBoardMeetingDateText.Location = New System.Drawing.Point(221, 65)
        Me.qtbBoardMeetingDateText.MaxLength = 20
        Me.qtbBoardMeetingDateText.MoneyPrecision = 2
        Me.qtbBoardMeetingDateText.Name = "qtbBoardMeetingDateText"
        Me.qtbBoardMeetingDateText.Size = New System.Drawing.Size(341, 20)
        Me.qtbBoardMeetingDateText.TabIndex = 3
        '
        'qtbHeaderTextFileName
        '
        Me.qtbHeaderTextFileName.AllowNegativeNumbers = False
        Me.qtbHeaderTextFileName.AssociateLabel = Nothing
        Me.qtbHeaderTextFileName.AssociateLabelAutoSize = False
        Me.qtbHeaderTextFileName.AssociateLabelHighlightOnFocus = False
        Me.qtbHeaderTextFileName.AssociateLabelPadding = 0
        Me.qtbHeaderTextFileName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbHeaderTextFileName.AssociateLabelText = Nothing
        Me.qtbHeaderTextFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbHeaderTextFileName.ChangeBackColorOnFocus = True
        Me.qtbHeaderTextFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.DefaultInputAllowed
        Me.qtbHeaderTextFileName.Editable = True
        Me.qtbHeaderTextFileName.EnforceLowerCase = False
        Me.qtbHeaderTextFileName.EnforceNormalCase = False
        Me.qtbHeaderTextFileName.EnforceUpperCase = False
        Me.qtbHeaderTextFileName.HasAssociateLabel = False
        Me.qtbHeaderTextFileName.Location = New System.Drawing.Point(221, 100)
        Me.qtbHeaderTextFileName.MaxLength = 30
        Me.qtbHeaderTextFileName.MoneyPrecision = 2
        Me.qtbHeaderTextFileName.Name = "qtbHeaderTextFileName"
        Me.qtbHeaderTextFileName.Size = New System.Drawing.Size(341, 20)
        Me.qtbHeaderTextFileName.TabIndex = 5
        Me.qtbHeaderTextFileName.Text = "POBTXT01.POBTXT.QSSUSER"
        '
        'qtbPORangeFrom
        '
        Me.qtbPORangeFrom.AllowNegativeNumbers = False
        Me.qtbPORangeFrom.AssociateLabel = Nothing
        Me.qtbPORangeFrom.AssociateLabelAutoSize = False
        Me.qtbPORangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbPORangeFrom.AssociateLabelPadding = 0
        Me.qtbPORangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbPORangeFrom.AssociateLabelText = Nothing
        Me.qtbPORangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPORangeFrom.ChangeBackColorOnFocus = True
        Me.qtbPORangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnlyAllowed
        Me.qtbPORangeFrom.Editable = True
        Me.qtbPORangeFrom.EnforceLowerCase = False
        Me.qtbPORangeFrom.EnforceNormalCase = False
        Me.qtbPORangeFrom.EnforceUpperCase = False
        Me.qtbPORangeFrom.HasAssociateLabel = False
        Me.qtbPORangeFrom.Location = New System.Drawing.Point(221, 170)
        Me.qtbPORangeFrom.MaxLength = 6
        Me.qtbPORangeFrom.MoneyPrecision = 2
        Me.qtbPORangeFrom.Name = "qtbPORangeFrom"
        Me.qtbPORangeFrom.Size = New System.Drawing.Size(54, 20)
        Me.qtbPORangeFrom.TabIndex = 9
        '
        'qtbPORangeTo
        '
        Me.qtbPORangeTo.AllowNegativeNumbers = False
        Me.qtbPORangeTo.AssociateLabel = Nothing
        Me.qtbPORangeTo.AssociateLabelAutoSize = False
        Me.qtbPORangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbPORangeTo.AssociateLabelPadding = 0
        Me.qtbPORangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbPORangeTo.AssociateLabelText = Nothing
        Me.qtbPORangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPORangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPORangeTo.ChangeBackColorOnFocus = True
        Me.qtbPORangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnlyAllowed
        Me.qtbPORangeTo.Editable = True
        Me.qtbPORangeTo.EnforceLowerCase = False
        Me.qtbPORangeTo.EnforceNormalCase = False
        Me.qtbPORangeTo.EnforceUpperCase = False
        Me.qtbPORangeTo.HasAssociateLabel = False
        Me.qtbPORangeTo.Location = New System.Drawing.Point(288, 170)
        Me.qtbPORangeTo.MaxLength = 6
        Me.qtbPORangeTo.MoneyPrecision = 2
        Me.qtbPORangeTo.Name = "qtbPORangeTo"
        Me.qtbPORangeTo.Size = New System.Drawing.Size(54, 20)
        Me.qtbPORangeTo.TabIndex = 11
        '
        'qtbVendorRangeFrom
        '
        Me.qtbVendorRangeFrom.AllowNegativeNumbers = False
        Me.qtbVendorRangeFrom.AssociateLabel = Nothing
        Me.qtbVendorRangeFrom.AssociateLabelAutoSize = False
        Me.qtbVendorRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorRangeFrom.AssociateLabelPadding = 0
        Me.qtbVendorRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbVendorRangeFrom.AssociateLabelText = Nothing
        Me.qtbVendorRangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorRangeFrom.ChangeBackColorOnFocus = True
        Me.qtbVendorRangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnlyAllowed
        Me.qtbVendorRangeFrom.Editable = True
        Me.qtbVendorRangeFrom.EnforceLowerCase = False
        Me.qtbVendorRangeFrom.EnforceNormalCase = False
        Me.qtbVendorRangeFrom.EnforceUpperCase = False
        Me.qtbVendorRangeFrom.HasAssociateLabel = False
        Me.qtbVendorRangeFrom.Location = New System.Drawing.Point(221, 240)
        Me.qtbVendorRangeFrom.MaxLength = 6
        Me.qtbVendorRangeFrom.MoneyPrecision = 2
        Me.qtbVendorRangeFrom.Name = "qtbVendorRangeFrom"
        Me.qtbVendorRangeFrom.Size = New System.Drawing.Size(54, 20)
        Me.qtbVendorRangeFrom.TabIndex = 17
        '
        'qtbVendorRangeTo
        '
        Me.qtbVendorRangeTo.AllowNegativeNumbers = False
        Me.qtbVendorRangeTo.AssociateLabel = Nothing
        Me.qtbVendorRangeTo.AssociateLabelAutoSize = False
        Me.qtbVendorRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorRangeTo.AssociateLabelPadding = 0
        Me.qtbVendorRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbVendorRangeTo.AssociateLabelText = Nothing
        Me.qtbVendorRangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorRangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorRangeTo.ChangeBackColorOnFocus = True
        Me.qtbVendorRangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnlyAllowed
        Me.qtbVendorRangeTo.Editable = True
        Me.qtbVendorRangeTo.EnforceLowerCase = False
        Me.qtbVendorRangeTo.EnforceNormalCase = False
        Me.qtbVendorRangeTo.EnforceUpperCase = False
        Me.qtbVendorRangeTo.HasAssociateLabel = False
        Me.qtbVendorRangeTo.Location = New System.Drawing.Point(288, 240)
        Me.qtbVendorRangeTo.MaxLength = 6
        Me.qtbVendorRangeTo.MoneyPrecision = 2
        Me.qtbVendorRangeTo.Name = "qtbVendorRangeTo"
        Me.qtbVendorRangeTo.Size = New System.Drawing.Size(54, 20)
        Me.qtbVendorRangeTo.TabIndex = 19
        '
        'qtbVendorNameRangeFrom
        '
        Me.qtbVendorNameRangeFrom.AllowNegativeNumbers = False
        Me.qtbVendorNameRangeFrom.AssociateLabel = Nothing
        Me.qtbVendorNameRangeFrom.AssociateLabelAutoSize = False
        Me.qtbVendorNameRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorNameRangeFrom.AssociateLabelPadding = 0
        Me.qtbVendorNameRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbVendorNameRangeFrom.AssociateLabelText = Nothing
        Me.qtbVendorNameRangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorNameRangeFrom.ChangeBackColorOnFocus = True
        Me.qtbVendorNameRangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.DefaultInputAllowed
        Me.qtbVendorNameRangeFrom.Editable = True
        Me.qtbVendorNameRangeFrom.EnforceLowerCase = False
        Me.qtbVendorNameRangeFrom.EnforceNormalCase = False
        Me.qtbVendorNameRangeFrom.EnforceUpperCase = False
        Me.qtbVendorNameRangeFrom.HasAssociateLabel = False
        Me.qtbVendorNameRangeFrom.Location = New System.Drawing.Point(221, 275)
        Me.qtbVendorNameRangeFrom.MaxLength = 15
        Me.qtbVendorNameRangeFrom.MoneyPrecision = 2
        Me.qtbVendorNameRangeFrom.Name = "qtbVendorNameRangeFrom"
        Me.qtbVendorNameRangeFrom.Size = New System.Drawing.Size(176, 20)
        Me.qtbVendorNameRangeFrom.TabIndex = 21
        '
        'qtbVendorNameRangeTo
        '
        Me.qtbVendorNameRangeTo.AllowNegativeNumbers = False
        Me.qtbVendorNameRangeTo.AssociateLabel = Nothing
        Me.qtbVendorNameRangeTo.AssociateLabelAutoSize = False
        Me.qtbVendorNameRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtbVendorNameRangeTo.AssociateLabelPadding = 0
        Me.qtbVendorNameRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qtbVendorNameRangeTo.AssociateLabelText = Nothing
        Me.qtbVendorNameRangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbVendorNameRangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbVendorNameRangeTo.ChangeBackColorOnFocus = True
        Me.qtbVendorNameRangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.DefaultInputAllowed
        Me.qtbVendorNameRangeTo.Editable = True
        Me.qtbVendorNameRangeTo.EnforceLowerCase = False
        Me.qtbVendorNameRangeTo.EnforceNormalCase = False
        Me.qtbVendorNameRangeTo.EnforceUpperCase = False
        Me.qtbVendorNameRangeTo.HasAssociateLabel = False
        Me.qtbVendorNameRangeTo.Location = New System.Drawing.Point(412, 275)
        Me.qtbVendorNameRangeTo.MaxLength = 15
        Me.qtbVendorNameRangeTo.MoneyPrecision = 2
        Me.qtbVendorNameRangeTo.Name = "qtbVendorNameRangeTo"
        Me.qtbVendorNameRangeTo.Size = New System.Drawing.Size(176, 20)
        Me.qtbVendorNameRangeTo.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(277, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(276, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(399, 278)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "-"
        '
        'qdpPODateEnteredRangeFrom
        '
        Me.qdpPODateEnteredRangeFrom.AssociateLabel = Nothing
        Me.qdpPODateEnteredRangeFrom.AssociateLabelAutoSize = False
        Me.qdpPODateEnteredRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qdpPODateEnteredRangeFrom.AssociateLabelPadding = 0
        Me.qdpPODateEnteredRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qdpPODateEnteredRangeFrom.AssociateLabelText = Nothing
        Me.qdpPODateEnteredRangeFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpPODateEnteredRangeFrom.ChangeBackColorOnFocus = True
        Me.qdpPODateEnteredRangeFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpPODateEnteredRangeFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.notvalidated
        Me.qdpPODateEnteredRangeFrom.DateOnScreen = New Date(2014, 8, 14, 0, 0, 0, 0)
        Me.qdpPODateEnteredRangeFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mdy_c
        Me.qdpPODateEnteredRangeFrom.Editable = True
        Me.qdpPODateEnteredRangeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPODateEnteredRangeFrom.HasAssociateLabel = False
        Me.qdpPODateEnteredRangeFrom.Location = New System.Drawing.Point(221, 205)
        Me.qdpPODateEnteredRangeFrom.Name = "qdpPODateEnteredRangeFrom"
        Me.qdpPODateEnteredRangeFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdpPODateEnteredRangeFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Dark
        Me.qdpPODateEnteredRangeFrom.TabIndex = 13
        Me.qdpPODateEnteredRangeFrom.TabStop = False
        Me.qdpPODateEnteredRangeFrom.Value = New Date(2014, 8, 14, 0, 0, 0, 0)
        '
        'qdpPODateEnteredRangeTo
        '
        Me.qdpPODateEnteredRangeTo.AssociateLabel = Nothing
        Me.qdpPODateEnteredRangeTo.AssociateLabelAutoSize = False
        Me.qdpPODateEnteredRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qdpPODateEnteredRangeTo.AssociateLabelPadding = 0
        Me.qdpPODateEnteredRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Automatic
        Me.qdpPODateEnteredRangeTo.AssociateLabelText = Nothing
        Me.qdpPODateEnteredRangeTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdpPODateEnteredRangeTo.ChangeBackColorOnFocus = True
        Me.qdpPODateEnteredRangeTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpPODateEnteredRangeTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.notvalidated
        Me.qdpPODateEnteredRangeTo.DateOnScreen = New Date(2014, 8, 14, 0, 0, 0, 0)
        Me.qdpPODateEnteredRangeTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mdy_c
        Me.qdpPODateEnteredRangeTo.Editable = True
        Me.qdpPODateEnteredRangeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPODateEnteredRangeTo.HasAssociateLabel = False
        Me.qdpPODateEnteredRangeTo.Location = New System.Drawing.Point(337, 205)
        Me.qdpPODateEnteredRangeTo.Name = "qdpPODateEnteredRangeTo"
        Me.qdpPODateEnteredRangeTo.Size = New System.Drawing.Size(100, 20)
        Me.qdpPODateEnteredRangeTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Dark
        Me.qdpPODateEnteredRangeTo.TabIndex = 15
        Me.qdpPODateEnteredRangeTo.TabStop = False
        Me.qdpPODateEnteredRangeTo.Value = New Date(2014, 8, 14, 0, 0, 0, 0)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(323, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "-"
        '
        'UcVendorType1
        '
        Me.UcVendorType1.Location = New System.Drawing.Point(84, 380)
        Me.UcVendorType1.Name = "UcVendorType1"
        Me.UcVendorType1.Size = New System.Drawing.Size(312, 23)
        Me.UcVendorType1.TabIndex = 26
        '
        'UcVendorCategory1
        '
        Me.UcVendorCategory1.Location = New System.Drawing.Point(84, 345)
        Me.UcVendorCategory1.Name = "UcVendorCategory1"
        Me.UcVendorCategory1.Size = New System.Drawing.Size(417, 23)
        Me.UcVendorCategory1.TabIndex = 25
        '
        'UcPOFund1
        '
        Me.UcPOFund1.Location = New System.Drawing.Point(84, 310)
        Me.UcPOFund1.Name = "UcPOFund1"
        Me.UcPOFund1.Size = New System.Drawing.Size(513, 23)
        Me.UcPOFund1.TabIndex = 24
        '
        'ucPOBORDCS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcVendorType1)
        Me.Controls.Add(Me.UcVendorCategory1)
        Me.Controls.Add(Me.UcPOFund1)
        Me.Controls.Add(Me.qdpPODateEnteredRangeTo)
        Me.Controls.Add(Me.qdpPODateEnteredRangeFrom)
        Me.Controls.Add(Me.qtbVendorNameRangeTo)
        Me.Controls.Add(Me.qtbVendorRangeTo)
        Me.Controls.Add(Me.qtbPORangeTo)
        Me.Controls.Add(Me.qtbVendorNameRangeFrom)
        Me.Controls.Add(Me.qtbVendorRangeFrom)
        Me.Controls.Add(Me.qtbPORangeFrom)
        Me.Controls.Add(Me.qtbHeaderTextFileName)
        Me.Controls.Add(Me.qtbBoardMeetingDateText)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2)
        Me.Name = "ucPOBORDCS"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdatCancelPost As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qtbBoardMeetingDateText As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbHeaderTextFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPORangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPORangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorNameRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbVendorNameRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents qdpPODateEnteredRangeFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdpPODateEnteredRangeTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UcPOFund1 As TalnoLio.ucPOFund
    Friend WithEvents UcVendorCategory1 As TalnoLio.ucVendorCategory
    Friend WithEvents UcVendorType1 As TalnoLio.ucVendorType

End Class

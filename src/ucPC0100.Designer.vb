<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPC0100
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
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qcboBatch = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtBatchTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBatchFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtPCTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtPCFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 25)
        Me.pageMain.Margin = New System.Windows.Forms.Padding(4)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(4)
        Me.pageMain.Size = New System.Drawing.Size(1004, 529)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcboBatch)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qtxtBatchTo)
        Me.GroupBox1.Controls.Add(Me.qtxtBatchFrom)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.qdatFrom)
        Me.GroupBox1.Controls.Add(Me.qtxtPCTo)
        Me.GroupBox1.Controls.Add(Me.qdatTo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.qtxtPCFrom)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(891, 325)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'qcboBatch
        '
        Me.qcboBatch.AssociateLabel = Nothing
        Me.qcboBatch.AssociateLabelAutoSize = False
        Me.qcboBatch.AssociateLabelHighlightOnFocus = False
        Me.qcboBatch.AssociateLabelPadding = 0
        Me.qcboBatch.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcboBatch.AssociateLabelText = Nothing
        Me.qcboBatch.BackColor = System.Drawing.Color.White
        Me.qcboBatch.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBatch.Editable = True
        Me.qcboBatch.FormattingEnabled = True
        Me.qcboBatch.GrowOnGotFocus = False
        Me.qcboBatch.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboBatch.HasAssociateLabel = False
        Me.qcboBatch.IsMasterFile = False
        Me.qcboBatch.Items.AddRange(New Object() {"A - All batch statuses", "C - Closed", "H - Held for audit", "R - Releaseed for payment", "P - Paid"})
        Me.qcboBatch.Location = New System.Drawing.Point(280, 171)
        Me.qcboBatch.Margin = New System.Windows.Forms.Padding(4)
        Me.qcboBatch.Name = "qcboBatch"
        Me.qcboBatch.Size = New System.Drawing.Size(229, 24)
        Me.qcboBatch.TabIndex = 7
        Me.qcboBatch.Text = "A - All batch statuses"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(171, 176)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Batch Status :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtBatchTo
        '
        Me.qtxtBatchTo.AllowNegativeNumbers = False
        Me.qtxtBatchTo.AssociateLabel = Nothing
        Me.qtxtBatchTo.AssociateLabelAutoSize = False
        Me.qtxtBatchTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtBatchTo.AssociateLabelPadding = 0
        Me.qtxtBatchTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtBatchTo.AssociateLabelText = Nothing
        Me.qtxtBatchTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBatchTo.ChangeBackColorOnFocus = True
        Me.qtxtBatchTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBatchTo.Editable = True
        Me.qtxtBatchTo.EnforceLowerCase = False
        Me.qtxtBatchTo.EnforceNormalCase = False
        Me.qtxtBatchTo.EnforceUpperCase = False
        Me.qtxtBatchTo.HasAssociateLabel = False
        Me.qtxtBatchTo.Location = New System.Drawing.Point(408, 208)
        Me.qtxtBatchTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtBatchTo.MaxLength = 4
        Me.qtxtBatchTo.MoneyPrecision = 2
        Me.qtxtBatchTo.Name = "qtxtBatchTo"
        Me.qtxtBatchTo.Size = New System.Drawing.Size(87, 22)
        Me.qtxtBatchTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBatchTo.StripTabsFromClipboardText = True
        Me.qtxtBatchTo.TabIndex = 9
        '
        'qtxtBatchFrom
        '
        Me.qtxtBatchFrom.AllowNegativeNumbers = False
        Me.qtxtBatchFrom.AssociateLabel = Nothing
        Me.qtxtBatchFrom.AssociateLabelAutoSize = False
        Me.qtxtBatchFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtBatchFrom.AssociateLabelPadding = 0
        Me.qtxtBatchFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtBatchFrom.AssociateLabelText = Nothing
        Me.qtxtBatchFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBatchFrom.ChangeBackColorOnFocus = True
        Me.qtxtBatchFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBatchFrom.Editable = True
        Me.qtxtBatchFrom.EnforceLowerCase = False
        Me.qtxtBatchFrom.EnforceNormalCase = False
        Me.qtxtBatchFrom.EnforceUpperCase = False
        Me.qtxtBatchFrom.HasAssociateLabel = False
        Me.qtxtBatchFrom.Location = New System.Drawing.Point(280, 208)
        Me.qtxtBatchFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtBatchFrom.MaxLength = 4
        Me.qtxtBatchFrom.MoneyPrecision = 2
        Me.qtxtBatchFrom.Name = "qtxtBatchFrom"
        Me.qtxtBatchFrom.Size = New System.Drawing.Size(87, 22)
        Me.qtxtBatchFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBatchFrom.StripTabsFromClipboardText = True
        Me.qtxtBatchFrom.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(57, 209)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 22)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Batch # Range :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(379, 213)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 17)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = " - "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(404, 68)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 17)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = " - "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(379, 103)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 17)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = " - "
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.ChangeBackColorOnFocus = True
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Blank
        Me.qdatFrom.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(280, 63)
        Me.qdatFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(117, 22)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Custom
        Me.qdatFrom.TabIndex = 2
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'qtxtPCTo
        '
        Me.qtxtPCTo.AllowNegativeNumbers = False
        Me.qtxtPCTo.AssociateLabel = Nothing
        Me.qtxtPCTo.AssociateLabelAutoSize = False
        Me.qtxtPCTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPCTo.AssociateLabelPadding = 0
        Me.qtxtPCTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPCTo.AssociateLabelText = Nothing
        Me.qtxtPCTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPCTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPCTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPCTo.ChangeBackColorOnFocus = True
        Me.qtxtPCTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPCTo.Editable = True
        Me.qtxtPCTo.EnforceLowerCase = False
        Me.qtxtPCTo.EnforceNormalCase = False
        Me.qtxtPCTo.EnforceUpperCase = False
        Me.qtxtPCTo.HasAssociateLabel = False
        Me.qtxtPCTo.Location = New System.Drawing.Point(408, 98)
        Me.qtxtPCTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtPCTo.MaxLength = 6
        Me.qtxtPCTo.MoneyPrecision = 2
        Me.qtxtPCTo.Name = "qtxtPCTo"
        Me.qtxtPCTo.Size = New System.Drawing.Size(87, 22)
        Me.qtxtPCTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPCTo.StripTabsFromClipboardText = True
        Me.qtxtPCTo.TabIndex = 5
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.ChangeBackColorOnFocus = True
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Blank
        Me.qdatTo.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(433, 63)
        Me.qdatTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(117, 22)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Custom
        Me.qdatTo.TabIndex = 3
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(57, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 22)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Date Entered Range :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtPCFrom
        '
        Me.qtxtPCFrom.AllowNegativeNumbers = False
        Me.qtxtPCFrom.AssociateLabel = Nothing
        Me.qtxtPCFrom.AssociateLabelAutoSize = False
        Me.qtxtPCFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPCFrom.AssociateLabelPadding = 0
        Me.qtxtPCFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPCFrom.AssociateLabelText = Nothing
        Me.qtxtPCFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPCFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPCFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPCFrom.ChangeBackColorOnFocus = True
        Me.qtxtPCFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPCFrom.Editable = True
        Me.qtxtPCFrom.EnforceLowerCase = False
        Me.qtxtPCFrom.EnforceNormalCase = False
        Me.qtxtPCFrom.EnforceUpperCase = False
        Me.qtxtPCFrom.HasAssociateLabel = False
        Me.qtxtPCFrom.Location = New System.Drawing.Point(280, 98)
        Me.qtxtPCFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtPCFrom.MaxLength = 6
        Me.qtxtPCFrom.MoneyPrecision = 2
        Me.qtxtPCFrom.Name = "qtxtPCFrom"
        Me.qtxtPCFrom.Size = New System.Drawing.Size(87, 22)
        Me.qtxtPCFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPCFrom.StripTabsFromClipboardText = True
        Me.qtxtPCFrom.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(57, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 22)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "PCard # Range :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(280, 27)
        Me.qtxtReportTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(360, 22)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 1
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Date entered, PC number", "2 - Date entered, vendor name", "3 - PC number", "4 - Vendor name", "5 - Vendor name, PC number"})
        Me.qcboSort.Location = New System.Drawing.Point(280, 134)
        Me.qcboSort.Margin = New System.Windows.Forms.Padding(4)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(271, 24)
        Me.qcboSort.TabIndex = 6
        Me.qcboSort.Text = "1 - Date entered, PV number"
        '
        'lblUpdate
        '
        Me.lblUpdate.AutoSize = True
        Me.lblUpdate.Location = New System.Drawing.Point(207, 139)
        Me.lblUpdate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(62, 17)
        Me.lblUpdate.TabIndex = 68
        Me.lblUpdate.Text = "Sort By :"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReportTitle
        '
        Me.lblReportTitle.AutoSize = True
        Me.lblReportTitle.Location = New System.Drawing.Point(179, 32)
        Me.lblReportTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 17)
        Me.lblReportTitle.TabIndex = 65
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(20, 16)
        Me.tabSelections.Margin = New System.Windows.Forms.Padding(4)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(1012, 558)
        Me.tabSelections.TabIndex = 1
        '
        'ucPC0100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPC0100"
        Me.Size = New System.Drawing.Size(1047, 601)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboBatch As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtBatchTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBatchFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtPCTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtPCFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl

End Class

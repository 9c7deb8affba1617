<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOR210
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.qcboBuyerCode1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboReportFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.qmbDollarTo4 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarTo3 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarTo2 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarTo1 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarFrom4 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarFrom3 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarFrom2 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qmbDollarFrom1 = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSortType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(801, 427)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.qcboReportFormat)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.qdatFrom)
        Me.GroupBox1.Controls.Add(Me.qdatTo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboSortType)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 406)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode1)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode2)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode3)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode4)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode5)
        Me.GroupBox3.Location = New System.Drawing.Point(132, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(162, 153)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Buyer Code"
        '
        'qcboBuyerCode1
        '
        Me.qcboBuyerCode1.AssociateLabel = Nothing
        Me.qcboBuyerCode1.AssociateLabelAutoSize = False
        Me.qcboBuyerCode1.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode1.AssociateLabelPadding = 0
        Me.qcboBuyerCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBuyerCode1.AssociateLabelText = Nothing
        Me.qcboBuyerCode1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode1.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode1.Editable = True
        Me.qcboBuyerCode1.FormattingEnabled = True
        Me.qcboBuyerCode1.GrowOnGotFocus = False
        Me.qcboBuyerCode1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboBuyerCode1.HasAssociateLabel = False
        Me.qcboBuyerCode1.IsMasterFile = False
        Me.qcboBuyerCode1.Location = New System.Drawing.Point(5, 16)
        Me.qcboBuyerCode1.Name = "qcboBuyerCode1"
        Me.qcboBuyerCode1.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode1.Sorted = True
        Me.qcboBuyerCode1.TabIndex = 0
        '
        'qcboBuyerCode2
        '
        Me.qcboBuyerCode2.AssociateLabel = Nothing
        Me.qcboBuyerCode2.AssociateLabelAutoSize = False
        Me.qcboBuyerCode2.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode2.AssociateLabelPadding = 0
        Me.qcboBuyerCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBuyerCode2.AssociateLabelText = Nothing
        Me.qcboBuyerCode2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode2.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode2.Editable = True
        Me.qcboBuyerCode2.FormattingEnabled = True
        Me.qcboBuyerCode2.GrowOnGotFocus = False
        Me.qcboBuyerCode2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboBuyerCode2.HasAssociateLabel = False
        Me.qcboBuyerCode2.IsMasterFile = False
        Me.qcboBuyerCode2.Location = New System.Drawing.Point(5, 43)
        Me.qcboBuyerCode2.Name = "qcboBuyerCode2"
        Me.qcboBuyerCode2.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode2.Sorted = True
        Me.qcboBuyerCode2.TabIndex = 1
        '
        'qcboBuyerCode3
        '
        Me.qcboBuyerCode3.AssociateLabel = Nothing
        Me.qcboBuyerCode3.AssociateLabelAutoSize = False
        Me.qcboBuyerCode3.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode3.AssociateLabelPadding = 0
        Me.qcboBuyerCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBuyerCode3.AssociateLabelText = Nothing
        Me.qcboBuyerCode3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode3.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode3.Editable = True
        Me.qcboBuyerCode3.FormattingEnabled = True
        Me.qcboBuyerCode3.GrowOnGotFocus = False
        Me.qcboBuyerCode3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboBuyerCode3.HasAssociateLabel = False
        Me.qcboBuyerCode3.IsMasterFile = False
        Me.qcboBuyerCode3.Location = New System.Drawing.Point(5, 70)
        Me.qcboBuyerCode3.Name = "qcboBuyerCode3"
        Me.qcboBuyerCode3.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode3.Sorted = True
        Me.qcboBuyerCode3.TabIndex = 2
        '
        'qcboBuyerCode4
        '
        Me.qcboBuyerCode4.AssociateLabel = Nothing
        Me.qcboBuyerCode4.AssociateLabelAutoSize = False
        Me.qcboBuyerCode4.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode4.AssociateLabelPadding = 0
        Me.qcboBuyerCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBuyerCode4.AssociateLabelText = Nothing
        Me.qcboBuyerCode4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode4.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode4.Editable = True
        Me.qcboBuyerCode4.FormattingEnabled = True
        Me.qcboBuyerCode4.GrowOnGotFocus = False
        Me.qcboBuyerCode4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboBuyerCode4.HasAssociateLabel = False
        Me.qcboBuyerCode4.IsMasterFile = False
        Me.qcboBuyerCode4.Location = New System.Drawing.Point(5, 97)
        Me.qcboBuyerCode4.Name = "qcboBuyerCode4"
        Me.qcboBuyerCode4.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode4.Sorted = True
        Me.qcboBuyerCode4.TabIndex = 3
        '
        'qcboBuyerCode5
        '
        Me.qcboBuyerCode5.AssociateLabel = Nothing
        Me.qcboBuyerCode5.AssociateLabelAutoSize = False
        Me.qcboBuyerCode5.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode5.AssociateLabelPadding = 0
        Me.qcboBuyerCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBuyerCode5.AssociateLabelText = Nothing
        Me.qcboBuyerCode5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode5.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode5.Editable = True
        Me.qcboBuyerCode5.FormattingEnabled = True
        Me.qcboBuyerCode5.GrowOnGotFocus = False
        Me.qcboBuyerCode5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboBuyerCode5.HasAssociateLabel = False
        Me.qcboBuyerCode5.IsMasterFile = False
        Me.qcboBuyerCode5.Location = New System.Drawing.Point(5, 124)
        Me.qcboBuyerCode5.Name = "qcboBuyerCode5"
        Me.qcboBuyerCode5.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode5.Sorted = True
        Me.qcboBuyerCode5.TabIndex = 4
        '
        'qcboReportFormat
        '
        Me.qcboReportFormat.AssociateLabel = Nothing
        Me.qcboReportFormat.AssociateLabelAutoSize = False
        Me.qcboReportFormat.AssociateLabelHighlightOnFocus = False
        Me.qcboReportFormat.AssociateLabelPadding = 0
        Me.qcboReportFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboReportFormat.AssociateLabelText = Nothing
        Me.qcboReportFormat.BackColor = System.Drawing.Color.White
        Me.qcboReportFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboReportFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboReportFormat.Editable = True
        Me.qcboReportFormat.FormattingEnabled = True
        Me.qcboReportFormat.GrowOnGotFocus = False
        Me.qcboReportFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboReportFormat.HasAssociateLabel = False
        Me.qcboReportFormat.IsMasterFile = False
        Me.qcboReportFormat.Items.AddRange(New Object() {"S - Summary", "D - Detail"})
        Me.qcboReportFormat.Location = New System.Drawing.Point(208, 329)
        Me.qcboReportFormat.Name = "qcboReportFormat"
        Me.qcboReportFormat.Size = New System.Drawing.Size(173, 21)
        Me.qcboReportFormat.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(43, 332)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(159, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Report Format:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(303, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = " - "
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDateOnError
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDateFormat
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(208, 56)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(89, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.UpDown
        Me.qdatFrom.TabIndex = 1
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDateOnError
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDateFormat
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(325, 56)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(89, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.UpDown
        Me.qdatTo.TabIndex = 2
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(43, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date Entered Range:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.qmbDollarTo4)
        Me.GroupBox2.Controls.Add(Me.qmbDollarTo3)
        Me.GroupBox2.Controls.Add(Me.qmbDollarTo2)
        Me.GroupBox2.Controls.Add(Me.qmbDollarTo1)
        Me.GroupBox2.Controls.Add(Me.qmbDollarFrom4)
        Me.GroupBox2.Controls.Add(Me.qmbDollarFrom3)
        Me.GroupBox2.Controls.Add(Me.qmbDollarFrom2)
        Me.GroupBox2.Controls.Add(Me.qmbDollarFrom1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(306, 95)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(266, 148)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dollar Ranges to be Reported"
        '
        'qmbDollarTo4
        '
        Me.qmbDollarTo4.AutoCompleteCustomSource = False
        Me.qmbDollarTo4.AutoCompleteMode = False
        Me.qmbDollarTo4.AutoCompleteSource = False
        Me.qmbDollarTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarTo4.ChangeBackColorOnFocus = True
        Me.qmbDollarTo4.CharacterCasing = False
        Me.qmbDollarTo4.Editable = True
        Me.qmbDollarTo4.FormattedValue = "0"
        Me.qmbDollarTo4.GridReturnUnformatted = False
        Me.qmbDollarTo4.HideSelection = False
        Me.qmbDollarTo4.Lines = False
        Me.qmbDollarTo4.Location = New System.Drawing.Point(180, 111)
        Me.qmbDollarTo4.MaxAmount = 99999999.0R
        Me.qmbDollarTo4.MaxLength = 8
        Me.qmbDollarTo4.MinAmount = 0R
        Me.qmbDollarTo4.MoneyPrecision = 0
        Me.qmbDollarTo4.Name = "qmbDollarTo4"
        Me.qmbDollarTo4.ScrollBars = False
        Me.qmbDollarTo4.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarTo4.TabIndex = 17
        Me.qmbDollarTo4.Text = "0"
        Me.qmbDollarTo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarTo4.UnformattedLength = 8
        Me.qmbDollarTo4.UnformattedValue = "00000000"
        Me.qmbDollarTo4.WordWrap = False
        '
        'qmbDollarTo3
        '
        Me.qmbDollarTo3.AutoCompleteCustomSource = False
        Me.qmbDollarTo3.AutoCompleteMode = False
        Me.qmbDollarTo3.AutoCompleteSource = False
        Me.qmbDollarTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarTo3.ChangeBackColorOnFocus = True
        Me.qmbDollarTo3.CharacterCasing = False
        Me.qmbDollarTo3.Editable = True
        Me.qmbDollarTo3.FormattedValue = "0"
        Me.qmbDollarTo3.GridReturnUnformatted = False
        Me.qmbDollarTo3.HideSelection = False
        Me.qmbDollarTo3.Lines = False
        Me.qmbDollarTo3.Location = New System.Drawing.Point(180, 85)
        Me.qmbDollarTo3.MaxAmount = 99999999.0R
        Me.qmbDollarTo3.MaxLength = 8
        Me.qmbDollarTo3.MinAmount = 0R
        Me.qmbDollarTo3.MoneyPrecision = 0
        Me.qmbDollarTo3.Name = "qmbDollarTo3"
        Me.qmbDollarTo3.ScrollBars = False
        Me.qmbDollarTo3.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarTo3.TabIndex = 13
        Me.qmbDollarTo3.Text = "0"
        Me.qmbDollarTo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarTo3.UnformattedLength = 8
        Me.qmbDollarTo3.UnformattedValue = "00000000"
        Me.qmbDollarTo3.WordWrap = False
        '
        'qmbDollarTo2
        '
        Me.qmbDollarTo2.AutoCompleteCustomSource = False
        Me.qmbDollarTo2.AutoCompleteMode = False
        Me.qmbDollarTo2.AutoCompleteSource = False
        Me.qmbDollarTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarTo2.ChangeBackColorOnFocus = True
        Me.qmbDollarTo2.CharacterCasing = False
        Me.qmbDollarTo2.Editable = True
        Me.qmbDollarTo2.FormattedValue = "0"
        Me.qmbDollarTo2.GridReturnUnformatted = False
        Me.qmbDollarTo2.HideSelection = False
        Me.qmbDollarTo2.Lines = False
        Me.qmbDollarTo2.Location = New System.Drawing.Point(180, 59)
        Me.qmbDollarTo2.MaxAmount = 99999999.0R
        Me.qmbDollarTo2.MaxLength = 8
        Me.qmbDollarTo2.MinAmount = 0R
        Me.qmbDollarTo2.MoneyPrecision = 0
        Me.qmbDollarTo2.Name = "qmbDollarTo2"
        Me.qmbDollarTo2.ScrollBars = False
        Me.qmbDollarTo2.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarTo2.TabIndex = 9
        Me.qmbDollarTo2.Text = "0"
        Me.qmbDollarTo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarTo2.UnformattedLength = 8
        Me.qmbDollarTo2.UnformattedValue = "00000000"
        Me.qmbDollarTo2.WordWrap = False
        '
        'qmbDollarTo1
        '
        Me.qmbDollarTo1.AutoCompleteCustomSource = False
        Me.qmbDollarTo1.AutoCompleteMode = False
        Me.qmbDollarTo1.AutoCompleteSource = False
        Me.qmbDollarTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarTo1.ChangeBackColorOnFocus = True
        Me.qmbDollarTo1.CharacterCasing = False
        Me.qmbDollarTo1.Editable = True
        Me.qmbDollarTo1.FormattedValue = "0"
        Me.qmbDollarTo1.GridReturnUnformatted = False
        Me.qmbDollarTo1.HideSelection = False
        Me.qmbDollarTo1.Lines = False
        Me.qmbDollarTo1.Location = New System.Drawing.Point(180, 33)
        Me.qmbDollarTo1.MaxAmount = 99999999.0R
        Me.qmbDollarTo1.MaxLength = 8
        Me.qmbDollarTo1.MinAmount = 0R
        Me.qmbDollarTo1.MoneyPrecision = 0
        Me.qmbDollarTo1.Name = "qmbDollarTo1"
        Me.qmbDollarTo1.ScrollBars = False
        Me.qmbDollarTo1.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarTo1.TabIndex = 5
        Me.qmbDollarTo1.Text = "0"
        Me.qmbDollarTo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarTo1.UnformattedLength = 8
        Me.qmbDollarTo1.UnformattedValue = "00000000"
        Me.qmbDollarTo1.WordWrap = False
        '
        'qmbDollarFrom4
        '
        Me.qmbDollarFrom4.AutoCompleteCustomSource = False
        Me.qmbDollarFrom4.AutoCompleteMode = False
        Me.qmbDollarFrom4.AutoCompleteSource = False
        Me.qmbDollarFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarFrom4.ChangeBackColorOnFocus = True
        Me.qmbDollarFrom4.CharacterCasing = False
        Me.qmbDollarFrom4.Editable = True
        Me.qmbDollarFrom4.FormattedValue = "0"
        Me.qmbDollarFrom4.GridReturnUnformatted = False
        Me.qmbDollarFrom4.HideSelection = False
        Me.qmbDollarFrom4.Lines = False
        Me.qmbDollarFrom4.Location = New System.Drawing.Point(89, 111)
        Me.qmbDollarFrom4.MaxAmount = 99999999.0R
        Me.qmbDollarFrom4.MaxLength = 8
        Me.qmbDollarFrom4.MinAmount = 0R
        Me.qmbDollarFrom4.MoneyPrecision = 0
        Me.qmbDollarFrom4.Name = "qmbDollarFrom4"
        Me.qmbDollarFrom4.ScrollBars = False
        Me.qmbDollarFrom4.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarFrom4.TabIndex = 15
        Me.qmbDollarFrom4.Text = "0"
        Me.qmbDollarFrom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarFrom4.UnformattedLength = 8
        Me.qmbDollarFrom4.UnformattedValue = "00000000"
        Me.qmbDollarFrom4.WordWrap = False
        '
        'qmbDollarFrom3
        '
        Me.qmbDollarFrom3.AutoCompleteCustomSource = False
        Me.qmbDollarFrom3.AutoCompleteMode = False
        Me.qmbDollarFrom3.AutoCompleteSource = False
        Me.qmbDollarFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarFrom3.ChangeBackColorOnFocus = True
        Me.qmbDollarFrom3.CharacterCasing = False
        Me.qmbDollarFrom3.Editable = True
        Me.qmbDollarFrom3.FormattedValue = "0"
        Me.qmbDollarFrom3.GridReturnUnformatted = False
        Me.qmbDollarFrom3.HideSelection = False
        Me.qmbDollarFrom3.Lines = False
        Me.qmbDollarFrom3.Location = New System.Drawing.Point(89, 85)
        Me.qmbDollarFrom3.MaxAmount = 99999999.0R
        Me.qmbDollarFrom3.MaxLength = 8
        Me.qmbDollarFrom3.MinAmount = 0R
        Me.qmbDollarFrom3.MoneyPrecision = 0
        Me.qmbDollarFrom3.Name = "qmbDollarFrom3"
        Me.qmbDollarFrom3.ScrollBars = False
        Me.qmbDollarFrom3.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarFrom3.TabIndex = 11
        Me.qmbDollarFrom3.Text = "0"
        Me.qmbDollarFrom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarFrom3.UnformattedLength = 8
        Me.qmbDollarFrom3.UnformattedValue = "00000000"
        Me.qmbDollarFrom3.WordWrap = False
        '
        'qmbDollarFrom2
        '
        Me.qmbDollarFrom2.AutoCompleteCustomSource = False
        Me.qmbDollarFrom2.AutoCompleteMode = False
        Me.qmbDollarFrom2.AutoCompleteSource = False
        Me.qmbDollarFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarFrom2.ChangeBackColorOnFocus = True
        Me.qmbDollarFrom2.CharacterCasing = False
        Me.qmbDollarFrom2.Editable = True
        Me.qmbDollarFrom2.FormattedValue = "0"
        Me.qmbDollarFrom2.GridReturnUnformatted = False
        Me.qmbDollarFrom2.HideSelection = False
        Me.qmbDollarFrom2.Lines = False
        Me.qmbDollarFrom2.Location = New System.Drawing.Point(89, 59)
        Me.qmbDollarFrom2.MaxAmount = 99999999.0R
        Me.qmbDollarFrom2.MaxLength = 8
        Me.qmbDollarFrom2.MinAmount = 0R
        Me.qmbDollarFrom2.MoneyPrecision = 0
        Me.qmbDollarFrom2.Name = "qmbDollarFrom2"
        Me.qmbDollarFrom2.ScrollBars = False
        Me.qmbDollarFrom2.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarFrom2.TabIndex = 7
        Me.qmbDollarFrom2.Text = "0"
        Me.qmbDollarFrom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarFrom2.UnformattedLength = 8
        Me.qmbDollarFrom2.UnformattedValue = "00000000"
        Me.qmbDollarFrom2.WordWrap = False
        '
        'qmbDollarFrom1
        '
        Me.qmbDollarFrom1.AutoCompleteCustomSource = False
        Me.qmbDollarFrom1.AutoCompleteMode = False
        Me.qmbDollarFrom1.AutoCompleteSource = False
        Me.qmbDollarFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qmbDollarFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qmbDollarFrom1.ChangeBackColorOnFocus = True
        Me.qmbDollarFrom1.CharacterCasing = False
        Me.qmbDollarFrom1.Editable = True
        Me.qmbDollarFrom1.FormattedValue = "0"
        Me.qmbDollarFrom1.GridReturnUnformatted = False
        Me.qmbDollarFrom1.HideSelection = False
        Me.qmbDollarFrom1.Lines = False
        Me.qmbDollarFrom1.Location = New System.Drawing.Point(89, 33)
        Me.qmbDollarFrom1.MaxAmount = 99999999.0R
        Me.qmbDollarFrom1.MaxLength = 8
        Me.qmbDollarFrom1.MinAmount = 0R
        Me.qmbDollarFrom1.MoneyPrecision = 0
        Me.qmbDollarFrom1.Name = "qmbDollarFrom1"
        Me.qmbDollarFrom1.ScrollBars = False
        Me.qmbDollarFrom1.Size = New System.Drawing.Size(68, 20)
        Me.qmbDollarFrom1.TabIndex = 3
        Me.qmbDollarFrom1.Text = "0"
        Me.qmbDollarFrom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qmbDollarFrom1.UnformattedLength = 8
        Me.qmbDollarFrom1.UnformattedValue = "00000000"
        Me.qmbDollarFrom1.WordWrap = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(160, 114)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = " - "
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Range 1:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(160, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = " - "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(160, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = " - "
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(89, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "From"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(160, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = " - "
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(11, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 18)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Range 3:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(180, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 18)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Range 4:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Range 2:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.HardKeySpec
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(208, 22)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 0
        '
        'qcboSortType
        '
        Me.qcboSortType.AssociateLabel = Nothing
        Me.qcboSortType.AssociateLabelAutoSize = False
        Me.qcboSortType.AssociateLabelHighlightOnFocus = False
        Me.qcboSortType.AssociateLabelPadding = 0
        Me.qcboSortType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSortType.AssociateLabelText = Nothing
        Me.qcboSortType.BackColor = System.Drawing.Color.White
        Me.qcboSortType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSortType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSortType.Editable = True
        Me.qcboSortType.FormattingEnabled = True
        Me.qcboSortType.GrowOnGotFocus = False
        Me.qcboSortType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboSortType.HasAssociateLabel = False
        Me.qcboSortType.IsMasterFile = False
        Me.qcboSortType.Items.AddRange(New Object() {"1 - Ascending", "2 - Descending"})
        Me.qcboSortType.Location = New System.Drawing.Point(208, 299)
        Me.qcboSortType.Name = "qcboSortType"
        Me.qcboSortType.Size = New System.Drawing.Size(173, 21)
        Me.qcboSortType.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(43, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Sort Type:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(43, 26)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(159, 13)
        Me.lblReportTitle.TabIndex = 0
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Buyer Code", "2 - Dollar Range 1, then Buyer Code", "3 - Dollar Range 2, then Buyer Code", "4 - Dollar Range 3, then Buyer Code", "5 - Dollar Range 4, then Buyer Code", "6 - Total POs, then Buyer Code", "7 - Total Dollars, then Buyer Code"})
        Me.qcboSort.Location = New System.Drawing.Point(208, 269)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(173, 21)
        Me.qcboSort.TabIndex = 5
        '
        'lblUpdate
        '
        Me.lblUpdate.Location = New System.Drawing.Point(43, 272)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(159, 13)
        Me.lblUpdate.TabIndex = 8
        Me.lblUpdate.Text = "Sort By:"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(15, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(809, 453)
        Me.tabSelections.TabIndex = 0
        '
        'ucPOR210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOR210"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboSortType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents qmbDollarTo4 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarTo3 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarTo2 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarTo1 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarFrom4 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarFrom3 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarFrom2 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qmbDollarFrom1 As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents qcboReportFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboBuyerCode1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class

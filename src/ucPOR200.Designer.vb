<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOR200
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.qcboBuyerCode1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBuyerCode5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.qcboCommodityCode1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCommodityCode10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcboReportFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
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
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.qdatFrom)
        Me.GroupBox1.Controls.Add(Me.qdatTo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.qcboReportFormat)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 329)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode1)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode2)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode3)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode4)
        Me.GroupBox3.Controls.Add(Me.qcboBuyerCode5)
        Me.GroupBox3.Location = New System.Drawing.Point(466, 82)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(162, 153)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Buyer Code:"
        '
        'qcboBuyerCode1
        '
        Me.qcboBuyerCode1.AssociateLabel = Nothing
        Me.qcboBuyerCode1.AssociateLabelAutoSize = False
        Me.qcboBuyerCode1.AssociateLabelHighlightOnFocus = False
        Me.qcboBuyerCode1.AssociateLabelPadding = 0
        Me.qcboBuyerCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboBuyerCode1.AssociateLabelText = Nothing
        Me.qcboBuyerCode1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode1.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode1.Editable = True
        Me.qcboBuyerCode1.FormattingEnabled = True
        Me.qcboBuyerCode1.GrowOnGotFocus = False
        Me.qcboBuyerCode1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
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
        Me.qcboBuyerCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboBuyerCode2.AssociateLabelText = Nothing
        Me.qcboBuyerCode2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode2.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode2.Editable = True
        Me.qcboBuyerCode2.FormattingEnabled = True
        Me.qcboBuyerCode2.GrowOnGotFocus = False
        Me.qcboBuyerCode2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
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
        Me.qcboBuyerCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboBuyerCode3.AssociateLabelText = Nothing
        Me.qcboBuyerCode3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode3.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode3.Editable = True
        Me.qcboBuyerCode3.FormattingEnabled = True
        Me.qcboBuyerCode3.GrowOnGotFocus = False
        Me.qcboBuyerCode3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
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
        Me.qcboBuyerCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboBuyerCode4.AssociateLabelText = Nothing
        Me.qcboBuyerCode4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode4.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode4.Editable = True
        Me.qcboBuyerCode4.FormattingEnabled = True
        Me.qcboBuyerCode4.GrowOnGotFocus = False
        Me.qcboBuyerCode4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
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
        Me.qcboBuyerCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboBuyerCode5.AssociateLabelText = Nothing
        Me.qcboBuyerCode5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboBuyerCode5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboBuyerCode5.BackColor = System.Drawing.Color.White
        Me.qcboBuyerCode5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBuyerCode5.Editable = True
        Me.qcboBuyerCode5.FormattingEnabled = True
        Me.qcboBuyerCode5.GrowOnGotFocus = False
        Me.qcboBuyerCode5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboBuyerCode5.HasAssociateLabel = False
        Me.qcboBuyerCode5.IsMasterFile = False
        Me.qcboBuyerCode5.Location = New System.Drawing.Point(5, 124)
        Me.qcboBuyerCode5.Name = "qcboBuyerCode5"
        Me.qcboBuyerCode5.Size = New System.Drawing.Size(149, 21)
        Me.qcboBuyerCode5.Sorted = True
        Me.qcboBuyerCode5.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode1)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode2)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode6)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode7)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode3)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode8)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode4)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode9)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode5)
        Me.GroupBox2.Controls.Add(Me.qcboCommodityCode10)
        Me.GroupBox2.Location = New System.Drawing.Point(138, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(317, 153)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Commodity"
        '
        'qcboCommodityCode1
        '
        Me.qcboCommodityCode1.AssociateLabel = Nothing
        Me.qcboCommodityCode1.AssociateLabelAutoSize = False
        Me.qcboCommodityCode1.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode1.AssociateLabelPadding = 0
        Me.qcboCommodityCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode1.AssociateLabelText = Nothing
        Me.qcboCommodityCode1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode1.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode1.Editable = True
        Me.qcboCommodityCode1.FormattingEnabled = True
        Me.qcboCommodityCode1.GrowOnGotFocus = False
        Me.qcboCommodityCode1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode1.HasAssociateLabel = False
        Me.qcboCommodityCode1.IsMasterFile = False
        Me.qcboCommodityCode1.Location = New System.Drawing.Point(5, 21)
        Me.qcboCommodityCode1.Name = "qcboCommodityCode1"
        Me.qcboCommodityCode1.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode1.Sorted = True
        Me.qcboCommodityCode1.TabIndex = 0
        '
        'qcboCommodityCode2
        '
        Me.qcboCommodityCode2.AssociateLabel = Nothing
        Me.qcboCommodityCode2.AssociateLabelAutoSize = False
        Me.qcboCommodityCode2.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode2.AssociateLabelPadding = 0
        Me.qcboCommodityCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode2.AssociateLabelText = Nothing
        Me.qcboCommodityCode2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode2.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode2.Editable = True
        Me.qcboCommodityCode2.FormattingEnabled = True
        Me.qcboCommodityCode2.GrowOnGotFocus = False
        Me.qcboCommodityCode2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode2.HasAssociateLabel = False
        Me.qcboCommodityCode2.IsMasterFile = False
        Me.qcboCommodityCode2.Location = New System.Drawing.Point(160, 21)
        Me.qcboCommodityCode2.Name = "qcboCommodityCode2"
        Me.qcboCommodityCode2.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode2.Sorted = True
        Me.qcboCommodityCode2.TabIndex = 1
        '
        'qcboCommodityCode6
        '
        Me.qcboCommodityCode6.AssociateLabel = Nothing
        Me.qcboCommodityCode6.AssociateLabelAutoSize = False
        Me.qcboCommodityCode6.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode6.AssociateLabelPadding = 0
        Me.qcboCommodityCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode6.AssociateLabelText = Nothing
        Me.qcboCommodityCode6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode6.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode6.Editable = True
        Me.qcboCommodityCode6.FormattingEnabled = True
        Me.qcboCommodityCode6.GrowOnGotFocus = False
        Me.qcboCommodityCode6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode6.HasAssociateLabel = False
        Me.qcboCommodityCode6.IsMasterFile = False
        Me.qcboCommodityCode6.Location = New System.Drawing.Point(160, 76)
        Me.qcboCommodityCode6.Name = "qcboCommodityCode6"
        Me.qcboCommodityCode6.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode6.Sorted = True
        Me.qcboCommodityCode6.TabIndex = 5
        '
        'qcboCommodityCode7
        '
        Me.qcboCommodityCode7.AssociateLabel = Nothing
        Me.qcboCommodityCode7.AssociateLabelAutoSize = False
        Me.qcboCommodityCode7.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode7.AssociateLabelPadding = 0
        Me.qcboCommodityCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode7.AssociateLabelText = Nothing
        Me.qcboCommodityCode7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode7.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode7.Editable = True
        Me.qcboCommodityCode7.FormattingEnabled = True
        Me.qcboCommodityCode7.GrowOnGotFocus = False
        Me.qcboCommodityCode7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode7.HasAssociateLabel = False
        Me.qcboCommodityCode7.IsMasterFile = False
        Me.qcboCommodityCode7.Location = New System.Drawing.Point(5, 103)
        Me.qcboCommodityCode7.Name = "qcboCommodityCode7"
        Me.qcboCommodityCode7.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode7.Sorted = True
        Me.qcboCommodityCode7.TabIndex = 6
        '
        'qcboCommodityCode3
        '
        Me.qcboCommodityCode3.AssociateLabel = Nothing
        Me.qcboCommodityCode3.AssociateLabelAutoSize = False
        Me.qcboCommodityCode3.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode3.AssociateLabelPadding = 0
        Me.qcboCommodityCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode3.AssociateLabelText = Nothing
        Me.qcboCommodityCode3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode3.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode3.Editable = True
        Me.qcboCommodityCode3.FormattingEnabled = True
        Me.qcboCommodityCode3.GrowOnGotFocus = False
        Me.qcboCommodityCode3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode3.HasAssociateLabel = False
        Me.qcboCommodityCode3.IsMasterFile = False
        Me.qcboCommodityCode3.Location = New System.Drawing.Point(5, 48)
        Me.qcboCommodityCode3.Name = "qcboCommodityCode3"
        Me.qcboCommodityCode3.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode3.Sorted = True
        Me.qcboCommodityCode3.TabIndex = 2
        '
        'qcboCommodityCode8
        '
        Me.qcboCommodityCode8.AssociateLabel = Nothing
        Me.qcboCommodityCode8.AssociateLabelAutoSize = False
        Me.qcboCommodityCode8.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode8.AssociateLabelPadding = 0
        Me.qcboCommodityCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode8.AssociateLabelText = Nothing
        Me.qcboCommodityCode8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode8.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode8.Editable = True
        Me.qcboCommodityCode8.FormattingEnabled = True
        Me.qcboCommodityCode8.GrowOnGotFocus = False
        Me.qcboCommodityCode8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode8.HasAssociateLabel = False
        Me.qcboCommodityCode8.IsMasterFile = False
        Me.qcboCommodityCode8.Location = New System.Drawing.Point(160, 103)
        Me.qcboCommodityCode8.Name = "qcboCommodityCode8"
        Me.qcboCommodityCode8.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode8.Sorted = True
        Me.qcboCommodityCode8.TabIndex = 7
        '
        'qcboCommodityCode4
        '
        Me.qcboCommodityCode4.AssociateLabel = Nothing
        Me.qcboCommodityCode4.AssociateLabelAutoSize = False
        Me.qcboCommodityCode4.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode4.AssociateLabelPadding = 0
        Me.qcboCommodityCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode4.AssociateLabelText = Nothing
        Me.qcboCommodityCode4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode4.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode4.Editable = True
        Me.qcboCommodityCode4.FormattingEnabled = True
        Me.qcboCommodityCode4.GrowOnGotFocus = False
        Me.qcboCommodityCode4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode4.HasAssociateLabel = False
        Me.qcboCommodityCode4.IsMasterFile = False
        Me.qcboCommodityCode4.Location = New System.Drawing.Point(160, 48)
        Me.qcboCommodityCode4.Name = "qcboCommodityCode4"
        Me.qcboCommodityCode4.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode4.Sorted = True
        Me.qcboCommodityCode4.TabIndex = 3
        '
        'qcboCommodityCode9
        '
        Me.qcboCommodityCode9.AssociateLabel = Nothing
        Me.qcboCommodityCode9.AssociateLabelAutoSize = False
        Me.qcboCommodityCode9.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode9.AssociateLabelPadding = 0
        Me.qcboCommodityCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode9.AssociateLabelText = Nothing
        Me.qcboCommodityCode9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode9.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode9.Editable = True
        Me.qcboCommodityCode9.FormattingEnabled = True
        Me.qcboCommodityCode9.GrowOnGotFocus = False
        Me.qcboCommodityCode9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode9.HasAssociateLabel = False
        Me.qcboCommodityCode9.IsMasterFile = False
        Me.qcboCommodityCode9.Location = New System.Drawing.Point(5, 130)
        Me.qcboCommodityCode9.Name = "qcboCommodityCode9"
        Me.qcboCommodityCode9.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode9.Sorted = True
        Me.qcboCommodityCode9.TabIndex = 8
        '
        'qcboCommodityCode5
        '
        Me.qcboCommodityCode5.AssociateLabel = Nothing
        Me.qcboCommodityCode5.AssociateLabelAutoSize = False
        Me.qcboCommodityCode5.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode5.AssociateLabelPadding = 0
        Me.qcboCommodityCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode5.AssociateLabelText = Nothing
        Me.qcboCommodityCode5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode5.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode5.Editable = True
        Me.qcboCommodityCode5.FormattingEnabled = True
        Me.qcboCommodityCode5.GrowOnGotFocus = False
        Me.qcboCommodityCode5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode5.HasAssociateLabel = False
        Me.qcboCommodityCode5.IsMasterFile = False
        Me.qcboCommodityCode5.Location = New System.Drawing.Point(5, 76)
        Me.qcboCommodityCode5.Name = "qcboCommodityCode5"
        Me.qcboCommodityCode5.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode5.Sorted = True
        Me.qcboCommodityCode5.TabIndex = 4
        '
        'qcboCommodityCode10
        '
        Me.qcboCommodityCode10.AssociateLabel = Nothing
        Me.qcboCommodityCode10.AssociateLabelAutoSize = False
        Me.qcboCommodityCode10.AssociateLabelHighlightOnFocus = False
        Me.qcboCommodityCode10.AssociateLabelPadding = 0
        Me.qcboCommodityCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboCommodityCode10.AssociateLabelText = Nothing
        Me.qcboCommodityCode10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboCommodityCode10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboCommodityCode10.BackColor = System.Drawing.Color.White
        Me.qcboCommodityCode10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCommodityCode10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCommodityCode10.Editable = True
        Me.qcboCommodityCode10.FormattingEnabled = True
        Me.qcboCommodityCode10.GrowOnGotFocus = False
        Me.qcboCommodityCode10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboCommodityCode10.HasAssociateLabel = False
        Me.qcboCommodityCode10.IsMasterFile = False
        Me.qcboCommodityCode10.Location = New System.Drawing.Point(160, 130)
        Me.qcboCommodityCode10.Name = "qcboCommodityCode10"
        Me.qcboCommodityCode10.Size = New System.Drawing.Size(149, 21)
        Me.qcboCommodityCode10.Sorted = True
        Me.qcboCommodityCode10.TabIndex = 9
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORCurrent
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.TELTANORDate
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(208, 56)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(89, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORFromDate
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
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORCurrent
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.TELTANORDate
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(325, 56)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(89, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORFromDate
        Me.qdatTo.TabIndex = 2
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(46, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date Entered Range:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboReportFormat
        '
        Me.qcboReportFormat.AssociateLabel = Nothing
        Me.qcboReportFormat.AssociateLabelAutoSize = False
        Me.qcboReportFormat.AssociateLabelHighlightOnFocus = False
        Me.qcboReportFormat.AssociateLabelPadding = 0
        Me.qcboReportFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboReportFormat.AssociateLabelText = Nothing
        Me.qcboReportFormat.BackColor = System.Drawing.Color.White
        Me.qcboReportFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboReportFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboReportFormat.Editable = True
        Me.qcboReportFormat.FormattingEnabled = True
        Me.qcboReportFormat.GrowOnGotFocus = False
        Me.qcboReportFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboReportFormat.HasAssociateLabel = False
        Me.qcboReportFormat.IsMasterFile = False
        Me.qcboReportFormat.Items.AddRange(New Object() {"S - Summary", "D - Detail"})
        Me.qcboReportFormat.Location = New System.Drawing.Point(208, 275)
        Me.qcboReportFormat.Name = "qcboReportFormat"
        Me.qcboReportFormat.Size = New System.Drawing.Size(173, 21)
        Me.qcboReportFormat.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(103, 279)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Report Format:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORNormalCase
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
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(115, 26)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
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
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNt
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORNone
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Commodity Code, then Buyer Code", "2 - Buyer Code, then Commodity Code"})
        Me.qcboSort.Location = New System.Drawing.Point(208, 245)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(173, 21)
        Me.qcboSort.TabIndex = 5
        '
        'lblUpdate
        '
        Me.lblUpdate.Location = New System.Drawing.Point(140, 249)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(65, 13)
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
        'ucPOR200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOR200"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pageMain As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents qcboReportFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As Label
    Friend WithEvents lblReportTitle As Label
    Friend WithEvents tabSelections As TabControl
    Friend WithEvents qcboBuyerCode1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBuyerCode5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCommodityCode10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
End Class

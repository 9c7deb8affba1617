<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOX086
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qcboMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcboCancelType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qdatCancelPost = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.qcboMode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qcboCancelType)
        Me.GroupBox1.Controls.Add(Me.lblSortBy)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.qtxtFY)
        Me.GroupBox1.Controls.Add(Me.qtxtSite01)
        Me.GroupBox1.Controls.Add(Me.qtxtSite10)
        Me.GroupBox1.Controls.Add(Me.qtxtSite09)
        Me.GroupBox1.Controls.Add(Me.qtxtSite08)
        Me.GroupBox1.Controls.Add(Me.qtxtSite07)
        Me.GroupBox1.Controls.Add(Me.qtxtSite06)
        Me.GroupBox1.Controls.Add(Me.qtxtSite05)
        Me.GroupBox1.Controls.Add(Me.qtxtSite04)
        Me.GroupBox1.Controls.Add(Me.qtxtSite03)
        Me.GroupBox1.Controls.Add(Me.qtxtSite02)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.qdatCancelPost)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 329)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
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
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(234, 42)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(141, 46)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 70
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(191, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Mode :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboMode
        '
        Me.qcboMode.AssociateLabel = Nothing
        Me.qcboMode.AssociateLabelAutoSize = False
        Me.qcboMode.AssociateLabelHighlightOnFocus = False
        Me.qcboMode.AssociateLabelPadding = 0
        Me.qcboMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboMode.AssociateLabelText = Nothing
        Me.qcboMode.BackColor = System.Drawing.Color.White
        Me.qcboMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMode.Editable = True
        Me.qcboMode.FormattingEnabled = True
        Me.qcboMode.GrowOnGotFocus = False
        Me.qcboMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[False]
        Me.qcboMode.HasAssociateLabel = False
        Me.qcboMode.IsMasterFile = False
        Me.qcboMode.Items.AddRange(New Object() {"1 - Report Only", "2 - Cancel/Report"})
        Me.qcboMode.Location = New System.Drawing.Point(234, 109)
        Me.qcboMode.Name = "qcboMode"
        Me.qcboMode.Size = New System.Drawing.Size(130, 21)
        Me.qcboMode.TabIndex = 3
        Me.qcboMode.Text = "1 - Report Only"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(133, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Cancellation Type :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboCancelType
        '
        Me.qcboCancelType.AssociateLabel = Nothing
        Me.qcboCancelType.AssociateLabelAutoSize = False
        Me.qcboCancelType.AssociateLabelHighlightOnFocus = False
        Me.qcboCancelType.AssociateLabelPadding = 0
        Me.qcboCancelType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCancelType.AssociateLabelText = Nothing
        Me.qcboCancelType.BackColor = System.Drawing.Color.White
        Me.qcboCancelType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCancelType.Editable = True
        Me.qcboCancelType.FormattingEnabled = True
        Me.qcboCancelType.GrowOnGotFocus = False
        Me.qcboCancelType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[False]
        Me.qcboCancelType.HasAssociateLabel = False
        Me.qcboCancelType.IsMasterFile = False
        Me.qcboCancelType.Items.AddRange(New Object() {"1 - Unapproved Reqs Without Routing Only", "2 - Unapproved Reqs With Routing Only", "3 - All Unapproved Reqs"})
        Me.qcboCancelType.Location = New System.Drawing.Point(234, 209)
        Me.qcboCancelType.Name = "qcboCancelType"
        Me.qcboCancelType.Size = New System.Drawing.Size(271, 21)
        Me.qcboCancelType.TabIndex = 15
        Me.qcboCancelType.Text = "1 - Unapproved Reqs Without Routing Only"
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(199, 79)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(32, 13)
        Me.lblSortBy.TabIndex = 65
        Me.lblSortBy.Text = "Sort :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[False]
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Items.AddRange(New Object() {"1 - Site/Req No.", "2 - Site/Vendor/Req No.", "3 - Req No.", "4 - Vendor/Req No."})
        Me.qcboSort.Location = New System.Drawing.Point(234, 75)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(130, 21)
        Me.qcboSort.TabIndex = 2
        Me.qcboSort.Text = "1 - Site/Req No."
        '
        'qtxtFY
        '
        Me.qtxtFY.AllowNegativeNumbers = False
        Me.qtxtFY.AssociateLabel = Nothing
        Me.qtxtFY.AssociateLabelAutoSize = False
        Me.qtxtFY.AssociateLabelHighlightOnFocus = False
        Me.qtxtFY.AssociateLabelPadding = 0
        Me.qtxtFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFY.AssociateLabelText = Nothing
        Me.qtxtFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFY.ChangeBackColorOnFocus = True
        Me.qtxtFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtFY.Editable = True
        Me.qtxtFY.EnforceLowerCase = False
        Me.qtxtFY.EnforceNormalCase = False
        Me.qtxtFY.EnforceUpperCase = False
        Me.qtxtFY.HasAssociateLabel = False
        Me.qtxtFY.Location = New System.Drawing.Point(234, 143)
        Me.qtxtFY.MaxLength = 2
        Me.qtxtFY.MoneyPrecision = 2
        Me.qtxtFY.Name = "qtxtFY"
        Me.qtxtFY.Size = New System.Drawing.Size(32, 20)
        Me.qtxtFY.TabIndex = 4
        '
        'qtxtSite01
        '
        Me.qtxtSite01.AllowNegativeNumbers = False
        Me.qtxtSite01.AssociateLabel = Nothing
        Me.qtxtSite01.AssociateLabelAutoSize = False
        Me.qtxtSite01.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite01.AssociateLabelPadding = 0
        Me.qtxtSite01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite01.AssociateLabelText = Nothing
        Me.qtxtSite01.BackColor = System.Drawing.Color.White
        Me.qtxtSite01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.ChangeBackColorOnFocus = True
        Me.qtxtSite01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite01.Editable = True
        Me.qtxtSite01.EnforceLowerCase = False
        Me.qtxtSite01.EnforceNormalCase = False
        Me.qtxtSite01.EnforceUpperCase = False
        Me.qtxtSite01.HasAssociateLabel = False
        Me.qtxtSite01.Location = New System.Drawing.Point(234, 176)
        Me.qtxtSite01.MaxLength = 4
        Me.qtxtSite01.MoneyPrecision = 2
        Me.qtxtSite01.Name = "qtxtSite01"
        Me.qtxtSite01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite01.TabIndex = 5
        '
        'qtxtSite10
        '
        Me.qtxtSite10.AllowNegativeNumbers = False
        Me.qtxtSite10.AssociateLabel = Nothing
        Me.qtxtSite10.AssociateLabelAutoSize = False
        Me.qtxtSite10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite10.AssociateLabelPadding = 0
        Me.qtxtSite10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite10.AssociateLabelText = Nothing
        Me.qtxtSite10.BackColor = System.Drawing.Color.White
        Me.qtxtSite10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.ChangeBackColorOnFocus = True
        Me.qtxtSite10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite10.Editable = True
        Me.qtxtSite10.EnforceLowerCase = False
        Me.qtxtSite10.EnforceNormalCase = False
        Me.qtxtSite10.EnforceUpperCase = False
        Me.qtxtSite10.HasAssociateLabel = False
        Me.qtxtSite10.Location = New System.Drawing.Point(628, 176)
        Me.qtxtSite10.MaxLength = 4
        Me.qtxtSite10.MoneyPrecision = 2
        Me.qtxtSite10.Name = "qtxtSite10"
        Me.qtxtSite10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite10.TabIndex = 14
        '
        'qtxtSite09
        '
        Me.qtxtSite09.AllowNegativeNumbers = False
        Me.qtxtSite09.AssociateLabel = Nothing
        Me.qtxtSite09.AssociateLabelAutoSize = False
        Me.qtxtSite09.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite09.AssociateLabelPadding = 0
        Me.qtxtSite09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite09.AssociateLabelText = Nothing
        Me.qtxtSite09.BackColor = System.Drawing.Color.White
        Me.qtxtSite09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.ChangeBackColorOnFocus = True
        Me.qtxtSite09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite09.Editable = True
        Me.qtxtSite09.EnforceLowerCase = False
        Me.qtxtSite09.EnforceNormalCase = False
        Me.qtxtSite09.EnforceUpperCase = False
        Me.qtxtSite09.HasAssociateLabel = False
        Me.qtxtSite09.Location = New System.Drawing.Point(584, 176)
        Me.qtxtSite09.MaxLength = 4
        Me.qtxtSite09.MoneyPrecision = 2
        Me.qtxtSite09.Name = "qtxtSite09"
        Me.qtxtSite09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite09.TabIndex = 13
        '
        'qtxtSite08
        '
        Me.qtxtSite08.AllowNegativeNumbers = False
        Me.qtxtSite08.AssociateLabel = Nothing
        Me.qtxtSite08.AssociateLabelAutoSize = False
        Me.qtxtSite08.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite08.AssociateLabelPadding = 0
        Me.qtxtSite08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite08.AssociateLabelText = Nothing
        Me.qtxtSite08.BackColor = System.Drawing.Color.White
        Me.qtxtSite08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.ChangeBackColorOnFocus = True
        Me.qtxtSite08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite08.Editable = True
        Me.qtxtSite08.EnforceLowerCase = False
        Me.qtxtSite08.EnforceNormalCase = False
        Me.qtxtSite08.EnforceUpperCase = False
        Me.qtxtSite08.HasAssociateLabel = False
        Me.qtxtSite08.Location = New System.Drawing.Point(540, 176)
        Me.qtxtSite08.MaxLength = 4
        Me.qtxtSite08.MoneyPrecision = 2
        Me.qtxtSite08.Name = "qtxtSite08"
        Me.qtxtSite08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite08.TabIndex = 12
        '
        'qtxtSite07
        '
        Me.qtxtSite07.AllowNegativeNumbers = False
        Me.qtxtSite07.AssociateLabel = Nothing
        Me.qtxtSite07.AssociateLabelAutoSize = False
        Me.qtxtSite07.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite07.AssociateLabelPadding = 0
        Me.qtxtSite07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite07.AssociateLabelText = Nothing
        Me.qtxtSite07.BackColor = System.Drawing.Color.White
        Me.qtxtSite07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.ChangeBackColorOnFocus = True
        Me.qtxtSite07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite07.Editable = True
        Me.qtxtSite07.EnforceLowerCase = False
        Me.qtxtSite07.EnforceNormalCase = False
        Me.qtxtSite07.EnforceUpperCase = False
        Me.qtxtSite07.HasAssociateLabel = False
        Me.qtxtSite07.Location = New System.Drawing.Point(496, 176)
        Me.qtxtSite07.MaxLength = 4
        Me.qtxtSite07.MoneyPrecision = 2
        Me.qtxtSite07.Name = "qtxtSite07"
        Me.qtxtSite07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite07.TabIndex = 11
        '
        'qtxtSite06
        '
        Me.qtxtSite06.AllowNegativeNumbers = False
        Me.qtxtSite06.AssociateLabel = Nothing
        Me.qtxtSite06.AssociateLabelAutoSize = False
        Me.qtxtSite06.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite06.AssociateLabelPadding = 0
        Me.qtxtSite06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite06.AssociateLabelText = Nothing
        Me.qtxtSite06.BackColor = System.Drawing.Color.White
        Me.qtxtSite06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.ChangeBackColorOnFocus = True
        Me.qtxtSite06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite06.Editable = True
        Me.qtxtSite06.EnforceLowerCase = False
        Me.qtxtSite06.EnforceNormalCase = False
        Me.qtxtSite06.EnforceUpperCase = False
        Me.qtxtSite06.HasAssociateLabel = False
        Me.qtxtSite06.Location = New System.Drawing.Point(452, 176)
        Me.qtxtSite06.MaxLength = 4
        Me.qtxtSite06.MoneyPrecision = 2
        Me.qtxtSite06.Name = "qtxtSite06"
        Me.qtxtSite06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite06.TabIndex = 10
        '
        'qtxtSite05
        '
        Me.qtxtSite05.AllowNegativeNumbers = False
        Me.qtxtSite05.AssociateLabel = Nothing
        Me.qtxtSite05.AssociateLabelAutoSize = False
        Me.qtxtSite05.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite05.AssociateLabelPadding = 0
        Me.qtxtSite05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite05.AssociateLabelText = Nothing
        Me.qtxtSite05.BackColor = System.Drawing.Color.White
        Me.qtxtSite05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.ChangeBackColorOnFocus = True
        Me.qtxtSite05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite05.Editable = True
        Me.qtxtSite05.EnforceLowerCase = False
        Me.qtxtSite05.EnforceNormalCase = False
        Me.qtxtSite05.EnforceUpperCase = False
        Me.qtxtSite05.HasAssociateLabel = False
        Me.qtxtSite05.Location = New System.Drawing.Point(408, 176)
        Me.qtxtSite05.MaxLength = 4
        Me.qtxtSite05.MoneyPrecision = 2
        Me.qtxtSite05.Name = "qtxtSite05"
        Me.qtxtSite05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite05.TabIndex = 9
        '
        'qtxtSite04
        '
        Me.qtxtSite04.AllowNegativeNumbers = False
        Me.qtxtSite04.AssociateLabel = Nothing
        Me.qtxtSite04.AssociateLabelAutoSize = False
        Me.qtxtSite04.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite04.AssociateLabelPadding = 0
        Me.qtxtSite04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite04.AssociateLabelText = Nothing
        Me.qtxtSite04.BackColor = System.Drawing.Color.White
        Me.qtxtSite04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.ChangeBackColorOnFocus = True
        Me.qtxtSite04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite04.Editable = True
        Me.qtxtSite04.EnforceLowerCase = False
        Me.qtxtSite04.EnforceNormalCase = False
        Me.qtxtSite04.EnforceUpperCase = False
        Me.qtxtSite04.HasAssociateLabel = False
        Me.qtxtSite04.Location = New System.Drawing.Point(364, 176)
        Me.qtxtSite04.MaxLength = 4
        Me.qtxtSite04.MoneyPrecision = 2
        Me.qtxtSite04.Name = "qtxtSite04"
        Me.qtxtSite04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite04.TabIndex = 8
        '
        'qtxtSite03
        '
        Me.qtxtSite03.AllowNegativeNumbers = False
        Me.qtxtSite03.AssociateLabel = Nothing
        Me.qtxtSite03.AssociateLabelAutoSize = False
        Me.qtxtSite03.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite03.AssociateLabelPadding = 0
        Me.qtxtSite03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite03.AssociateLabelText = Nothing
        Me.qtxtSite03.BackColor = System.Drawing.Color.White
        Me.qtxtSite03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.ChangeBackColorOnFocus = True
        Me.qtxtSite03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite03.Editable = True
        Me.qtxtSite03.EnforceLowerCase = False
        Me.qtxtSite03.EnforceNormalCase = False
        Me.qtxtSite03.EnforceUpperCase = False
        Me.qtxtSite03.HasAssociateLabel = False
        Me.qtxtSite03.Location = New System.Drawing.Point(320, 176)
        Me.qtxtSite03.MaxLength = 4
        Me.qtxtSite03.MoneyPrecision = 2
        Me.qtxtSite03.Name = "qtxtSite03"
        Me.qtxtSite03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite03.TabIndex = 7
        '
        'qtxtSite02
        '
        Me.qtxtSite02.AllowNegativeNumbers = False
        Me.qtxtSite02.AssociateLabel = Nothing
        Me.qtxtSite02.AssociateLabelAutoSize = False
        Me.qtxtSite02.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite02.AssociateLabelPadding = 0
        Me.qtxtSite02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite02.AssociateLabelText = Nothing
        Me.qtxtSite02.BackColor = System.Drawing.Color.White
        Me.qtxtSite02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.ChangeBackColorOnFocus = True
        Me.qtxtSite02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtSite02.Editable = True
        Me.qtxtSite02.EnforceLowerCase = False
        Me.qtxtSite02.EnforceNormalCase = False
        Me.qtxtSite02.EnforceUpperCase = False
        Me.qtxtSite02.HasAssociateLabel = False
        Me.qtxtSite02.Location = New System.Drawing.Point(276, 176)
        Me.qtxtSite02.MaxLength = 4
        Me.qtxtSite02.MoneyPrecision = 2
        Me.qtxtSite02.Name = "qtxtSite02"
        Me.qtxtSite02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite02.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(159, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Select Sites : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatCancelPost
        '
        Me.qdatCancelPost.AssociateLabel = Nothing
        Me.qdatCancelPost.AssociateLabelAutoSize = False
        Me.qdatCancelPost.AssociateLabelHighlightOnFocus = False
        Me.qdatCancelPost.AssociateLabelPadding = 0
        Me.qdatCancelPost.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatCancelPost.AssociateLabelText = Nothing
        Me.qdatCancelPost.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatCancelPost.CustomFormat = "MM/dd/yyyy"
        Me.qdatCancelPost.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NullDate
        Me.qdatCancelPost.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdatCancelPost.Editable = True
        Me.qdatCancelPost.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatCancelPost.HasAssociateLabel = False
        Me.qdatCancelPost.Location = New System.Drawing.Point(234, 243)
        Me.qdatCancelPost.Name = "qdatCancelPost"
        Me.qdatCancelPost.Size = New System.Drawing.Size(89, 20)
        Me.qdatCancelPost.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Old
        Me.qdatCancelPost.TabIndex = 16
        Me.qdatCancelPost.TabStop = False
        Me.qdatCancelPost.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(166, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Fiscal Year :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(72, 244)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cancellation Post Date : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'ucPOX086
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOX086"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qdatCancelPost As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtSite10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qcboMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qcboCancelType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOX600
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
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcboMessage = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtbPO01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtbPO06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtbPO16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qtbPO03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtbPO05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbPO20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.qdatFrom)
        Me.GroupBox1.Controls.Add(Me.qdatTo)
        Me.GroupBox1.Controls.Add(Me.qcboMessage)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qtbPO01)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.qtbPO06)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.qtbPO11)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.qtbPO16)
        Me.GroupBox1.Controls.Add(Me.qtbPO02)
        Me.GroupBox1.Controls.Add(Me.qtbPO07)
        Me.GroupBox1.Controls.Add(Me.qtbPO12)
        Me.GroupBox1.Controls.Add(Me.qtbPO17)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Controls.Add(Me.qtbPO03)
        Me.GroupBox1.Controls.Add(Me.qtbPO08)
        Me.GroupBox1.Controls.Add(Me.qtbPO13)
        Me.GroupBox1.Controls.Add(Me.qtbPO18)
        Me.GroupBox1.Controls.Add(Me.qtbPO04)
        Me.GroupBox1.Controls.Add(Me.qtbPO09)
        Me.GroupBox1.Controls.Add(Me.qtbPO14)
        Me.GroupBox1.Controls.Add(Me.qtbPO19)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.qtbPO05)
        Me.GroupBox1.Controls.Add(Me.qtbPO10)
        Me.GroupBox1.Controls.Add(Me.qtbPO15)
        Me.GroupBox1.Controls.Add(Me.qtbPO20)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 285)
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
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORLeaveAsIs
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.UserDefined
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(208, 56)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(89, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORDate
        Me.qdatFrom.TabIndex = 3
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORLeaveAsIs
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.UserDefined
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(325, 56)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(89, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORDate
        Me.qdatTo.TabIndex = 5
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'qcboMessage
        '
        Me.qcboMessage.AssociateLabel = Nothing
        Me.qcboMessage.AssociateLabelAutoSize = False
        Me.qcboMessage.AssociateLabelHighlightOnFocus = False
        Me.qcboMessage.AssociateLabelPadding = 0
        Me.qcboMessage.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qcboMessage.AssociateLabelText = Nothing
        Me.qcboMessage.BackColor = System.Drawing.Color.White
        Me.qcboMessage.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMessage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMessage.Editable = True
        Me.qcboMessage.FormattingEnabled = True
        Me.qcboMessage.GrowOnGotFocus = False
        Me.qcboMessage.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboMessage.HasAssociateLabel = False
        Me.qcboMessage.IsMasterFile = False
        Me.qcboMessage.Items.AddRange(New Object() {"1 - Confirming Message", "2 - Site Name", "3 - Site Name/Prog abbr/Lo abbr"})
        Me.qcboMessage.Location = New System.Drawing.Point(208, 237)
        Me.qcboMessage.Name = "qcboMessage"
        Me.qcboMessage.Size = New System.Drawing.Size(173, 21)
        Me.qcboMessage.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(125, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Message:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbPO01
        '
        Me.qtbPO01.AllowNegativeNumbers = False
        Me.qtbPO01.AssociateLabel = Nothing
        Me.qtbPO01.AssociateLabelAutoSize = False
        Me.qtbPO01.AssociateLabelHighlightOnFocus = False
        Me.qtbPO01.AssociateLabelPadding = 0
        Me.qtbPO01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO01.AssociateLabelText = Nothing
        Me.qtbPO01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO01.ChangeBackColorOnFocus = True
        Me.qtbPO01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO01.Editable = True
        Me.qtbPO01.EnforceLowerCase = False
        Me.qtbPO01.EnforceNormalCase = False
        Me.qtbPO01.EnforceUpperCase = False
        Me.qtbPO01.HasAssociateLabel = False
        Me.qtbPO01.Location = New System.Drawing.Point(208, 95)
        Me.qtbPO01.MaxLength = 6
        Me.qtbPO01.MoneyPrecision = 2
        Me.qtbPO01.Name = "qtbPO01"
        Me.qtbPO01.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO01.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(43, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date Entered Range :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbPO06
        '
        Me.qtbPO06.AllowNegativeNumbers = False
        Me.qtbPO06.AssociateLabel = Nothing
        Me.qtbPO06.AssociateLabelAutoSize = False
        Me.qtbPO06.AssociateLabelHighlightOnFocus = False
        Me.qtbPO06.AssociateLabelPadding = 0
        Me.qtbPO06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO06.AssociateLabelText = Nothing
        Me.qtbPO06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO06.ChangeBackColorOnFocus = True
        Me.qtbPO06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO06.Editable = True
        Me.qtbPO06.EnforceLowerCase = False
        Me.qtbPO06.EnforceNormalCase = False
        Me.qtbPO06.EnforceUpperCase = False
        Me.qtbPO06.HasAssociateLabel = False
        Me.qtbPO06.Location = New System.Drawing.Point(208, 121)
        Me.qtbPO06.MaxLength = 6
        Me.qtbPO06.MoneyPrecision = 2
        Me.qtbPO06.Name = "qtbPO06"
        Me.qtbPO06.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO06.TabIndex = 12
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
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
        Me.qtxtReportTitle.TabIndex = 1
        '
        'qtbPO11
        '
        Me.qtbPO11.AllowNegativeNumbers = False
        Me.qtbPO11.AssociateLabel = Nothing
        Me.qtbPO11.AssociateLabelAutoSize = False
        Me.qtbPO11.AssociateLabelHighlightOnFocus = False
        Me.qtbPO11.AssociateLabelPadding = 0
        Me.qtbPO11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO11.AssociateLabelText = Nothing
        Me.qtbPO11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO11.ChangeBackColorOnFocus = True
        Me.qtbPO11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO11.Editable = True
        Me.qtbPO11.EnforceLowerCase = False
        Me.qtbPO11.EnforceNormalCase = False
        Me.qtbPO11.EnforceUpperCase = False
        Me.qtbPO11.HasAssociateLabel = False
        Me.qtbPO11.Location = New System.Drawing.Point(208, 147)
        Me.qtbPO11.MaxLength = 6
        Me.qtbPO11.MoneyPrecision = 2
        Me.qtbPO11.Name = "qtbPO11"
        Me.qtbPO11.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO11.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(28, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "PO Numbers to be Excluded:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbPO16
        '
        Me.qtbPO16.AllowNegativeNumbers = False
        Me.qtbPO16.AssociateLabel = Nothing
        Me.qtbPO16.AssociateLabelAutoSize = False
        Me.qtbPO16.AssociateLabelHighlightOnFocus = False
        Me.qtbPO16.AssociateLabelPadding = 0
        Me.qtbPO16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO16.AssociateLabelText = Nothing
        Me.qtbPO16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO16.ChangeBackColorOnFocus = True
        Me.qtbPO16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO16.Editable = True
        Me.qtbPO16.EnforceLowerCase = False
        Me.qtbPO16.EnforceNormalCase = False
        Me.qtbPO16.EnforceUpperCase = False
        Me.qtbPO16.HasAssociateLabel = False
        Me.qtbPO16.Location = New System.Drawing.Point(208, 173)
        Me.qtbPO16.MaxLength = 6
        Me.qtbPO16.MoneyPrecision = 2
        Me.qtbPO16.Name = "qtbPO16"
        Me.qtbPO16.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO16.TabIndex = 22
        '
        'qtbPO02
        '
        Me.qtbPO02.AllowNegativeNumbers = False
        Me.qtbPO02.AssociateLabel = Nothing
        Me.qtbPO02.AssociateLabelAutoSize = False
        Me.qtbPO02.AssociateLabelHighlightOnFocus = False
        Me.qtbPO02.AssociateLabelPadding = 0
        Me.qtbPO02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO02.AssociateLabelText = Nothing
        Me.qtbPO02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO02.ChangeBackColorOnFocus = True
        Me.qtbPO02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO02.Editable = True
        Me.qtbPO02.EnforceLowerCase = False
        Me.qtbPO02.EnforceNormalCase = False
        Me.qtbPO02.EnforceUpperCase = False
        Me.qtbPO02.HasAssociateLabel = False
        Me.qtbPO02.Location = New System.Drawing.Point(280, 95)
        Me.qtbPO02.MaxLength = 6
        Me.qtbPO02.MoneyPrecision = 2
        Me.qtbPO02.Name = "qtbPO02"
        Me.qtbPO02.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO02.TabIndex = 8
        '
        'qtbPO07
        '
        Me.qtbPO07.AllowNegativeNumbers = False
        Me.qtbPO07.AssociateLabel = Nothing
        Me.qtbPO07.AssociateLabelAutoSize = False
        Me.qtbPO07.AssociateLabelHighlightOnFocus = False
        Me.qtbPO07.AssociateLabelPadding = 0
        Me.qtbPO07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO07.AssociateLabelText = Nothing
        Me.qtbPO07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO07.ChangeBackColorOnFocus = True
        Me.qtbPO07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO07.Editable = True
        Me.qtbPO07.EnforceLowerCase = False
        Me.qtbPO07.EnforceNormalCase = False
        Me.qtbPO07.EnforceUpperCase = False
        Me.qtbPO07.HasAssociateLabel = False
        Me.qtbPO07.Location = New System.Drawing.Point(280, 121)
        Me.qtbPO07.MaxLength = 6
        Me.qtbPO07.MoneyPrecision = 2
        Me.qtbPO07.Name = "qtbPO07"
        Me.qtbPO07.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO07.TabIndex = 13
        '
        'qtbPO12
        '
        Me.qtbPO12.AllowNegativeNumbers = False
        Me.qtbPO12.AssociateLabel = Nothing
        Me.qtbPO12.AssociateLabelAutoSize = False
        Me.qtbPO12.AssociateLabelHighlightOnFocus = False
        Me.qtbPO12.AssociateLabelPadding = 0
        Me.qtbPO12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO12.AssociateLabelText = Nothing
        Me.qtbPO12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO12.ChangeBackColorOnFocus = True
        Me.qtbPO12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO12.Editable = True
        Me.qtbPO12.EnforceLowerCase = False
        Me.qtbPO12.EnforceNormalCase = False
        Me.qtbPO12.EnforceUpperCase = False
        Me.qtbPO12.HasAssociateLabel = False
        Me.qtbPO12.Location = New System.Drawing.Point(280, 147)
        Me.qtbPO12.MaxLength = 6
        Me.qtbPO12.MoneyPrecision = 2
        Me.qtbPO12.Name = "qtbPO12"
        Me.qtbPO12.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO12.TabIndex = 18
        '
        'qtbPO17
        '
        Me.qtbPO17.AllowNegativeNumbers = False
        Me.qtbPO17.AssociateLabel = Nothing
        Me.qtbPO17.AssociateLabelAutoSize = False
        Me.qtbPO17.AssociateLabelHighlightOnFocus = False
        Me.qtbPO17.AssociateLabelPadding = 0
        Me.qtbPO17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO17.AssociateLabelText = Nothing
        Me.qtbPO17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO17.ChangeBackColorOnFocus = True
        Me.qtbPO17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO17.Editable = True
        Me.qtbPO17.EnforceLowerCase = False
        Me.qtbPO17.EnforceNormalCase = False
        Me.qtbPO17.EnforceUpperCase = False
        Me.qtbPO17.HasAssociateLabel = False
        Me.qtbPO17.Location = New System.Drawing.Point(280, 173)
        Me.qtbPO17.MaxLength = 6
        Me.qtbPO17.MoneyPrecision = 2
        Me.qtbPO17.Name = "qtbPO17"
        Me.qtbPO17.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO17.TabIndex = 23
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(88, 26)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(114, 13)
        Me.lblReportTitle.TabIndex = 0
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbPO03
        '
        Me.qtbPO03.AllowNegativeNumbers = False
        Me.qtbPO03.AssociateLabel = Nothing
        Me.qtbPO03.AssociateLabelAutoSize = False
        Me.qtbPO03.AssociateLabelHighlightOnFocus = False
        Me.qtbPO03.AssociateLabelPadding = 0
        Me.qtbPO03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO03.AssociateLabelText = Nothing
        Me.qtbPO03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO03.ChangeBackColorOnFocus = True
        Me.qtbPO03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO03.Editable = True
        Me.qtbPO03.EnforceLowerCase = False
        Me.qtbPO03.EnforceNormalCase = False
        Me.qtbPO03.EnforceUpperCase = False
        Me.qtbPO03.HasAssociateLabel = False
        Me.qtbPO03.Location = New System.Drawing.Point(352, 95)
        Me.qtbPO03.MaxLength = 6
        Me.qtbPO03.MoneyPrecision = 2
        Me.qtbPO03.Name = "qtbPO03"
        Me.qtbPO03.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO03.TabIndex = 9
        '
        'qtbPO08
        '
        Me.qtbPO08.AllowNegativeNumbers = False
        Me.qtbPO08.AssociateLabel = Nothing
        Me.qtbPO08.AssociateLabelAutoSize = False
        Me.qtbPO08.AssociateLabelHighlightOnFocus = False
        Me.qtbPO08.AssociateLabelPadding = 0
        Me.qtbPO08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO08.AssociateLabelText = Nothing
        Me.qtbPO08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO08.ChangeBackColorOnFocus = True
        Me.qtbPO08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO08.Editable = True
        Me.qtbPO08.EnforceLowerCase = False
        Me.qtbPO08.EnforceNormalCase = False
        Me.qtbPO08.EnforceUpperCase = False
        Me.qtbPO08.HasAssociateLabel = False
        Me.qtbPO08.Location = New System.Drawing.Point(352, 121)
        Me.qtbPO08.MaxLength = 6
        Me.qtbPO08.MoneyPrecision = 2
        Me.qtbPO08.Name = "qtbPO08"
        Me.qtbPO08.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO08.TabIndex = 14
        '
        'qtbPO13
        '
        Me.qtbPO13.AllowNegativeNumbers = False
        Me.qtbPO13.AssociateLabel = Nothing
        Me.qtbPO13.AssociateLabelAutoSize = False
        Me.qtbPO13.AssociateLabelHighlightOnFocus = False
        Me.qtbPO13.AssociateLabelPadding = 0
        Me.qtbPO13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO13.AssociateLabelText = Nothing
        Me.qtbPO13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO13.ChangeBackColorOnFocus = True
        Me.qtbPO13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO13.Editable = True
        Me.qtbPO13.EnforceLowerCase = False
        Me.qtbPO13.EnforceNormalCase = False
        Me.qtbPO13.EnforceUpperCase = False
        Me.qtbPO13.HasAssociateLabel = False
        Me.qtbPO13.Location = New System.Drawing.Point(352, 147)
        Me.qtbPO13.MaxLength = 6
        Me.qtbPO13.MoneyPrecision = 2
        Me.qtbPO13.Name = "qtbPO13"
        Me.qtbPO13.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO13.TabIndex = 19
        '
        'qtbPO18
        '
        Me.qtbPO18.AllowNegativeNumbers = False
        Me.qtbPO18.AssociateLabel = Nothing
        Me.qtbPO18.AssociateLabelAutoSize = False
        Me.qtbPO18.AssociateLabelHighlightOnFocus = False
        Me.qtbPO18.AssociateLabelPadding = 0
        Me.qtbPO18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO18.AssociateLabelText = Nothing
        Me.qtbPO18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO18.ChangeBackColorOnFocus = True
        Me.qtbPO18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO18.Editable = True
        Me.qtbPO18.EnforceLowerCase = False
        Me.qtbPO18.EnforceNormalCase = False
        Me.qtbPO18.EnforceUpperCase = False
        Me.qtbPO18.HasAssociateLabel = False
        Me.qtbPO18.Location = New System.Drawing.Point(352, 173)
        Me.qtbPO18.MaxLength = 6
        Me.qtbPO18.MoneyPrecision = 2
        Me.qtbPO18.Name = "qtbPO18"
        Me.qtbPO18.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO18.TabIndex = 24
        '
        'qtbPO04
        '
        Me.qtbPO04.AllowNegativeNumbers = False
        Me.qtbPO04.AssociateLabel = Nothing
        Me.qtbPO04.AssociateLabelAutoSize = False
        Me.qtbPO04.AssociateLabelHighlightOnFocus = False
        Me.qtbPO04.AssociateLabelPadding = 0
        Me.qtbPO04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO04.AssociateLabelText = Nothing
        Me.qtbPO04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO04.ChangeBackColorOnFocus = True
        Me.qtbPO04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO04.Editable = True
        Me.qtbPO04.EnforceLowerCase = False
        Me.qtbPO04.EnforceNormalCase = False
        Me.qtbPO04.EnforceUpperCase = False
        Me.qtbPO04.HasAssociateLabel = False
        Me.qtbPO04.Location = New System.Drawing.Point(424, 95)
        Me.qtbPO04.MaxLength = 6
        Me.qtbPO04.MoneyPrecision = 2
        Me.qtbPO04.Name = "qtbPO04"
        Me.qtbPO04.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO04.TabIndex = 10
        '
        'qtbPO09
        '
        Me.qtbPO09.AllowNegativeNumbers = False
        Me.qtbPO09.AssociateLabel = Nothing
        Me.qtbPO09.AssociateLabelAutoSize = False
        Me.qtbPO09.AssociateLabelHighlightOnFocus = False
        Me.qtbPO09.AssociateLabelPadding = 0
        Me.qtbPO09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO09.AssociateLabelText = Nothing
        Me.qtbPO09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO09.ChangeBackColorOnFocus = True
        Me.qtbPO09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO09.Editable = True
        Me.qtbPO09.EnforceLowerCase = False
        Me.qtbPO09.EnforceNormalCase = False
        Me.qtbPO09.EnforceUpperCase = False
        Me.qtbPO09.HasAssociateLabel = False
        Me.qtbPO09.Location = New System.Drawing.Point(424, 121)
        Me.qtbPO09.MaxLength = 6
        Me.qtbPO09.MoneyPrecision = 2
        Me.qtbPO09.Name = "qtbPO09"
        Me.qtbPO09.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO09.TabIndex = 15
        '
        'qtbPO14
        '
        Me.qtbPO14.AllowNegativeNumbers = False
        Me.qtbPO14.AssociateLabel = Nothing
        Me.qtbPO14.AssociateLabelAutoSize = False
        Me.qtbPO14.AssociateLabelHighlightOnFocus = False
        Me.qtbPO14.AssociateLabelPadding = 0
        Me.qtbPO14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO14.AssociateLabelText = Nothing
        Me.qtbPO14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO14.ChangeBackColorOnFocus = True
        Me.qtbPO14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO14.Editable = True
        Me.qtbPO14.EnforceLowerCase = False
        Me.qtbPO14.EnforceNormalCase = False
        Me.qtbPO14.EnforceUpperCase = False
        Me.qtbPO14.HasAssociateLabel = False
        Me.qtbPO14.Location = New System.Drawing.Point(424, 147)
        Me.qtbPO14.MaxLength = 6
        Me.qtbPO14.MoneyPrecision = 2
        Me.qtbPO14.Name = "qtbPO14"
        Me.qtbPO14.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO14.TabIndex = 20
        '
        'qtbPO19
        '
        Me.qtbPO19.AllowNegativeNumbers = False
        Me.qtbPO19.AssociateLabel = Nothing
        Me.qtbPO19.AssociateLabelAutoSize = False
        Me.qtbPO19.AssociateLabelHighlightOnFocus = False
        Me.qtbPO19.AssociateLabelPadding = 0
        Me.qtbPO19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO19.AssociateLabelText = Nothing
        Me.qtbPO19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO19.ChangeBackColorOnFocus = True
        Me.qtbPO19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO19.Editable = True
        Me.qtbPO19.EnforceLowerCase = False
        Me.qtbPO19.EnforceNormalCase = False
        Me.qtbPO19.EnforceUpperCase = False
        Me.qtbPO19.HasAssociateLabel = False
        Me.qtbPO19.Location = New System.Drawing.Point(424, 173)
        Me.qtbPO19.MaxLength = 6
        Me.qtbPO19.MoneyPrecision = 2
        Me.qtbPO19.Name = "qtbPO19"
        Me.qtbPO19.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO19.TabIndex = 25
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Vendor Name", "2 - PO Number"})
        Me.qcboSort.Location = New System.Drawing.Point(208, 207)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(173, 21)
        Me.qcboSort.TabIndex = 28
        '
        'qtbPO05
        '
        Me.qtbPO05.AllowNegativeNumbers = False
        Me.qtbPO05.AssociateLabel = Nothing
        Me.qtbPO05.AssociateLabelAutoSize = False
        Me.qtbPO05.AssociateLabelHighlightOnFocus = False
        Me.qtbPO05.AssociateLabelPadding = 0
        Me.qtbPO05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO05.AssociateLabelText = Nothing
        Me.qtbPO05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO05.ChangeBackColorOnFocus = True
        Me.qtbPO05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO05.Editable = True
        Me.qtbPO05.EnforceLowerCase = False
        Me.qtbPO05.EnforceNormalCase = False
        Me.qtbPO05.EnforceUpperCase = False
        Me.qtbPO05.HasAssociateLabel = False
        Me.qtbPO05.Location = New System.Drawing.Point(496, 95)
        Me.qtbPO05.MaxLength = 6
        Me.qtbPO05.MoneyPrecision = 2
        Me.qtbPO05.Name = "qtbPO05"
        Me.qtbPO05.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO05.TabIndex = 11
        '
        'qtbPO10
        '
        Me.qtbPO10.AllowNegativeNumbers = False
        Me.qtbPO10.AssociateLabel = Nothing
        Me.qtbPO10.AssociateLabelAutoSize = False
        Me.qtbPO10.AssociateLabelHighlightOnFocus = False
        Me.qtbPO10.AssociateLabelPadding = 0
        Me.qtbPO10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO10.AssociateLabelText = Nothing
        Me.qtbPO10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO10.ChangeBackColorOnFocus = True
        Me.qtbPO10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO10.Editable = True
        Me.qtbPO10.EnforceLowerCase = False
        Me.qtbPO10.EnforceNormalCase = False
        Me.qtbPO10.EnforceUpperCase = False
        Me.qtbPO10.HasAssociateLabel = False
        Me.qtbPO10.Location = New System.Drawing.Point(496, 121)
        Me.qtbPO10.MaxLength = 6
        Me.qtbPO10.MoneyPrecision = 2
        Me.qtbPO10.Name = "qtbPO10"
        Me.qtbPO10.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO10.TabIndex = 16
        '
        'qtbPO15
        '
        Me.qtbPO15.AllowNegativeNumbers = False
        Me.qtbPO15.AssociateLabel = Nothing
        Me.qtbPO15.AssociateLabelAutoSize = False
        Me.qtbPO15.AssociateLabelHighlightOnFocus = False
        Me.qtbPO15.AssociateLabelPadding = 0
        Me.qtbPO15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO15.AssociateLabelText = Nothing
        Me.qtbPO15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO15.ChangeBackColorOnFocus = True
        Me.qtbPO15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO15.Editable = True
        Me.qtbPO15.EnforceLowerCase = False
        Me.qtbPO15.EnforceNormalCase = False
        Me.qtbPO15.EnforceUpperCase = False
        Me.qtbPO15.HasAssociateLabel = False
        Me.qtbPO15.Location = New System.Drawing.Point(496, 147)
        Me.qtbPO15.MaxLength = 6
        Me.qtbPO15.MoneyPrecision = 2
        Me.qtbPO15.Name = "qtbPO15"
        Me.qtbPO15.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO15.TabIndex = 21
        '
        'qtbPO20
        '
        Me.qtbPO20.AllowNegativeNumbers = False
        Me.qtbPO20.AssociateLabel = Nothing
        Me.qtbPO20.AssociateLabelAutoSize = False
        Me.qtbPO20.AssociateLabelHighlightOnFocus = False
        Me.qtbPO20.AssociateLabelPadding = 0
        Me.qtbPO20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCapLabel_Left
        Me.qtbPO20.AssociateLabelText = Nothing
        Me.qtbPO20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbPO20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbPO20.ChangeBackColorOnFocus = True
        Me.qtbPO20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbPO20.Editable = True
        Me.qtbPO20.EnforceLowerCase = False
        Me.qtbPO20.EnforceNormalCase = False
        Me.qtbPO20.EnforceUpperCase = False
        Me.qtbPO20.HasAssociateLabel = False
        Me.qtbPO20.Location = New System.Drawing.Point(496, 173)
        Me.qtbPO20.MaxLength = 6
        Me.qtbPO20.MoneyPrecision = 2
        Me.qtbPO20.Name = "qtbPO20"
        Me.qtbPO20.Size = New System.Drawing.Size(66, 20)
        Me.qtbPO20.TabIndex = 26
        '
        'lblUpdate
        '
        Me.lblUpdate.Location = New System.Drawing.Point(139, 211)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(63, 13)
        Me.lblUpdate.TabIndex = 27
        Me.lblUpdate.Text = "Sort By :"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(15, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(809, 453)
        Me.tabSelections.TabIndex = 0
        '
        'ucPOX600
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOX600"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboMessage As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtbPO01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents qtbPO02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbPO20 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class

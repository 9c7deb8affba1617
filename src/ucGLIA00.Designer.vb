<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLIA00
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
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtxtAmount = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.btnLookup = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qcboBreakByFund = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qacctAccount = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.lblBreak = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qtxtMaxLines = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcboUpdateMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtPostDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatPosting = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblInclTrans = New System.Windows.Forms.Label()
        Me.qcboInclTrans = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblAppQueue = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.lblToDate = New System.Windows.Forms.Label()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(13, 35)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(759, 417)
        Me.tabSelections.TabIndex = 1
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Controls.Add(Me.grpSelection)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(751, 391)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.qtxtAmount)
        Me.GroupBox1.Controls.Add(Me.btnLookup)
        Me.GroupBox1.Controls.Add(Me.qcboBreakByFund)
        Me.GroupBox1.Controls.Add(Me.qacctAccount)
        Me.GroupBox1.Controls.Add(Me.lblBreak)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.qtxtMaxLines)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qcboUpdateMode)
        Me.GroupBox1.Controls.Add(Me.qtxtPostDesc)
        Me.GroupBox1.Controls.Add(Me.qdatPosting)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(591, 240)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Posting Parameters"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(106, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 20)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Interest Amount :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtAmount
        '
        Me.qtxtAmount.AllowNegativeNumbers = False
        Me.qtxtAmount.AssociateLabel = Nothing
        Me.qtxtAmount.AssociateLabelAutoSize = False
        Me.qtxtAmount.AssociateLabelHighlightOnFocus = False
        Me.qtxtAmount.AssociateLabelPadding = 0
        Me.qtxtAmount.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAmount.AssociateLabelText = Nothing
        Me.qtxtAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAmount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAmount.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAmount.ChangeBackColorOnFocus = True
        Me.qtxtAmount.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtAmount.Editable = True
        Me.qtxtAmount.EnforceLowerCase = False
        Me.qtxtAmount.EnforceNormalCase = False
        Me.qtxtAmount.EnforceUpperCase = False
        Me.qtxtAmount.HasAssociateLabel = False
        Me.qtxtAmount.Location = New System.Drawing.Point(244, 149)
        Me.qtxtAmount.MaxLength = 14
        Me.qtxtAmount.MoneyPrecision = 2
        Me.qtxtAmount.Name = "qtxtAmount"
        Me.qtxtAmount.Size = New System.Drawing.Size(94, 20)
        Me.qtxtAmount.TabIndex = 10
        Me.qtxtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLookup
        '
        Me.btnLookup.DisabledImage = Nothing
        Me.btnLookup.DisabledImageFileName = Nothing
        Me.btnLookup.EnabledImage = Nothing
        Me.btnLookup.EnabledImageFileName = Nothing
        Me.btnLookup.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup.HighlightOnMouseHover = True
        Me.btnLookup.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup.HighlightRectOffset = 5
        Me.btnLookup.HighlightWidth = 1.0!
        Me.btnLookup.Location = New System.Drawing.Point(153, 194)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup.TabIndex = 11
        Me.btnLookup.Text = "L"
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'qcboBreakByFund
        '
        Me.qcboBreakByFund.AssociateLabel = Nothing
        Me.qcboBreakByFund.AssociateLabelAutoSize = False
        Me.qcboBreakByFund.AssociateLabelHighlightOnFocus = False
        Me.qcboBreakByFund.AssociateLabelPadding = 0
        Me.qcboBreakByFund.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBreakByFund.AssociateLabelText = Nothing
        Me.qcboBreakByFund.BackColor = System.Drawing.Color.White
        Me.qcboBreakByFund.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBreakByFund.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboBreakByFund.Editable = True
        Me.qcboBreakByFund.FormattingEnabled = True
        Me.qcboBreakByFund.GrowOnGotFocus = False
        Me.qcboBreakByFund.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboBreakByFund.HasAssociateLabel = False
        Me.qcboBreakByFund.IsMasterFile = False
        Me.qcboBreakByFund.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboBreakByFund.Location = New System.Drawing.Point(244, 98)
        Me.qcboBreakByFund.Name = "qcboBreakByFund"
        Me.qcboBreakByFund.Size = New System.Drawing.Size(35, 21)
        Me.qcboBreakByFund.TabIndex = 7
        '
        'qacctAccount
        '
        Me.qacctAccount.AcctTitle = "Set Fields"
        Me.qacctAccount.AllowDropList = False
        Me.qacctAccount.AllowLookUp = False
        Me.qacctAccount.AllowPseudo = True
        Me.qacctAccount.AllowQuestionMark = True
        Me.qacctAccount.AllowQuestionMarksHistory = False
        Me.qacctAccount.AssociateLabelAutoSize = False
        Me.qacctAccount.AssociateLabelHighlightOnFocus = True
        Me.qacctAccount.AssociateLabelPadding = 5
        Me.qacctAccount.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.BelowLeft
        Me.qacctAccount.AssociateLabelText = "Set Fields"
        Me.qacctAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qacctAccount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qacctAccount.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacctAccount.ChangeBackColorOnFocus = True
        Me.qacctAccount.ClipText = ""
        Me.qacctAccount.DataName = "Account"
        Me.qacctAccount.Editable = True
        Me.qacctAccount.FldCount = 0
        Me.qacctAccount.FldPresetAllFields = ""
        Me.qacctAccount.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qacctAccount.FormattedText = ""
        Me.qacctAccount.FormattingEnabled = True
        Me.qacctAccount.GrowOnGotFocus = False
        Me.qacctAccount.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacctAccount.HasAssociateLabel = True
        Me.qacctAccount.IsMasterFile = False
        Me.qacctAccount.Location = New System.Drawing.Point(181, 193)
        Me.qacctAccount.Name = "qacctAccount"
        Me.qacctAccount.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacctAccount.PseudoMode = False
        Me.qacctAccount.SelLength = 0
        Me.qacctAccount.SelStart = 0
        Me.qacctAccount.Size = New System.Drawing.Size(354, 22)
        Me.qacctAccount.TabIndex = 12
        '
        'lblBreak
        '
        Me.lblBreak.Location = New System.Drawing.Point(106, 98)
        Me.lblBreak.Name = "lblBreak"
        Me.lblBreak.Size = New System.Drawing.Size(132, 20)
        Me.lblBreak.TabIndex = 78
        Me.lblBreak.Text = "Break by Fund :"
        Me.lblBreak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(25, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 20)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Target Account :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(285, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 20)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "(2-500)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'qtxtMaxLines
        '
        Me.qtxtMaxLines.AllowNegativeNumbers = False
        Me.qtxtMaxLines.AssociateLabel = Nothing
        Me.qtxtMaxLines.AssociateLabelAutoSize = False
        Me.qtxtMaxLines.AssociateLabelHighlightOnFocus = False
        Me.qtxtMaxLines.AssociateLabelPadding = 0
        Me.qtxtMaxLines.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMaxLines.AssociateLabelText = Nothing
        Me.qtxtMaxLines.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMaxLines.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMaxLines.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMaxLines.ChangeBackColorOnFocus = True
        Me.qtxtMaxLines.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtMaxLines.Editable = True
        Me.qtxtMaxLines.EnforceLowerCase = False
        Me.qtxtMaxLines.EnforceNormalCase = False
        Me.qtxtMaxLines.EnforceUpperCase = False
        Me.qtxtMaxLines.HasAssociateLabel = False
        Me.qtxtMaxLines.Location = New System.Drawing.Point(244, 123)
        Me.qtxtMaxLines.MaxLength = 3
        Me.qtxtMaxLines.MoneyPrecision = 2
        Me.qtxtMaxLines.Name = "qtxtMaxLines"
        Me.qtxtMaxLines.Size = New System.Drawing.Size(35, 20)
        Me.qtxtMaxLines.TabIndex = 8
        Me.qtxtMaxLines.Text = "500"
        Me.qtxtMaxLines.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(53, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 20)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Max Lines per Transaction :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboUpdateMode
        '
        Me.qcboUpdateMode.AssociateLabel = Nothing
        Me.qcboUpdateMode.AssociateLabelAutoSize = False
        Me.qcboUpdateMode.AssociateLabelHighlightOnFocus = False
        Me.qcboUpdateMode.AssociateLabelPadding = 0
        Me.qcboUpdateMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboUpdateMode.AssociateLabelText = Nothing
        Me.qcboUpdateMode.BackColor = System.Drawing.Color.White
        Me.qcboUpdateMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpdateMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpdateMode.Editable = True
        Me.qcboUpdateMode.FormattingEnabled = True
        Me.qcboUpdateMode.GrowOnGotFocus = False
        Me.qcboUpdateMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboUpdateMode.HasAssociateLabel = False
        Me.qcboUpdateMode.IsMasterFile = False
        Me.qcboUpdateMode.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboUpdateMode.Location = New System.Drawing.Point(244, 21)
        Me.qcboUpdateMode.Name = "qcboUpdateMode"
        Me.qcboUpdateMode.Size = New System.Drawing.Size(35, 21)
        Me.qcboUpdateMode.TabIndex = 9
        '
        'qtxtPostDesc
        '
        Me.qtxtPostDesc.AllowNegativeNumbers = False
        Me.qtxtPostDesc.AssociateLabel = Nothing
        Me.qtxtPostDesc.AssociateLabelAutoSize = False
        Me.qtxtPostDesc.AssociateLabelHighlightOnFocus = False
        Me.qtxtPostDesc.AssociateLabelPadding = 0
        Me.qtxtPostDesc.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPostDesc.AssociateLabelText = Nothing
        Me.qtxtPostDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPostDesc.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPostDesc.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPostDesc.ChangeBackColorOnFocus = True
        Me.qtxtPostDesc.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPostDesc.Editable = True
        Me.qtxtPostDesc.EnforceLowerCase = False
        Me.qtxtPostDesc.EnforceNormalCase = False
        Me.qtxtPostDesc.EnforceUpperCase = False
        Me.qtxtPostDesc.HasAssociateLabel = False
        Me.qtxtPostDesc.Location = New System.Drawing.Point(244, 48)
        Me.qtxtPostDesc.MaxLength = 30
        Me.qtxtPostDesc.MoneyPrecision = 2
        Me.qtxtPostDesc.Name = "qtxtPostDesc"
        Me.qtxtPostDesc.Size = New System.Drawing.Size(271, 20)
        Me.qtxtPostDesc.TabIndex = 5
        '
        'qdatPosting
        '
        Me.qdatPosting.AssociateLabel = Nothing
        Me.qdatPosting.AssociateLabelAutoSize = False
        Me.qdatPosting.AssociateLabelHighlightOnFocus = False
        Me.qdatPosting.AssociateLabelPadding = 0
        Me.qdatPosting.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatPosting.AssociateLabelText = Nothing
        Me.qdatPosting.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatPosting.CustomFormat = "MM/dd/yyyy"
        Me.qdatPosting.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatPosting.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateWithSlash
        Me.qdatPosting.Editable = True
        Me.qdatPosting.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPosting.HasAssociateLabel = False
        Me.qdatPosting.Location = New System.Drawing.Point(244, 73)
        Me.qdatPosting.Name = "qdatPosting"
        Me.qdatPosting.ShowCheckBox = True
        Me.qdatPosting.Size = New System.Drawing.Size(107, 20)
        Me.qdatPosting.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NoDropDown
        Me.qdatPosting.TabIndex = 6
        Me.qdatPosting.TabStop = False
        Me.qdatPosting.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(122, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 20)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Update Mode :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(103, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 20)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Posting Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(91, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 20)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Posting Description :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.qcboDistrict)
        Me.grpSelection.Controls.Add(Me.lblInclTrans)
        Me.grpSelection.Controls.Add(Me.qcboInclTrans)
        Me.grpSelection.Controls.Add(Me.qdatFromDate)
        Me.grpSelection.Controls.Add(Me.lblFromDate)
        Me.grpSelection.Controls.Add(Me.qdatToDate)
        Me.grpSelection.Controls.Add(Me.lblAppQueue)
        Me.grpSelection.Controls.Add(Me.lblToDate)
        Me.grpSelection.Location = New System.Drawing.Point(15, 17)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(591, 105)
        Me.grpSelection.TabIndex = 2
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Selection Parameters"
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(167, 19)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 1
        '
        'lblInclTrans
        '
        Me.lblInclTrans.Location = New System.Drawing.Point(32, 71)
        Me.lblInclTrans.Name = "lblInclTrans"
        Me.lblInclTrans.Size = New System.Drawing.Size(269, 20)
        Me.lblInclTrans.TabIndex = 68
        Me.lblInclTrans.Text = "Include Approved/Unapproved GL Trans :"
        Me.lblInclTrans.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboInclTrans
        '
        Me.qcboInclTrans.AssociateLabel = Nothing
        Me.qcboInclTrans.AssociateLabelAutoSize = False
        Me.qcboInclTrans.AssociateLabelHighlightOnFocus = False
        Me.qcboInclTrans.AssociateLabelPadding = 0
        Me.qcboInclTrans.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboInclTrans.AssociateLabelText = Nothing
        Me.qcboInclTrans.BackColor = System.Drawing.Color.White
        Me.qcboInclTrans.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboInclTrans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboInclTrans.Editable = True
        Me.qcboInclTrans.FormattingEnabled = True
        Me.qcboInclTrans.GrowOnGotFocus = False
        Me.qcboInclTrans.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboInclTrans.HasAssociateLabel = False
        Me.qcboInclTrans.IsMasterFile = False
        Me.qcboInclTrans.Items.AddRange(New Object() {"A - Approved Only", "U - Unapproved Only", "B - Both Approved and Unapproved"})
        Me.qcboInclTrans.Location = New System.Drawing.Point(307, 71)
        Me.qcboInclTrans.MaxDropDownItems = 3
        Me.qcboInclTrans.Name = "qcboInclTrans"
        Me.qcboInclTrans.Size = New System.Drawing.Size(167, 21)
        Me.qcboInclTrans.TabIndex = 4
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateWithSlash
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(183, 45)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NoDropDown
        Me.qdatFromDate.TabIndex = 2
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(88, 45)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 63
        Me.lblFromDate.Text = "From Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateWithSlash
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(376, 45)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NoDropDown
        Me.qdatToDate.TabIndex = 3
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblAppQueue
        '
        Me.lblAppQueue.BorderColor = System.Drawing.Color.Blue
        Me.lblAppQueue.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblAppQueue.BorderWidth = 1.3!
        Me.lblAppQueue.Location = New System.Drawing.Point(80, 19)
        Me.lblAppQueue.Name = "lblAppQueue"
        Me.lblAppQueue.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblAppQueue.Size = New System.Drawing.Size(80, 20)
        Me.lblAppQueue.TabIndex = 70
        Me.lblAppQueue.Text = "District :"
        Me.lblAppQueue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAppQueue.WillDrawBorder = True
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(296, 45)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(74, 20)
        Me.lblToDate.TabIndex = 64
        Me.lblToDate.Text = "To Date :"
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(751, 391)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(745, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'BackgroundWorker1
        '
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(303, 19)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(179, 15)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Interest Allocation Transfer"
        '
        'ucGLIA00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucGLIA00"
        Me.Size = New System.Drawing.Size(785, 488)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.pageAccount.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcboInclTrans As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblInclTrans As System.Windows.Forms.Label
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As ucAccountSelection
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtPostDesc As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboUpdateMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qdatPosting As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtMaxLines As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents btnLookup As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qacctAccount As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents qcboBreakByFund As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblBreak As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtxtAmount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblAppQueue As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class

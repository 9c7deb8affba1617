<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPPV15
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
        Me.rdoReportAndUpdate = New System.Windows.Forms.RadioButton()
        Me.rdoReportOnly = New System.Windows.Forms.RadioButton()
        Me.rdoDetail = New System.Windows.Forms.RadioButton()
        Me.rdoSummary = New System.Windows.Forms.RadioButton()
        Me.grpUpdateMode = New System.Windows.Forms.GroupBox()
        Me.grpReportType = New System.Windows.Forms.GroupBox()
        Me.lblBatchEnvironment = New System.Windows.Forms.Label()
        Me.qcbBatchRefresh = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qcbBatchNumber = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtbBatchNumber = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCreatedBy = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCreateDate = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbImportFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbRecordCount = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpUpdateMode.SuspendLayout()
        Me.grpReportType.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoReportAndUpdate
        '
        Me.rdoReportAndUpdate.AutoSize = True
        Me.rdoReportAndUpdate.Location = New System.Drawing.Point(25, 23)
        Me.rdoReportAndUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoReportAndUpdate.Name = "rdoReportAndUpdate"
        Me.rdoReportAndUpdate.Size = New System.Drawing.Size(150, 21)
        Me.rdoReportAndUpdate.TabIndex = 0
        Me.rdoReportAndUpdate.Text = "Report and Update"
        Me.rdoReportAndUpdate.UseVisualStyleBackColor = True
        '
        'rdoReportOnly
        '
        Me.rdoReportOnly.AutoSize = True
        Me.rdoReportOnly.Checked = True
        Me.rdoReportOnly.Location = New System.Drawing.Point(25, 52)
        Me.rdoReportOnly.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoReportOnly.Name = "rdoReportOnly"
        Me.rdoReportOnly.Size = New System.Drawing.Size(105, 21)
        Me.rdoReportOnly.TabIndex = 1
        Me.rdoReportOnly.TabStop = True
        Me.rdoReportOnly.Text = "Report Only"
        Me.rdoReportOnly.UseVisualStyleBackColor = True
        '
        'rdoDetail
        '
        Me.rdoDetail.AutoSize = True
        Me.rdoDetail.Checked = True
        Me.rdoDetail.Location = New System.Drawing.Point(25, 23)
        Me.rdoDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoDetail.Name = "rdoDetail"
        Me.rdoDetail.Size = New System.Drawing.Size(65, 21)
        Me.rdoDetail.TabIndex = 0
        Me.rdoDetail.TabStop = True
        Me.rdoDetail.Text = "Detail"
        Me.rdoDetail.UseVisualStyleBackColor = True
        '
        'rdoSummary
        '
        Me.rdoSummary.AutoSize = True
        Me.rdoSummary.Location = New System.Drawing.Point(25, 52)
        Me.rdoSummary.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoSummary.Name = "rdoSummary"
        Me.rdoSummary.Size = New System.Drawing.Size(88, 21)
        Me.rdoSummary.TabIndex = 1
        Me.rdoSummary.Text = "Summary"
        Me.rdoSummary.UseVisualStyleBackColor = True
        '
        'grpUpdateMode
        '
        Me.grpUpdateMode.Controls.Add(Me.rdoReportAndUpdate)
        Me.grpUpdateMode.Controls.Add(Me.rdoReportOnly)
        Me.grpUpdateMode.Location = New System.Drawing.Point(237, 123)
        Me.grpUpdateMode.Margin = New System.Windows.Forms.Padding(4)
        Me.grpUpdateMode.Name = "grpUpdateMode"
        Me.grpUpdateMode.Padding = New System.Windows.Forms.Padding(4)
        Me.grpUpdateMode.Size = New System.Drawing.Size(212, 82)
        Me.grpUpdateMode.TabIndex = 9
        Me.grpUpdateMode.TabStop = False
        Me.grpUpdateMode.Text = "Report Mode"
        '
        'grpReportType
        '
        Me.grpReportType.Controls.Add(Me.rdoDetail)
        Me.grpReportType.Controls.Add(Me.rdoSummary)
        Me.grpReportType.Location = New System.Drawing.Point(457, 123)
        Me.grpReportType.Margin = New System.Windows.Forms.Padding(4)
        Me.grpReportType.Name = "grpReportType"
        Me.grpReportType.Padding = New System.Windows.Forms.Padding(4)
        Me.grpReportType.Size = New System.Drawing.Size(156, 82)
        Me.grpReportType.TabIndex = 10
        Me.grpReportType.TabStop = False
        Me.grpReportType.Text = "Report Type"
        '
        'lblBatchEnvironment
        '
        Me.lblBatchEnvironment.AutoSize = True
        Me.lblBatchEnvironment.ForeColor = System.Drawing.Color.Red
        Me.lblBatchEnvironment.Location = New System.Drawing.Point(237, 226)
        Me.lblBatchEnvironment.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBatchEnvironment.Name = "lblBatchEnvironment"
        Me.lblBatchEnvironment.Size = New System.Drawing.Size(173, 17)
        Me.lblBatchEnvironment.TabIndex = 12
        Me.lblBatchEnvironment.Text = "Batch environment not set"
        Me.lblBatchEnvironment.Visible = False
        '
        'qcbBatchRefresh
        '
        Me.qcbBatchRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.qcbBatchRefresh.DisabledImage = Nothing
        Me.qcbBatchRefresh.DisabledImageFileName = Nothing
        Me.qcbBatchRefresh.EnabledImage = Nothing
        Me.qcbBatchRefresh.EnabledImageFileName = Nothing
        Me.qcbBatchRefresh.HighlightColor = System.Drawing.Color.Blue
        Me.qcbBatchRefresh.HighlightOnMouseHover = True
        Me.qcbBatchRefresh.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qcbBatchRefresh.HighlightRectOffset = 5
        Me.qcbBatchRefresh.HighlightWidth = 1.0!
        Me.qcbBatchRefresh.Location = New System.Drawing.Point(237, 219)
        Me.qcbBatchRefresh.Margin = New System.Windows.Forms.Padding(4)
        Me.qcbBatchRefresh.Name = "qcbBatchRefresh"
        Me.qcbBatchRefresh.Size = New System.Drawing.Size(36, 30)
        Me.qcbBatchRefresh.TabIndex = 14
        Me.qcbBatchRefresh.TabStop = False
        Me.qcbBatchRefresh.UseVisualStyleBackColor = True
        '
        'qcbBatchNumber
        '
        Me.qcbBatchNumber.AssociateLabel = Nothing
        Me.qcbBatchNumber.AssociateLabelAutoSize = False
        Me.qcbBatchNumber.AssociateLabelHighlightOnFocus = False
        Me.qcbBatchNumber.AssociateLabelPadding = 0
        Me.qcbBatchNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qcbBatchNumber.AssociateLabelText = Nothing
        Me.qcbBatchNumber.BackColor = System.Drawing.Color.White
        Me.qcbBatchNumber.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbBatchNumber.Editable = True
        Me.qcbBatchNumber.FormattingEnabled = True
        Me.qcbBatchNumber.GrowOnGotFocus = False
        Me.qcbBatchNumber.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.none
        Me.qcbBatchNumber.HasAssociateLabel = False
        Me.qcbBatchNumber.IsMasterFile = False
        Me.qcbBatchNumber.Location = New System.Drawing.Point(281, 222)
        Me.qcbBatchNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.qcbBatchNumber.Name = "qcbBatchNumber"
        Me.qcbBatchNumber.Size = New System.Drawing.Size(331, 24)
        Me.qcbBatchNumber.TabIndex = 15
        '
        'qtbBatchNumber
        '
        Me.qtbBatchNumber.AllowNegativeNumbers = False
        Me.qtbBatchNumber.AssociateLabel = Nothing
        Me.qtbBatchNumber.AssociateLabelAutoSize = False
        Me.qtbBatchNumber.AssociateLabelHighlightOnFocus = False
        Me.qtbBatchNumber.AssociateLabelPadding = 0
        Me.qtbBatchNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbBatchNumber.AssociateLabelText = Nothing
        Me.qtbBatchNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBatchNumber.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBatchNumber.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBatchNumber.ChangeBackColorOnFocus = True
        Me.qtbBatchNumber.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbBatchNumber.Editable = False
        Me.qtbBatchNumber.EnforceLowerCase = False
        Me.qtbBatchNumber.EnforceNormalCase = False
        Me.qtbBatchNumber.EnforceUpperCase = False
        Me.qtbBatchNumber.HasAssociateLabel = False
        Me.qtbBatchNumber.Location = New System.Drawing.Point(281, 222)
        Me.qtbBatchNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbBatchNumber.MoneyPrecision = 2
        Me.qtbBatchNumber.Name = "qtbBatchNumber"
        Me.qtbBatchNumber.ReadOnly = True
        Me.qtbBatchNumber.Size = New System.Drawing.Size(331, 22)
        Me.qtbBatchNumber.TabIndex = 13
        Me.qtbBatchNumber.Visible = False
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(81, 226)
        Me.TeltanorLabel6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(153, 16)
        Me.TeltanorLabel6.TabIndex = 11
        Me.TeltanorLabel6.Text = "Target Batch:"
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qtbCreatedBy
        '
        Me.qtbCreatedBy.AllowNegativeNumbers = False
        Me.qtbCreatedBy.AssociateLabel = Nothing
        Me.qtbCreatedBy.AssociateLabelAutoSize = False
        Me.qtbCreatedBy.AssociateLabelHighlightOnFocus = False
        Me.qtbCreatedBy.AssociateLabelPadding = 0
        Me.qtbCreatedBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbCreatedBy.AssociateLabelText = Nothing
        Me.qtbCreatedBy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.ChangeBackColorOnFocus = True
        Me.qtbCreatedBy.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbCreatedBy.Editable = False
        Me.qtbCreatedBy.EnforceLowerCase = False
        Me.qtbCreatedBy.EnforceNormalCase = False
        Me.qtbCreatedBy.EnforceUpperCase = False
        Me.qtbCreatedBy.HasAssociateLabel = False
        Me.qtbCreatedBy.Location = New System.Drawing.Point(721, 81)
        Me.qtbCreatedBy.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbCreatedBy.MaxLength = 0
        Me.qtbCreatedBy.MoneyPrecision = 2
        Me.qtbCreatedBy.Name = "qtbCreatedBy"
        Me.qtbCreatedBy.ReadOnly = True
        Me.qtbCreatedBy.Size = New System.Drawing.Size(128, 22)
        Me.qtbCreatedBy.TabIndex = 8
        Me.qtbCreatedBy.TabStop = False
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(680, 85)
        Me.TeltanorLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(39, 16)
        Me.TeltanorLabel5.TabIndex = 7
        Me.TeltanorLabel5.Text = "by"
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtbCreateDate
        '
        Me.qtbCreateDate.AllowNegativeNumbers = False
        Me.qtbCreateDate.AssociateLabel = Nothing
        Me.qtbCreateDate.AssociateLabelAutoSize = False
        Me.qtbCreateDate.AssociateLabelHighlightOnFocus = False
        Me.qtbCreateDate.AssociateLabelPadding = 0
        Me.qtbCreateDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbCreateDate.AssociateLabelText = Nothing
        Me.qtbCreateDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreateDate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.ChangeBackColorOnFocus = True
        Me.qtbCreateDate.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbCreateDate.Editable = False
        Me.qtbCreateDate.EnforceLowerCase = False
        Me.qtbCreateDate.EnforceNormalCase = False
        Me.qtbCreateDate.EnforceUpperCase = False
        Me.qtbCreateDate.HasAssociateLabel = False
        Me.qtbCreateDate.Location = New System.Drawing.Point(452, 81)
        Me.qtbCreateDate.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbCreateDate.MaxLength = 0
        Me.qtbCreateDate.MoneyPrecision = 2
        Me.qtbCreateDate.Name = "qtbCreateDate"
        Me.qtbCreateDate.ReadOnly = True
        Me.qtbCreateDate.Size = New System.Drawing.Size(225, 22)
        Me.qtbCreateDate.TabIndex = 6
        Me.qtbCreateDate.TabStop = False
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(317, 85)
        Me.TeltanorLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(56, 17)
        Me.TeltanorLabel3.TabIndex = 4
        Me.TeltanorLabel3.Text = "records"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(81, 85)
        Me.TeltanorLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(153, 16)
        Me.TeltanorLabel2.TabIndex = 2
        Me.TeltanorLabel2.Text = "Contains:"
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtbImportFile
        '
        Me.qtbImportFile.AllowNegativeNumbers = False
        Me.qtbImportFile.AssociateLabel = Nothing
        Me.qtbImportFile.AssociateLabelAutoSize = False
        Me.qtbImportFile.AssociateLabelHighlightOnFocus = False
        Me.qtbImportFile.AssociateLabelPadding = 0
        Me.qtbImportFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbImportFile.AssociateLabelText = Nothing
        Me.qtbImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbImportFile.ChangeBackColorOnFocus = True
        Me.qtbImportFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbImportFile.Editable = True
        Me.qtbImportFile.EnforceLowerCase = False
        Me.qtbImportFile.EnforceNormalCase = False
        Me.qtbImportFile.EnforceUpperCase = False
        Me.qtbImportFile.HasAssociateLabel = False
        Me.qtbImportFile.Location = New System.Drawing.Point(237, 49)
        Me.qtbImportFile.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbImportFile.MaxLength = 30
        Me.qtbImportFile.MoneyPrecision = 2
        Me.qtbImportFile.Name = "qtbImportFile"
        Me.qtbImportFile.Size = New System.Drawing.Size(479, 22)
        Me.qtbImportFile.TabIndex = 1
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(81, 53)
        Me.TeltanorLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(153, 16)
        Me.TeltanorLabel1.TabIndex = 0
        Me.TeltanorLabel1.Text = "Import File:"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.AllowNegativeNumbers = False
        Me.qtbReportTitle.AssociateLabel = Nothing
        Me.qtbReportTitle.AssociateLabelAutoSize = False
        Me.qtbReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtbReportTitle.AssociateLabelPadding = 0
        Me.qtbReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbReportTitle.AssociateLabelText = Nothing
        Me.qtbReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportTitle.ChangeBackColorOnFocus = True
        Me.qtbReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbReportTitle.Editable = True
        Me.qtbReportTitle.EnforceLowerCase = False
        Me.qtbReportTitle.EnforceNormalCase = False
        Me.qtbReportTitle.EnforceUpperCase = False
        Me.qtbReportTitle.HasAssociateLabel = False
        Me.qtbReportTitle.Location = New System.Drawing.Point(237, 258)
        Me.qtbReportTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.MoneyPrecision = 2
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(479, 22)
        Me.qtbReportTitle.TabIndex = 17
        '
        'qlblTitle
        '
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(81, 262)
        Me.qlblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(153, 16)
        Me.qlblTitle.TabIndex = 16
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlblTitle.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(363, 85)
        Me.TeltanorLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(87, 16)
        Me.TeltanorLabel4.TabIndex = 5
        Me.TeltanorLabel4.Text = "Created:"
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtbRecordCount
        '
        Me.qtbRecordCount.AllowNegativeNumbers = False
        Me.qtbRecordCount.AssociateLabel = Nothing
        Me.qtbRecordCount.AssociateLabelAutoSize = False
        Me.qtbRecordCount.AssociateLabelHighlightOnFocus = False
        Me.qtbRecordCount.AssociateLabelPadding = 0
        Me.qtbRecordCount.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoPosition
        Me.qtbRecordCount.AssociateLabelText = Nothing
        Me.qtbRecordCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRecordCount.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.ChangeBackColorOnFocus = True
        Me.qtbRecordCount.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.none
        Me.qtbRecordCount.Editable = False
        Me.qtbRecordCount.EnforceLowerCase = False
        Me.qtbRecordCount.EnforceNormalCase = False
        Me.qtbRecordCount.EnforceUpperCase = False
        Me.qtbRecordCount.HasAssociateLabel = False
        Me.qtbRecordCount.Location = New System.Drawing.Point(237, 81)
        Me.qtbRecordCount.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbRecordCount.MaxLength = 0
        Me.qtbRecordCount.MoneyPrecision = 2
        Me.qtbRecordCount.Name = "qtbRecordCount"
        Me.qtbRecordCount.ReadOnly = True
        Me.qtbRecordCount.Size = New System.Drawing.Size(75, 22)
        Me.qtbRecordCount.TabIndex = 3
        Me.qtbRecordCount.TabStop = False
        Me.qtbRecordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(0, 116)
        Me.TeltanorLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(897, 2)
        Me.TeltanorLabel7.TabIndex = 18
        Me.TeltanorLabel7.Text = "TeltanorLabel7"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'ucAPPV15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcbBatchRefresh)
        Me.Controls.Add(Me.lblBatchEnvironment)
        Me.Controls.Add(Me.qcbBatchNumber)
        Me.Controls.Add(Me.qtbBatchNumber)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.grpReportType)
        Me.Controls.Add(Me.grpUpdateMode)
        Me.Controls.Add(Me.qtbCreatedBy)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtbCreateDate)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtbRecordCount)
        Me.Controls.Add(Me.qtbImportFile)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtbReportTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucAPPV15"
        Me.Size = New System.Drawing.Size(897, 359)
        Me.grpUpdateMode.ResumeLayout(False)
        Me.grpUpdateMode.PerformLayout()
        Me.grpReportType.ResumeLayout(False)
        Me.grpReportType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtbReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbImportFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbCreateDate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCreatedBy As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents rdoReportAndUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReportOnly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDetail As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSummary As System.Windows.Forms.RadioButton
    Friend WithEvents grpUpdateMode As System.Windows.Forms.GroupBox
    Friend WithEvents grpReportType As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcbBatchRefresh As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents lblBatchEnvironment As System.Windows.Forms.Label
    Friend WithEvents qcbBatchNumber As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtbBatchNumber As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRecordCount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

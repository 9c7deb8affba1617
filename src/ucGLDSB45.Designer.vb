<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLDSB45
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
        Me.pageSort = New System.Windows.Forms.TabPage()
        Me.UcSortsRollups1 = New TalnoLio.ucSortsRollups()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.grpAffect = New System.Windows.Forms.GroupBox()
        Me.radGLD500 = New System.Windows.Forms.RadioButton()
        Me.radGLD400 = New System.Windows.Forms.RadioButton()
        Me.qchkBreak = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcboRestricted = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblInclTrans = New System.Windows.Forms.Label()
        Me.qcboInclTrans = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblToDate = New System.Windows.Forms.Label()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblDist = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageDistricts = New System.Windows.Forms.TabPage()
        Me.UcDistricts1 = New TalnoLio.ucDistricts()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pageSort.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.grpAffect.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.pageDistricts.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageSort
        '
        Me.pageSort.BackColor = System.Drawing.Color.Transparent
        Me.pageSort.Controls.Add(Me.UcSortsRollups1)
        Me.pageSort.Location = New System.Drawing.Point(4, 22)
        Me.pageSort.Name = "pageSort"
        Me.pageSort.Padding = New System.Windows.Forms.Padding(3)
        Me.pageSort.Size = New System.Drawing.Size(846, 464)
        Me.pageSort.TabIndex = 1
        Me.pageSort.Text = "Sorts"
        Me.pageSort.UseVisualStyleBackColor = True
        '
        'UcSortsRollups1
        '
        Me.UcSortsRollups1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UcSortsRollups1.Location = New System.Drawing.Point(6, 6)
        Me.UcSortsRollups1.Name = "UcSortsRollups1"
        Me.UcSortsRollups1.PageVisible = True
        Me.UcSortsRollups1.Size = New System.Drawing.Size(820, 452)
        Me.UcSortsRollups1.TabIndex = 0
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(89, 91)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(191, 13)
        Me.lblReptName.TabIndex = 4
        Me.lblReptName.Text = "Report Title :"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(283, 87)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 3
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.grpAffect)
        Me.grpGroupBox.Controls.Add(Me.qchkBreak)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qcboRestricted)
        Me.grpGroupBox.Controls.Add(Me.lblInclTrans)
        Me.grpGroupBox.Controls.Add(Me.qcboInclTrans)
        Me.grpGroupBox.Controls.Add(Me.lblFromDate)
        Me.grpGroupBox.Controls.Add(Me.qdatFromDate)
        Me.grpGroupBox.Controls.Add(Me.qdatToDate)
        Me.grpGroupBox.Controls.Add(Me.lblToDate)
        Me.grpGroupBox.Controls.Add(Me.qcboDistrict)
        Me.grpGroupBox.Controls.Add(Me.lblDist)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(840, 458)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'grpAffect
        '
        Me.grpAffect.Controls.Add(Me.radGLD500)
        Me.grpAffect.Controls.Add(Me.radGLD400)
        Me.grpAffect.Location = New System.Drawing.Point(161, 199)
        Me.grpAffect.Name = "grpAffect"
        Me.grpAffect.Size = New System.Drawing.Size(494, 50)
        Me.grpAffect.TabIndex = 82
        Me.grpAffect.TabStop = False
        Me.grpAffect.Text = "Report"
        '
        'radGLD500
        '
        Me.radGLD500.AutoSize = True
        Me.radGLD500.Location = New System.Drawing.Point(239, 19)
        Me.radGLD500.Name = "radGLD500"
        Me.radGLD500.Size = New System.Drawing.Size(241, 17)
        Me.radGLD500.TabIndex = 1
        Me.radGLD500.Text = "Request Board Financial Statement (GLD510)"
        Me.radGLD500.UseVisualStyleBackColor = True
        '
        'radGLD400
        '
        Me.radGLD400.AutoSize = True
        Me.radGLD400.Checked = True
        Me.radGLD400.Location = New System.Drawing.Point(14, 19)
        Me.radGLD400.Name = "radGLD400"
        Me.radGLD400.Size = New System.Drawing.Size(210, 17)
        Me.radGLD400.TabIndex = 0
        Me.radGLD400.TabStop = True
        Me.radGLD400.Text = "Request Financial Statement (GLD410)"
        Me.radGLD400.UseVisualStyleBackColor = True
        '
        'qchkBreak
        '
        Me.qchkBreak.AutoSize = True
        Me.qchkBreak.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkBreak.Editable = True
        Me.qchkBreak.Location = New System.Drawing.Point(177, 167)
        Me.qchkBreak.Name = "qchkBreak"
        Me.qchkBreak.Size = New System.Drawing.Size(121, 17)
        Me.qchkBreak.TabIndex = 6
        Me.qchkBreak.Text = "Break By Resource:"
        Me.qchkBreak.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkBreak.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 20)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Restricted field:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboRestricted
        '
        Me.qcboRestricted.AssociateLabel = Nothing
        Me.qcboRestricted.AssociateLabelAutoSize = False
        Me.qcboRestricted.AssociateLabelHighlightOnFocus = False
        Me.qcboRestricted.AssociateLabelPadding = 0
        Me.qcboRestricted.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qcboRestricted.AssociateLabelText = Nothing
        Me.qcboRestricted.BackColor = System.Drawing.Color.White
        Me.qcboRestricted.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRestricted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRestricted.Editable = True
        Me.qcboRestricted.FormattingEnabled = True
        Me.qcboRestricted.GrowOnGotFocus = False
        Me.qcboRestricted.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.eDisabled
        Me.qcboRestricted.HasAssociateLabel = False
        Me.qcboRestricted.IsMasterFile = False
        Me.qcboRestricted.Location = New System.Drawing.Point(283, 140)
        Me.qcboRestricted.MaxDropDownItems = 3
        Me.qcboRestricted.Name = "qcboRestricted"
        Me.qcboRestricted.Size = New System.Drawing.Size(167, 21)
        Me.qcboRestricted.TabIndex = 5
        '
        'lblInclTrans
        '
        Me.lblInclTrans.Location = New System.Drawing.Point(47, 113)
        Me.lblInclTrans.Name = "lblInclTrans"
        Me.lblInclTrans.Size = New System.Drawing.Size(230, 20)
        Me.lblInclTrans.TabIndex = 78
        Me.lblInclTrans.Text = "Include Approved/Unapproved GL Trans :"
        Me.lblInclTrans.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboInclTrans
        '
        Me.qcboInclTrans.AssociateLabel = Nothing
        Me.qcboInclTrans.AssociateLabelAutoSize = False
        Me.qcboInclTrans.AssociateLabelHighlightOnFocus = False
        Me.qcboInclTrans.AssociateLabelPadding = 0
        Me.qcboInclTrans.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qcboInclTrans.AssociateLabelText = Nothing
        Me.qcboInclTrans.BackColor = System.Drawing.Color.White
        Me.qcboInclTrans.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboInclTrans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboInclTrans.Editable = True
        Me.qcboInclTrans.FormattingEnabled = True
        Me.qcboInclTrans.GrowOnGotFocus = False
        Me.qcboInclTrans.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.eDisabled
        Me.qcboInclTrans.HasAssociateLabel = False
        Me.qcboInclTrans.IsMasterFile = False
        Me.qcboInclTrans.Items.AddRange(New Object() {"A - Approved Only", "B - Both Approved and Unapproved", "U - Unapproved Only"})
        Me.qcboInclTrans.Location = New System.Drawing.Point(283, 113)
        Me.qcboInclTrans.MaxDropDownItems = 3
        Me.qcboInclTrans.Name = "qcboInclTrans"
        Me.qcboInclTrans.Size = New System.Drawing.Size(167, 21)
        Me.qcboInclTrans.TabIndex = 4
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(188, 61)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 75
        Me.lblFromDate.Text = "From Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.ChangeBackColorOnFocus = True
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.eNoDate
        Me.qdatFromDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.eCCYYMMDD
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(283, 61)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.eDefault
        Me.qdatFromDate.TabIndex = 1
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.ChangeBackColorOnFocus = True
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.eNoDate
        Me.qdatToDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.eCCYYMMDD
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(476, 61)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.eDefault
        Me.qdatToDate.TabIndex = 2
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(396, 61)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(74, 20)
        Me.lblToDate.TabIndex = 76
        Me.lblToDate.Text = "To Date :"
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.eTopLeft
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.eDisabled
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(283, 34)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 0
        '
        'lblDist
        '
        Me.lblDist.BorderColor = System.Drawing.Color.Blue
        Me.lblDist.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblDist.BorderWidth = 1.3!
        Me.lblDist.Location = New System.Drawing.Point(196, 34)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblDist.Size = New System.Drawing.Size(80, 20)
        Me.lblDist.TabIndex = 72
        Me.lblDist.Text = "District :"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDist.WillDrawBorder = True
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(846, 464)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'pageAccount
        '
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(846, 464)
        Me.pageAccount.TabIndex = 2
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.BackColor = System.Drawing.SystemColors.Control
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(837, 419)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSort)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Controls.Add(Me.pageDistricts)
        Me.tabSelections.Location = New System.Drawing.Point(31, 51)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(854, 490)
        Me.tabSelections.TabIndex = 1
        '
        'pageDistricts
        '
        Me.pageDistricts.Controls.Add(Me.UcDistricts1)
        Me.pageDistricts.Location = New System.Drawing.Point(4, 22)
        Me.pageDistricts.Name = "pageDistricts"
        Me.pageDistricts.Padding = New System.Windows.Forms.Padding(3)
        Me.pageDistricts.Size = New System.Drawing.Size(846, 464)
        Me.pageDistricts.TabIndex = 3
        Me.pageDistricts.Text = "Districts"
        Me.pageDistricts.UseVisualStyleBackColor = True
        '
        'UcDistricts1
        '
        Me.UcDistricts1.Location = New System.Drawing.Point(6, 6)
        Me.UcDistricts1.Name = "UcDistricts1"
        Me.UcDistricts1.Size = New System.Drawing.Size(670, 443)
        Me.UcDistricts1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(271, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 20)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Request Financial Statement"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucGLDSB45
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucGLDSB45"
        Me.Size = New System.Drawing.Size(905, 591)
        Me.pageSort.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpAffect.ResumeLayout(False)
        Me.grpAffect.PerformLayout()
        Me.pageMain.ResumeLayout(False)
        Me.pageAccount.ResumeLayout(False)
        Me.tabSelections.ResumeLayout(False)
        Me.pageDistricts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents pageSort As System.Windows.Forms.TabPage
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageDistricts As System.Windows.Forms.TabPage
    Friend WithEvents UcDistricts1 As TalnoLio.ucDistricts
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents lblInclTrans As System.Windows.Forms.Label
    Friend WithEvents qcboInclTrans As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qcboRestricted As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qchkBreak As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents grpAffect As System.Windows.Forms.GroupBox
    Friend WithEvents radGLD500 As System.Windows.Forms.RadioButton
    Friend WithEvents radGLD400 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UcSortsRollups1 As TalnoLio.ucSortsRollups
End Class

Imports TELTANORSystem.GUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPCL300
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblExclude = New System.Windows.Forms.Label()
        Me.qcboExclude = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtPayTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSortBy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.pageSort = New System.Windows.Forms.TabPage()
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.PageAccounts = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.pageSort.SuspendLayout()
        Me.PageAccounts.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSort)
        Me.tabSelections.Controls.Add(Me.PageAccounts)
        Me.tabSelections.Location = New System.Drawing.Point(3, 3)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(848, 451)
        Me.tabSelections.TabIndex = 0
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(750, 425)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.lblExclude)
        Me.grpGroupBox.Controls.Add(Me.qcboExclude)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayTo)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayFrom)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.lblSortBy)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qcboSortBy)
        Me.grpGroupBox.Location = New System.Drawing.Point(17, 16)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(537, 212)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'lblExclude
        '
        Me.lblExclude.Location = New System.Drawing.Point(6, 151)
        Me.lblExclude.Name = "lblExclude"
        Me.lblExclude.Size = New System.Drawing.Size(335, 13)
        Me.lblExclude.TabIndex = 8
        Me.lblExclude.Text = "Exclude Open Payables That Have a $0 Remaining Balance :"
        Me.lblExclude.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcboExclude
        '
        Me.qcboExclude.AssociateLabel = Nothing
        Me.qcboExclude.AssociateLabelAutoSize = False
        Me.qcboExclude.AssociateLabelHighlightOnFocus = False
        Me.qcboExclude.AssociateLabelPadding = 0
        Me.qcboExclude.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcboExclude.AssociateLabelText = Nothing
        Me.qcboExclude.BackColor = System.Drawing.Color.White
        Me.qcboExclude.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboExclude.Editable = True
        Me.qcboExclude.FormattingEnabled = True
        Me.qcboExclude.GrowOnGotFocus = False
        Me.qcboExclude.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboExclude.HasAssociateLabel = False
        Me.qcboExclude.IsMasterFile = False
        Me.qcboExclude.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboExclude.Location = New System.Drawing.Point(344, 148)
        Me.qcboExclude.Name = "qcboExclude"
        Me.qcboExclude.Size = New System.Drawing.Size(37, 21)
        Me.qcboExclude.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "To Payable Number :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtPayTo
        '
        Me.qtxtPayTo.AllowNegativeNumbers = False
        Me.qtxtPayTo.AssociateLabel = Nothing
        Me.qtxtPayTo.AssociateLabelAutoSize = False
        Me.qtxtPayTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTo.AssociateLabelPadding = 0
        Me.qtxtPayTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPayTo.AssociateLabelText = Nothing
        Me.qtxtPayTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTo.ChangeBackColorOnFocus = True
        Me.qtxtPayTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayTo.Editable = True
        Me.qtxtPayTo.EnforceLowerCase = False
        Me.qtxtPayTo.EnforceNormalCase = False
        Me.qtxtPayTo.EnforceUpperCase = False
        Me.qtxtPayTo.HasAssociateLabel = False
        Me.qtxtPayTo.Location = New System.Drawing.Point(200, 58)
        Me.qtxtPayTo.MaxLength = 6
        Me.qtxtPayTo.MoneyPrecision = CType(2, Short)
        Me.qtxtPayTo.Name = "qtxtPayTo"
        Me.qtxtPayTo.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPayTo.TabIndex = 3
        '
        'qtxtPayFrom
        '
        Me.qtxtPayFrom.AllowNegativeNumbers = False
        Me.qtxtPayFrom.AssociateLabel = Nothing
        Me.qtxtPayFrom.AssociateLabelAutoSize = False
        Me.qtxtPayFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayFrom.AssociateLabelPadding = 0
        Me.qtxtPayFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPayFrom.AssociateLabelText = Nothing
        Me.qtxtPayFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayFrom.ChangeBackColorOnFocus = True
        Me.qtxtPayFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayFrom.Editable = True
        Me.qtxtPayFrom.EnforceLowerCase = False
        Me.qtxtPayFrom.EnforceNormalCase = False
        Me.qtxtPayFrom.EnforceUpperCase = False
        Me.qtxtPayFrom.HasAssociateLabel = False
        Me.qtxtPayFrom.Location = New System.Drawing.Point(200, 28)
        Me.qtxtPayFrom.MaxLength = 6
        Me.qtxtPayFrom.MoneyPrecision = CType(2, Short)
        Me.qtxtPayFrom.Name = "qtxtPayFrom"
        Me.qtxtPayFrom.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPayFrom.TabIndex = 1
        '
        'lblEmployer
        '
        Me.lblEmployer.Location = New System.Drawing.Point(6, 32)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(191, 13)
        Me.lblEmployer.TabIndex = 0
        Me.lblEmployer.Text = "From Payable Number :"
        Me.lblEmployer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSortBy
        '
        Me.lblSortBy.Location = New System.Drawing.Point(6, 122)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(191, 13)
        Me.lblSortBy.TabIndex = 6
        Me.lblSortBy.Text = "Sort By :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(6, 92)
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
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(200, 88)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = CType(2, Short)
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 5
        '
        'qcboSortBy
        '
        Me.qcboSortBy.AssociateLabel = Nothing
        Me.qcboSortBy.AssociateLabelAutoSize = False
        Me.qcboSortBy.AssociateLabelHighlightOnFocus = False
        Me.qcboSortBy.AssociateLabelPadding = 0
        Me.qcboSortBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcboSortBy.AssociateLabelText = Nothing
        Me.qcboSortBy.BackColor = System.Drawing.Color.White
        Me.qcboSortBy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSortBy.Editable = True
        Me.qcboSortBy.FormattingEnabled = True
        Me.qcboSortBy.GrowOnGotFocus = False
        Me.qcboSortBy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSortBy.HasAssociateLabel = False
        Me.qcboSortBy.IsMasterFile = False
        Me.qcboSortBy.Items.AddRange(New Object() {"1 - Payable Number", "2 - Vendor Name"})
        Me.qcboSortBy.Location = New System.Drawing.Point(200, 118)
        Me.qcboSortBy.Name = "qcboSortBy"
        Me.qcboSortBy.Size = New System.Drawing.Size(130, 21)
        Me.qcboSortBy.TabIndex = 7
        '
        'pageSort
        '
        Me.pageSort.BackColor = System.Drawing.Color.Transparent
        Me.pageSort.Controls.Add(Me.UcSorts1)
        Me.pageSort.Location = New System.Drawing.Point(4, 22)
        Me.pageSort.Name = "pageSort"
        Me.pageSort.Padding = New System.Windows.Forms.Padding(3)
        Me.pageSort.Size = New System.Drawing.Size(750, 425)
        Me.pageSort.TabIndex = 1
        Me.pageSort.Text = "Sorts"
        Me.pageSort.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.HasFundAsDef = False
        Me.UcSorts1.Location = New System.Drawing.Point(15, 12)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(724, 402)
        Me.UcSorts1.TabIndex = 0
        '
        'PageAccounts
        '
        Me.PageAccounts.Controls.Add(Me.UcAccountSelection1)
        Me.PageAccounts.Location = New System.Drawing.Point(4, 22)
        Me.PageAccounts.Name = "PageAccounts"
        Me.PageAccounts.Padding = New System.Windows.Forms.Padding(3)
        Me.PageAccounts.Size = New System.Drawing.Size(840, 425)
        Me.PageAccounts.TabIndex = 2
        Me.PageAccounts.Text = "Accounts"
        Me.PageAccounts.UseVisualStyleBackColor = True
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
        'ucPCL300
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPCL300"
        Me.Size = New System.Drawing.Size(854, 457)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.pageSort.ResumeLayout(False)
        Me.PageAccounts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblExclude As System.Windows.Forms.Label
    Friend WithEvents qcboExclude As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtPayTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSortBy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents pageSort As System.Windows.Forms.TabPage
    Friend WithEvents PageAccounts As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As ucAccountSelection
    Friend WithEvents UcSorts1 As ucSorts

End Class
